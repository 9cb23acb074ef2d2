' Records a settlement payment for the client currently shown on MainForm and then refreshes that
' client's transaction list. On Save, the amount typed here is checked and one row is inserted
' into payments, built from MainForm fields, DataEntryForm's date picker and title, and this
' form's amount and date. Only if that insert succeeds are a transactions row and an
' accountsreceivable row written, and the transactions rows for the same key are reloaded into
' LetterForm.LetterTable. Every step opens its own connection from the server, user and password
' saved on LoginForm, and closes it in a Finally block. MainForm.StatusText is the shared key that
' ties the three inserts and the reload together.
Imports MySql.Data.MySqlClient
Imports Dialer

Namespace Payments
Friend NotInheritable Class SettlementForm2
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Cancel hides the form instead of closing it, so the instance and whatever was typed stay in
    ''' place for the next time it is shown.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Save button. An empty or unreadable amount stops here with an error and keeps the dialog
    ''' open, as does a failed payment insert. Otherwise every step below runs in order, and the
    ''' dialog then hides.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' Only a completely empty box is caught here. Text made only of spaces passes this check
        ' and is handled by the trimmed test below.
        If SETTLEMENTAMOUNTBOX.Text = "" Then
            MessageBox.Show("Payment amount invalid", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            SETTLEMENTAMOUNTBOX.Focus()
            Exit Sub
        Else

            Dim myConnect As New MySql.Data.MySqlClient.MySqlConnection
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim myAdapter As New MySqlDataAdapter
            Dim TEXTINFO As String
            Dim AMT As Double
            Dim actualAmount As String

            ' Stored in OTH12. For example, a client code of A12 gives "Client order payment,
            ' invoice no-A12-".
            TEXTINFO = "Client order payment, invoice no-" & MainForm.CodeBox.Text & "-"

            ' Text made only of spaces becomes "0" without being parsed, and actualAmount is not
            ' assigned. ACCT_DESCRIPT later treats this "0" as no amount.
            If SETTLEMENTAMOUNTBOX.Text.Trim = "" Then
                SETTLEMENTAMOUNTBOX.Text = "0"
            Else
                ' Text that does not parse, such as "1.2.3", stops here with an error.
                If Not Double.TryParse(SETTLEMENTAMOUNTBOX.Text, AMT) Then
                    MessageBox.Show("Payment amount invalid", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    SETTLEMENTAMOUNTBOX.Focus()
                    Exit Sub
                End If
                ' The last placeholder before the decimal point is a 0, so small values keep a
                ' leading zero. For example, 1234.5 gives "1,234.50" and 0.5 gives "0.50".
                actualAmount = Format(AMT, "###,###,##0.00")
            End If
            Dim TIMENOW = (Date.Now).ToShortTimeString
            Dim DATETODAY = (Date.Now).ToShortDateString

            Dim GUARDIAN_FINANCIAL_TEXTINFO = "Admission Payment"

            ' The year, month and day are plain integer-to-string conversions with no zero
            ' padding. A month of 3 and a day of 5 become "3" and "5", not "03" and "05".
            Dim PAYYEAR As String = DataEntryForm.SharedDatePicker.Value.Year
            Dim PAYMONTH As String = DataEntryForm.SharedDatePicker.Value.Month
            Dim PAYDAY As String = DataEntryForm.SharedDatePicker.Value.Day
            Dim DASH As String = "-"
            ' Sent to DR. The month, day and year are also stored as separate columns, in OTH4,
            ' EXC1 and OTH5.
            Dim PAYMENTDATE = PAYYEAR & DASH & PAYMONTH & DASH & PAYDAY

            Dim DT_DONE As String = "Done"

            ' Joins the company, email, address and fax boxes into one text, which is stored in
            ' OTH6.
            Dim REMARK As String = MainForm.CompanyBox.Text & " - " & MainForm.EmailBox.Text & ", " & "Address: " & MainForm.AddressBox.Text & ", Fax: " & MainForm.FaxBox.Text

            ' The password is wrapped in double quotes, and any quote inside it is doubled. This
            ' keeps characters such as ';' in the password from splitting the connection string.
            myConnect.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & _
                                        ";userid=" & LoginForm.SavedUsernameBox.Text & _
                                        ";password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                        ";database=collectionsmax"

            Dim RT As String = "RESULT"

            myCommand.Connection = myConnect

            ' Every OTH column that has no data of its own is filled with this one string value,
            ' not a database NULL.
            Dim resultfromsystem As String = DBNull.Value.ToString()

            Try
                myConnect.Open()
                ' Placeholders are matched to parameters by name, and each placeholder's position
                ' in VALUES decides its column. So ?NUM fills LAM, and ?TIME fills the TIME column
                ' with the company box text.
                myCommand.CommandText = "INSERT INTO payments" & _
                "(LAM,PYID,PNID,PPF,NTXX,FXID,TXXA,TIME,DATE,NTX,BFW,INC,EXC,CFW,BALBF,CBF,DETAILS,DENO,INFO,REMARK,CHQ,APIF,CR,DR,RESULT,OTH1,OTH2,OTH3,OTH4,EXC1," & _
                "OTH5,OTH6,OTH7,OTH8,OTH9,OTH10,OTH11,OTH12,OTH13,OTH14,OTH15,OTH16,OTH17,OTH18,OTH19,OTH20,OTH21,OTH22,OTH23) " & _
                "VALUES(?NUM,?PYID,?PNID,?PPF,?NTXX,?FXID,?TXXA,?TIME,?DATE,?NTX,?BFW,?INC,?EXC,?CFW,?BALBF,?CBF,?DETAILS,?DENO,?INFO,?REMARK,?CHQ,?APIF,?CR,?DR,?RESULT,?OTH1,?OTH2,?OTH3,?OTH4,?EXC1," & _
                "?OTH5,?OTH6,?OTH7,?OTH8,?OTH9,?OTH10,?OTH11,?OTH12,?OTH13,?OTH14,?OTH15,?OTH16,?OTH17,?OTH18,?OTH19,?OTH20,?OTH21,?OTH22,?OTH23)"
                myCommand.Prepare()
                ' MainForm.StatusText is the key written to LAM here and to LMN in the two later
                ' inserts. RETRIEVE_PAID_AMOUNT also searches by it.
                myCommand.Parameters.Add("?NUM", MainForm.StatusText.ToString)
                myCommand.Parameters.Add("?PYID", MainForm.CodeBox.Text)
                myCommand.Parameters.Add("?PNID", MainForm.RegionBox.Text)
                myCommand.Parameters.Add("?PPF", MainForm.CountryBox.Text)
                myCommand.Parameters.Add("?NTXX", MainForm.CityBox.Text)
                myCommand.Parameters.Add("?FXID", MainForm.QuantityBox.Text)
                myCommand.Parameters.Add("?TXXA", MainForm.DateBox.Text)
                myCommand.Parameters.Add("?TIME", MainForm.CompanyBox.Text)
                myCommand.Parameters.Add("?DATE", MainForm.CompanyBox2.Text)
                myCommand.Parameters.Add("?NTX", MainForm.EmailBox.Text)
                myCommand.Parameters.Add("?BFW", MainForm.AddressBox.Text)
                myCommand.Parameters.Add("?INC", MainForm.FaxBox.Text)
                myCommand.Parameters.Add("?EXC", MainForm.SharedTextBox26.Text)
                myCommand.Parameters.Add("?CFW", MainForm.SharedTextBox28.Text)
                myCommand.Parameters.Add("?BALBF", MainForm.AddressBox2.Text)
                myCommand.Parameters.Add("?CBF", MainForm.SharedTextBox29.Text)
                myCommand.Parameters.Add("?DETAILS", MainForm.SharedTextBox30.Text)
                myCommand.Parameters.Add("?DENO", MainForm.SharedTextBox31.Text)
                myCommand.Parameters.Add("?INFO", MainForm.SharedTextBox32.Text)
                myCommand.Parameters.Add("?REMARK", MainForm.SharedTextBox33.Text)
                myCommand.Parameters.Add("?CHQ", MainForm.SharedTextBox34.Text)
                myCommand.Parameters.Add("?APIF", MainForm.SharedTextBox35.Text)
                myCommand.Parameters.Add("?CR", MainForm.SharedTextBox36.Text)
                myCommand.Parameters.Add("?DR", PAYMENTDATE)
                ' RESULT receives the picker's display text, while DR above receives the
                ' year-month-day text built from the same picker.
                myCommand.Parameters.Add("?RESULT", DataEntryForm.SharedDatePicker.Text)
                myCommand.Parameters.Add("?OTH1", DataEntryForm.SharedTitle)
                myCommand.Parameters.Add("?OTH2", MainForm.SharedTextBox37.Text)
                myCommand.Parameters.Add("?OTH3", DT_DONE)
                myCommand.Parameters.Add("?OTH4", PAYMONTH)
                myCommand.Parameters.Add("?EXC1", PAYDAY)
                myCommand.Parameters.Add("?OTH5", PAYYEAR)
                myCommand.Parameters.Add("?OTH6", REMARK)
                myCommand.Parameters.Add("?OTH7", resultfromsystem)
                myCommand.Parameters.Add("?OTH8", resultfromsystem)
                myCommand.Parameters.Add("?OTH9", resultfromsystem)
                myCommand.Parameters.Add("?OTH10", resultfromsystem)
                myCommand.Parameters.Add("?OTH11", resultfromsystem)
                myCommand.Parameters.Add("?OTH12", TEXTINFO)
                myCommand.Parameters.Add("?OTH13", RT)
                myCommand.Parameters.Add("?OTH14", resultfromsystem)
                myCommand.Parameters.Add("?OTH15", resultfromsystem)
                myCommand.Parameters.Add("?OTH16", resultfromsystem)
                myCommand.Parameters.Add("?OTH17", resultfromsystem)
                myCommand.Parameters.Add("?OTH18", resultfromsystem)
                myCommand.Parameters.Add("?OTH19", resultfromsystem)
                ' OTH20 keeps the amount exactly as typed, and OTH21 keeps the formatted version
                ' from above.
                myCommand.Parameters.Add("?OTH20", SETTLEMENTAMOUNTBOX.Text)
                myCommand.Parameters.Add("?OTH21", actualAmount)
                myCommand.Parameters.Add("?OTH22", DateTimePicker1.Text)
                myCommand.Parameters.Add("?OTH23", resultfromsystem)
                myCommand.ExecuteNonQuery()

            Catch myException As MySql.Data.MySqlClient.MySqlException
                ' Only MySqlException is caught. After it is shown, the report, receivable and
                ' reload steps below are skipped and the dialog stays open.
                MsgBox("Error !!!" & myException.Message)
                Exit Sub
            Finally
                ' The Finally block also runs when the Catch exits the method, so the connection
                ' is closed on both paths.
                If myConnect.State <> ConnectionState.Closed Then
                    myConnect.Close()
                End If
            End Try
            ' These three steps run only after the payments insert succeeded, and in this order.
            ' The reload therefore sees the transactions row just written. Each step catches its
            ' own MySqlException, so a failure in one shows a message but the following steps
            ' still run and the dialog still hides.
            ACCT_DESCRIPT()
            DEBT_ACCOUNTS_RECEIVABLE()
            RETRIEVE_PAID_AMOUNT()
            Me.Hide()
        End If


    End Sub


#Region " QUERIES"

    ''' <summary>
    ''' Writes a transactions row whose remark states the amount entered on this form.
    ''' </summary>
    Private Sub ACCT_DESCRIPT()
        Dim myConnect As New MySql.Data.MySqlClient.MySqlConnection
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        Dim TIMENOW = (Date.Now).ToShortTimeString
        Dim DATETODAY = (Date.Now).ToShortDateString

        Dim SPACER As String = " "

        myConnect.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & _
                                    ";userid=" & LoginForm.SavedUsernameBox.Text & _
                                    ";password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                    ";database=collectionsmax"

        Dim actualAmount As String
        ' A "0" left by the Save handler's blank-amount path is cleared back to empty, and no
        ' amount text is formatted.
        If SETTLEMENTAMOUNTBOX.Text.Trim = "0" Then
            SETTLEMENTAMOUNTBOX.Text = ""
        Else
            Dim AMT As Double
            ' The box text is converted implicitly from String to Double. It already passed
            ' TryParse in the caller, so for example "1234.5" becomes "1,234.50".
            AMT = SETTLEMENTAMOUNTBOX.Text
            actualAmount = Format(AMT, "###,###,##0.00")
        End If

        myCommand.Connection = myConnect

        ' For an amount of 1234.5, the remark reads "Transactional report on advance payment of
        ' $1,234.50 from patient on " followed by this form's picker text.
        Dim REMARK As String = "Transactional report on advance payment of " & "$" & actualAmount & " from patient on " & DateTimePicker1.Text & "."

        Dim DT_DONE As String = "Done"

        Try
            myConnect.Open()
            ' Because parameters are matched by name, ?TIME fills the DT column with the current
            ' short time. DF gets the date, a space and the time, and DAI gets the date alone.
            myCommand.CommandText = "INSERT INTO transactions" & _
                                    "(LMN,DENO,DF,DT,DAI,REMARK) " & _
                                    "VALUES(?PID,?DT_DONE,?DF,?TIME,?DAI,?REMARK)"
            myCommand.Prepare()
            myCommand.Parameters.Add("?PID", MainForm.StatusText.ToString)
            myCommand.Parameters.Add("?DT_DONE", DT_DONE)
            myCommand.Parameters.Add("?TIME", Date.Now.ToShortTimeString)
            myCommand.Parameters.Add("?DF", DATETODAY & SPACER & TIMENOW)
            myCommand.Parameters.Add("?DAI", DATETODAY.ToString)
            myCommand.Parameters.Add("?REMARK", REMARK)
            myCommand.ExecuteNonQuery()

        Catch myException As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error !!!" & myException.Message)
        Finally
            If myConnect.State <> ConnectionState.Closed Then
                myConnect.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes an accountsreceivable row under the same client key, with the logged-in user name in
    ''' FNM.
    ''' </summary>
    Private Sub DEBT_ACCOUNTS_RECEIVABLE()
        Dim myConnect As New MySql.Data.MySqlClient.MySqlConnection
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        Dim TIMENOW = (Date.Now).ToShortTimeString
        Dim DATETODAY = (Date.Now).ToShortDateString

        Dim SPACER As String = " "

        myConnect.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & _
                                    ";userid=" & LoginForm.SavedUsernameBox.Text & _
                                    ";password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                    ";database=collectionsmax"

        myCommand.Connection = myConnect

        ' This remark uses DataEntryForm's title and date picker, not the amount typed on this
        ' form.
        Dim REMARK As String = "Advance deposit of " & DataEntryForm.SharedTitle & " from patient on " & DataEntryForm.SharedDatePicker.Text & "."

        Try
            myConnect.Open()
            myCommand.CommandText = "INSERT INTO accountsreceivable" & _
                                    "(LMN,FNM,DF,DT,DAI,REMARK) " & _
                                    "VALUES(?PID,?FNM,?DF,?TIME,?DAI,?REMARK)"
            myCommand.Prepare()
            myCommand.Parameters.Add("?PID", MainForm.StatusText.ToString)
            myCommand.Parameters.Add("?FNM", LoginForm.SavedUsernameBox.Text)
            myCommand.Parameters.Add("?TIME", Date.Now.ToShortTimeString)
            myCommand.Parameters.Add("?DF", DATETODAY & SPACER & TIMENOW)
            myCommand.Parameters.Add("?DAI", DATETODAY.ToString)

            myCommand.Parameters.Add("?REMARK", REMARK)
            myCommand.ExecuteNonQuery()

        Catch myException As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error !!!" & myException.Message)
        Finally
            If myConnect.State <> ConnectionState.Closed Then
                myConnect.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the contents of LetterForm.LetterTable with every transactions row whose LMN
    ''' matches the current client key.
    ''' </summary>
    Private Sub RETRIEVE_PAID_AMOUNT()

        Dim TIMENOW = (Date.Now).ToShortTimeString
        Dim DATETODAY = (Date.Now).ToShortDateString
        Dim sql As String

        sql = "SELECT * FROM "



        Dim myConnect As New MySql.Data.MySqlClient.MySqlConnection
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim myAdapter As New MySqlDataAdapter

        ' The table is cleared before the query. If the open or the query fails, it stays empty
        ' instead of keeping the previous client's rows.
        LetterForm.LetterTable.Clear()

        Dim SrchClientID As String = MainForm.StatusText

        myConnect.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & _
                                    ";userid=" & LoginForm.SavedUsernameBox.Text & _
                                    ";password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                    ";database=collectionsmax"

        Dim SrchCmd As String = "SELECT * FROM transactions WHERE LMN=?PID"

        myConnect.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & _
                                    ";userid=" & LoginForm.SavedUsernameBox.Text & _
                                    ";password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                    ";database=collectionsmax"

        ' The outer Catch handles a failure to open the connection. The inner Catch handles a
        ' failure of the query itself, and each shows its own message.
        Try
            myConnect.Open()
            Try
                myCommand.Connection = myConnect
                myCommand.CommandText = SrchCmd
                myCommand.Parameters.Add("?PID", SrchClientID)
                myAdapter.SelectCommand = myCommand

                myAdapter.Fill(LetterForm.LetterTable)

            Catch myException As MySql.Data.MySqlClient.MySqlException
                MsgBox("Couldnot load data from the database???" & myException.Message)
            End Try

        Catch myException As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error !!!" & myException.Message)
        Finally
            If myConnect.State <> ConnectionState.Closed Then
                myConnect.Close()
            End If
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Because And binds tighter than Or, the test allows codes 48 to 57 (the digits), backspace
    ''' (8) and '.'. Any other key is blocked and an alert is shown. More than one '.' can still be
    ''' typed, for example "1.2.3", and Save then rejects that through TryParse.
    ''' </summary>
    Private Sub SETTLEMENTAMOUNTBOX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SETTLEMENTAMOUNTBOX.KeyPress
        If Not (e.KeyChar > Chr(47) And e.KeyChar < Chr(58) Or e.KeyChar = Chr(8) Or e.KeyChar = "."c) Then
            e.Handled = True
            MessageBox.Show("Field should be numeric", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub SettlementForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
