' Takes a settlement amount and a date on this form and, when confirmed, writes records to a MySQL
' server that combine those values with fields read straight from MainForm, CoBorrowerForm,
' LoginForm and Payments.RecordEntryForm. ImageButton1_Click checks the amount, builds the
' combined name, address and date strings and runs one command with many named parameters. It then
' calls updateCHECK and updateCARD, and each of these opens its own connection and writes one more
' six-parameter record. Every method builds its connection string from the saved server, user and
' password boxes on LoginForm, so those boxes must be filled before any write runs.
Imports MySql.Data.MySqlClient
Imports App.Text
Imports App.Placeholder
Imports Payments
Namespace Dialer
Friend NotInheritable Class SettlementForm
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Hides the form instead of closing it, so the typed amount and the picked date stay in the
    ''' controls the next time the form is shown.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The confirm handler. Every check on the amount runs before any connection is opened, and the
    ''' three writes follow in a fixed order: this method's command first, then updateCHECK, then
    ''' updateCARD.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim moneyMain As String
        ' A box that still holds this prompt text is refused, and focus returns to it.
        If SETTLEMENTAMOUNTBOX.Text = "Enter Amount" Then
            MessageBox.Show("Enter the reccuring payment to continue", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            SETTLEMENTAMOUNTBOX.Focus()
            Exit Sub
        End If
        Dim myConn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        ' Wraps MainForm.CodeBox.Text between two fixed strings from the helper lookups, and the
        ' result is sent later as one of the parameters.
        Dim droppedString As String = LookupTables4.Decode(41961960) & MainForm.CodeBox.Text & StringDecoder2.GetString(41961978)
        Dim parseMoney As Double
        ' A blank or whitespace-only box is rewritten to "0" and skips parsing, so on this path
        ' moneyMain gets no value while the box text sent below reads "0".
        If SETTLEMENTAMOUNTBOX.Text.Trim = "" Then
            SETTLEMENTAMOUNTBOX.Text = "0"
        Else
            ' Text that is not a number, such as "1.2.3", is refused here, before any connection
            ' is opened.
            If Not IsNumeric(SETTLEMENTAMOUNTBOX.Text) Then
                MessageBox.Show("Enter the reccuring payment to continue", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                SETTLEMENTAMOUNTBOX.Focus()
                Exit Sub
            End If
            parseMoney = SETTLEMENTAMOUNTBOX.Text
            ' The "00.00" pattern pads to at least two integer digits and rounds to two decimals:
            ' 5 becomes "05.00" and 123.456 becomes "123.46".
            moneyMain = Format$(parseMoney, "00.00")
        End If
        Dim addBack As String
        ' When the middle-name box no longer shows its prompt text, the three name parts are
        ' joined with ", " (for example "Ann, B, Cole"). Otherwise only the first and last names
        ' are joined with a space ("Ann Cole").
        If CoBorrowerForm.Borrower1MiddleName.Text <> "Enter Second Line" Then
            addBack = CoBorrowerForm.Borrower1FirstName.Text & ", " & CoBorrowerForm.Borrower1MiddleName.Text & ", " & CoBorrowerForm.Borrower1LastName.Text
        Else
            addBack = CoBorrowerForm.Borrower1FirstName.Text & " " & CoBorrowerForm.Borrower1LastName.Text
        End If
        Dim currTime As String = System.DateTime.Now.ToShortTimeString
        Dim currDate As String = System.DateTime.Now.ToShortDateString
        Dim optionTitle As String = "Completed"
        ' The year, month and day parts are not zero-padded, so a start in month 3 on day 5 gives
        ' a newDate ending in "/3/5".
        Dim yearPart As String = CStr(Payments.RecordEntryForm.SelectedStartPicker.Value.Year)
        Dim monthPart As String = CStr(Payments.RecordEntryForm.SelectedStartPicker.Value.Month)
        Dim dayPart As String = CStr(Payments.RecordEntryForm.SelectedStartPicker.Value.Day)
        Dim dateSeparator As String = "/"
        Dim newDate As String = yearPart & dateSeparator & monthPart & dateSeparator & dayPart
        Dim tagText As String = LookupTables3.DecodeString(41962251)
        ' Joins the borrower's address lines, city, state and zip with fixed separator strings
        ' from the helper lookups. The same parts are also sent one by one as separate parameters
        ' below.
        Dim custDetails As String = CoBorrowerForm.Borrower1Address.Text & LookupTables.Decode(41962328) & CoBorrowerForm.Borrower1Address2.Text & StringDecoder2.GetString(41962242) & CoBorrowerForm.Borrower1City.Text & LookupTables2.Decode(41962312) & StringDecoder.GetString(41961745) & CoBorrowerForm.Borrower1State.Text & LookupTables4.Decode(41961736) & CoBorrowerForm.Borrower1Zip.Text
        ' The saved login boxes supply server, user and password, and a fixed suffix is appended
        ' after the password.
        myConn.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" _
& "user id=" & LoginForm.SavedUsernameBox.Text & ";" _
& "password=" & LoginForm.SavedPasswordBox.Text & StringTable.Decode(41961803)
        Dim note As String = StringDecryptor.DecryptString(41961799)
        cmd.Connection = myConn
        ' DBNull.Value.ToString returns an empty string, so each parameter given dropZero is sent
        ' as empty text and not as a database NULL.
        Dim dropZero As String = System.DBNull.Value.ToString
        Try
            myConn.Open()
            cmd.CommandText = StringDecryptor2.GetString(41962314)
            ' Prepare runs on the command text before any parameter is added. Each Add after it
            ' pairs a name from a helper lookup with a value, and all of them go with
            ' ExecuteNonQuery.
            cmd.Prepare()
            cmd.Parameters.Add(StringTable.Decode(41961518), MainForm.StatusText.ToString)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961849), MainForm.CodeBox.Text)
            cmd.Parameters.Add(LookupTables4.Decode(41962320), MainForm.RegionBox.Text)
            cmd.Parameters.Add(StringDecoder.GetString(41962263), MainForm.CountryBox.Text)
            cmd.Parameters.Add(StringDecryptor2.GetString(41962315), MainForm.CityBox.Text)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41962242), MainForm.QuantityBox.Text)
            cmd.Parameters.Add(LookupTables2.Decode(41962313), addBack)
            cmd.Parameters.Add(StringDecoder.GetString(41962256), CoBorrowerForm.Borrower1Address.Text)
            cmd.Parameters.Add(StringDecryptor2.GetString(41962324), CoBorrowerForm.Borrower1Address2.Text)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41962243), CoBorrowerForm.Borrower1City.Text)
            cmd.Parameters.Add(LookupTables2.Decode(41961744), CoBorrowerForm.Borrower1State.Text)
            cmd.Parameters.Add(StringDecoder2.GetString(41962243), CoBorrowerForm.Borrower1Zip.Text)
            cmd.Parameters.Add(LookupTables.Decode(41961737), CoBorrowerForm.Borrower1Social.Text)
            cmd.Parameters.Add(LookupTables3.DecodeString(41962260), MainForm.SharedTextBox28.Text)
            cmd.Parameters.Add(StringTable.Decode(41962345), MainForm.AddressBox2.Text)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41962268), MainForm.SharedTextBox29.Text)
            cmd.Parameters.Add(LookupTables4.Decode(41962321), MainForm.SharedTextBox30.Text)
            cmd.Parameters.Add(StringDecoder.GetString(41962257), MainForm.SharedTextBox31.Text)
            cmd.Parameters.Add(StringDecryptor2.GetString(41962325), MainForm.SharedTextBox32.Text)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41962252), MainForm.SharedTextBox33.Text)
            cmd.Parameters.Add(LookupTables2.Decode(41962314), MainForm.SharedTextBox34.Text)
            cmd.Parameters.Add(StringDecoder2.GetString(41962252), MainForm.SharedTextBox35.Text)
            cmd.Parameters.Add(LookupTables.Decode(41962329), MainForm.SharedTextBox36.Text)
            ' newDate, the picker's own Text and the separate month, day and year parts below all
            ' express the same start date in different forms.
            cmd.Parameters.Add(LookupTables3.DecodeString(41962261), newDate)
            cmd.Parameters.Add(LookupTables2.Decode(41962315), Payments.RecordEntryForm.SelectedStartPicker.Text)
            cmd.Parameters.Add(StringDecoder2.GetString(41962253), Payments.RecordEntryForm.SelectedText)
            cmd.Parameters.Add(StringDecoder.GetString(41961977), MainForm.SharedTextBox37.Text)
            cmd.Parameters.Add(StringDecryptor2.GetString(41961858), tagText)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961864), monthPart)
            cmd.Parameters.Add(LookupTables.Decode(41962330), dayPart)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41961981), yearPart)
            cmd.Parameters.Add(LookupTables4.Decode(41962322), custDetails)
            cmd.Parameters.Add(LookupTables3.DecodeString(41962262), dropZero)
            cmd.Parameters.Add(LookupTables2.Decode(41962324), dropZero)
            cmd.Parameters.Add(StringDecoder.GetString(41962258), dropZero)
            cmd.Parameters.Add(StringTable.Decode(41962346), dropZero)
            cmd.Parameters.Add(StringDecoder2.GetString(41962254), dropZero)
            cmd.Parameters.Add(StringDecryptor2.GetString(41962326), droppedString)
            cmd.Parameters.Add(LookupTables.Decode(41962331), CoBorrowerForm.DialogTitle)
            cmd.Parameters.Add(StringDecryptor2.GetString(41962327), dropZero)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41962269), dropZero)
            cmd.Parameters.Add(LookupTables.Decode(41962340), dropZero)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41962253), dropZero)
            cmd.Parameters.Add(LookupTables4.Decode(41962323), dropZero)
            cmd.Parameters.Add(LookupTables3.DecodeString(41962263), dropZero)
            ' Both the raw box text and the formatted moneyMain are sent, so an entry of "5"
            ' arrives as "5" and "05.00".
            cmd.Parameters.Add(LookupTables2.Decode(41962325), SETTLEMENTAMOUNTBOX.Text)
            cmd.Parameters.Add(StringTable.Decode(41962347), moneyMain)
            cmd.Parameters.Add(StringDecoder2.GetString(41962255), DateTimePicker1.Text)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961871), dropZero)
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error connecting to the Database: " & myerror.Message)
        Finally
            ' Closes the connection whether or not the command worked. The state check skips Close
            ' when Open itself failed and left it closed.
            If myConn.State <> ConnectionState.Closed Then myConn.Close()
        End Try
        ' Each follow-up write opens a new connection from the same login boxes instead of reusing
        ' myConn.
        updateCHECK()
        updateCARD()
        Me.Hide()
        MessageBox.Show("You have queued a recurring payment in the mysql server", "Payment Queued", MessageBoxButtons.OK, MessageBoxIcon.None)
    End Sub
    ''' <summary>
    ''' Writes a record labelled "SCHEDULED PAYMENT". The amount is read again from
    ''' SETTLEMENTAMOUNTBOX instead of being passed in, so this depends on the click handler having
    ''' already checked the box.
    ''' </summary>
    Private Sub updateCHECK()
        Dim myConn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim currTime As String = System.DateTime.Now.ToShortTimeString
        Dim currDate As String = System.DateTime.Now.ToShortDateString
        Dim newCheck As String = "SCHEDULED PAYMENT"
        myConn.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" _
   & "user id=" & LoginForm.SavedUsernameBox.Text & ";" _
   & "password=" & LoginForm.SavedPasswordBox.Text & StringDecryptor2.GetString(41961795)
        Dim moneyMain As String
        Dim parseMoney As Double
        ' When called from ImageButton1_Click, a blank box already reads "0", so the Else branch
        ' runs and moneyMain becomes "00.00".
        If SETTLEMENTAMOUNTBOX.Text.Trim = "" Then
            SETTLEMENTAMOUNTBOX.Text = "0"
        Else
            parseMoney = SETTLEMENTAMOUNTBOX.Text
            moneyMain = Format$(parseMoney, "00.00")
        End If
        cmd.Connection = myConn
        ' Places the formatted amount and DateTimePicker1.Text between fixed strings from the
        ' helper lookups.
        Dim firstLine As String = LookupTables2.Decode(41962327) & moneyMain & StringDecoder3.DecodeString(41961886) & DateTimePicker1.Text & StringDecoder.GetString(41962259)
        Dim secondLine As String = LookupTables.Decode(41961978)
        Try
            myConn.Open()
            cmd.CommandText = StringTable.Decode(41962321)
            cmd.Prepare()
            cmd.Parameters.Add(LookupTables2.Decode(41961641), MainForm.StatusText.ToString)
            cmd.Parameters.Add(StringDecoder2.GetString(41962357), secondLine)
            ' The time is read again here instead of reusing currTime, so the two can differ if
            ' the minute changes between the reads.
            cmd.Parameters.Add(StringDecryptor2.GetString(41961803), System.DateTime.Now.ToShortTimeString)
            ' Date, label and time are joined with no separators: the short date, then "SCHEDULED
            ' PAYMENT", then the short time, all run together.
            cmd.Parameters.Add(StringDecryptor2.GetString(41961812), currDate & newCheck & currTime)
            cmd.Parameters.Add(LookupTables.Decode(41961804), currDate.ToString)
            cmd.Parameters.Add(StringTable.Decode(41961813), firstLine)
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error connecting to the Database: " & myerror.Message)
        Finally
            If myConn.State <> ConnectionState.Closed Then myConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as updateCHECK with the label "CARD". In place of an amount line it
    ''' sends the logged-in user name and a string built from the RecordEntryForm selection and its
    ''' start picker text.
    ''' </summary>
    Private Sub updateCARD()
        Dim myConn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim currTime As String = System.DateTime.Now.ToShortTimeString
        Dim currDate As String = System.DateTime.Now.ToShortDateString
        Dim newCheck As String = "CARD"
        myConn.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" _
   & "user id=" & LoginForm.SavedUsernameBox.Text & ";" _
   & "password=" & LoginForm.SavedPasswordBox.Text & StringDecoder2.GetString(41961806)
        cmd.Connection = myConn
        Dim merchName As String = LookupTables2.Decode(41962320) & Payments.RecordEntryForm.SelectedText & StringTable.Decode(41962356) & Payments.RecordEntryForm.SelectedStartPicker.Text & LookupTables3.DecodeString(41962256)
        Try
            myConn.Open()
            cmd.CommandText = StringDecryptor.DecryptString(41961849)
            cmd.Prepare()
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961849), MainForm.StatusText.ToString)
            cmd.Parameters.Add(LookupTables4.Decode(41961807), LoginForm.SavedUsernameBox.Text)
            cmd.Parameters.Add(StringDecoder.GetString(41961793), System.DateTime.Now.ToShortTimeString)
            ' Joins date, "CARD" and time with no separators, the same way updateCHECK builds its
            ' combined value.
            cmd.Parameters.Add(StringDecoder.GetString(41961794), currDate & newCheck & currTime)
            cmd.Parameters.Add(StringDecoder2.GetString(41961801), currDate.ToString)
            cmd.Parameters.Add(LookupTables3.DecodeString(41961793), merchName)
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error connecting to the Database: " & myerror.Message)
        Finally
            If myConn.State <> ConnectionState.Closed Then myConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Nothing is set up when the form loads, so the controls start with their designer values.
    ''' </summary>
    Private Sub SettlementForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
