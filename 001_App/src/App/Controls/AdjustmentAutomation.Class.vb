' Writes form data as a new row into one of two MySQL databases on the server chosen at login.
' InsertRecord fills the pif table in client_data, and ValidateAndInsertRecord fills the everkey
' table in collections_community. Both read the server, user and password from shared LoginForm
' fields, turn the balance, payment and due amount boxes into two-decimal strings, and bind each
' placeholder by name before running one INSERT. The string "Maximum Acceptance" links them:
' InsertRecord does nothing when CompanyBox holds it, while ValidateAndInsertRecord stores it as
' assignedby. Database errors are reported in a message box.
Imports MySql.Data.MySqlClient
Namespace App.Controls
Partial Public NotInheritable Class CodebtorAttorneyForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Adds one pif row built from the debtor and payment fields. It stops silently, with nothing
    ''' written, when CompanyBox reads "Maximum Acceptance" or BalanceBox is blank. Both checks run
    ''' before the connection is opened.
    ''' </summary>
    Private Sub InsertRecord()
        If Me.CompanyBox.Text = "Maximum Acceptance" Then
            Exit Sub
        End If
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim oAdapter5 As New MySqlDataAdapter
        Dim curTime As String = (System.DateTime.Now.ToShortTimeString)
        Dim curDate As String = (System.DateTime.Now.ToShortDateString)
        Dim rights As String = "Company Office"
        Dim notes As String = "Initial Payment for " + FileNumberBox.Text + " from program."
        ' The date parts are plain CStr of integers with no zero padding: month 3 and day 5 become
        ' "3" and "5", so eventDate ends in "-3-5". The same y, m and d are also bound on their
        ' own to the gender, date and time columns.
        Dim y As String = CStr(DateTimePicker1.Value.Year)
        Dim m As String = CStr(DateTimePicker1.Value.Month)
        Dim d As String = CStr(DateTimePicker1.Value.Day)
        Dim eventDate As String = (y & "-" & m & "-" & d)
        Dim requestType As String = "Settlement Request"
        ' Joins the address parts with single spaces and a dash after the city, so parts A, B, C,
        ' S, Z give "A B C- S Z". A blank second line leaves two spaces in a row.
        Dim address As String = Me.AddressBox.Text & " " & Me.Address2Box.Text & " " & Me.CityBox.Text & "-" & " " & Me.StateBox.Text & " " & Me.ZipBox.Text
        ' Each credential is wrapped in single quotes inside the connection string. The values
        ' come from LoginForm's shared fields, so the login form must have filled them before this
        ' runs.
        conn.ConnectionString = ("server='" & App.Controls.LoginForm._lastServerBox.Text & "';" & "user id='" & App.Controls.LoginForm._lastUserBox.Text & "';" & "password='" & App.Controls.LoginForm._lastPasswordBox.Text & "';" & "database=client_data")
        If Me.BalanceBox.Text.Trim() = "" Then Exit Sub
        ' This is an implicit String-to-Double conversion. Text that is not numeric throws here,
        ' outside the Try, so the MySqlException handler below does not catch it.
        Dim y2 As Double = Me.BalanceBox.Text
        ' "0.00" always keeps a leading digit: 1234.5 becomes "1234.50" and 0 becomes "0.00".
        Dim d1 As String = Format(y2, "0.00")
        Dim d2 As String
        Dim y3 As Double
        ' A blank payment is stored as "0.00" without being parsed.
        If Me.PaymentBox.Text.Trim() = "" Then
            d2 = "0.00"
        Else
            y3 = Me.PaymentBox.Text
            ' "#.00" drops the leading zero, so a payment of 0.5 is stored as ".50", while a
            ' balance of 0.5 gives "0.50".
            d2 = Format(y3, "#.00")
        End If
        Dim d3 As String
        Dim y4 As Double
        If Me.DueAmountBox.Text.Trim() = "" Then
            d3 = "0.00"
        Else
            y4 = Me.DueAmountBox.Text
            d3 = Format(y4, "0.00")
        End If
        Dim username As String
        ' The middle name is included only when its box is not exactly empty. A middle name made
        ' only of spaces still counts and adds extra spaces.
        If Me.MiddleNameBox.Text = "" Then
            username = Me.DebtorFirstNameBox.Text & " " & Me.DebtorLastNameBox.Text
        Else
            username = Me.DebtorFirstNameBox.Text & " " & Me.MiddleNameBox.Text & " " & Me.DebtorLastNameBox.Text
        End If
        Dim paymenttype As String = "Credit/Debit"
        cmd.Connection = conn
        Dim int As String = ""
        ' q3 is the string form of DBNull.Value, a String rather than DBNull itself. Every column
        ' bound to it receives that text instead of a DBNull parameter.
        Dim q3 As String = DBNull.Value.ToString
        Try
            conn.Open()
            With cmd
                .CommandText = "INSERT INTO pif (source,srcdate,srctime,origid,ssn_num,first_name,middle_name,last_name,name_title,name_suffix,address,address_suffix,city,state,zip,home_phone,work_phone,ext,cell_phone,fax,email,dob,prev_names,pre_city,pre_state,pre_zip,active,opclause,workstation,date,time,gender,contact_method,trans_telnum,origin,office_date,notes,office_category,empid,office_rights,office_division,pay_type, deposit_date, last_edited_by, last_edited_date, recording, accountnumber, paymentamount, referredby) VALUES (?source,?srcdate,?srctime,?origid,?ssn_num,?first_name,?middle_name,?last_name,?name_title,?name_suffix,?address,?address_suffix,?city,?state,?zip,?home_phone,?work_phone,?ext,?cell_phone,?fax,?email,?dob,?prev_names,?pre_city,?pre_state,?pre_zip,?active,?opclause,?workstation,?date,?time,?gender,?contact_method,?trans_telnum,?origin,?office_date,?notes,?office_category,?empid, ?office_rights, ?office_division,?pay_type, ?deposit_date,?last_edited_by, ?last_edited_date, ?recording, ?accountnumber, ?paymentamount, ?referredby)"
                .Prepare()
                ' Placeholders are matched by name, so the order of these Add calls does not
                ' matter, but each ?name in the statement needs an entry. The pairs set which
                ' column each field lands in: the title box goes to srctime, the composed name to
                ' active, the formatted balance d1 to fax, d2 to email and d3 to dob.
                .Parameters.Add("?source", Me.IdBox.Text)
                .Parameters.Add("?srcdate", Me.FileNumberBox.Text)
                .Parameters.Add("?srctime", Me.Title.Text)
                .Parameters.Add("?origid", Me.FirstNameBox.Text)
                .Parameters.Add("?empid", Me.EmployeeIdBox.Text)
                .Parameters.Add("?first_name", Me.LastNameBox.Text)
                .Parameters.Add("?active", username)
                .Parameters.Add("?address", Me.AddressBox.Text)
                .Parameters.Add("?address_suffix", Me.Address2Box.Text)
                .Parameters.Add("?city", Me.CityBox.Text)
                .Parameters.Add("?state", Me.StateBox.Text)
                .Parameters.Add("?zip", Me.ZipBox.Text)
                .Parameters.Add("?home_phone", Me.HomePhoneBox.Text)
                .Parameters.Add("?work_phone", Me.WorkPhoneBox.Text)
                .Parameters.Add("?ext", Me.ExtensionBox.Text)
                .Parameters.Add("?cell_phone", Me.BalanceBox.Text)
                .Parameters.Add("?fax", d1)
                .Parameters.Add("?prev_names", Me.NoteBox.Text)
                .Parameters.Add("?pre_city", Me.PaymentBox.Text)
                .Parameters.Add("?email", d2)
                .Parameters.Add("?pre_state", Me.StatusBox.Text)
                .Parameters.Add("?pre_zip", Me.DueAmountBox.Text)
                .Parameters.Add("?dob", d3)
                .Parameters.Add("?opclause", eventDate)
                .Parameters.Add("?office_date", Me.DateTimePicker1.Text)
                ' SelectedValue is an Object. With nothing selected it can be Nothing, and it is
                ' passed as is.
                .Parameters.Add("?workstation", Me.EmployeeCombo.SelectedValue)
                .Parameters.Add("?accountnumber", Me.AccountNumberBox.Text)
                .Parameters.Add("?pay_type", requestType)
                .Parameters.Add("?date", m)
                .Parameters.Add("?time", d)
                .Parameters.Add("?gender", y)
                .Parameters.Add("?contact_method", address)
                .Parameters.Add("?trans_telnum", q3)
                .Parameters.Add("?origin", q3)
                .Parameters.Add("?office_category", q3)
                .Parameters.Add("?office_rights", q3)
                .Parameters.Add("?office_division", q3)
                .Parameters.Add("?last_edited_by", notes)
                .Parameters.Add("?referredby", paymenttype)
                .Parameters.Add("?last_edited_date", q3)
                .Parameters.Add("?recording", q3)
                .Parameters.Add("?notes", q3)
                .Parameters.Add("?ssn_num", q3)
                .Parameters.Add("?middle_name", q3)
                .Parameters.Add("?last_name", q3)
                .Parameters.Add("?name_title", q3)
                .Parameters.Add("?name_suffix", q3)
                .Parameters.Add("?paymentamount", q3)
                ' The deposit date comes from DatePicker only when the agreement box is ticked.
                ' Otherwise deposit_date gets q3.
                If Me.AgreeCheckBox.Checked = True Then
                    .Parameters.Add("?deposit_date", Me.DatePicker.Text)
                Else
                    .Parameters.Add("?deposit_date", q3)
                End If
                ' Runs the single INSERT. The affected-row count is not checked.
                .ExecuteNonQuery()
            End With

        Catch myerror As MySqlException
            ' Only MySqlException is handled here. After the message box, the Finally block still
            ' runs and closes the connection.
            MsgBox("Error Encountered During DB INSERT Function; can not add new entry to DB. " + myerror.Message)
            Exit Sub
        Finally
            ' Checking the state covers both an Open that failed and an insert that completed.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Adds one everkey row with the attorney address and the same balance, payment and due
    ''' figures. It returns without writing when any attorney field is missing or BalanceBox is
    ''' blank.
    ''' </summary>
    Private Sub ValidateAndInsertRecord()
        ' The attorney fields other than the name are trimmed before the blank test, so a name
        ' made only of spaces passes. Or evaluates every operand; each one here is a plain Text
        ' read.
        If Me.AttorneyName.Text = "" Or Me.AttorneyAddress.Text.Trim() = "" Or Me.AttorneyCity.Text.Trim() = "" Or Me.AttorneyState.Text.Trim() = "" Or Me.AttorneyZip.Text.Trim = "" Then
            Exit Sub
        End If
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim oAdapter5 As New MySqlDataAdapter
        Dim y As String = "Initial Payment for " + FileNumberBox.Text + " from program."
        Dim curTime As String = (System.DateTime.Now.ToShortTimeString)
        Dim curDate As String = (System.DateTime.Now.ToShortDateString)
        Dim notes As String = "This client has agreed to take part in the program and monthly payment has been received"
        ' Integer date parts become strings by implicit conversion, unpadded as in InsertRecord. z
        ' is year-month-day and is stored as Datefirstpayment, while m, da and d are also bound
        ' separately.
        Dim d As String = DateTimePicker1.Value.Year
        Dim m As String = DateTimePicker1.Value.Month
        Dim da As String = DateTimePicker1.Value.Day
        Dim z As String = d & "-" & m & "-" & da
        ' The same literal that makes InsertRecord skip its insert is stored here as assignedby.
        Dim l As String = "Maximum Acceptance"
        ' Uses the same space-and-dash layout as the debtor address in InsertRecord, but built
        ' from the attorney boxes. It is bound to notes.
        Dim h As String = AttorneyAddress.Text + " " + AttorneyAddress2.Text + " " + AttorneyCity.Text + "-" + " " + AttorneyState.Text + " " + AttorneyZip.Text
        If Me.BalanceBox.Text.Trim() = "" Then Exit Sub
        ' The same conversion rule applies: non-numeric balance text throws before the Try.
        Dim y2 As Double = Me.BalanceBox.Text
        Dim d1 As String = Format(y2, "0.00")
        Dim d2 As String
        Dim y3 As Double
        If Me.PaymentBox.Text.Trim() = "" Then
            d2 = "0.00"
        Else
            y3 = Me.PaymentBox.Text
            d2 = Format(y3, "#.00")
        End If
        Dim d3 As String
        Dim y4 As Double
        If Me.DueAmountBox.Text.Trim() = "" Then
            d3 = "0.00"
        Else
            y4 = Me.DueAmountBox.Text
            d3 = Format(y4, "0.00")
        End If
        ' Uses the same credentials as InsertRecord but targets the collections_community
        ' database.
        conn.ConnectionString = ("server='" & App.Controls.LoginForm._lastServerBox.Text & "';" & "user id='" & App.Controls.LoginForm._lastUserBox.Text & "';" & "password='" & App.Controls.LoginForm._lastPasswordBox.Text & "';" & "database=collections_community")
        Dim groupname As String = "Initial"
        cmd.Connection = conn
        Dim q3 As String = DBNull.Value.ToString
        Try
            conn.Open()
            With cmd
                .CommandText = "INSERT INTO everkey (origid,first_name,last_name,address,address_suffix,city,state,zip,po_box,work_number,work_ext,cell_number,fax,office_rights,workstation,date,time,assignedto,office_date,office_time,office_category,assignedby,notes,referredby, skiptrace, dohdempid, dohdfirstname, dohdlastname, sdr, datereceived, datesent,groupid, assigned,  escheatstate, escheatcounty, Intialcurrentbalance, Intialpayment, InitialLitigant, Datefirstpayment, duedate, originaldatehired, ever_key_w_ssn, date_assigned_to_client, daily_payments, weekly_payments, contact_rate, client, accountnumber, deposit_date) VALUES (?origid, ?first_name, ?last_name, ?address, ?address_suffix, ?city, ?state, ?zip, ?po_box, ?work_number, ?work_ext, ?cell_number, ?fax, ?office_rights, ?workstation, ?date, ?time, ?assignedto, ?office_date, ?office_time, ?office_category, ?assignedby, ?notes, ?referredby, ?skiptrace, ?dohdempid, ?dohdfirstname, ?dohdlastname, ?sdr, ?datereceived, ?datesent,?groupid, ?assigned, ?escheatstate, ?escheatcounty, ?Intialcurrentbalance, ?Intialpayment, ?InitialLitigant, ?Datefirstpayment,?duedate, ?originaldatehired, ?ever_key_w_ssn, ?date_assigned_to_client, ?daily_payments, ?weekly_payments, ?contact_rate, ?client, ?accountnumber, ?deposit_date)"
                .Prepare()
                ' Parameters are bound by name as in InsertRecord. The attorney name goes to
                ' address, the street to work_number, the city to cell_number, the state to
                ' work_ext and the zip to skiptrace. y, the "Initial Payment for ..." text, goes
                ' to office_category.
                .Parameters.Add("?origid", Me.IdBox.Text)
                .Parameters.Add("?last_name", Me.FileNumberBox.Text)
                .Parameters.Add("?po_box", Me.Title.Text)
                .Parameters.Add("?fax", Me.FirstNameBox.Text)
                .Parameters.Add("?office_rights", Me.EmployeeIdBox.Text)
                .Parameters.Add("?first_name", Me.LastNameBox.Text)
                .Parameters.Add("?address", Me.AttorneyName.Text)
                .Parameters.Add("?work_number", Me.AttorneyAddress.Text)
                .Parameters.Add("?address_suffix", Me.AttorneyAddress2.Text)
                .Parameters.Add("?cell_number", Me.AttorneyCity.Text)
                .Parameters.Add("?work_ext", Me.AttorneyState.Text)
                .Parameters.Add("?skiptrace", Me.AttorneyZip.Text)
                .Parameters.Add("?datereceived", Me.ReceivedDateBox.Text)
                .Parameters.Add("?city", Me.WorkPhoneBox.Text)
                .Parameters.Add("?state", Me.ExtensionBox.Text)
                .Parameters.Add("?zip", Me.BalanceBox.Text)
                .Parameters.Add("?Intialcurrentbalance", d1)
                .Parameters.Add("?date", Me.NoteBox.Text)
                .Parameters.Add("?time", Me.PaymentBox.Text)
                .Parameters.Add("?Intialpayment", d2)
                .Parameters.Add("?workstation", Me.StatusBox.Text)
                .Parameters.Add("?datesent", Me.DueAmountBox.Text)
                .Parameters.Add("?duedate", d3)
                .Parameters.Add("?Datefirstpayment", z)
                .Parameters.Add("?office_date", Me.DateTimePicker1.Text)
                .Parameters.Add("?assignedto", Me.AssignedToCombo.SelectedValue)
                .Parameters.Add("?accountnumber", Me.AccountNumberBox.Text)
                .Parameters.Add("?assignedby", l)
                .Parameters.Add("?referredby", m)
                .Parameters.Add("?dohdempid", da)
                .Parameters.Add("?dohdfirstname", d)
                .Parameters.Add("?notes", h)
                .Parameters.Add("?office_time", q3)
                .Parameters.Add("?dohdlastname", q3)
                .Parameters.Add("?sdr", q3)
                .Parameters.Add("?assigned", q3)
                .Parameters.Add("?escheatstate", q3)
                .Parameters.Add("?office_category", y)
                ' groupid is the fixed text "Initial" for each row written here.
                .Parameters.Add("?groupid", groupname)
                .Parameters.Add("?escheatcounty", q3)
                .Parameters.Add("?InitialLitigant", q3)
                .Parameters.Add("?originaldatehired", q3)
                .Parameters.Add("?ever_key_w_ssn", q3)
                .Parameters.Add("?date_assigned_to_client", q3)
                .Parameters.Add("?daily_payments", q3)
                .Parameters.Add("?weekly_payments", q3)
                .Parameters.Add("?contact_rate", q3)
                .Parameters.Add("?client", q3)
                ' Uses the same deposit-date rule as InsertRecord: DatePicker only when
                ' AgreeCheckBox is ticked.
                If Me.AgreeCheckBox.Checked = True Then
                    .Parameters.Add("?deposit_date", Me.DatePicker.Text)
                Else
                    .Parameters.Add("?deposit_date", q3)
                End If
                .ExecuteNonQuery()
            End With
        Catch myerror As MySqlException
            ' The message names the office records module, which tells this failure apart from the
            ' pif insert's.
            MsgBox("Error Encountered During DB INSERT Function when updating office records module; can not add new entry to DB. " + myerror.Message)
            Exit Sub
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub
End Class
End Namespace
