' Runs a text-replacement pass over every item bound to Records, rewriting a fixed set of text
' boxes on the form. ApplyReplacements moves the grid to its first row and then loops once per
' item. Each pass applies a guarded String.Replace to each box and then calls MoveToNextRecord.
' The guard, search and replacement strings all come from the lookup tables by numeric key.
' Between items it lets Windows Forms process pending messages, and at the end it returns the grid
' to the first row.
Imports App.Lookup
Imports Messages

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form
    Private Sub ApplyReplacements()
        ' Starting at row 0 means the pass begins with the first record; setting CurrentRowIndex
        ' and calling Select keeps the position and the highlight in step.
        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        ' The count comes from the binding manager for Records, not from the grid, so it is the
        ' number of bound items; with 0 items the loop below does not run.
        Dim count As Integer = Me.BindingContext(Records).Count
        ' Converting the count to text and back yields the same integer.
        Dim rowCount As Integer = CInt(count.ToString())
        Dim cell As DataGridCell = RecordGrid.CurrentCell
        Dim rowNumber As Integer = cell.RowNumber
        Dim lastRow As Integer = rowCount
        ' The loop variable is not used in the body and only counts passes; for example, 3 items
        ' give passes 1, 2 and 3, and so three calls to MoveToNextRecord.
        For row As Integer = 1 To lastRow
            ' Each block follows one pattern: if the box's text differs from a guard string, every
            ' occurrence of a search string is replaced by a replacement string, all fetched by
            ' key. String.Replace returns a new string, so the result must be assigned back to
            ' Text.
            If NoteBox.Text <> Lexicon.GetString(393197374) Then
                Dim replaced As String = NoteBox.Text.Replace(StringTables.GetString(1577521026), LookupTables2.GetText(393197357))
                NoteBox.Text = replaced
            End If
            If PriceTextBox.Text <> LookupTables7.GetString(393197369) Then
                Dim replaced As String = PriceTextBox.Text.Replace(LookupTables3.GetString(393197399), LookupTables.GetString(393197369))
                PriceTextBox.Text = replaced
            End If
            If TotalBox.Text <> StringTables.GetString(1577521140) Then
                Dim replaced As String = TotalBox.Text.Replace(LookupTables4.GetString(393197450), LookupTables6.GetString(393197354))
                TotalBox.Text = replaced
            End If
            If SizeBox.Text <> LookupTables3.GetString(393197369) Then
                Dim replaced As String = SizeBox.Text.Replace(LookupTables5.GetString(393197369), Lexicon.GetString(393197374))
                SizeBox.Text = replaced
            End If
            If PriceBox.Text <> LookupTables4.GetString(393197363) Then
                Dim replaced As String = PriceBox.Text.Replace(StringTable.GetString(393197427), LookupTables7.GetString(393197369))
                PriceBox.Text = replaced
            End If
            If AddressTextBox.Text <> LookupTables5.GetString(393197341) Then
                Dim replaced As String = AddressTextBox.Text.Replace(LookupTables2.GetText(393197436), StringTables.GetString(1577521140))
                AddressTextBox.Text = replaced
            End If
            If QuantityBox.Text <> StringTable.GetString(393197363) Then
                Dim replaced As String = QuantityBox.Text.Replace(LookupTables.GetString(393197329), LookupTables3.GetString(393197369))
                QuantityBox.Text = replaced
            End If
            If AddressBox.Text <> LookupTables2.GetText(393197357) Then
                Dim replaced As String = AddressBox.Text.Replace(LookupTables6.GetString(393197362), LookupTables4.GetString(393197363))
                AddressBox.Text = replaced
            End If
            If PhoneBox.Text <> LookupTables.GetString(393197369) Then
                Dim replaced As String = PhoneBox.Text.Replace(Lexicon.GetString(393197510), LookupTables5.GetString(393197341))
                PhoneBox.Text = replaced
            End If
            If Slot14.Text <> LookupTables6.GetString(393197354) Then
                Dim replaced As String = Slot14.Text.Replace(LookupTables7.GetString(393197511), StringTable.GetString(393197363))
                Slot14.Text = replaced
            End If
            ' From here the guard, search and replacement keys repeat in the same cycle of ten as
            ' from NoteBox onward: EmailTextBox matches NoteBox, Slot15 matches PriceTextBox, and
            ' so on. Changing one rule consistently means editing every box at that position in
            ' the cycle.
            If EmailTextBox.Text <> Lexicon.GetString(393197374) Then
                Dim replaced As String = EmailTextBox.Text.Replace(StringTables.GetString(1577521026), LookupTables2.GetText(393197357))
                EmailTextBox.Text = replaced
            End If
            If Slot15.Text <> LookupTables7.GetString(393197369) Then
                Dim replaced As String = Slot15.Text.Replace(LookupTables3.GetString(393197399), LookupTables.GetString(393197369))
                Slot15.Text = replaced
            End If
            If Slot16.Text <> StringTables.GetString(1577521140) Then
                Dim replaced As String = Slot16.Text.Replace(LookupTables4.GetString(393197450), LookupTables6.GetString(393197354))
                Slot16.Text = replaced
            End If
            If Slot23.Text <> LookupTables3.GetString(393197369) Then
                Dim replaced As String = Slot23.Text.Replace(LookupTables5.GetString(393197369), Lexicon.GetString(393197374))
                Slot23.Text = replaced
            End If
            If TagsTextBox.Text <> LookupTables4.GetString(393197363) Then
                Dim replaced As String = TagsTextBox.Text.Replace(StringTable.GetString(393197427), LookupTables7.GetString(393197369))
                TagsTextBox.Text = replaced
            End If
            If Slot24.Text <> LookupTables5.GetString(393197341) Then
                Dim replaced As String = Slot24.Text.Replace(LookupTables2.GetText(393197436), StringTables.GetString(1577521140))
                Slot24.Text = replaced
            End If
            If Slot25.Text <> StringTable.GetString(393197363) Then
                Dim replaced As String = Slot25.Text.Replace(LookupTables.GetString(393197329), LookupTables3.GetString(393197369))
                Slot25.Text = replaced
            End If
            If Slot17.Text <> LookupTables2.GetText(393197357) Then
                Dim replaced As String = Slot17.Text.Replace(LookupTables6.GetString(393197362), LookupTables4.GetString(393197363))
                Slot17.Text = replaced
            End If
            If NotesTextBox.Text <> LookupTables.GetString(393197369) Then
                Dim replaced As String = NotesTextBox.Text.Replace(Lexicon.GetString(393197510), LookupTables5.GetString(393197341))
                NotesTextBox.Text = replaced
            End If
            If Slot26.Text <> LookupTables6.GetString(393197354) Then
                Dim replaced As String = Slot26.Text.Replace(LookupTables7.GetString(393197511), StringTable.GetString(393197363))
                Slot26.Text = replaced
            End If
            ' The third cycle covers only the first five positions.
            If SearchTextBox.Text <> Lexicon.GetString(393197374) Then
                Dim replaced As String = SearchTextBox.Text.Replace(StringTables.GetString(1577521026), LookupTables2.GetText(393197357))
                SearchTextBox.Text = replaced
            End If
            If MemoBox.Text <> LookupTables7.GetString(393197369) Then
                Dim replaced As String = MemoBox.Text.Replace(LookupTables3.GetString(393197399), LookupTables.GetString(393197369))
                MemoBox.Text = replaced
            End If
            If Slot02.Text <> StringTables.GetString(1577521140) Then
                Dim replaced As String = Slot02.Text.Replace(LookupTables4.GetString(393197450), LookupTables6.GetString(393197354))
                Slot02.Text = replaced
            End If
            If DateBox.Text <> LookupTables3.GetString(393197369) Then
                Dim replaced As String = DateBox.Text.Replace(LookupTables5.GetString(393197369), Lexicon.GetString(393197374))
                DateBox.Text = replaced
            End If
            If KeywordBox.Text <> LookupTables4.GetString(393197363) Then
                Dim replaced As String = KeywordBox.Text.Replace(StringTable.GetString(393197427), LookupTables7.GetString(393197369))
                KeywordBox.Text = replaced
            End If

            ' The body never indexes records itself, so each pass sees different text only through
            ' what MoveToNextRecord changes on the form.
            Me.MoveToNextRecord()
            ' GetInputState returns nonzero when mouse or keyboard input is waiting, so DoEvents
            ' runs only then, keeping the form responsive without pumping messages on every pass.
            If GetInputState() <> 0 Then
                System.Windows.Forms.Application.DoEvents()
            End If
            ' With RadioButton02 checked, messages are pumped on every pass regardless of pending
            ' input, and twice when input was also waiting. User event handlers can then run while
            ' the loop is still in progress.
            If RadioButton02.Checked Then
                System.Windows.Forms.Application.DoEvents()
            End If
        Next

        ' After the last MoveToNextRecord this returns the grid to the same position it started
        ' from.
        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)
    End Sub
End Class
End Namespace
