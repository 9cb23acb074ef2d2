' Fills one bound field across every record of Records, using handlers that run when a field is
' double-clicked. Most handlers share one pattern. They select grid row 0 and loop once per record
' in BindingContext(Records).Count. On each pass they write a value into the field and call
' MoveToNextRecord, then pump messages. At the end they select row 0 again. The value must be
' written before MoveToNextRecord so that it lands on the record that is current at that moment.
' Two button handlers combine two text boxes into StatusLabel, and UpdateRowCountLabel shows the
' record count.
Imports ChilkatDotNet
Imports System.Net.Mail
Imports USAePayAPI
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Data.Sql
Imports System.Text

Imports _Excel = Microsoft.Office.Interop.Excel

Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Report


Imports App.Lookup
Imports Messages

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has an empty body, so calling it changes nothing on the form.
    ''' </summary>
    Private Sub InitializeLayout()

    End Sub

    ''' <summary>
    ''' Numbers the records in FilterBox as prefix plus a counter. For example, with prefix "A",
    ''' start 10 and three records, the records get A10, A11 and A12 in row order from the first
    ''' row.
    ''' </summary>
    Private Sub RunNumberedSequence(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterBox.DoubleClick
        ' Starting from row 0 means the loop's pass count, which equals the record count, covers
        ' each record once from the top.
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        ' Converting the count to text and back yields the same integer as LookupCount.
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        ' Stops before any record changes when the start number matches this guard value. Other
        ' text that isn't an integer, or a value outside the Integer range, stops it the same way
        ' below.
        If (StartNumberBox.Text = StringTables.GetString(1577521140)) Then
            MessageBox.Show(LookupTables5.GetString(393195795), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Information)
            StartNumberBox.Focus()
            Exit Sub
        End If

        Dim TextNumber As Integer
        Try
            ' CInt accepts numeric text such as "12" and rounds fractions with banker's rounding,
            ' so "2.5" becomes 2. Text like "abc" throws InvalidCastException, and "3000000000"
            ' throws OverflowException.
            TextNumber = CInt(StartNumberBox.Text)
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            MessageBox.Show(LookupTables5.GetString(393195795), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Information)
            StartNumberBox.Focus()
            Exit Sub
        End Try

        Dim TextString As String
        ' The prefix is read once before the loop, so edits made to NumberPrefixBox while DoEvents
        ' runs do not change later records.
        TextString = NumberPrefixBox.Text

        For i = 1 To totalCount

            Dim tempString As String
            ' Plain concatenation with no padding, so a start of 9 gives "A9" followed by "A10".
            tempString = TextString + TextNumber.ToString
            FilterBox.Text = tempString

            MoveToNextRecord()
            TextNumber = TextNumber + 1

            ' GetInputState is nonzero when mouse or keyboard input is waiting, and only then are
            ' messages pumped. When RadioButton02 is checked, messages are pumped on every pass
            ' regardless of input.
            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next

        ' Returns the selection to the first record after the last pass.
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
    End Sub

    ''' <summary>
    ''' Copies FirstNameBox, LastNameBox and CompanyNameBox into NameBox, CodeBox and InputBox11.
    ''' The number of passes comes from SequenceStartBox, not from the record count, and the grid is
    ''' not reset to row 0 first, so filling starts at the current record. A value of 0 or less runs
    ''' no passes.
    ''' </summary>
    Private Sub RunSequenceWithPrefix(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameBox.DoubleClick
        If (SequenceStartBox.Text = StringTables.GetString(1577521140)) Then
            MessageBox.Show(LookupTables5.GetString(393195794), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Information)
            SequenceStartBox.Focus()
            Exit Sub
        End If

        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)

        Dim TextNumber As Integer
        Try
            TextNumber = CInt(SequenceStartBox.Text)
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            MessageBox.Show(LookupTables5.GetString(393195794), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Information)
            SequenceStartBox.Focus()
            Exit Sub
        End Try

        For i = 1 To TextNumber

            ' The source boxes are read again on each pass, so each record receives whatever those
            ' boxes show at that position.
            Me.NameBox.Text = FirstNameBox.Text
            Me.CodeBox.Text = LastNameBox.Text
            InputBox11.Text = CompanyNameBox.Text

            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next
    End Sub

    ''' <summary>
    ''' Builds SizeBox from NoteBox and TotalBox. PriceTextBox goes between them only when it
    ''' differs from the compared value.
    ''' </summary>
    Private Sub BuildDetailMessage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SizeBox.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

        Dim TermCount As Integer
        TermCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(TermCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        For i As Integer = 1 To totalCount

            Dim tAccNo As String
            Dim tSearchBy As String
            Dim tSearchByText As String

            ' All three sources are re-read on every pass, so each record combines its own
            ' displayed values.
            tAccNo = NoteBox.Text
            tSearchBy = PriceTextBox.Text
            tSearchByText = TotalBox.Text

            ' Only PriceTextBox is compared. When it equals the compared value, its text is left
            ' out and a single separator joins the other two parts.
            If (PriceTextBox.Text = LookupTables7.GetString(393197369)) Then

                SizeBox.Text = tAccNo + LookupTables6.GetString(393197296) + tSearchByText

            Else

                SizeBox.Text = tAccNo + LookupTables7.GetString(393197159) + tSearchBy + StringTable.GetString(393197120) + tSearchByText

            End If


            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If


        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)


    End Sub

    ''' <summary>
    ''' RepeatValueBox is read once, so every record receives identical text. An empty box writes
    ''' empty text into TitleBox on each record.
    ''' </summary>
    Private Sub CopyTextToNumbers(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleBox.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        Dim rep As String
        rep = RepeatValueBox.Text

        For i = 1 To totalCount
            TitleBox.Text = rep
            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
    End Sub

    ''' <summary>
    ''' The grid is reset before the guard check, so a stop still leaves row 0 selected with no
    ''' record changed.
    ''' </summary>
    Private Sub ReadRowNumberInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegionBox.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        ' Only an exact match with the compared string stops the run. Any other text, including
        ' text that differs only in case, is copied as is.
        If (ReplaceValueBox.Text = LookupTables.GetString(393197369)) Then

            MessageBox.Show(LookupTables7.GetString(393196229), StringTable.GetString(393197322), MessageBoxButtons.OK, MessageBoxIcon.Information)
            ReplaceValueBox.Focus()
            Exit Sub

        End If

        Dim rep As String
        rep = ReplaceValueBox.Text


        For i = 1 To totalCount
            RegionBox.Text = rep
            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Writes the record count followed by a fixed suffix. For example, 25 records give "25" plus
    ''' that suffix in ErrorLabel.
    ''' </summary>
    Public Sub UpdateRowCountLabel()
        ErrorLabel.Text = Me.BindingContext(Records).Count.ToString + LookupTables4.GetString(393197022)
    End Sub

    ''' <summary>
    ''' Stops with a message when CopyValueBox equals the compared string. Otherwise the box's text,
    ''' read once, is written into EmailBox on each record.
    ''' </summary>
    Private Sub ValidateAndCopyField(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailBox.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        If (CopyValueBox.Text = StringTable.GetString(393197363)) Then

            MessageBox.Show(LookupTables6.GetString(393195835), LookupTables4.GetString(393197361), MessageBoxButtons.OK, MessageBoxIcon.Information)
            CopyValueBox.Focus()
            Exit Sub

        End If

        Dim tempValue As String
        tempValue = CopyValueBox.Text

        For i As Integer = 1 To totalCount

            EmailBox.Text = tempValue
            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' CountryBox is re-read on each pass, so each record's StatusBox receives the CountryBox text
    ''' shown at that record.
    ''' </summary>
    Private Sub CopyFieldValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBox.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        For i = 1 To totalCount

            StatusBox.Text = CountryBox.Text
            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next


        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)


    End Sub

    ''' <summary>
    ''' Writes one fixed number into CityBox on every record. The table string is parsed once with
    ''' CDbl and formatted back with ToString, both in the current culture, so the written text can
    ''' differ in form from the source string. For example, "5.0" is written as "5".
    ''' </summary>
    Private Sub ComputeDoubleValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CityBox.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        Dim tSum As Double
        ' CDbl throws if the table string is not numeric in the current culture, and this happens
        ' before any record changes.
        tSum = CDbl(LookupTables5.GetString(393197268))

        For i As Integer = 1 To totalCount

            CityBox.Text = tSum.ToString
            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If


        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
    End Sub

    ''' <summary>
    ''' Joins Slot14 and Slot15, with EmailTextBox between them only when it differs from
    ''' the compared value. Each record's own field values are read on its pass.
    ''' </summary>
    Private Sub ConcatenateThreeFields(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot16.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        For i As Integer = 1 To totalCount

            Dim tAccNo As String
            Dim tSearchBy As String
            Dim tSearchByText As String


            tAccNo = Me.Slot14.Text
            tSearchBy = EmailTextBox.Text
            tSearchByText = Me.Slot15.Text

            ' Only EmailTextBox is compared. A match drops it and joins Slot14 and Slot15 with a
            ' single separator, and any other value is placed between two separators.
            If (EmailTextBox.Text = LookupTables4.GetString(393197363)) Then
                Me.Slot16.Text = tAccNo + StringTables.GetString(1577520895) + tSearchByText
            Else

                Me.Slot16.Text = tAccNo + LookupTables4.GetString(393197195) + tSearchBy + LookupTables6.GetString(393197296) + tSearchByText

            End If

            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If


        Next


        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
    End Sub

    ''' <summary>
    ''' Same join pattern as ConcatenateThreeFields, but for Slot23, TagsTextBox and Slot24
    ''' into Slot25.
    ''' </summary>
    Private Sub ComposeSummaryLine(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot25.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        For i As Integer = 1 To totalCount

            Dim tAccNo As String
            Dim tSearchBy As String
            Dim tSearchByText As String

            tAccNo = Slot23.Text
            tSearchBy = TagsTextBox.Text
            tSearchByText = Slot24.Text

            ' A match on TagsTextBox leaves its text out, and otherwise it sits between two
            ' separators, as in the other join handlers.
            If (TagsTextBox.Text = LookupTables3.GetString(393197369)) Then

                Me.Slot25.Text = tAccNo + LookupTables7.GetString(393197159) + tSearchByText


            Else

                Me.Slot25.Text = tAccNo + LookupTables3.GetString(393197309) + tSearchBy + LookupTables.GetString(393197070) + tSearchByText

            End If

            ' Here messages are pumped before MoveToNextRecord rather than after, so pending input
            ' is handled while the record just written is still current.
            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            MoveToNextRecord()

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next


        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' StartDatePicker.Text is the picker's displayed text in its current format, not a date value.
    ''' It is captured once and written into Slot34 on every record.
    ''' </summary>
    Private Sub CopyIntoField(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot34.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        Dim temp As String
        ' The text is captured before the loop, so a date changed in the picker during a run does
        ' not reach later records.
        temp = StartDatePicker.Text

        For i = 1 To totalCount

            Slot34.Text = temp
            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)


    End Sub

    ''' <summary>
    ''' Copies the end date's display text into InputBox17 on every record.
    ''' </summary>
    Private Sub TransferFieldText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox17.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        Dim rep As String
        ' The date is captured once before any record moves, so every InputBox17 gets the same
        ' text in the picker's display format.
        rep = EndDatePicker.Text

        For i As Integer = 1 To totalCount

            InputBox17.Text = rep
            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
    End Sub

    ''' <summary>
    ''' Copies the due date's display text into InputBox12 on every record.
    ''' </summary>
    Private Sub TransferNextText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox12.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim LookupCount As Integer
        LookupCount = Me.BindingContext(Records).Count
        Dim count As Integer = CInt(LookupCount.ToString)
        Dim totalCount As Integer
        totalCount = count

        Dim rep As String
        ' Like the end date copy, the due date text is fixed for the whole run and written
        ' unchanged into each record's InputBox12.
        rep = DueDatePicker.Text

        For i As Integer = 1 To totalCount

            InputBox12.Text = rep
            MoveToNextRecord()

            If (GetInputState() <> 0) Then
                Application.DoEvents()
            End If

            If (RadioButton02.Checked = True) Then
                Application.DoEvents()
            End If

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Overwrites StatusLabel with the name, a separator and the filter text. CommandButton6 sets
    ''' the same label with a different separator, so whichever button is clicked last determines
    ''' the text.
    ''' </summary>
    Private Sub SetCombinedLabelWithComma(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton5.Click
        StatusLabel.Text = NameTextBox.Text + LookupTables3.GetString(393197309) + FilterTextBox.Text
    End Sub

    Private Sub SetCombinedLabelWithSpace(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandButton6.Click
        ' Uses the same separator string that ConcatenateThreeFields places between Slot14 and
        ' Slot15 when EmailTextBox matches.
        StatusLabel.Text = NameTextBox.Text + StringTables.GetString(1577520895) + FilterTextBox.Text
    End Sub


End Class
End Namespace
