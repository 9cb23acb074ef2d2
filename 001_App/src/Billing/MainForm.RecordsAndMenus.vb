' Saves the current billing record to MySQL and opens the account's other windows from this form.
' ValidateAndSave chooses between UpdateRecord and InsertRecord. Both save paths convert the
' amount boxes through TryReadAmount, build a connection string from the login form's last server,
' user and password boxes, and run one command with 49 named parameters. The button and menu
' handlers copy chosen boxes into shared names such as CodeBox and EntryTextBox31 before showing a
' modal window that reads them, so those assignments must come before ShowDialog. OnResetClick
' acts on the value a window leaves in FilterBox and then clears it.
Imports MySql.Data.MySqlClient
Imports ResourceStrings
Imports MessageStrings

Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits Form

    ''' <summary>
    ''' The first test wins. When AttorneyLettersBox holds the looked-up marker, the record is
    ''' updated and the required-box check is skipped. Otherwise, if any of PathBox, UserBox,
    ''' EmailBox3 or PasswordBox matches the blank value, an error box is shown and nothing is
    ''' written. Only when all four are filled is a new record inserted.
    ''' </summary>
    Private Sub ValidateAndSave()
        If AttorneyLettersBox.Text = StringTables.GetString(1577521144) Then
            UpdateRecord()
        ElseIf PathBox.Text.Trim = StringTables.GetString(1577521140) Or UserBox.Text.Trim = StringTables.GetString(1577521140) Or EmailBox3.Text.Trim = LookupTables7.GetString(393197369) Or PasswordBox.Text.Trim = Lexicon.GetString(393197374) Then
            MessageBox.Show(Lexicon.GetString(393196819), LookupTables5.GetString(393196828), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            InsertRecord()
        End If
    End Sub

    ''' <summary>
    ''' Collects form text into local strings and converts the debit, credit and fixed amount boxes.
    ''' It then opens a new connection and runs a single insert command. A failed amount conversion
    ''' returns early, and nothing is written.
    ''' </summary>
    Private Sub InsertRecord()
        Dim mysqlconn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim DataAdapterMemoCode As New MySqlDataAdapter
        ' MemoCode puts SearchBox text between two looked-up strings and is sent as one of the
        ' later parameters.
        Dim MemoCode As String = LookupTables4.GetString(393196835) & SearchBox.Text & LookupTables.GetString(393196827)
        Dim timestring As String = Now.ToShortTimeString
        Dim entrydate As String = Now.ToShortDateString
        Dim accountCode As String = LookupTables5.GetString(393197062)
        ' The record's year, month and day come from DateTimePicker1. entrydate, by contrast,
        ' holds the day the save actually ran.
        Dim yearstring As String = CStr(DateTimePicker1.Value.Year)
        Dim monthstring As String = CStr(DateTimePicker1.Value.Month)
        Dim daystring As String = CStr(DateTimePicker1.Value.Day)
        Dim separator As String = LookupTables2.Lookup(393197095)
        ' CStr on an Integer adds no leading zero. For example, month 3 and day 5 give monthstring
        ' "3" and daystring "5", so datestring is the year, separator, 3, separator, 5.
        Dim datestring As String = yearstring & separator & monthstring & separator & daystring
        Dim source As String = LookupTables3.GetString(393196837)
        ' Joins the text of PathBox, PhoneBox2, UserBox, EmailBox3 and PasswordBox, in that order,
        ' with looked-up pieces between them, and sends the result as a single parameter.
        Dim memofile As String = PathBox.Text & LookupTables6.GetString(393196825) & PhoneBox2.Text & LookupTables5.GetString(393196842) & UserBox.Text & LookupTables7.GetString(393196828) & StringTables.GetString(1577520895) & EmailBox3.Text & LookupTables.GetString(393197070) & PasswordBox.Text

        Dim amt As Double
        Dim TextDebit As String
        ' When ZipBox matches the blank value, TextDebit is never assigned and reaches its
        ' parameter as Nothing. Non-numeric text in an amount box shows the conversion error and
        ' ends the save before the connection is opened.
        If ZipBox.Text.Trim <> LookupTables7.GetString(393197369) Then
            ' TryReadAmount shows the conversion message itself, so this line only has to stop the
            ' save.
            If Not TryReadAmount(ZipBox, amt) Then Exit Sub
            TextDebit = Format(amt, LookupTables6.GetString(393197147))
        End If


        Dim TextCredit As String, TextVal As String
        Dim amt1 As Double

        ' A blank RegionBox gives fixed looked-up values for both TextVal and TextCredit.
        ' Otherwise the amount is negated and formatted twice with different format strings, so
        ' entering 125.5 stores -125.5 in both.
        If RegionBox.Text.Trim = LookupTables7.GetString(393197369) Then
            TextVal = LookupTables4.GetString(393196817)
            TextCredit = LookupTables2.Lookup(393197278)
        Else
            If Not TryReadAmount(RegionBox, amt1) Then Exit Sub
            amt1 = amt1 * -1
            TextVal = Format(amt1, Lexicon.GetString(393197059))
            TextCredit = Format(amt1, LookupTables7.GetString(393197256))
        End If

        Dim Fixedamt As String
        ' A blank SearchTextBox gives a looked-up default. Otherwise the amount is parsed and
        ' formatted with the same format string used for the debit.
        If SearchTextBox.Text.Trim = LookupTables3.GetString(393197369) Then
            Fixedamt = StringTable.GetString(393196833)
        Else
            Dim amt2 As Double
            If Not TryReadAmount(SearchTextBox, amt2) Then Exit Sub
            Fixedamt = Format(amt2, LookupTables6.GetString(393197147))
        End If


        ' Joins looked-up fragments with the text of LoginForm's _lastServerBox, _lastUserBox and
        ' _lastPasswordBox, so those boxes must still hold the login values whenever a save runs.
        mysqlconn.ConnectionString = StringTable.GetString(393197409) & Global.App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & Global.App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & Global.App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)
        Dim creditChartAccountID As String = StringTable.GetString(393196832)
        command.Connection = mysqlconn
        ' DBNull.Value.ToString returns String.Empty, so every emptyValue parameter carries empty
        ' text rather than DBNull.
        Dim emptyValue As String = DBNull.Value.ToString
        Try
            mysqlconn.Open()
            ' The parameter names added below must match the placeholders in this looked-up
            ' command text.
            command.CommandText = LookupTables3.GetString(393196836)
            command.Prepare()
            ' Each value is the box's text at the moment of saving. Only the amount fields are
            ' reformatted; every other box is sent as typed.
            command.Parameters.Add(LookupTables7.GetString(393196819), NameTextBox.Text)
            command.Parameters.Add(LookupTables3.GetString(393197171), SearchBox.Text)
            command.Parameters.Add(LookupTables5.GetString(393196819), SearchTextBox2.Text)
            command.Parameters.Add(LookupTables2.Lookup(393196817), TitleBox.Text)
            command.Parameters.Add(LookupTables6.GetString(393196824), EntryBox.Text)
            command.Parameters.Add(LookupTables7.GetString(393196818), NoteBox.Text)
            command.Parameters.Add(LookupTables3.GetString(393196827), NameBox2.Text)
            command.Parameters.Add(LookupTables5.GetString(393196818), PathBox.Text)
            command.Parameters.Add(LookupTables2.Lookup(393196816), PhoneBox2.Text)
            command.Parameters.Add(LookupTables6.GetString(393196831), UserBox.Text)
            command.Parameters.Add(LookupTables7.GetString(393196817), EmailBox3.Text)
            command.Parameters.Add(LookupTables3.GetString(393196826), PasswordBox.Text)
            command.Parameters.Add(LookupTables5.GetString(393196817), PhoneBox.Text)
            command.Parameters.Add(LookupTables2.Lookup(393196823), DetailBox.Text)
            command.Parameters.Add(LookupTables6.GetString(393196830), CountryBox.Text)
            command.Parameters.Add(LookupTables7.GetString(393196816), ZipBox.Text)
            command.Parameters.Add(LookupTables3.GetString(393196825), TextDebit)
            command.Parameters.Add(LookupTables4.GetString(393196816), StreetBox.Text)
            command.Parameters.Add(StringTable.GetString(393196839), TextCredit)
            command.Parameters.Add(LookupTables2.Lookup(393196822), TextVal)
            command.Parameters.Add(LookupTables.GetString(393196826), CompanyBox.Text)
            command.Parameters.Add(Lexicon.GetString(393196818), SearchTextBox.Text)
            command.Parameters.Add(StringTables.GetString(1577520528), Fixedamt)
            command.Parameters.Add(LookupTables3.GetString(393196824), datestring)
            command.Parameters.Add(LookupTables4.GetString(393196823), entrydate)
            command.Parameters.Add(LookupTables5.GetString(393196816), ReversePaymentLetterNameBox.Text)
            command.Parameters.Add(LookupTables2.Lookup(393196821), WebsiteBox.Text)
            command.Parameters.Add(LookupTables6.GetString(393196829), source)
            command.Parameters.Add(Lexicon.GetString(393196817), monthstring)
            command.Parameters.Add(LookupTables7.GetString(393196823), daystring)
            command.Parameters.Add(StringTables.GetString(1577520529), yearstring)
            command.Parameters.Add(LookupTables3.GetString(393196831), memofile)
            command.Parameters.Add(LookupTables4.GetString(393196822), emptyValue)
            command.Parameters.Add(LookupTables5.GetString(393196823), emptyValue)
            command.Parameters.Add(StringTable.GetString(393196838), emptyValue)
            command.Parameters.Add(LookupTables2.Lookup(393196820), emptyValue)
            command.Parameters.Add(LookupTables.GetString(393196825), emptyValue)
            command.Parameters.Add(LookupTables6.GetString(393196828), MemoCode)
            command.Parameters.Add(LookupTables7.GetString(393196822), creditChartAccountID)
            command.Parameters.Add(StringTables.GetString(1577520530), emptyValue)
            command.Parameters.Add(LookupTables3.GetString(393196830), emptyValue)
            command.Parameters.Add(LookupTables4.GetString(393196821), emptyValue)
            command.Parameters.Add(LookupTables5.GetString(393196822), emptyValue)
            command.Parameters.Add(StringTable.GetString(393196837), emptyValue)
            command.Parameters.Add(LookupTables2.Lookup(393196811), emptyValue)
            command.Parameters.Add(LookupTables.GetString(393196824), emptyValue)
            command.Parameters.Add(LookupTables6.GetString(393196819), emptyValue)
            command.Parameters.Add(Lexicon.GetString(393196816), emptyValue)
            command.Parameters.Add(LookupTables7.GetString(393196821), emptyValue)

            ' The affected-row count is ignored, and a successful save shows no message.
            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            ' Only MySqlException is caught here. Any other exception leaves the method, although
            ' the Finally block still runs.
            MsgBox(LookupTables3.GetString(393197368) & myerror.Message)
        Finally
            ' Runs on every way out of the Try, so the connection is not left open after a failed
            ' Open, a failed command or a success.
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Follows InsertRecord step for step, with different lookups for the command text, parameter
    ''' names, memo pieces and format strings. The six parameters taken from NameBox2, PathBox,
    ''' PhoneBox2, UserBox, EmailBox3 and PasswordBox in the insert come here from NameTextBox2,
    ''' EmailTextBox2, PhoneTextBox, AddressTextBox, CityTextBox and ZipTextBox.
    ''' </summary>
    Private Sub UpdateRecord()
        Dim mysqlconn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim DataAdapterMemoCode As New MySqlDataAdapter
        Dim MemoCode As String = LookupTables3.GetString(393196854) & SearchBox.Text & LookupTables2.Lookup(393196810)
        Dim timestring As String = Now.ToShortTimeString
        Dim entrydate As String = Now.ToShortDateString
        Dim accountCode As String = LookupTables4.GetString(393197392)
        Dim yearstring As String = CStr(DateTimePicker1.Value.Year)
        Dim monthstring As String = CStr(DateTimePicker1.Value.Month)
        Dim daystring As String = CStr(DateTimePicker1.Value.Day)
        Dim separator As String = StringTable.GetString(393197537)
        Dim datestring As String = yearstring & separator & monthstring & separator & daystring
        Dim source As String = StringTables.GetString(1577520531)
        ' Builds the memo from EmailTextBox2, PhoneTextBox, AddressTextBox, two looked-up pieces,
        ' CityTextBox and ZipTextBox.
        Dim memofile As String = EmailTextBox2.Text & LookupTables.GetString(393196831) & PhoneTextBox.Text & LookupTables4.GetString(393196839) & AddressTextBox.Text & Lexicon.GetString(393196823) & LookupTables7.GetString(393197159) & CityTextBox.Text & LookupTables2.Lookup(393197074) & ZipTextBox.Text

        Dim amt As Double
        Dim TextDebit As String
        ' As in the insert, a blank ZipBox leaves TextDebit unassigned, and it is passed on as
        ' Nothing.
        If ZipBox.Text.Trim <> Lexicon.GetString(393197374) Then
            If Not TryReadAmount(ZipBox, amt) Then Exit Sub
            TextDebit = Format(amt, LookupTables.GetString(393197123))
        End If


        Dim TextCredit As String, TextVal As String
        Dim amt1 As Double

        ' Same rule as the insert: a blank RegionBox gives fixed values, and anything else is
        ' negated before formatting.
        If RegionBox.Text.Trim = Lexicon.GetString(393197374) Then
            TextVal = LookupTables3.GetString(393196829)
            TextCredit = StringTable.GetString(393197307)
        Else
            If Not TryReadAmount(RegionBox, amt1) Then Exit Sub
            amt1 = amt1 * -1
            TextVal = Format(amt1, LookupTables6.GetString(393197147))
            TextCredit = Format(amt1, Lexicon.GetString(393197267))
        End If

        Dim Fixedamt As String
        ' A blank SearchTextBox gives a looked-up default; any other text is parsed as the fixed
        ' amount.
        If SearchTextBox.Text.Trim = StringTables.GetString(1577521140) Then
            Fixedamt = LookupTables5.GetString(393196821)
        Else
            Dim amt2 As Double
            If Not TryReadAmount(SearchTextBox, amt2) Then Exit Sub
            Fixedamt = Format(amt2, LookupTables.GetString(393197123))
        End If


        ' Built from the same three LoginForm boxes as the insert's connection string, between
        ' different looked-up fragments.
        mysqlconn.ConnectionString = LookupTables5.GetString(393197375) & Global.App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & Global.App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & Global.App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)
        Dim creditChartAccountID As String = LookupTables5.GetString(393196820)
        command.Connection = mysqlconn
        Dim emptyValue As String = DBNull.Value.ToString
        Try
            mysqlconn.Open()
            command.CommandText = StringTables.GetString(1577520540)
            command.Prepare()
            command.Parameters.Add(Lexicon.GetString(393197163), NameTextBox.Text)
            command.Parameters.Add(StringTables.GetString(1577520541), SearchBox.Text)
            command.Parameters.Add(LookupTables4.GetString(393196820), SearchTextBox2.Text)
            command.Parameters.Add(StringTable.GetString(393196836), TitleBox.Text)
            command.Parameters.Add(LookupTables.GetString(393196830), EntryBox.Text)
            command.Parameters.Add(Lexicon.GetString(393196822), NoteBox.Text)
            command.Parameters.Add(StringTables.GetString(1577520542), NameTextBox2.Text)
            command.Parameters.Add(LookupTables4.GetString(393196811), EmailTextBox2.Text)
            command.Parameters.Add(StringTable.GetString(393196827), PhoneTextBox.Text)
            command.Parameters.Add(LookupTables.GetString(393196829), AddressTextBox.Text)
            command.Parameters.Add(Lexicon.GetString(393196821), CityTextBox.Text)
            command.Parameters.Add(StringTables.GetString(1577520543), ZipTextBox.Text)
            command.Parameters.Add(LookupTables4.GetString(393196810), PhoneBox.Text)
            command.Parameters.Add(StringTable.GetString(393196826), DetailBox.Text)
            command.Parameters.Add(LookupTables.GetString(393196828), CountryBox.Text)
            command.Parameters.Add(Lexicon.GetString(393196820), ZipBox.Text)
            command.Parameters.Add(StringTables.GetString(1577520536), TextDebit)
            command.Parameters.Add(LookupTables3.GetString(393196828), StreetBox.Text)
            command.Parameters.Add(LookupTables5.GetString(393196811), TextCredit)
            command.Parameters.Add(StringTable.GetString(393196825), TextVal)
            command.Parameters.Add(LookupTables2.Lookup(393196828), CompanyBox.Text)
            command.Parameters.Add(LookupTables6.GetString(393196818), SearchTextBox.Text)
            command.Parameters.Add(LookupTables7.GetString(393196820), Fixedamt)
            command.Parameters.Add(StringTables.GetString(1577520537), datestring)
            command.Parameters.Add(LookupTables3.GetString(393196819), entrydate)
            command.Parameters.Add(LookupTables4.GetString(393196809), ReversePaymentLetterNameBox.Text)
            command.Parameters.Add(StringTable.GetString(393196824), WebsiteBox.Text)
            command.Parameters.Add(LookupTables.GetString(393196819), source)
            command.Parameters.Add(LookupTables6.GetString(393196817), monthstring)
            command.Parameters.Add(Lexicon.GetString(393196811), daystring)
            command.Parameters.Add(LookupTables7.GetString(393196811), yearstring)
            command.Parameters.Add(StringTables.GetString(1577520538), memofile)
            command.Parameters.Add(LookupTables3.GetString(393196818), emptyValue)
            command.Parameters.Add(LookupTables4.GetString(393196808), emptyValue)
            command.Parameters.Add(LookupTables5.GetString(393196810), emptyValue)
            command.Parameters.Add(StringTable.GetString(393196831), emptyValue)
            command.Parameters.Add(LookupTables2.Lookup(393196809), emptyValue)
            command.Parameters.Add(LookupTables.GetString(393196818), MemoCode)
            command.Parameters.Add(Lexicon.GetString(393196810), creditChartAccountID)
            command.Parameters.Add(LookupTables7.GetString(393196810), emptyValue)
            command.Parameters.Add(StringTables.GetString(1577520539), emptyValue)
            command.Parameters.Add(LookupTables3.GetString(393196817), emptyValue)
            command.Parameters.Add(LookupTables4.GetString(393196815), emptyValue)
            command.Parameters.Add(LookupTables5.GetString(393196809), emptyValue)
            command.Parameters.Add(StringTable.GetString(393196830), emptyValue)
            command.Parameters.Add(LookupTables2.Lookup(393196808), emptyValue)
            command.Parameters.Add(LookupTables.GetString(393196817), emptyValue)
            command.Parameters.Add(LookupTables6.GetString(393196816), emptyValue)
            command.Parameters.Add(Lexicon.GetString(393196809), emptyValue)

            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            ' Only database errors are reported here, prefixed with a looked-up text. The Finally
            ' block below closes the connection in every case.
            MsgBox(StringTables.GetString(1577521119) & myerror.Message)
        Finally
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' CDbl parses with the current culture. For example, "12.50" sets value to 12.5 and returns
    ''' True, while empty or non-numeric text raises InvalidCastException, whose message is shown
    ''' before False is returned. On failure value is never assigned, so it keeps what the caller
    ''' passed in, which is zero for the fresh Doubles used above.
    ''' </summary>
    Private Function TryReadAmount(ByVal box As TextBox, ByRef value As Double) As Boolean
        Try
            value = CDbl(box.Text)
            Return True
        Catch ex As InvalidCastException
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs only when EmailTextBox is not blank; otherwise an error box is shown. It copies boxes
    ''' into shared names, stores the grid's current row, then shows FeeSummaryForm modally.
    ''' </summary>
    Private Sub OnOpenRecordClick(ByVal sender As Object, ByVal e As EventArgs) Handles SubmitButton.Click
        If EmailTextBox.Text.Trim <> LookupTables4.GetString(393197363) Then
            CodeBox = NameTextBox
            ContactBox2 = SearchTextBox
            EntryTextBox32 = AmountBox2
            EntryTextBox33 = QuantityBox
            EntryTextBox34 = DiscountBox2
            EntryTextBox35 = TotalBox
            CityBox2 = TaxBox
            EntryTextBox37 = ShippingBox
            BatchBox = CommentBox
            EntryTextBox47 = ExtraBox
            ContactBox2 = SearchTextBox
            EmailBox2 = TitleTextBox
            EntryTextBox41 = SubjectTextBox
            EntryTextBox42 = PriceTextBox
            EntryTextBox39 = ReferenceBox
            ' RefreshGrid2 later uses this index to put the selection back on the same row after a
            ' reload.
            SelectedRowIndex = ResultsGrid.CurrentCell.RowNumber
            EntryTextBox31 = FilterBox

            Dim mb As New FeeSummaryForm
            mb.ShowInTaskbar = False
            mb.ShowDialog()
        Else
            MessageBox.Show(LookupTables2.Lookup(393196841), StringTables.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If


    End Sub

    ''' <summary>
    ''' Treats FilterBox as a message slot filled by the windows opened from this form. Three
    ''' looked-up values each trigger an action: reload the grid, update control states, or reopen
    ''' the record window.
    ''' </summary>
    Private Sub OnResetClick(ByVal sender As Object, ByVal e As EventArgs) Handles ResetButton.Click
        If FilterBox.Text = LookupTables.GetString(393197487) Then

            RefreshGrid2()

        End If

        If FilterBox.Text = LookupTables4.GetString(393196814) Then

            UpdateControlStates()

        End If

        If FilterBox.Text = Lexicon.GetString(393196808) Then

            ' PerformClick raises SubmitButton.Click at once, so OnOpenRecordClick runs here,
            ' before FilterBox is cleared.
            Me.SubmitButton.PerformClick()

        End If


        ' Overwrites the slot after the checks, so the same value cannot trigger an action again
        ' on the next click.
        FilterBox.Text = StringTable.GetString(393197363)
    End Sub


    ''' <summary>
    ''' Does nothing while Activation.MainForm.LastStatus equals the looked-up value. When
    ''' ActiveFilter matches, it reloads through LoadGridData and returns without restoring the row.
    ''' Otherwise it reloads according to the two radio buttons, which are tested independently, and
    ''' then restores SelectedRowIndex even if neither button is checked.
    ''' </summary>
    Private Sub RefreshGrid2()
        If Global.Activation.MainForm.LastStatus = LookupTables3.GetString(393197334) Then
            Exit Sub
        End If
        If ActiveFilter = Lexicon.GetString(393197401) Then
            LoadGridData()
            Exit Sub
        End If
        If RadioButton1.Checked Then
            LoadDataForDay()
        End If
        If RadioButton2.Checked Then
            LoadDataByDateRange()
        End If
        ' Uses the index saved in OnOpenRecordClick so the grid's cursor and highlight return to
        ' the same row.
        Me.ResultsGrid.CurrentRowIndex = SelectedRowIndex
        Me.ResultsGrid.Select(SelectedRowIndex)
    End Sub

    Private Sub OnSelectItemClick(ByVal sender As Object, ByVal e As EventArgs) Handles SubmitButton3.Click

        ' SelectionForm receives FilterBox through EntryTextBox31 and can leave a value there for
        ' OnResetClick to act on.
        EntryTextBox31 = FilterBox
        Dim mb As New Global.Activation.SelectionForm

        mb.ShowInTaskbar = False
        mb.ShowDialog()

    End Sub

    ' The payment plan of the current account: it reads the boxes LoadRecords publishes.
    Private Sub OnPaymentPlanClick(ByVal sender As Object, ByVal e As EventArgs) Handles HelpButton.Click
        CodeBox = NameTextBox
        EntryTextBox30 = NotesTextBox
        EntryTextBox04 = TitleBox
        EntryTextBox06 = NoteBox
        EntryTextBox07 = InfoTextBox2
        DescriptionBox = PathBox
        CategoryBox = UserBox
        DateBox = EmailBox3
        AddressBox = PasswordBox
        ContactBox2 = SearchTextBox
        ' This is the MainForm in the App.Ui namespace, a separate class from this Billing form,
        ' shown modally.
        Dim mb As New Global.App.Ui.MainForm
        mb.ShowInTaskbar = False
        mb.ShowDialog()
    End Sub

    ' The account's log; LogViewerForm reads CodeBox.
    Private Sub OnLogClick(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton3.Click
        ' The assignment must precede creating and showing the viewer, since the viewer reads
        ' CodeBox.
        CodeBox = NameTextBox
        Dim mb As New Global.App.Controls.LogViewerForm
        mb.ShowInTaskbar = False
        mb.ShowDialog()
    End Sub

    ' The task type of the current account: ClaimForm reads StatusLabel and CodeBox.
    Private Sub OnTaskTypeClick(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        CodeBox = NameTextBox
        ' Copies TotalLabel2 into StatusLabel so ClaimForm sees the current total text.
        StatusLabel = TotalLabel2
        Dim mb As New Global.App.Forms.ClaimForm
        mb.ShowInTaskbar = False
        mb.ShowDialog()
    End Sub

    ' The windows that work on MainTable write their outcome into FilterBox, as the search does.
    Private Sub OnUnpaidClick(ByVal sender As Object, ByVal e As EventArgs) Handles ReportMenuItem.Click
        ' PaymentForm gets FilterBox through EntryTextBox31, in the same way as the other
        ' MainTable windows.
        EntryTextBox31 = FilterBox
        Dim mb As New Global.App.Ui.PaymentForm
        mb.ShowInTaskbar = False
        mb.ShowDialog()
    End Sub

    Private Sub OnCashImportClick(ByVal sender As Object, ByVal e As EventArgs) Handles HelpMenuItem.Click
        ' PaymentReportForm receives FilterBox the same way before it is shown modally.
        EntryTextBox31 = FilterBox
        Dim mb As New Global.App.Ui.PaymentReportForm
        mb.ShowInTaskbar = False
        mb.ShowDialog()
    End Sub

    Private Sub OnTransactionsClick(ByVal sender As Object, ByVal e As EventArgs) Handles ExportMenuItem.Click
        EntryTextBox31 = FilterBox
        ' The Activation MainForm is also the form whose LastStatus RefreshGrid2 checks before
        ' reloading.
        Dim mb As New Global.Activation.MainForm
        mb.ShowInTaskbar = False
        mb.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes the current record after two checks. A blank NotesTextBox stops with an error, and
    ''' an EmailTextBox matching a looked-up value stops with a warning. Otherwise the user must
    ''' answer Yes to a confirmation before anything is deleted.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click

        If NotesTextBox.Text.Trim = Lexicon.GetString(393197374) Then
            MessageBox.Show(LookupTables3.GetString(393196816), LookupTables.GetString(393197373), MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf EmailTextBox.Text.Trim = LookupTables2.Lookup(393197269) Then
            MessageBox.Show(Lexicon.GetString(393196815), LookupTables5.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf MessageBox.Show(Lexicon.GetString(393196814), LookupTables5.GetString(393197402), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            ' ResetForm runs only after DeleteRecord returns, and only on the Yes path.
            DeleteRecord()

            ResetForm()

        End If
    End Sub

End Class

End Namespace
