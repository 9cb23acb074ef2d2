' Collects a payment plan for the account shown on MainForm and saves it as a new row in the
' alphacorp accounts table. Most of the row's values come from MainForm and ReservationForm
' controls, and the login details come from LoginForm. The save button validates the three entry
' boxes and formats the amounts. After a successful insert it writes a plan note to alphacorp
' autonotes and a conversation note to convos notes, then reloads LetterForm.LetterTable from a
' per-account table. Each step opens and closes its own connection from the same saved server,
' user and password boxes.
Imports MySql.Data.MySqlClient
Imports Dialer
Namespace Payments
Friend NotInheritable Class PaymentForm

    ''' <summary>
    ''' Cancel hides the form without saving; because Hide keeps the instance, the entered values
    ''' are still in the boxes when the form is shown again.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub


    ''' <summary>
    ''' These checks compare the exact text "0", so a box left as "0" is refused, while an empty or
    ''' space-padded value passes this stage; the amount boxes are checked again with IsNumeric
    ''' below, but the payment number box goes to the insert as typed.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        If PAYMENTNUMBERBOX.Text = "0" Then
            MessageBox.Show("MUST INCLUDE A PAYMENT NUMBER", "SYSTEM FAILURE, DATA ENTRY FAILURE", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PAYMENTNUMBERBOX.Focus()
            Exit Sub
        End If
        ' A trimmed "0.00", such as " 0.00 ", is refused here as well, so a zero amount written
        ' either way stops the save before anything touches the database.
        If PAYMENTAMOUNTBOX.Text = "0" OrElse PAYMENTAMOUNTBOX.Text.Trim = "0.00" Then
            MessageBox.Show("MUST INCLUDE A PAYMENT AMOUNT", "SYSTEM FAILURE, DATA ENTRY FAILURE", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PAYMENTAMOUNTBOX.Focus()
            Exit Sub
        End If
        If FIRSTPAYMENTAMOUNTBOX.Text = "0" Then
            MessageBox.Show("MUST INCLUDE A FIRST PAYMENT AMOUNT", "SYSTEM FAILURE, DATA ENTRY FAILURE", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FIRSTPAYMENTAMOUNTBOX.Focus()
            Exit Sub
        End If
        Dim MYCON As New MySqlConnection
        Dim MYCOM As New MySqlCommand
        Dim MYADAP As New MySqlDataAdapter
        Dim PAYMENTVALUE As String
        ' The text stored as UPDATER34 is built from MainForm.CodeBox, not from the payment number
        ' box; a code of 12 gives "NUMBER OF PAYMENTS: 12 UNTIL".
        PAYMENTVALUE = "NUMBER OF PAYMENTS: " & MainForm.CodeBox.Text & " UNTIL"
        Dim PAYMENTAMOUNTDOUBLE As Double
        Dim PAYMENTAMOUNTSTRING As String
        ' The zero check above refuses "0.00" as it does "0", so the amount is formatted below.
        If PAYMENTAMOUNTBOX.Text.Trim = "0.00" Then
            PAYMENTAMOUNTBOX.Text = "0"
        Else
            ' Text that is not a number is rejected here, before the Try, so nothing is saved and
            ' no note is written.
            If Not IsNumeric(PAYMENTAMOUNTBOX.Text) Then
                MessageBox.Show("MUST INCLUDE A PAYMENT AMOUNT", "SYSTEM FAILURE, DATA ENTRY FAILURE", MessageBoxButtons.OK, MessageBoxIcon.Error)
                PAYMENTAMOUNTBOX.Focus()
                Exit Sub
            End If
            ' The text is converted to a Double implicitly, which the IsNumeric test just above
            ' lets succeed; Format then gives two decimals with the current culture's separators,
            ' so 1234.5 becomes "1,234.50" and 0.5 becomes ".50" because the # places do not force
            ' a leading zero.
            PAYMENTAMOUNTDOUBLE = PAYMENTAMOUNTBOX.Text
            PAYMENTAMOUNTSTRING = Format(PAYMENTAMOUNTDOUBLE, "#,###,###.00")
        End If
        Dim FIRSTPAYMENTAMOUNTDOUBLE As Double
        Dim FIRSTPAYMENTAMOUNTSTRING As String
        ' Text that trims to "0" but is not exactly "0", such as " 0", got past the check above;
        ' it is reset to "0" here and FIRSTPAYMENTAMOUNTSTRING is left unassigned, so UPDATER37
        ' gets no formatted amount.
        If FIRSTPAYMENTAMOUNTBOX.Text.Trim = "0" Then
            FIRSTPAYMENTAMOUNTBOX.Text = "0"
        Else
            If Not IsNumeric(FIRSTPAYMENTAMOUNTBOX.Text) Then
                MessageBox.Show("MUST INCLUDE A FIRST PAYMENT AMOUNT", "SYSTEM FAILURE, DATA ENTRY FAILURE", MessageBoxButtons.OK, MessageBoxIcon.Error)
                FIRSTPAYMENTAMOUNTBOX.Focus()
                Exit Sub
            End If
            FIRSTPAYMENTAMOUNTDOUBLE = FIRSTPAYMENTAMOUNTBOX.Text
            FIRSTPAYMENTAMOUNTSTRING = Format(FIRSTPAYMENTAMOUNTDOUBLE, "#,###,###.00")
        End If
        Dim HOURNOW As String
        HOURNOW = Now.ToShortTimeString()
        Dim NOWDATE As String
        NOWDATE = Now.ToShortDateString()
        Dim STANDARDDATECOMPARE As String = "0000-00-00"
        ' The selected reservation date is split into unpadded parts, so month 3 and day 7 give
        ' DATEBUILDER1 as the year followed by "-3-7", not "-03-07"; the same parts are stored
        ' again separately in UPDATER25 to UPDATER27.
        Dim YEARVALUE As String = CStr(ReservationForm.SelectedDatePicker.Value.Year)
        Dim MONTHVALUE As String = CStr(ReservationForm.SelectedDatePicker.Value.Month)
        Dim DAYVALUE As String = CStr(ReservationForm.SelectedDatePicker.Value.Day)
        Dim DATESEPARATOR As String = "-"
        Dim DATEBUILDER1 As String = YEARVALUE & DATESEPARATOR & MONTHVALUE & DATESEPARATOR & DAYVALUE
        Dim SPECIALSTRINGVALUE As String = "N/A"
        ' Joins MainForm boxes 48 to 52 as "a-b-c / d-e" when they hold a, b, c, d and e; the same
        ' five boxes are also stored one by one in UPDATER4 to UPDATER8.
        Dim CONCATSTRING As String = MainForm.SharedTextBox48.Text & "-" & MainForm.SharedTextBox49.Text & "-" & MainForm.SharedTextBox50.Text & " " & "/ " & MainForm.SharedTextBox51.Text & "-" & MainForm.SharedTextBox52.Text
        ' The password is wrapped in double quotes with inner quotes doubled, so a password
        ' containing a semicolon or a quote is still read as one connection-string value; each
        ' method below builds its connection the same way.
        MYCON.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + ";user id=" + LoginForm.SavedUsernameBox.Text + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database='alphacorp'"
        Dim STATICSTRING As String = "N/A"
        MYCOM.Connection = MYCON
        ' Columns given this value receive the string form of DBNull.Value, not a database NULL,
        ' because the variable is a String.
        Dim SQLVALUEFALSE As String = DBNull.Value.ToString
        Try
            MYCON.Open()
            ' The insert names no columns, so its 49 placeholders are matched to the accounts
            ' table's columns by position; adding, removing or reordering a column in the table,
            ' or a placeholder here, shifts every later value.
            MYCOM.CommandText = "INSERT INTO `alphacorp`.`accounts` values " _
& "(@ID,@CODE,@ACCOUNTSTATUS,@D1,@UPDATERT,@UPDATERTI,@UPDATERTD,@UPDATER4,@UPDATER5,@UPDATER6,@UPDATER7,@UPDATER8,@UPDATER9,@UPDATER10," _
& "@UPDATER11,@UPDATER12,@UPDATER13,@UPDATER14,@UPDATER15,@UPDATER16,@UPDATER17,@UPDATER18,@UPDATER19,@UPDATER20,@UPDATER21,@UPDATER22," _
& "@UPDATER23,@UPDATER24,@UPDATER25,@UPDATER26,@UPDATER27,@UPDATER28,@UPDATER29,@UPDATER30,@UPDATER31,@UPDATER32,@UPDATER33,@UPDATER34," _
& "@UPDATER35,@UPDATER36,@UPDATER37,@UPDATER38,@UPDATER39,@UPDATER40,@UPDATER41,@UPDATER42,@UPDATER43,@UPDATER44,@UPDATER45)"
            MYCOM.Prepare()
            ' Parameter names are given without the @ prefix and are matched to the placeholders
            ' by name, so the order of this list does not affect the row.
            MYCOM.Parameters.Add("ID", MainForm.StatusText.ToString())
            MYCOM.Parameters.Add("CODE", MainForm.CodeBox.Text)
            MYCOM.Parameters.Add("ACCOUNTSTATUS", MainForm.RegionBox.Text)
            MYCOM.Parameters.Add("D1", MainForm.CountryBox.Text)
            MYCOM.Parameters.Add("UPDATERT", MainForm.CityBox.Text)
            MYCOM.Parameters.Add("UPDATERTI", MainForm.QuantityBox.Text)
            MYCOM.Parameters.Add("UPDATERTD", MainForm.SharedTextBox47.Text)
            MYCOM.Parameters.Add("UPDATER4", MainForm.SharedTextBox48.Text)
            MYCOM.Parameters.Add("UPDATER5", MainForm.SharedTextBox49.Text)
            MYCOM.Parameters.Add("UPDATER6", MainForm.SharedTextBox50.Text)
            MYCOM.Parameters.Add("UPDATER7", MainForm.SharedTextBox51.Text)
            MYCOM.Parameters.Add("UPDATER8", MainForm.SharedTextBox52.Text)
            MYCOM.Parameters.Add("UPDATER9", MainForm.SharedTextBox26.Text)
            MYCOM.Parameters.Add("UPDATER10", MainForm.SharedTextBox28.Text)
            MYCOM.Parameters.Add("UPDATER11", MainForm.AddressBox2.Text)
            MYCOM.Parameters.Add("UPDATER12", MainForm.SharedTextBox29.Text)
            MYCOM.Parameters.Add("UPDATER13", MainForm.SharedTextBox30.Text)
            MYCOM.Parameters.Add("UPDATER14", MainForm.SharedTextBox31.Text)
            MYCOM.Parameters.Add("UPDATER15", MainForm.SharedTextBox32.Text)
            MYCOM.Parameters.Add("UPDATER16", MainForm.SharedTextBox33.Text)
            MYCOM.Parameters.Add("UPDATER17", MainForm.SharedTextBox34.Text)
            MYCOM.Parameters.Add("UPDATER18", MainForm.SharedTextBox35.Text)
            MYCOM.Parameters.Add("UPDATER19", MainForm.SharedTextBox36.Text)
            ' UPDATER20 gets the built year-month-day text while UPDATER21 gets the picker's own
            ' display text, so the same date is stored in two formats.
            MYCOM.Parameters.Add("UPDATER20", DATEBUILDER1)
            MYCOM.Parameters.Add("UPDATER21", ReservationForm.SelectedDatePicker.Text)
            MYCOM.Parameters.Add("UPDATER22", ReservationForm.SelectedText)
            MYCOM.Parameters.Add("UPDATER23", MainForm.SharedTextBox37.Text)
            MYCOM.Parameters.Add("UPDATER24", SPECIALSTRINGVALUE)
            MYCOM.Parameters.Add("UPDATER25", MONTHVALUE)
            MYCOM.Parameters.Add("UPDATER26", DAYVALUE)
            MYCOM.Parameters.Add("UPDATER27", YEARVALUE)
            MYCOM.Parameters.Add("UPDATER28", CONCATSTRING)
            MYCOM.Parameters.Add("UPDATER29", SQLVALUEFALSE)
            MYCOM.Parameters.Add("UPDATER30", SQLVALUEFALSE)
            MYCOM.Parameters.Add("UPDATER31", SQLVALUEFALSE)
            MYCOM.Parameters.Add("UPDATER32", SQLVALUEFALSE)
            MYCOM.Parameters.Add("UPDATER33", SQLVALUEFALSE)
            MYCOM.Parameters.Add("UPDATER34", PAYMENTVALUE)
            MYCOM.Parameters.Add("UPDATER35", STATICSTRING)
            ' Both the raw box text and the formatted string are stored for each amount: UPDATER36
            ' and UPDATER37 for the first payment, UPDATER39 and UPDATER40 for the monthly amount.
            MYCOM.Parameters.Add("UPDATER36", FIRSTPAYMENTAMOUNTBOX.Text)
            MYCOM.Parameters.Add("UPDATER37", FIRSTPAYMENTAMOUNTSTRING)
            MYCOM.Parameters.Add("UPDATER38", PAYMENTNUMBERBOX.Text)
            MYCOM.Parameters.Add("UPDATER39", PAYMENTAMOUNTBOX.Text)
            MYCOM.Parameters.Add("UPDATER40", PAYMENTAMOUNTSTRING)
            ' DateTimePicker1 on this form supplies the plan's start text, which is also quoted in
            ' the autonotes entry.
            MYCOM.Parameters.Add("UPDATER41", DateTimePicker1.Text)
            MYCOM.Parameters.Add("UPDATER42", SQLVALUEFALSE)
            MYCOM.Parameters.Add("UPDATER43", SQLVALUEFALSE)
            MYCOM.Parameters.Add("UPDATER44", SQLVALUEFALSE)
            MYCOM.Parameters.Add("UPDATER45", SQLVALUEFALSE)

            MYCOM.ExecuteNonQuery()
        Catch MYSQLEX As MySqlException
            ' A MySqlException from opening the connection or from the insert ends the handler
            ' before Me.Hide, so the form stays open with its entries for another attempt.
            MsgBox("ERROR " & MYSQLEX.Message)
            Exit Sub
        Finally
            ' The Finally runs on success, on the handled error and on any other exception, so the
            ' connection is closed before the handler exits either way.
            If (MYCON.State <> ConnectionState.Closed) Then
                MYCON.Close()
            End If
        End Try

        ' These run only when the insert above succeeded; a MySqlException is shown and ends the
        ' handler. The notes are written only after the plan row was saved.
        Call UDFIRSTRPAYMENT()
        Call UDCONVOSENTRY()
        Call UPDATEFILENAMEPAY()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Writes a plan summary into alphacorp autonotes for the current account and reformats the
    ''' amount itself, since the caller's formatted string is local there; 12 payments of 150 give
    ''' "NEW PAYMENT PLAN: 12 PAYMENTS, NEW MONTHLY AMOUNT: 150.00 STARTING " followed by the picker
    ''' text and a period.
    ''' </summary>
    Private Sub UDFIRSTRPAYMENT()
        Dim MYCON As New MySqlConnection
        Dim MYCOM As New MySqlCommand
        Dim MYADAP As New MySqlDataAdapter
        Dim SPLITTIME As String = Now.ToShortTimeString()
        Dim SPLITDATE As String = Now.ToShortDateString()
        Dim SPACER As String = " "
        MYCON.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + ";user id=" + LoginForm.SavedUsernameBox.Text + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database='alphacorp'"
        Dim PAYMENTAMOUNTDOUBLE As Double
        Dim PAYMENTAMOUNTSTRING As String
        ' If the box trims to "0" its text becomes "NR" and the amount part of the note is empty;
        ' otherwise the text is converted again, which succeeds because the caller already passed
        ' it through IsNumeric.
        If PAYMENTAMOUNTBOX.Text.Trim = "0" Then
            PAYMENTAMOUNTBOX.Text = "NR"
        Else
            PAYMENTAMOUNTDOUBLE = PAYMENTAMOUNTBOX.Text
            PAYMENTAMOUNTSTRING = Format(PAYMENTAMOUNTDOUBLE, "#,###,###.00")
        End If
        Dim TITLE As String = "PMT RCVD"
        MYCOM.Connection = MYCON

        Dim ENTRYADD As String = "NEW PAYMENT PLAN: " & PAYMENTNUMBERBOX.Text & " PAYMENTS, NEW MONTHLY AMOUNT: " & PAYMENTAMOUNTSTRING & " STARTING " & Me.DateTimePicker1.Text & "."
        Try
            MYCON.Open()

            MYCOM.CommandText = "INSERT INTO `alphacorp`.`autonotes` (ACCOUNTNUM,SETNOTE1,SETNOTE2,SETNOTE3,SETDATE,RECORDNOTES) values " _
& "(@ACCNUM,@NOTETITLE,@NOTENOW,@DN,@YOURDATE,@NOTE)"
            MYCOM.Prepare()
            MYCOM.Parameters.Add("ACCNUM", MainForm.StatusText.ToString())
            MYCOM.Parameters.Add("NOTETITLE", TITLE)
            ' NOTENOW reads the clock again rather than using SPLITTIME, so across a minute
            ' boundary it can differ from the time inside DN.
            MYCOM.Parameters.Add("NOTENOW", Now.ToShortTimeString())
            MYCOM.Parameters.Add("DN", SPLITDATE & SPACER & SPLITTIME)
            MYCOM.Parameters.Add("YOURDATE", SPLITDATE.ToString)
            MYCOM.Parameters.Add("NOTE", ENTRYADD)
            MYCOM.ExecuteNonQuery()
        Catch MYSQLEX As MySqlException
            ' Errors here are shown but not rethrown, so the caller still writes the conversation
            ' note and reloads the letter table.
            MsgBox("ERROR " & MYSQLEX.Message)
        Finally
            If (MYCON.State <> ConnectionState.Closed) Then
                MYCON.Close()
            End If

        End Try
    End Sub
    ''' <summary>
    ''' Adds a conversation note to convos notes under the current account and the logged-in user
    ''' name, reading "PAYMENT AMOUNT UPDATED TO: " then ReservationForm's selected text, "
    ''' COMPLETED ON: ", the picker text and a period.
    ''' </summary>
    Private Sub UDCONVOSENTRY()
        Dim MYCON As New MySqlConnection
        Dim MYCOM As New MySqlCommand
        Dim MYADAP As New MySqlDataAdapter
        Dim SPLITTIME As String = Now.ToShortTimeString()
        Dim SPLITDATE As String = Now.ToShortDateString()
        Dim SPACER As String = " "
        ' This connection targets the convos database, whereas the other inserts use alphacorp;
        ' the insert names its schema explicitly as well.
        MYCON.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + ";user id=" + LoginForm.SavedUsernameBox.Text + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database='convos'"
        MYCOM.Connection = MYCON

        Dim CONCATNOTE As String = "PAYMENT AMOUNT UPDATED TO: " & ReservationForm.SelectedText & " COMPLETED ON: " & ReservationForm.SelectedDatePicker.Text & "."
        Try
            MYCON.Open()
            MYCOM.CommandText = "INSERT INTO `convos`.`notes` (ACCOUNTNUM,USER,TIMENOWMADEHERE,TIMESELECTED,SETDATE,NOTE) values " _
