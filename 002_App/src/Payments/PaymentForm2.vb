Imports MySql.Data.MySqlClient

Namespace Payments
''' <summary>
''' Dialog that saves a customer's monthly payment settings. Saving validates the three payment
''' boxes, updates the customer's row, and writes a full history snapshot. It then adds two audit
''' rows, reloads the customer's bank rows into LetterForm.LetterTable, and hides itself. It reads
''' state from Dialer.MainForm, Dialer.LoginForm and DataEntryForm.
''' </summary>
Friend NotInheritable Class PaymentForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Standard designer constructor; the controls referenced by the handlers below exist only
    ''' after InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Validates first, then runs the UPDATE and the history INSERT on one connection, then the
    ''' three helper methods, then hides. A MySqlException in the main block shows a message and
    ''' exits after Finally closes the connection, so the helpers and Hide are skipped and the form
    ''' stays open with its values.
    ''' </summary>
    Private Sub SaveButton_Click() Handles SaveButton.Click

        ' Only emptiness is checked for this box, so any text passes and is written unchanged to
        ' SUBSECUENTPAYMENTS.
        If PaymentNumberBox.Text = "" Then
            MessageBox.Show("Please Insert A Monthly Payment Amount.", "GardaTor Financial Account Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PaymentNumberBox.Focus()

            Exit Sub
        End If

        ' The KeyPress filters below limit typing, but context-menu pastes are not filtered, so
        ' this IsNumeric test is what lets the CDbl conversions further down succeed.
        If PaymentAmountBox.Text = "" OrElse Not IsNumeric(PaymentAmountBox.Text) Then
            MessageBox.Show("Please Insert A First Payment Amount.", "GardaTor Financial Account Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PaymentAmountBox.Focus()

            Exit Sub
        End If

        If FirstPaymentAmountBox.Text = "" OrElse Not IsNumeric(FirstPaymentAmountBox.Text) Then
            MessageBox.Show("Please Insert A Payment Number", "GardaTor Financial Account Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FirstPaymentAmountBox.Focus()

            Exit Sub
        End If


        'Declare new instances of MYSQLConnection, Command and DataAdapter.
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim sqlda As New MySqlDataAdapter

        ' The two amounts are bound parameters, but the customer id is the raw CodeBox text
        ' appended to the statement; CodeBox "42" gives "... WHERE id = 42;". The same string is
        ' stored later in the history row's ACTION column.
        Dim strSQL As String = "UPDATE customers SET FIRSTPAYMENTAMOUNT = ?customers_FIRSTPAYMENTAMOUNT, " &
                                         "SUBSECUENTPAYMENTS = ?customers_SUBSECUENTPAYMENTS " &
                                         "WHERE id = " & Dialer.MainForm.CodeBox.Text & ";"
        ' These hold the amounts rendered with "##,###,##0.00" for the history row's formatted
        ' columns.
        Dim FORMATTEDAMOUNTPAYMENTS As String
        Dim FORMATTEDFIRSTPAYMENTA As String
        If PaymentAmountBox.Text.Trim = "Not Set" Then
            PaymentAmountBox.Text = "none"
        Else
            ' CDbl and Format follow the current culture; under en-US, 1234.5 becomes "1,234.50"
            ' and 0.5 becomes "0.50".
            Dim j As Double = CDbl(PaymentAmountBox.Text)
            FORMATTEDAMOUNTPAYMENTS = Format(j, "##,###,##0.00")
        End If
        If FirstPaymentAmountBox.Text.Trim = "" Then
            FirstPaymentAmountBox.Text = "none"
        Else
            Dim s As Double = CDbl(FirstPaymentAmountBox.Text)
            FORMATTEDFIRSTPAYMENTA = Format(s, "##,###,##0.00")
        End If

        Dim userdatevariableone As String
        Dim userdatevariabletwo As String
        userdatevariableone = DateTime.Now.ToShortTimeString
        userdatevariabletwo = DateTime.Now.ToShortDateString
        Dim MONTHLYPAYMENTTYPE As String = "MONTHLY" & " : "

        ' Year, month and day come from the date picker shared on DataEntryForm, not from this
        ' form's PaymentDatePicker.
        Dim paymentyear As String = CStr(DataEntryForm.SharedDatePicker.Value.Year)
        Dim paymentmonth As String = CStr(DataEntryForm.SharedDatePicker.Value.Month)
        Dim paymentday As String = CStr(DataEntryForm.SharedDatePicker.Value.Day)
        Dim dateseparator As String = "/"
        ' The parts are joined with "/" and no zero padding, so month 3 and day 5 give year/3/5
        ' rather than year/03/05.
        Dim FIRSTPAYMENTDATE As String = paymentyear & dateseparator & paymentmonth & dateseparator & paymentday
        Dim MONTHLYTASKNAME As String = "MONTHLY"
        ' Built from the box values before any database write, so the stored message reflects
        ' exactly what was on screen at Save time.
        Dim historymessagevariable As String = Dialer.MainForm.CompanyBox.Text & " changed the Monthly Payment Amount to: " & PaymentNumberBox.Text & ", the First Payment Amount to: " & PaymentAmountBox.Text & ", the Payment Number" & " to: " & FirstPaymentAmountBox.Text & " and the First Payment Date to: " & PaymentDatePicker.Text

        ' The database name is the saved username. The password is wrapped in double quotes with
        ' inner quotes doubled, so a"b becomes Password="a""b" and a ; inside it does not end the
        ' setting. Pooling=false makes each Open a fresh physical connection; the same string is
        ' built in every method here.
        connection.ConnectionString =
            "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
            & "User Id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
            & "Pooling=false"

        ' This literal is what the history row's TASK column receives.
        Dim WORNINGG As String = "WinningGato"

        command.Connection = connection
        ' DBNull.Value.ToString returns an empty string, so every history column fed from this
        ' variable gets empty text rather than SQL NULL.
        Dim checkifchildcreditnullstring As String = DBNull.Value.ToString
        Try
            connection.Open()
            command.CommandText = strSQL
            ' The UPDATE stores the raw box text, not the formatted amounts: FIRSTPAYMENTAMOUNT
            ' from PaymentAmountBox and SUBSECUENTPAYMENTS from PaymentNumberBox.
            command.Parameters.Add("?customers_FIRSTPAYMENTAMOUNT", PaymentAmountBox.Text)
            command.Parameters.Add("?customers_SUBSECUENTPAYMENTS", PaymentNumberBox.Text)
            command.ExecuteNonQuery()

            ' The same command and open connection are reused by replacing CommandText. There is
            ' no transaction, so an UPDATE that succeeded stays applied even if this INSERT fails.
            command.CommandText = "INSERT INTO customershistory (CUSTOMERSID, CUSTOMERS_NUMBER, REGION, COUNTRY, CITY, QUANTITY, CUSTOMERS_DATE, COMPANY, COMPANY_TWO, EMAIL, " &
                "ADDRESS_ONE, FAX_PHONE, FIRST_NAME, SECOND_NAME, ADDRESS_TWO, MIDDLE_NAME, MOTHER_MIDDLE_NAME, BRANCH_NAME, STATE, ZIP_CODE, " &
                "AREA_CODE, HOME_PHONE, WORK_PHONE, MONTHLYPAYMENTDATE, MONTHLYPAYMENTDATETEXT, CUSTOMERS_NAME, CUSTOMERS_COMMENT, MONTHLYTYPE, PAYMENTMONTH, PAYMENTDAY, " &
                "PAYMENTYEAR, PAYMENTAMSG, INITIALPAYMENTBANK, INITIALPAYMENTDATE, TOTALAMOUNTPAYMENT, INTERMEDIATEBANK, INTERMEDIATEAMOUNT, ACTION, TASK, PAYMENTNUMBER, " &
                "PAYMENTNUMBERFORMATTED, SUBSECUENTPAYMENTS, FIRSTPAYMENTAMOUNT, FIRSTPAYMENTAMOUNTFORMATTED, FIRSTPAYMENTDATE, OFFICE_PHONE, PAGER_PHONE, CELL_PHONE, CUSTOMERS_NOTE) " &
                "VALUES (?customershistory_CUSTOMERSID, ?customershistory_CUSTOMERS_NUMBER, ?customershistory_REGION, ?customershistory_COUNTRY, ?customershistory_CITY, " &
                "?customershistory_QUANTITY, ?customershistory_CUSTOMERS_DATE, ?customershistory_COMPANY, ?customershistory_COMPANY_TWO, ?customershistory_EMAIL, " &
                "?customershistory_ADDRESS_ONE, ?customershistory_FAX_PHONE, ?customershistory_FIRST_NAME, ?customershistory_SECOND_NAME, ?customershistory_ADDRESS_TWO, " &
                "?customershistory_MIDDLE_NAME, ?customershistory_MOTHER_MIDDLE_NAME, ?customershistory_BRANCH_NAME, ?customershistory_STATE, ?customershistory_ZIP_CODE, " &
                "?customershistory_AREA_CODE, ?customershistory_HOME_PHONE, ?customershistory_WORK_PHONE, ?customershistory_MONTHLYPAYMENTDATE, ?customershistory_MONTHLYPAYMENTDATETEXT, " &
                "?customershistory_CUSTOMERS_NAME, ?customershistory_CUSTOMERS_COMMENT, ?customershistory_MONTHLYTYPE, ?customershistory_PAYMENTMONTH, ?customershistory_PAYMENTDAY, " &
                "?customershistory_PAYMENTYEAR, ?customershistory_PAYMENTAMSG, ?customershistory_INITIALPAYMENTBANK, ?customershistory_INITIALPAYMENTDATE, ?customershistory_TOTALAMOUNTPAYMENT, " &
                "?customershistory_INTERMEDIATEBANK, ?customershistory_INTERMEDIATEAMOUNT, ?customershistory_ACTION, ?customershistory_TASK, ?customershistory_PAYMENTNUMBER, " &
                "?customershistory_PAYMENTNUMBERFORMATTED, ?customershistory_SUBSECUENTPAYMENTS, ?customershistory_FIRSTPAYMENTAMOUNT, ?customershistory_FIRSTPAYMENTAMOUNTFORMATTED, ?customershistory_FIRSTPAYMENTDATE, " &
                "?customershistory_OFFICE_PHONE, ?customershistory_PAGER_PHONE, ?customershistory_CELL_PHONE, ?customershistory_CUSTOMERS_NOTE)"
            command.Prepare()

            ' From here the history row copies the customer fields straight from the MainForm
            ' boxes. It snapshots what is displayed, not what is stored in the customers table.
            command.Parameters.Add("?customershistory_CUSTOMERSID", Dialer.MainForm.CurrentUserId.ToString)
            command.Parameters.Add("?customershistory_CUSTOMERS_NUMBER", Dialer.MainForm.CodeBox.Text)
            command.Parameters.Add("?customershistory_REGION", Dialer.MainForm.RegionBox.Text)
            command.Parameters.Add("?customershistory_COUNTRY", Dialer.MainForm.CountryBox.Text)
            command.Parameters.Add("?customershistory_CITY", Dialer.MainForm.CityBox.Text)
            command.Parameters.Add("?customershistory_QUANTITY", Dialer.MainForm.QuantityBox.Text)
            command.Parameters.Add("?customershistory_CUSTOMERS_DATE", Dialer.MainForm.DateBox.Text)
            command.Parameters.Add("?customershistory_COMPANY", Dialer.MainForm.CompanyBox.Text)
            command.Parameters.Add("?customershistory_COMPANY_TWO", Dialer.MainForm.CompanyBox2.Text)
            command.Parameters.Add("?customershistory_EMAIL", Dialer.MainForm.EmailBox.Text)
            command.Parameters.Add("?customershistory_ADDRESS_ONE", Dialer.MainForm.AddressBox.Text)
            command.Parameters.Add("?customershistory_FAX_PHONE", Dialer.MainForm.FaxBox.Text)
            command.Parameters.Add("?customershistory_FIRST_NAME", Dialer.MainForm.SharedTextBox26.Text)
            command.Parameters.Add("?customershistory_SECOND_NAME", Dialer.MainForm.SharedTextBox28.Text)
            command.Parameters.Add("?customershistory_ADDRESS_TWO", Dialer.MainForm.AddressBox2.Text)
            command.Parameters.Add("?customershistory_MIDDLE_NAME", Dialer.MainForm.SharedTextBox29.Text)
            command.Parameters.Add("?customershistory_MOTHER_MIDDLE_NAME", Dialer.MainForm.SharedTextBox30.Text)
            command.Parameters.Add("?customershistory_BRANCH_NAME", Dialer.MainForm.SharedTextBox31.Text)
            command.Parameters.Add("?customershistory_STATE", Dialer.MainForm.SharedTextBox32.Text)
            command.Parameters.Add("?customershistory_ZIP_CODE", Dialer.MainForm.SharedTextBox33.Text)
            command.Parameters.Add("?customershistory_AREA_CODE", Dialer.MainForm.SharedTextBox34.Text)
            command.Parameters.Add("?customershistory_HOME_PHONE", Dialer.MainForm.SharedTextBox35.Text)
            command.Parameters.Add("?customershistory_WORK_PHONE", Dialer.MainForm.SharedTextBox36.Text)
            ' The slash-joined date from the shared picker goes to MONTHLYPAYMENTDATE, and that
            ' picker's display text goes to MONTHLYPAYMENTDATETEXT.
            command.Parameters.Add("?customershistory_MONTHLYPAYMENTDATE", FIRSTPAYMENTDATE)
            command.Parameters.Add("?customershistory_MONTHLYPAYMENTDATETEXT", DataEntryForm.SharedDatePicker.Text)
            command.Parameters.Add("?customershistory_CUSTOMERS_NAME", DataEntryForm.SharedTitle)
            command.Parameters.Add("?customershistory_CUSTOMERS_COMMENT", Dialer.MainForm.SharedTextBox37.Text)
            command.Parameters.Add("?customershistory_MONTHLYTYPE", MONTHLYTASKNAME)
            command.Parameters.Add("?customershistory_PAYMENTMONTH", paymentmonth)
            command.Parameters.Add("?customershistory_PAYMENTDAY", paymentday)
            command.Parameters.Add("?customershistory_PAYMENTYEAR", paymentyear)
            command.Parameters.Add("?customershistory_PAYMENTAMSG", historymessagevariable)
            command.Parameters.Add("?customershistory_INITIALPAYMENTBANK", checkifchildcreditnullstring)
            command.Parameters.Add("?customershistory_INITIALPAYMENTDATE", checkifchildcreditnullstring)
            command.Parameters.Add("?customershistory_TOTALAMOUNTPAYMENT", checkifchildcreditnullstring)
            command.Parameters.Add("?customershistory_INTERMEDIATEBANK", checkifchildcreditnullstring)
            command.Parameters.Add("?customershistory_INTERMEDIATEAMOUNT", checkifchildcreditnullstring)
            ' ACTION records the UPDATE statement text built above, including the concatenated
            ' customer id.
            command.Parameters.Add("?customershistory_ACTION", strSQL)
            command.Parameters.Add("?customershistory_TASK", WORNINGG)
            ' PAYMENTNUMBER and PAYMENTNUMBERFORMATTED take FirstPaymentAmountBox's raw and
            ' formatted values. FIRSTPAYMENTAMOUNT and its formatted column take
            ' PaymentAmountBox's values.
            command.Parameters.Add("?customershistory_PAYMENTNUMBER", FirstPaymentAmountBox.Text)
            command.Parameters.Add("?customershistory_PAYMENTNUMBERFORMATTED", FORMATTEDFIRSTPAYMENTA)
            command.Parameters.Add("?customershistory_SUBSECUENTPAYMENTS", PaymentNumberBox.Text)
            command.Parameters.Add("?customershistory_FIRSTPAYMENTAMOUNT", PaymentAmountBox.Text)
            command.Parameters.Add("?customershistory_FIRSTPAYMENTAMOUNTFORMATTED", FORMATTEDAMOUNTPAYMENTS)
            command.Parameters.Add("?customershistory_FIRSTPAYMENTDATE", PaymentDatePicker.Text)
            command.Parameters.Add("?customershistory_OFFICE_PHONE", checkifchildcreditnullstring)
            command.Parameters.Add("?customershistory_PAGER_PHONE", checkifchildcreditnullstring)
            command.Parameters.Add("?customershistory_CELL_PHONE", checkifchildcreditnullstring)
            command.Parameters.Add("?customershistory_CUSTOMERS_NOTE", checkifchildcreditnullstring)

            command.ExecuteNonQuery()

            ' If an error occurs, display the entire Exception.

        Catch SQLex As MySqlException
            ' Only MySqlException is caught; any other exception propagates to the caller after
            ' Finally has run.
            MsgBox(" An error has occurred in trying to access the database: " +
                                  SQLex.Message)  ' inform the user 
            Exit Sub

            ' Ensure the connection is closed.
        Finally

            ' A connection whose Open failed is already Closed, so Close runs only when something
            ' was actually opened.
            If Not connection.State = ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ' Reached only when both main statements succeeded. Each helper opens its own connection
        ' and only shows a message on failure, so a failing audit insert does not stop the next
        ' call or the Hide.
        AUDITTRAILINSERTUPDATEMONTHLY()
        AUDITTRAILINSERTUPDATE()
        CUSTOMERHISTORYINSERT()
        Me.Hide()

    End Sub
    ''' <summary>
    ''' Adds one audittrailcategory row summarising the change. It reads the same boxes Save used,
    ''' so it must run before they are cleared or changed.
    ''' </summary>
    Private Sub AUDITTRAILINSERTUPDATEMONTHLY()

        'Declare new instances of MYSQLConnection, Command and DataAdapter.
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim sqlda As New MySqlDataAdapter

        Dim userdatevariableone As String
        Dim userdatevariabletwo As String
        userdatevariableone = DateTime.Now.ToShortTimeString
        userdatevariabletwo = DateTime.Now.ToShortDateString
        Dim tasknameSTRING As String = "MONTHLY"
        connection.ConnectionString =
            "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
            & "User Id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
            & "Pooling=false"

        Dim FORMATTEDAMOUNTPAYMENTS As String
        ' Turns a "none" value back into "Not Set", reversing the substitution Save makes; for
        ' numeric text it formats the amount the same way Save does.
        If PaymentAmountBox.Text.Trim = "none" Then
            PaymentAmountBox.Text = "Not Set"
        Else
            Dim j As Double = CDbl(PaymentAmountBox.Text)
            FORMATTEDAMOUNTPAYMENTS = Format(j, "##,###,##0.00")
        End If
        Dim userdescriptionvariable As String = "MONTHLY PAYMENT ADDITION"

        command.Connection = connection
        ' The summary labels PaymentNumberBox's text as PAYMENT AMOUNT and the formatted
        ' PaymentAmountBox value as FIRST PAYMENT AMOUNT.
        Dim monthlyaudittrailvariable As String = "PAYMENT AMOUNT: " & PaymentNumberBox.Text & ", FIRST PAYMENT AMOUNT: " & FORMATTEDAMOUNTPAYMENTS & ", FIRST PAYMENT DATE: " & PaymentDatePicker.Text & "."
        Try
            connection.Open()
            command.CommandText = "INSERT INTO audittrailcategory (MADEBY, TASK, TIME, AUDITTRAILCATEGORY_CATEGORY_NAME, DATE, AUDITTRAILCATEGORY_CATEGORY_COMMENT) VALUES (?audittrailcategory_MADEBY, ?audittrailcategory_TASK, ?audittrailcategory_TIME, ?AUDITTRAILCATEGORY_CATEGORY_NAME, ?audittrailcategory_DATE, ?AUDITTRAILCATEGORY_CATEGORY_COMMENT)"
            command.Prepare()

            command.Parameters.Add("?audittrailcategory_MADEBY", Dialer.MainForm.CurrentUserId.ToString)
            command.Parameters.Add("?audittrailcategory_TASK", userdescriptionvariable)
            ' TIME reads the clock again, so it can differ from the time captured at the top of
            ' the method if a minute boundary passes in between.
            command.Parameters.Add("?audittrailcategory_TIME", DateTime.Now.ToShortTimeString)
            ' The category name is short date, "MONTHLY" and short time concatenated with no
            ' separator, such as date text immediately followed by MONTHLY and then the time text.
            command.Parameters.Add("?AUDITTRAILCATEGORY_CATEGORY_NAME", userdatevariabletwo & tasknameSTRING & userdatevariableone)
            command.Parameters.Add("?audittrailcategory_DATE", userdatevariabletwo.ToString)
            command.Parameters.Add("?AUDITTRAILCATEGORY_CATEGORY_COMMENT", monthlyaudittrailvariable)

            command.ExecuteNonQuery()
            ' If an error occurs, display the entire Exception.

        Catch SQLex As MySqlException
            MsgBox(" An error has occurred in trying to access the database: " +
                                  SQLex.Message)  ' inform the user 
            ' Ensure the connection is closed.
        Finally

            If Not connection.State = ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Adds one audittrail row under the "CUSTOMERS" task name, using the same date-name-time
    ''' concatenation as the category row above.
    ''' </summary>
    Private Sub AUDITTRAILINSERTUPDATE()

        'Declare new instances of MYSQLConnection, Command and DataAdapter.
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim sqlda As New MySqlDataAdapter

        Dim userdatevariableone As String
        Dim userdatevariabletwo As String
        userdatevariableone = DateTime.Now.ToShortTimeString
        userdatevariabletwo = DateTime.Now.ToShortDateString
        Dim TASKNAMESTRING As String = "CUSTOMERS"

        connection.ConnectionString =
            "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
            & "User Id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
            & "Pooling=false"
        command.Connection = connection
        ' The description uses DataEntryForm's shared title and shared picker text, not values
        ' from this form.
        Dim taskdescriptionstring As String = "Updated the monthly payment amount of the customer " & DataEntryForm.SharedTitle & " on " & DataEntryForm.SharedDatePicker.Text & "."
        Try
            connection.Open()
            command.CommandText = "INSERT INTO audittrail (MADEBY, COMPANY, AUDITTIME, AUDITTRAIL_TASKNAME, AUDITDATE, AUDITTRAIL_TASKDESCRIPTION) VALUES (?csadmin_madeby, ?csadmin_company, ?audittime, ?audittrail_taskname, ?auditdate, ?audittrail_taskdescription)"
            command.Prepare()

            command.Parameters.Add("?csadmin_madeby", Dialer.MainForm.CurrentUserId.ToString)
            ' COMPANY receives the saved login username, the same value the connection string uses
            ' as the database name.
            command.Parameters.Add("?csadmin_company", Dialer.LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add("?audittime", DateTime.Now.ToShortTimeString)
            command.Parameters.Add("?audittrail_taskname", userdatevariabletwo & TASKNAMESTRING & userdatevariableone)
            command.Parameters.Add("?auditdate", userdatevariabletwo.ToString)
            command.Parameters.Add("?audittrail_taskdescription", taskdescriptionstring)

            command.ExecuteNonQuery()
            ' If an error occurs, display the entire Exception.

        Catch SQLex As MySqlException
            MsgBox(" An error has occurred in trying to access the database: " +
                                  SQLex.Message)  ' inform the user 
            ' Ensure the connection is closed.
        Finally

            If Not connection.State = ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this method only reads: it reloads LetterForm.LetterTable with the
    ''' customersbanks rows whose CUSTOMERSID matches the current user id.
    ''' </summary>
    Private Sub CUSTOMERHISTORYINSERT()
        Dim userdatevariableone As String
        Dim userdatevariabletwo As String
        userdatevariableone = DateTime.Now.ToShortTimeString
        userdatevariabletwo = DateTime.Now.ToShortDateString
        Dim TASKNAMESTRING As String = "BANKS"

        'Declare new instances of MYSQLConnection, Command and DataAdapter.
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim sqlda As New MySqlDataAdapter

        ' Fill appends rows, so the table is cleared first to hold only this customer's rows. If
        ' the query then fails, the table is left empty.
        LetterForm.LetterTable.Clear()
        Dim strSQL As String = Dialer.MainForm.CurrentUserId

        connection.ConnectionString =
            "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
            & "User Id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
            & "Pooling=false"

        Dim strSQLend As String = ";"
        ' Produces "SELECT * FROM customersbanks WHERE CUSTOMERSID = ?customersid;", with the id
        ' supplied as a bound parameter.
        Dim strSQLdg As String = "SELECT * FROM customersbanks WHERE CUSTOMERSID = "
        strSQLdg = strSQLdg & "?customersid" & strSQLend

        connection.ConnectionString =
            "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
            & "User Id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
            & "Pooling=false"

        'Try to send querys in the server.
        Try

            'Open connection.
            connection.Open()

            ' The inner Try reports query or Fill errors with a "database banks" message. The
            ' outer one catches failures of Open itself; Finally closes the connection in either
            ' case.
            Try

                command.Connection = connection
                command.CommandText = strSQLdg
                command.Parameters.Add("?customersid", Dialer.MainForm.CurrentUserId.ToString)
                sqlda.SelectCommand = command
                ' Because the connection is already open, the adapter leaves it open after
                ' filling, and the Finally block closes it.
                sqlda.Fill(LetterForm.LetterTable)

            Catch SQLex As MySqlException

                MsgBox(" An error has occurred in trying to access the database banks: " &
                                      SQLex.Message)  ' inform the user 
            End Try
            ' If an error occurs, display the entire Exception

        Catch SQLex As MySqlException

            MessageBox.Show(" An error has occurred in trying to access the banks: " & SQLex.Message)

            ' Ensure the connection is closed.
        Finally

            If Not connection.State = ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

    End Sub
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Lets through digits (codes 48 to 57), backspace (8) and the period (46). A period passes
    ''' only if the box has none yet or the current selection contains the existing one; with "12.5"
    ''' and nothing selected, a second "." is rejected. Any other key is swallowed and an error is
    ''' shown.
    ''' </summary>
    Private Sub PaymentAmountBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PaymentAmountBox.KeyPress

        If (e.KeyChar > ChrW(47) And e.KeyChar < ChrW(58)) Or e.KeyChar = ChrW(8) _
           Or (e.KeyChar = ChrW(46) And (Not PaymentAmountBox.Text.Contains(".") Or PaymentAmountBox.SelectedText.Contains("."))) Then

            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("You may only enter numbers in this field!", "GardaTor Financial Account Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same filter as PaymentAmountBox_KeyPress for the other numeric box; PaymentNumberBox has no
    ''' such handler.
    ''' </summary>
    Private Sub FirstPaymentAmountBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FirstPaymentAmountBox.KeyPress

        If (e.KeyChar > ChrW(47) And e.KeyChar < ChrW(58)) Or e.KeyChar = ChrW(8) _
           Or (e.KeyChar = ChrW(46) And (Not FirstPaymentAmountBox.Text.Contains(".") Or FirstPaymentAmountBox.SelectedText.Contains("."))) Then

            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("You may only enter numbers in this field!", "GardaTor Financial Account Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Hides rather than closes, so this instance and any text typed into it remain for the next
    ''' time it is shown.
    ''' </summary>
    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub
End Class
End Namespace
