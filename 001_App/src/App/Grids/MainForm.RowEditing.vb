Imports App.Lookup
Imports Messages

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the name and filter editors into the bound fields of every record, one record per
    ''' step. The later fill handlers follow the same pattern.
    ''' </summary>
    Private Sub ProcessAllRows(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot32.DoubleClick

        ' The pass must start at the first record, because each step writes to the current record
        ' and then moves on.
        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        ' A pass runs once per record. With 3 records, J runs 1 to 3 and writes positions 0, 1 and
        ' 2. With 0 records the loop body never runs.
        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim I As Integer = CInt(rowCount.ToString)
        Dim intTotal As Integer
        Dim J As Integer

        intTotal = I
        Dim StartCount As Integer = 1

        For J = StartCount To intTotal

            ' The source text is read again on every step. Because DoEvents can run inside the
            ' loop, an edit made during the pass reaches only the later records.
            Slot32.Text = NameTextBox.Text
            Slot33.Text = FilterTextBox.Text

            ' The write must come before the move, or the first record would be skipped and the
            ' move past the last record would carry the value.
            MoveToNextRecord()

            ' Pending messages are pumped only when GetInputState returns nonzero, so a pass with
            ' no input does not yield on every record.
            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            ' While this option is checked, messages are pumped on every record, whatever
            ' GetInputState reports.
            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        ' Every pass ends with the grid back on the first record.
        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Fills three fields per record from the email, address and city editors in a single pass.
    ''' </summary>
    Private Sub CopyRowFieldsToEditors(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot35.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim I As Integer = CInt(rowCount.ToString)
        Dim intTotal As Integer
        Dim J As Integer

        intTotal = I
        Dim StartCount As Integer = 1

        For J = StartCount To intTotal

            Slot35.Text = EmailTextBox.Text
            Slot37.Text = AddressTextBox.Text
            Slot36.Text = CityTextBox.Text

            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' The value check runs before any record is touched. A match warns, puts focus back on the
    ''' editor and writes nothing. The grid has already been moved to the first record at that
    ''' point.
    ''' </summary>
    Private Sub ValidateRequiredField(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot38.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim I As Integer = CInt(rowCount.ToString)
        Dim intTotal As Integer = I
        Dim J As Integer

        ' Compared with the string from the lookup table, not with a literal. Changing that entry
        ' changes which input is refused.
        If CommentTextBox.Text = LookupTables4.GetString(393197363) Then
            MessageBox.Show(LookupTables2.Lookup(393195809), StringTables.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Information)
            CommentTextBox.Focus()
            Exit Sub
        End If

        Dim StartCount As Integer = 1

        For J = StartCount To intTotal

            Slot38.Text = CommentTextBox.Text
            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Turns on the save, reset and entry controls used by the fill handlers.
    ''' </summary>
    Private Sub EnableEditButtons(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstMenuItem.Click

        SaveButton.Enabled = True
        CategoryBox.Enabled = True
        ResetButton.Enabled = True
        NameBox2.Enabled = True
    End Sub

    ''' <summary>
    ''' Every record gets the combo's SelectedValue converted with CStr, not its displayed text.
    ''' </summary>
    Private Sub CopySelectedValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox01.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim I As Integer = CInt(rowCount.ToString)
        Dim intTotal As Integer
        Dim J As Integer

        intTotal = I
        Dim StartCount As Integer = 1

        For J = StartCount To intTotal

            InputBox01.Text = CStr(CategoryBox.SelectedValue)
            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Same check-then-fill shape as ValidateRequiredField, using NameBox2.
    ''' </summary>
    Private Sub ValidateSelectedField(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox02.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim intaaTotal As Integer = CInt(rowCount.ToString)
        Dim intaaTotal2 As Integer = intaaTotal
        Dim J As Integer

        If NameBox2.Text = LookupTables7.GetString(393197369) Then
            MessageBox.Show(LookupTables4.GetString(393195959), LookupTables6.GetString(393197365), MessageBoxButtons.OK, MessageBoxIcon.Information)
            NameBox2.Focus()
            Exit Sub
        End If

        Dim StartaaCount As Integer = 1

        For J = StartaaCount To intaaTotal2

            InputBox02.Text = NameBox2.Text
            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Has no check on the source value, so whatever TypeBox holds, including nothing, is written
    ''' to every record.
    ''' </summary>
    Private Sub CopyLinkedField(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox13.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim intaaTotal As Integer = CInt(rowCount.ToString)
        Dim intaaTotal2 As Integer = intaaTotal
        Dim J As Integer

        Dim StartaaCount As Integer = 1

        For J = StartaaCount To intaaTotal2

            InputBox13.Text = TypeBox.Text
            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Writes the NoteBox text, then the separator string from the lookup table, then the TotalBox
    ''' text. With "A" and "B" the field gets A, the separator, then B. Both parts are read again on
    ''' every step.
    ''' </summary>
    Private Sub ConcatenateFields(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox14.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim intaaTotal As Integer = CInt(rowCount.ToString)
        Dim intaaTotal2 As Integer = intaaTotal
        Dim J As Integer

        Dim StartaaCount As Integer = 1

        For J = StartaaCount To intaaTotal2

            Dim firstPart, secondPart As String

            firstPart = NoteBox.Text
            secondPart = TotalBox.Text

            InputBox14.Text = firstPart + StringTable.GetString(393197120) + secondPart

            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Refuses the fill when FilterBox2 matches the looked-up value.
    ''' </summary>
    Private Sub ValidateOptionalField(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox03.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim intaaTotal As Integer = CInt(rowCount.ToString)
        Dim intaaTotal2 As Integer = intaaTotal
        Dim J As Integer

        If FilterBox2.Text = LookupTables.GetString(393197369) Then
            MessageBox.Show(LookupTables7.GetString(393196228), StringTable.GetString(393197322), MessageBoxButtons.OK, MessageBoxIcon.Information)
            FilterBox2.Focus()
            Exit Sub
        End If

        Dim StartaaCount As Integer = 1

        For J = StartaaCount To intaaTotal2

            InputBox03.Text = FilterBox2.Text
            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Refuses the fill when PhoneBox2 matches the looked-up value.
    ''' </summary>
    Private Sub VerifyFieldValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox04.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim intaaTotal As Integer = CInt(rowCount.ToString)
        Dim intaaTotal2 As Integer = intaaTotal
        Dim J As Integer

        If PhoneBox2.Text = LookupTables2.Lookup(393197357) Then
            MessageBox.Show(Lexicon.GetString(393195960), LookupTables5.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Information)
            PhoneBox2.Focus()
            Exit Sub
        End If

        Dim StartaaCount As Integer = 1

        For J = StartaaCount To intaaTotal2

            InputBox04.Text = PhoneBox2.Text
            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Rebuilds the table style only; it does not reread the records.
    ''' </summary>
    Private Sub ReloadData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton3.Click

        InitializeTableStyle()

    End Sub

    ''' <summary>
    ''' Fills every record from EmailBox2 after the same kind of value check.
    ''' </summary>
    Private Sub SyncFieldsFromRows(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox05.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim I As Integer = CInt(rowCount.ToString)
        Dim intTotal As Integer = I
        Dim J As Integer

        If EmailBox2.Text = LookupTables4.GetString(393197363) Then
            MessageBox.Show(LookupTables2.Lookup(393195808), StringTables.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Information)
            EmailBox2.Focus()
            Exit Sub
        End If

        Dim StartCount As Integer = 1

        For J = StartCount To intTotal

            InputBox05.Text = EmailBox2.Text
            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Fills every record from UserBox2 after the same kind of value check.
    ''' </summary>
    Private Sub CheckSelectedEntry(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox06.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim intaaTotal As Integer = CInt(rowCount.ToString)
        Dim intaaTotal2 As Integer = intaaTotal
        Dim J As Integer

        If UserBox2.Text = LookupTables3.GetString(393197369) Then
            MessageBox.Show(StringTable.GetString(393195782), LookupTables7.GetString(393197363), MessageBoxButtons.OK, MessageBoxIcon.Information)
            UserBox2.Focus()
            Exit Sub
        End If

        Dim StartaaCount As Integer = 1

        For J = StartaaCount To intaaTotal2

            InputBox06.Text = UserBox2.Text
            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Fills every record from SortBox. The refused value comes from a different table than the
    ''' other checks use.
    ''' </summary>
    Private Sub CheckEntryLength(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox07.DoubleClick

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

        Dim rowCount As Integer = Me.BindingContext(Records).Count
        Dim intaaTotal As Integer = CInt(rowCount.ToString)
        Dim intaaTotal2 As Integer = intaaTotal
        Dim J As Integer

        If SortBox.Text = StringTables.GetString(1577521140) Then
            MessageBox.Show(LookupTables5.GetString(393195793), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Information)
            SortBox.Focus()
            Exit Sub
        End If

        Dim StartaaCount As Integer = 1

        For J = StartaaCount To intaaTotal2

            InputBox07.Text = SortBox.Text
            MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' The layout buttons below each rebuild one grid style and do not move through the records.
    ''' </summary>
    Private Sub ResetView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton1.Click

        CreateMainGridStyle()
    End Sub

    Private Sub SaveView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton2.Click

        CreateSummaryGridStyle()

    End Sub

    Private Sub ExportView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton3.Click

        BuildFirstTableStyle()
    End Sub

    Private Sub PrintView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton4.Click

        BuildSecondTableStyle()
    End Sub

    Private Sub ClearForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearMenuItem.Click

        SearchRows()

    End Sub

End Class
End Namespace
