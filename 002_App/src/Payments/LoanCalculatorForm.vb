' Validates the payment fields on this form, then saves an automatic-payment setup to a MySQL
' database named mimenia and records it in customer notes. The handler reads shared state from
' MainForm, CoBorrowerForm, RecordEntryForm and LoginForm. It inserts one automaticpayments row,
' and only if that succeeds does it call the two note writers in turn, hide the form and report
' success. Each database method builds its own connection from the saved login boxes, opens it,
' runs one parameterized INSERT and closes it in Finally.
Imports MySql.Data.MySqlClient
Imports Dialer
Imports App.Placeholder
Namespace Payments
Friend NotInheritable Class LoanCalculatorForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hide rather than Close keeps this form instance and its box values alive, so a later Show
    ''' brings back what was typed.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click

        Me.Hide()
    End Sub

    ''' <summary>
    ''' Checks run in the order payment count, first payment box, then payment amount box, and the
    ''' handler exits at the first failure with focus on that box. Only after all checks pass does
    ''' it open a connection and write.
    ''' </summary>
    Private Sub imagebutton1click() Handles ImageButton1.Click
        Dim FIRSTPAYMENTAMOUNT As String
        Dim LASTPAYMENTAMOUNT As String
        ' This compares the raw text, so only exactly "0" is refused here. Blank text or "00"
        ' passes this check.
        If PAYMENTNUMBERBOX.Text = "0" Then

            MessageBox.Show("The customer's payment amount must be greater than 0.", ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            PAYMENTNUMBERBOX.Focus()
            Exit Sub
        End If

        ' "0" is compared untrimmed and "0.00" trimmed, so " 0.00 " is refused but " 0 " is not.
        If PAYMENTAMOUNTBOX.Text = "0" OrElse PAYMENTAMOUNTBOX.Text.Trim() = "0.00" Then

            MessageBox.Show("The customer's first payment amount must be greater than 0.", ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            PAYMENTAMOUNTBOX.Focus()
            Exit Sub
        End If


        ' This compares the untrimmed text exactly. The later check at the trimmed value can still
        ' see "0.00" when spaces surround it.
        If FIRSTPAYMENTAMOUNTBOX.Text = "0.00" Then

            MessageBox.Show("The customer's payment amount must be greater than $0.00.", ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            FIRSTPAYMENTAMOUNTBOX.Focus()
            Exit Sub

        End If
        Dim MyConnection As New MySqlConnection
        Dim MyCommand As New MySqlCommand
        Dim MyAdapter As New MySqlDataAdapter
        Dim NewCustomerNote As String
        NewCustomerNote = "Set new automatic payment amount to: " & MainForm.CodeBox.Text & "."
        Dim nums As Double
        ' The zero check above refuses "0.00" as it does "0", so the value is reformatted to two
        ' decimals, for example "12.5" becomes "12.50".
        If (PAYMENTAMOUNTBOX.Text.Trim()) = "0.00" Then

            PAYMENTAMOUNTBOX.Text = "0"

        Else
            ' PAYMENTAMOUNTBOX sits beside the "First Payment Amount" label, so its formatted
            ' value goes to FIRSTPAYMENTAMOUNT (@P44). Text that CDbl can't read is refused first.
            If Not IsNumeric(PAYMENTAMOUNTBOX.Text) Then
                MessageBox.Show("The customer's first payment amount must be a number.", ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                PAYMENTAMOUNTBOX.Focus()
                Exit Sub
            End If
            ' IsNumeric has already passed, so CDbl cannot throw on format here. "7" formats to
            ' "7.00".
            nums = CDbl(PAYMENTAMOUNTBOX.Text)
            FIRSTPAYMENTAMOUNT = Format(nums, "0.00")
        End If

        Dim nums2 As Double
        ' When the trimmed text is "0.00", the box is reset to "0" and LASTPAYMENTAMOUNT is never
        ' assigned, so @P41 receives Nothing.
        If (FIRSTPAYMENTAMOUNTBOX.Text.Trim()) = "0.00" Then

            FIRSTPAYMENTAMOUNTBOX.Text = "0"

        Else
            ' The KeyPress filter allows several dots, so text such as "1.2.3" can reach here and
            ' is refused by IsNumeric.
            If Not IsNumeric(FIRSTPAYMENTAMOUNTBOX.Text) Then
                MessageBox.Show("The customer's payment amount must be a number.", ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                FIRSTPAYMENTAMOUNTBOX.Focus()
                Exit Sub
            End If
            nums2 = CDbl(FIRSTPAYMENTAMOUNTBOX.Text)
            LASTPAYMENTAMOUNT = Format(nums2, "0.00")
        End If
        Dim UserOrCompany As String
        ' The middle name is left out only when its box holds exactly "Customer Information".
        ' Otherwise first, middle and last names are joined by single spaces.
        If CoBorrowerForm.Borrower1MiddleName.Text <> "Customer Information" Then
            UserOrCompany = CoBorrowerForm.Borrower1FirstName.Text & " " & CoBorrowerForm.Borrower1MiddleName.Text & " " & CoBorrowerForm.Borrower1LastName.Text

        Else

            UserOrCompany = CoBorrowerForm.Borrower1FirstName.Text & " " & CoBorrowerForm.Borrower1LastName.Text

        End If

        Dim CurrentDate1 As String
        ' Despite the names, CurrentDate1 holds the short time and CurrentTime1 holds the short
        ' date.
        CurrentDate1 = DateTime.Now.ToShortTimeString()
        Dim CurrentTime1 As String
        CurrentTime1 = DateTime.Now.ToShortDateString()
        Dim LastPayment As String
        LastPayment = "N/A"
        Dim PaymentYear As String = CStr(RecordEntryForm.SelectedStartPicker.Value.Year)
        Dim PaymentMonth As String = CStr(RecordEntryForm.SelectedStartPicker.Value.Month)
        Dim PaymentDay As String = CStr(RecordEntryForm.SelectedStartPicker.Value.Day)
        Dim DateSeparator As String = "-"
        ' Year, month and day are joined with "-" and are not zero-padded, so a month of 3 is
        ' written as "3", not "03".
        Dim tempNextpaymentdate As String = PaymentYear & DateSeparator & PaymentMonth & DateSeparator & PaymentDay
        Dim where As String = ""
        Dim fields As String
        ' The address parts are joined with empty strings, so street, second line, city, state and
        ' zip run together with no separator.
        fields = CoBorrowerForm.Borrower1Address.Text & "" & CoBorrowerForm.Borrower1Address2.Text & "" & CoBorrowerForm.Borrower1City.Text & "" & "" & CoBorrowerForm.Borrower1State.Text & "" & CoBorrowerForm.Borrower1Zip.Text

        ' Only the password is wrapped in double quotes, with any embedded quote doubled. A
        ' password containing ";" or a quote therefore stays one value, while server and user id
        ' are inserted as typed.
        MyConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" & _
         "user id=" & LoginForm.SavedUsernameBox.Text & ";" & _
         "password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & _
        "database=mimenia"
        Dim VARLAST As String = "N/A"

        MyCommand.Connection = MyConnection
        ' DBNull.Value.ToString returns an empty string, so the parameters given [NOTHING] store
        ' "" rather than SQL NULL.
        Dim [NOTHING] As String = System.DBNull.Value.ToString
        Try
            MyConnection.Open()
            ' The INSERT names no columns, so the table's column order must match these 50
            ' positional values. The first column always gets an empty string, followed by @P1
            ' through @P49 in order.
            MyCommand.CommandText = "INSERT INTO automaticpayments VALUES ('', @P1, @P2, @P3, @P4, @P5, @P6, @P7, @P8, @P9, @P10, " & _
                "@P11, @P12, @P13, @P14, @P15, @P16, @P17, @P18, @P19, @P20, " & _
                "@P21, @P22, @P23, @P24, @P25, @P26, @P27, @P28, @P29, @P30, " & _
                "@P31, @P32, @P33, @P34, @P35, @P36, @P37, @P38, @P39, @P40, " & _
                "@P41, @P42, @P43, @P44, @P45, @P46, @P47, @P48, @P49)"
            MyCommand.Prepare()

            ' The parameter names must match the placeholders in CommandText. Renumbering one
            ' without the other would shift values into the wrong columns.
            MyCommand.Parameters.Add("@P1", MainForm.StatusText.ToString())
            MyCommand.Parameters.Add("@P2", MainForm.CodeBox.Text)
            MyCommand.Parameters.Add("@P3", MainForm.RegionBox.Text)
            MyCommand.Parameters.Add("@P4", MainForm.CountryBox.Text)
            MyCommand.Parameters.Add("@P5", MainForm.CityBox.Text)
            MyCommand.Parameters.Add("@P6", MainForm.QuantityBox.Text)
            MyCommand.Parameters.Add("@P7", UserOrCompany)
            MyCommand.Parameters.Add("@P8", CoBorrowerForm.Borrower1Address.Text)
            MyCommand.Parameters.Add("@P9", CoBorrowerForm.Borrower1Address2.Text)
            MyCommand.Parameters.Add("@P10", CoBorrowerForm.Borrower1City.Text)
            MyCommand.Parameters.Add("@P11", CoBorrowerForm.Borrower1State.Text)
            MyCommand.Parameters.Add("@P12", CoBorrowerForm.Borrower1Zip.Text)
            MyCommand.Parameters.Add("@P13", CoBorrowerForm.Borrower1Social.Text)
            MyCommand.Parameters.Add("@P14", MainForm.SharedTextBox28.Text)
            MyCommand.Parameters.Add("@P15", MainForm.AddressBox2.Text)
            MyCommand.Parameters.Add("@P16", MainForm.SharedTextBox29.Text)
            MyCommand.Parameters.Add("@P17", MainForm.SharedTextBox30.Text)
            MyCommand.Parameters.Add("@P18", MainForm.SharedTextBox31.Text)
            MyCommand.Parameters.Add("@P19", MainForm.SharedTextBox32.Text)
            MyCommand.Parameters.Add("@P20", MainForm.SharedTextBox33.Text)
            MyCommand.Parameters.Add("@P21", MainForm.SharedTextBox34.Text)
            MyCommand.Parameters.Add("@P22", MainForm.SharedTextBox35.Text)
            MyCommand.Parameters.Add("@P23", MainForm.SharedTextBox36.Text)
            MyCommand.Parameters.Add("@P24", tempNextpaymentdate)
            MyCommand.Parameters.Add("@P25", RecordEntryForm.SelectedStartPicker.Text)
            MyCommand.Parameters.Add("@P26", RecordEntryForm.SelectedText)
            MyCommand.Parameters.Add("@P27", MainForm.SharedTextBox37.Text)
            MyCommand.Parameters.Add("@P28", where)
            MyCommand.Parameters.Add("@P29", PaymentMonth)
            MyCommand.Parameters.Add("@P30", PaymentDay)
            MyCommand.Parameters.Add("@P31", PaymentYear)
            MyCommand.Parameters.Add("@P32", fields)
            MyCommand.Parameters.Add("@P33", [NOTHING])
            MyCommand.Parameters.Add("@P34", [NOTHING])
            MyCommand.Parameters.Add("@P35", [NOTHING])
            MyCommand.Parameters.Add("@P36", [NOTHING])
            MyCommand.Parameters.Add("@P37", [NOTHING])
            MyCommand.Parameters.Add("@P38", NewCustomerNote)
            MyCommand.Parameters.Add("@P39", CoBorrowerForm.DialogTitle)
            ' @P40 and @P43 store the boxes' raw text, while @P41 and @P44 store the same boxes'
            ' values reformatted to two decimals.
            MyCommand.Parameters.Add("@P40", FIRSTPAYMENTAMOUNTBOX.Text)
            MyCommand.Parameters.Add("@P41", LASTPAYMENTAMOUNT)
            MyCommand.Parameters.Add("@P42", PAYMENTNUMBERBOX.Text)
            MyCommand.Parameters.Add("@P43", PAYMENTAMOUNTBOX.Text)
            MyCommand.Parameters.Add("@P44", FIRSTPAYMENTAMOUNT)
            MyCommand.Parameters.Add("@P45", DateTimePicker1.Text)
            MyCommand.Parameters.Add("@P46", [NOTHING])
            MyCommand.Parameters.Add("@P47", [NOTHING])
            MyCommand.Parameters.Add("@P48", [NOTHING])
            MyCommand.Parameters.Add("@P49", [NOTHING])
            ' Only a MySqlException is caught here. Any other exception leaves the handler,
            ' although Finally still closes the connection.
            MyCommand.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured: " & myerror.Message)
            Exit Sub

        Finally

            ' Finally also runs when the Catch block uses Exit Sub, so the connection is closed on
            ' every path after it was opened.
            If (MyConnection.State <> ConnectionState.Closed) Then

                MyConnection.Close()

            End If

        End Try
        ' These run after the Try only when the insert succeeded. A MySqlException above is
        ' shown in a box and ends the handler before the notes and the success message.
        submit_notes_automatic_payments()
        ' Both note writers catch their own MySqlException and show a message without rethrowing.
        ' A failed note therefore does not stop the hide and the success message.
        UPDATECCNUMBERAFTERADPSUBMIT()
        Me.Hide()

        MessageBox.Show("The automatic payments were successfully set.  The changes will now come up automatically on their respective dates.", "Success", MessageBoxButtons.OK, MessageBoxIcon.None)
    End Sub
    ''' <summary>
    ''' Adds one customernotes row with the fixed author "AUTOMATIC PAYMENT". Its note text
    ''' summarizes the payment count, the formatted payment amount and the picker date.
    ''' </summary>
    Private Sub submit_notes_automatic_payments()

        Dim MyConnection As New MySqlConnection
        Dim MyCommand As New MySqlCommand
        Dim MyAdapter As New MySqlDataAdapter
        Dim CurrentDate1 As String
        CurrentDate1 = DateTime.Now.ToShortTimeString()
        Dim CurrentTime1 As String
        CurrentTime1 = DateTime.Now.ToShortDateString()
        Dim LastPayment As String
        LastPayment = "N/A"
        MyConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" & _
         "user id=" & LoginForm.SavedUsernameBox.Text & ";" & _
         "password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & _
         "database=mimenia"

        Dim nums2 As Double
        Dim PaymentAmount As String
        ' This repeats the caller's formatting of PAYMENTAMOUNTBOX without an IsNumeric check. It
        ' depends on the handler having already validated the box before calling.
        If (PAYMENTAMOUNTBOX.Text.Trim()) = "0.00" Then

            PAYMENTAMOUNTBOX.Text = "0"

        Else
            nums2 = CDbl(PAYMENTAMOUNTBOX.Text)
            PaymentAmount = Format(nums2, "0.00")
        End If


        Dim NoteAuthor As String = "AUTOMATIC PAYMENT"
        MyCommand.Connection = MyConnection
        ' The three values are joined with no separator. A count of "12" and an amount of "7"
        ' become "127.00" followed by the picker text. If PaymentAmount was never set, it adds
        ' nothing.
        Dim CCINFO As String = "" & PAYMENTNUMBERBOX.Text & "" & PaymentAmount & "" & DateTimePicker1.Text & ""
        Try
            MyConnection.Open()
            MyCommand.CommandText = "INSERT INTO customernotes VALUES ('', @P1, @P2, @P3, @P4, @P5, @P6)"
            MyCommand.Prepare()
            MyCommand.Parameters.Add("@P1", MainForm.StatusText.ToString())
            MyCommand.Parameters.Add("@P2", NoteAuthor)
            MyCommand.Parameters.Add("@P3", DateTime.Now.ToShortTimeString())
            ' This value is the short date, then "N/A", then the short time, all run together.
            MyCommand.Parameters.Add("@P4", CurrentTime1 & LastPayment & CurrentDate1)
            MyCommand.Parameters.Add("@P5", CurrentTime1.ToString())
            MyCommand.Parameters.Add("@P6", CCINFO)
            MyCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            ' The error is shown but not rethrown, so the caller carries on.
            MsgBox("An error has occured: " & myerror.Message)
        Finally
            If (MyConnection.State <> ConnectionState.Closed) Then
                MyConnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this runs an INSERT into customernotes, not an update. It writes a second
    ''' note authored by the logged-in user name.
    ''' </summary>
    Private Sub UPDATECCNUMBERAFTERADPSUBMIT()
        Dim MyConnection As New MySqlConnection
        Dim MyCommand As New MySqlCommand
        Dim MyAdapter As New MySqlDataAdapter
        Dim CurrentDate1 As String
        CurrentDate1 = DateTime.Now.ToShortTimeString()
        Dim CurrentTime1 As String
        CurrentTime1 = DateTime.Now.ToShortDateString()
        Dim LastPayment As String
        LastPayment = "N/A"
        MyConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" & _
         "user id=" & LoginForm.SavedUsernameBox.Text & ";" & _
         "password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & _
         "database=mimenia"

        MyCommand.Connection = MyConnection
        ' The selected text and the start picker text are joined with nothing between them.
        Dim NoteText As String = "" & RecordEntryForm.SelectedText & "" & RecordEntryForm.SelectedStartPicker.Text & ""

        Try
            MyConnection.Open()
            MyCommand.CommandText = "INSERT INTO customernotes VALUES ('', @P1, @P2, @P3, @P4, @P5, @P6)"
            MyCommand.Prepare()
            MyCommand.Parameters.Add("@P1", MainForm.StatusText.ToString())
            MyCommand.Parameters.Add("@P2", LoginForm.SavedUsernameBox.Text)
            MyCommand.Parameters.Add("@P3", DateTime.Now.ToShortTimeString())
            MyCommand.Parameters.Add("@P4", CurrentTime1 & LastPayment & CurrentDate1)
            MyCommand.Parameters.Add("@P5", CurrentTime1.ToString())
            MyCommand.Parameters.Add("@P6", NoteText)

            MyCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("An error has occured: " & myerror.Message)
        Finally
            If (MyConnection.State <> ConnectionState.Closed) Then
                MyConnection.Close()
            End If

        End Try
    End Sub

    Private Sub Adpays_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub FIRSTPAYMENTAMOUNTBOX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FIRSTPAYMENTAMOUNTBOX.KeyPress
        ' VB's And binds tighter than Or, so the keys allowed are the digits '0' to '9' (the
        ' characters between '/' and ':'), backspace (ChrW(8)) and '.'. Any other key is
        ' suppressed and the message is shown. Pasted text does not pass through this filter.
        If e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("Your can only enter the following characters in this field.  Please start typing your last name, or for company names and other entities, please start typing the name.", "Invalid Character", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
    End Sub


End Class
End Namespace