& "(@CODE,@USERNAME,@MILTIME,@TIME1,@DATENOW,@NOTE)"
            MYCOM.Prepare()
            MYCOM.Parameters.Add("CODE", MainForm.StatusText.ToString())
            MYCOM.Parameters.Add("USERNAME", LoginForm.SavedUsernameBox.Text)
            MYCOM.Parameters.Add("MILTIME", Now.ToShortTimeString())
            MYCOM.Parameters.Add("TIME1", SPLITDATE & SPACER & SPLITTIME)
            MYCOM.Parameters.Add("DATENOW", SPLITDATE.ToString)
            MYCOM.Parameters.Add("NOTE", CONCATNOTE)

            MYCOM.ExecuteNonQuery()

        Catch MYSQLEX As MySqlException
            ' As with the autonote, a failure is only shown and the caller carries on.
            MsgBox("ERROR " & MYSQLEX.Message)
        Finally
            If (MYCON.State <> ConnectionState.Closed) Then
                MYCON.Close()
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Reloads LetterForm.LetterTable with the rows of a per-account table in the convos database,
    ''' highest PRIMID first.
    ''' </summary>
    Private Sub UPDATEFILENAMEPAY()
        Dim SPLITTIME As String = Now.ToShortTimeString()
        Dim SPLITDATE As String = Now.ToShortDateString()
        Dim TYPERECORD As String = "PAYMENT UPDATE"
        Dim MYCON As New MySqlConnection
        Dim MYCOM As New MySqlCommand
        Dim MYADAP As New MySqlDataAdapter
        ' Clearing first matters because Fill adds to rows already in the table, so without it the
        ' previous account's rows would stay alongside the new ones.
        LetterForm.LetterTable.Clear()

        Dim ACCOUNTNUM As String = MainForm.StatusText
        MYCON.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + ";user id=" + LoginForm.SavedUsernameBox.Text + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database='alphacorp'"
        ' The table name is the account number followed by NOTES, with backticks doubled so the
        ' name stays inside its quoting; account 123 gives SELECT * FROM `convos`.`123NOTES` ORDER
        ' BY `PRIMID` DESC.
        Dim ORDERSQL As String = "NOTES` ORDER BY `PRIMID` DESC"
        Dim showRecordsSQL As String = "SELECT * FROM `convos`.`"
        showRecordsSQL = showRecordsSQL & MainForm.StatusText.ToString().Replace("`", "``") & ORDERSQL
        ' This second assignment replaces the alphacorp one above before anything is opened, so
        ' the connection opens against convos.
        MYCON.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + ";user id=" + LoginForm.SavedUsernameBox.Text + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database='convos'"
        Try
            MYCON.Open()
            ' The inner Catch handles errors from the query itself, the outer one errors from
            ' Open; the Finally closes the connection in both cases.
            Try
                MYCOM.Connection = MYCON
                MYCOM.CommandText = showRecordsSQL
                MYADAP.SelectCommand = MYCOM
                MYADAP.Fill(LetterForm.LetterTable)
            Catch MYSQLEX As MySqlException
                MsgBox("ERROR " & MYSQLEX.Message)
            End Try
        Catch MYSQLEX As MySqlException
            MessageBox.Show("ERROR" & MYSQLEX.Message)
        Finally
            If (MYCON.State <> ConnectionState.Closed) Then
                MYCON.Close()
            End If

        End Try
    End Sub

    Private Sub PaymentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only FIRSTPAYMENTAMOUNTBOX is wired to this handler. Since And binds tighter than Or, a key
    ''' passes when it lies between "/" and ":" (the digits 0 to 9), is Backspace, or is a period;
    ''' any other key is swallowed with a message box each time. Several periods can still be typed,
    ''' and the IsNumeric test at save time rejects such text.
    ''' </summary>
    Private Sub PAYMENTAMOUNTBOX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FIRSTPAYMENTAMOUNTBOX.KeyPress
        If (e.KeyChar > "/"c _
            And e.KeyChar < ":"c _
            Or e.KeyChar = ControlChars.Back _
            Or e.KeyChar = "."c) Then

            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("YOU MUST ENTER NUMBERS ONLY", "DATA ENTRY ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
End Namespace
