' Lets the billing main form add, change and list rows in the MySQL request and request_log
' tables, and open the entry and claim status dialogs. Each database method builds a fresh
' connection from the text last entered in the login form's server, user and password boxes, and
' closes that connection in its Finally block. ApplyButton inserts a request row and then refills
' DetailTable2 through RefreshGrid; RefreshTimer stops itself and refills MainTable for the day
' chosen in DateTimePicker1. A MySqlException is shown in a message box and not rethrown, so the
' steps that follow still run on whatever the tables hold.
Imports MySql.Data.MySqlClient
Imports ResourceStrings
Imports MessageStrings

Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks that CodeTextBox holds an amount, then inserts one request_log row. Its Details is
    ''' that amount in currency form, so 25 is stored as 'Statues Changed to $25.00' under en-US
    ''' settings, with the single quotes kept as part of the text.
    ''' </summary>
    Private Sub InsertRecord2()
        Dim cnnComm As New MySqlConnection
        Dim cmdComm As New MySqlCommand
        Dim sdaComm As New MySqlDataAdapter

        Dim CurDatetime As String = Date.Now.ToShortTimeString
        Dim TransDate As String = Date.Now.ToShortDateString

        Dim Company As String = LookupTables2.GetString(393196819)
        Dim UserName As String = Lexicon.GetString(393196831)

        ' Blank input and text that is not a number are both stopped here, before any
        ' connection is made.
        If CodeTextBox.Text.Trim = "" Then
            MessageBox.Show("Must input from the list order!", "Request Form", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim chargesTotal As Decimal
        Try
            ' CDec throws InvalidCastException for text it cannot read as a number, so "abc" shows
            ' the message and nothing is written.
            chargesTotal = CDec(CodeTextBox.Text)
        Catch ex As InvalidCastException
            MessageBox.Show("Amount must be a number!", "Request Form", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Dim chargesTotalFormatted As String
        chargesTotalFormatted = Format(chargesTotal, "Currency")

        Dim Details As String = "'" & "Statues Changed to " & chargesTotalFormatted & "'"

        ' The connection string is rebuilt from the login form's boxes on every call, so a new
        ' server or user entered there is used by the next database call.
        cnnComm.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "user = " & App.Controls.LoginForm._lastUserBox.Text & LookupTables.GetString(393197430) & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        cmdComm.Connection = cnnComm

        Try
            cnnComm.Open()

            cmdComm.CommandText = "insert into request_log (ID, Company,UserName, Details, Time, Date) " & "values(@ID, @Company, @UserName, @Details, @Time, @Date)"
            cmdComm.Prepare()

            ' These parameters are matched to the @ names in the command text, so the order of the
            ' Add calls need not follow the column list.
            cmdComm.Parameters.Add("@ID", NameTextBox.Text)
            cmdComm.Parameters.Add("@Company", Company)

            ' The time is read from the clock again here, while the date was captured when the
            ' method started.
            cmdComm.Parameters.Add("@Time", Date.Now.ToShortTimeString)
            ' @UserName receives the user name.
            cmdComm.Parameters.Add("@UserName", UserName)

            ' Both the date and the time are stored as short strings in the current culture's
            ' format, not as date values.
            cmdComm.Parameters.Add("@Date", TransDate.ToString)
            cmdComm.Parameters.Add("@Details", Details)


            cmdComm.ExecuteNonQuery()

        Catch myerror As MySqlException
            ' On failure the row is not written and nothing is retried; the connection is still
            ' closed below.
            MsgBox("Error:" & myerror.Message)

        Finally
            If cnnComm.State <> ConnectionState.Closed Then

                cnnComm.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Does nothing when EmailTextBox shows the not-entered message. Otherwise it runs one update
    ''' on request, keeps the grid's current row index and calls RefreshGrid2.
    ''' </summary>
    Private Sub DeleteEntry()
        If EmailTextBox.Text = "Account not entered in Request Form" Or EmailTextBox.Text = "Account not entered in Request Form" Then
            MessageBox.Show("Unable to remove non-existing account", "Request Form", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim cnnComm As New MySqlConnection
        Dim cmdComm As New MySqlCommand
        Dim sdaComm As New MySqlDataAdapter

        Dim strSelect As String = "Select * from request"

        cnnComm.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "user = " & App.Controls.LoginForm._lastUserBox.Text & LookupTables.GetString(393197430) & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        cmdComm.Connection = cnnComm
        ' The ? markers are positional, so the first Add below fills the new order_account and the
        ' second fills the value that is matched.
        cmdComm.CommandText = "Update request set order_account = ? where Order_account =? "

        cmdComm.Parameters.Add("?", NotesTextBox.Text)
        cmdComm.Parameters.Add("?", strSelect)

        Try
            cnnComm.Open()
            cmdComm.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error:" & myerror.Message)
        Finally
            If cnnComm.State <> ConnectionState.Closed Then
                cnnComm.Close()
            End If
        End Try
        ' The row index is read after the update has run, and it is read even when the update
        ' failed.
        SelectedRowIndex = ResultsGrid.CurrentRowIndex


        Call RefreshGrid2()

    End Sub

    ''' <summary>
    ''' Runs only when EmailTextBox reads exactly "Order Add", compared with case and spacing as
    ''' typed. It then updates request, keeps the current row index and calls RefreshGrid2.
    ''' </summary>
    Private Sub UpdateEntry()
        If EmailTextBox.Text <> "Order Add" Then
            MessageBox.Show("Please change status to Request Form", "Request Form", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim cnnComm As New MySqlConnection
        Dim cmdComm As New MySqlCommand
        Dim sdaComm As New MySqlDataAdapter

        Dim strOrderAdd As String = "Request Form"

        cnnComm.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "user = " & App.Controls.LoginForm._lastUserBox.Text & LookupTables5.GetString(393197367) & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        cmdComm.Connection = cnnComm


        cmdComm.CommandText = "Update request set order_status = ?, order_state =? where Company_state =? "


        ' Positional binding: NotesTextBox fills order_status and strOrderAdd fills order_state,
        ' in that order.
        cmdComm.Parameters.Add("?", NotesTextBox.Text)
        cmdComm.Parameters.Add("?", strOrderAdd)


        Try
            cnnComm.Open()

            cmdComm.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error:" & myerror.Message)
        Finally
            If cnnComm.State <> ConnectionState.Closed Then
                cnnComm.Close()
            End If
        End Try
        SelectedRowIndex = ResultsGrid.CurrentRowIndex

        Call RefreshGrid2()

    End Sub


    ''' <summary>
    ''' Sets order_state to the fixed WorkingState text on every request row whose Order_account
    ''' equals NotesTextBox. Unlike DeleteEntry and UpdateEntry, it does not touch the grid
    ''' afterwards.
    ''' </summary>
    Private Sub SaveNote()
        Dim cnnComm As New MySqlConnection
        Dim cmdComm As New MySqlCommand
        Dim sdaComm As New MySqlDataAdapter

        Dim WorkingState As String = "CPPS Transfer"
        cnnComm.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "user = " & App.Controls.LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        cmdComm.Connection = cnnComm


        cmdComm.CommandText = "Update request set order_state = ? where Order_account =? "


        ' Positional order matters here: the state value comes first, then the account used in the
        ' WHERE clause.
        cmdComm.Parameters.Add("?", WorkingState)

        cmdComm.Parameters.Add("?", NotesTextBox.Text)


        Try
            cnnComm.Open()

            cmdComm.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error:" & myerror.Message)
        Finally
            If cnnComm.State <> ConnectionState.Closed Then
                cnnComm.Close()
            End If
        End Try

    End Sub


    Private Sub OnAmountLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchTextBox.Leave
        ' Blank input shows *** in the label; any other text must convert with CDbl, so 1500 shows
        ' as $1,500.00 under en-US settings and non-numeric text also shows ***.
        Select Case SearchTextBox.Text.Trim
            Case ""
                DateLabel.Text = "***"
            Case Else
                Dim total As Double

                Try
                    total = CDbl(SearchTextBox.Text)
                Catch ex As InvalidCastException
                    DateLabel.Text = "***"
                    Exit Sub
                End Try
                DateLabel.Text = Format(total, "Currency")
        End Select
    End Sub

    ''' <summary>
    ''' Only a Yes answer inserts a row; No leaves the table as it was.
    ''' </summary>
    Private Sub OnDeleteClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton.Click
        If MessageBox.Show("Create New Request Order?", "Request Form", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            Call LoadRecords()

        End If


    End Sub

    ''' <summary>
    ''' Inserts a request row that supplies only Order_account, taken from SubjectTextBox. It then
    ''' refills the grid data through RefreshGrid.
    ''' </summary>
    Private Sub LoadRecords()
        Dim cnnComm As New MySqlConnection
        Dim cmdComm As New MySqlCommand
        Dim sdaComm As New MySqlDataAdapter
        Dim datTransRegister As New DataTable

        cnnComm.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "user = " & App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        cmdComm.Connection = cnnComm
        cmdComm.CommandText = "insert into request (Order_account) values(?)"

        cmdComm.Parameters.Add("?", SubjectTextBox.Text)

        Try
            cnnComm.Open()

            cmdComm.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error:" & myerror.Message)
        Finally
            If cnnComm.State <> ConnectionState.Closed Then
                cnnComm.Close()
            End If
        End Try


        ' RefreshGrid runs even when the insert failed, because the MySqlException is caught
        ' above.
        Call RefreshGrid()

    End Sub

    ''' <summary>
    ''' Refills DetailTable2 with request rows joined to default_value on Company_state, keeping
    ''' rows whose Order_account contains the text in NameTextBox.
    ''' </summary>
    Private Sub RefreshGrid()
        Dim cnnComm As New MySqlConnection
        Dim cmdComm As New MySqlCommand
        Dim sdaComm As New MySqlDataAdapter
        ''Clear has been created to clear existing data before refreshing
        ''this will prevent continueing loop of filling datagrid
        DetailTable2.Clear()


        cnnComm.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "user = " & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        Dim strCriteria As String = " Where Order_account LIKE ?"
        Dim strSelection As String = "Select * from request Inner Join default_value on request.Company_state=default_value.Company_state"
        strSelection = strSelection & strCriteria

        ' This second assignment replaces the connection string set a few lines above, so only
        ' this one is in force when Open runs.
        cnnComm.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "user = " & App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        Try
            cnnComm.Open()
            ' The inner Try reports command and Fill errors as "Error1". The outer one reports
            ' errors from Open as "Error2", so the message shows which stage failed.
            Try

                cmdComm.Connection = cnnComm
                cmdComm.CommandText = strSelection
                ' The text is wrapped in % signs, so "12" matches accounts such as "A120". An
                ' empty box gives "%%", which matches every row with a non-null Order_account.
                cmdComm.Parameters.Add("?", "%" & NameTextBox.Text & "%")
                sdaComm.SelectCommand = cmdComm
                sdaComm.Fill(DetailTable2)

            Catch myerror As MySqlException
                MsgBox("Error1: " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error2: " & myerror.Message)
        Finally
            If cnnComm.State <> ConnectionState.Closed Then
                cnnComm.Close()
            End If
        End Try
    End Sub

#Region "Control Buttons"

    ''' <summary>
    ''' Blocks the new entry while any of the four status boxes reads "Save" or "Hold", compared
    ''' after trimming. Otherwise it assigns this form's controls to the fields below and opens
    ''' EntryForm as a modal dialog.
    ''' </summary>
    Private Sub OnNewClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        If PathBox.Text.Trim = "Save" Or UserBox.Text.Trim = "Save" Or EmailBox3.Text.Trim = "Hold" Or PasswordBox.Text.Trim = "Hold" Then
            MessageBox.Show("Please save the current item before proceeding to another transaction...", LookupTables4.GetString(393197361), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' All of these assignments finish before EntryForm is created, so the fields are
            ' already set when the dialog opens.
            CodeBox = NameTextBox
            EntryTextBox02 = SearchBox
            CodeBox2 = SearchTextBox2
            EntryTextBox04 = TitleBox
            EntryTextBox05 = OrderLinkBox
            EntryTextBox06 = NoteBox
            EntryTextBox07 = OrderCategoryBox
            DescriptionBox = PathBox
            EntryTextBox09 = TransferToBox
            CategoryBox = UserBox
            DateBox = EmailBox3
            AddressBox = PasswordBox
            EntryTextBox13 = NameTextBox2
            EmailBox = EmailTextBox2
            CityBox = PhoneTextBox
            EntryTextBox16 = AddressTextBox
            BarcodeBox = CityTextBox
            ColorBox = ZipTextBox
            ContactBox = PhoneBox
            EntryTextBox20 = CityBox3
            DimensionBox = CountryBox
            EntryTextBox22 = ZipBox
            DiscountBox = StreetBox
            EntryTextBox24 = RegionBox
            EntryTextBox25 = CompanyBox
            ContactBox2 = SearchTextBox
            AddressBox2 = WebsiteBox


            Dim frmNewRequest As New App.Export.EntryForm
            frmNewRequest.ShowInTaskbar = False
            ' ShowDialog blocks this handler until the entry form closes.
            frmNewRequest.ShowDialog()
        End If
    End Sub
#End Region

#Region "Control Buttons"
    Private Sub OnTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        ' Stopping the timer first makes each Start lead to a single LoadDailyReport; later ticks
        ' happen only if the timer is started again.
        RefreshTimer.Stop()

        Call LoadDailyReport()

    End Sub
#End Region
    ''' <summary>
    ''' Clears MainTable and fills it with joined request rows for the date in DateTimePicker1. It
    ''' then calls UpdateControlStates and UpdateDifference, which run whether or not the fill
    ''' succeeded.
    ''' </summary>
    Private Sub LoadDailyReport()
        Dim cnnComm As New MySqlConnection
        Dim cmdComm As New MySqlCommand
        Dim sdaComm As New MySqlDataAdapter
        ' Clearing first keeps rows from an earlier load from piling up in MainTable.
        MainTable.Clear()

        ' The parts are not zero-padded, so month 3 and day 5 give text ending in -3-5 rather than
        ' -03-05.
        Dim strDate As String = DateTimePicker1.Value.Year & "-" & DateTimePicker1.Value.Month & "-" & DateTimePicker1.Value.Day

        cnnComm.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "user = " & App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        Dim strCriteriaDate As String = LookupTables4.GetString(393197450)

        Dim strSelection As String = "Select * from request Inner Join default_value on request.Company_state=default_value.Company_state"

        ' The date text is added directly to the end of the criteria text, so the criteria must
        ' end where a date value is expected.
        strSelection = strSelection & strCriteriaDate & strDate

        Try
            cnnComm.Open()
            Try

                cmdComm.Connection = cnnComm
                cmdComm.CommandText = strSelection

                sdaComm.SelectCommand = cmdComm
                sdaComm.Fill(MainTable)

            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error: " & myerror.Message)
        Finally
            If cnnComm.State <> ConnectionState.Closed Then
                cnnComm.Close()
            End If
        End Try


        Call UpdateControlStates()
        Call UpdateDifference()


    End Sub

    ''' <summary>
    ''' Runs a chain of checks on EmailTextBox; the first one that matches shows its message and
    ''' stops the edit. Otherwise it assigns controls to fields, remembers the selected row, opens
    ''' ClaimStatusForm as a modal dialog and acts on the status it leaves.
    ''' </summary>
    Private Sub OnEditClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton2.Click
        If EmailTextBox.Text = LookupTables3.GetString(393197233) Then
            MessageBox.Show(StringTable.GetString(393196834), LookupTables7.GetString(393197363), MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf EmailTextBox.Text.Trim = Lexicon.GetString(393196830) Then
            MessageBox.Show(LookupTables3.GetString(393196838), LookupTables.GetString(393197373), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf EmailTextBox.Text <> StringTables.GetString(1577520533) Then
            MessageBox.Show(LookupTables5.GetString(393196830), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf EmailTextBox.Text.Trim = LookupTables6.GetString(393197354) Then
            MessageBox.Show(StringTables.GetString(1577520534), LookupTables2.GetString(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            CodeBox = NameTextBox
            EntryLabel01 = TitleLabel
            EntryLabel02 = HeaderLabel
            EntryLabel03 = TotalLabel2
            ContactBox2 = SearchTextBox
            AmountBox = CodeTextBox
            EntryTextBox78 = PaymentAmountPositiveBox
            EntryTextBox28 = AmountTextBox
            EntryTextBox30 = NotesTextBox
            EntryTextBox77 = FilterTextBox

            Dim dgcCurdatagrid As DataGridCell
            ' The row number comes from the grid's current cell, before any field assignment or
            ' dialog can move the selection.
            dgcCurdatagrid = ResultsGrid.CurrentCell
            SelectedRowIndex = dgcCurdatagrid.RowNumber

            EntryTextBox31 = FilterBox
            EntryTextBox71 = CommentTextBox
            CategoryBox2 = NotesTextBox2
            EntryTextBox32 = AmountBox2
            EntryTextBox33 = QuantityBox
            EntryTextBox34 = DiscountBox2
            EntryTextBox35 = TotalBox
            CityBox2 = TaxBox
            EntryTextBox37 = ShippingBox
            BatchBox = CommentBox
            EmailBox2 = TitleTextBox
            EntryTextBox41 = SubjectTextBox2
            EntryTextBox42 = PriceTextBox
            ' The current row is set back to the saved index before the dialog opens.
            ResultsGrid.CurrentRowIndex = SelectedRowIndex

            Dim frmClaimStatus As New App.Ui.ClaimStatusForm
            frmClaimStatus.ShowInTaskbar = False
            frmClaimStatus.ShowDialog()

            ' When the dialog leaves this one status value, the status is replaced by another
            ' value and the row reselection and follow-up steps are skipped.
            If App.Ui.ClaimStatusForm.LastStatus = LookupTables4.GetString(393196818) Then
                App.Ui.ClaimStatusForm.LastStatus = LookupTables2.GetString(393197357)
            Else
                ' The count comes from the binding manager for MainTable, so it reflects the rows
                ' bound to the grid; zero rows skips the reselection, which then has no row to
                ' pick.
                Dim intRowCount As Integer = Me.BindingContext(MainTable).Count
                If Not (ActiveFilter = LookupTables6.GetString(393197430) Or intRowCount = 0 Or Activation.MainForm.LastStatus = LookupTables5.GetString(393197333)) Then
                    ResultsGrid.CurrentRowIndex = SelectedRowIndex
                    ResultsGrid.Select(SelectedRowIndex)
                End If

                If StatusBox.Text = StringTables.GetString(1577520535) Then
                    MessageBox.Show(LookupTables5.GetString(393196829), Lexicon.GetString(393196828), MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                ' ValidateAndSave is bracketed by RefreshStatusIndicator calls, so the indicator
                ' is refreshed both before and after the save.
                If ReversePaymentLetterBox.Text.Trim = Lexicon.GetString(393197401) Then
                    Call RefreshStatusIndicator()
                    Call ValidateAndSave()
                    Call RefreshStatusIndicator()
                End If

                If Activation.MainForm.LastStatus = Lexicon.GetString(393197401) Then
                    EmailTextBox.Text = LookupTables2.GetString(393197139)
                End If

                ' UpdateEntryAfterEdit runs last, after the status text and any save have already
                ' been handled.
                If CurrentStatus = StringTables.GetString(1577521144) Then
                    Call UpdateEntryAfterEdit()
                End If
            End If
        End If
    End Sub

End Class

End Namespace
