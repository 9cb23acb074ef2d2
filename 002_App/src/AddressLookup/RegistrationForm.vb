' Records a voucher sale for the client shown on the dialer's main form. Three text boxes build a
' card number and radio buttons pick the payment details. The confirm button validates the input
' and inserts a SCHEMES row. It then calls LOADVOUCHER to insert a CSTSCHEME row and
' SAVEAPPOINTMENTDATE to refill MainForm.DS6, in that order, and hides the form. Each database
' step opens its own connection from the server, user name and password saved on the login form,
' uses the user name as the database name too, and closes the connection in a Finally block.
Namespace AddressLookup
Friend Class RegistrationForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills MainForm.DS6 with CSTSCHEME rows picked by a LIKE test of CLIENT_NUMBER against the
    ''' main form's StatusText.
    ''' </summary>
    Private Sub SAVEAPPOINTMENTDATE()
        Dim TIMEAPPOINTMENTADDED As String = CStr(Date.Now.ToShortTimeString)
        Dim DATEAPPOINTMENTADDED As String = CStr(Date.Now.ToShortDateString)
        Dim FINDTRANSACTION As String = "day to be updated?!"
        'CREATE MYSQL CONNECTION
        Dim mySQLCONNECTION As New MySql.Data.MySqlClient.MySqlConnection
        Dim mySQLCOMMAND As New MySql.Data.MySqlClient.MySqlCommand
        Dim mySQLADAPTER As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' Fill appends rows, so the set is emptied first; without this, each save would add the
        ' earlier results again.
        MainForm.DS6.Clear()
        Dim CLIENTNUMBER As String = Dialer.MainForm.StatusText

        'OPEN CONNECTION TO MYSQL DB
        mySQLCONNECTION.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
                                             & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                                             & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
                                             & "Convert Zero DateTime=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        ' The decoded text supplies everything after the client number in the statement, so the
        ' SELECT is only complete once it is appended below.
        Dim dBNAMEstring As String = App.Text.StringDecoder3.DecodeString(41961793)

        Dim sqlSELECT As String = "SELECT * from CSTSCHEME WHERE CLIENT_NUMBER LIKE '"
        ' Each backslash and each single quote in the client number is doubled before it goes
        ' between quotes, so O'Neil is written as O''Neil and a\b as a\\b.
        sqlSELECT = sqlSELECT & Dialer.MainForm.StatusText.ToString.Replace("\", "\\").Replace("'", "''") & dBNAMEstring
        mySQLCONNECTION.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
                                   & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                                   & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
                                 & "Convert Zero DateTime=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        Try
            'OPEN MYSQL CONNECTION AND RUN MYSQL SELECT COMMANDS

            mySQLCONNECTION.Open()
            ' The inner Try reports query failures with its own message, the outer one reports a
            ' failed Open, and Finally closes the connection after either.
            Try
                mySQLCOMMAND.Connection = mySQLCONNECTION
                mySQLCOMMAND.CommandText = sqlSELECT
                mySQLADAPTER.SelectCommand = mySQLCOMMAND
                mySQLADAPTER.Fill(MainForm.DS6)
            Catch myEx As MySql.Data.MySqlClient.MySqlException
                MsgBox("error:" & myEx.Message)
            End Try

        Catch myEx As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error accessing MySql code 1:" & myEx.Message)
        Finally
            If mySQLCONNECTION.State <> ConnectionState.Closed Then
                mySQLCONNECTION.Close()
            End If
        End Try

    End Sub

    Private Sub RegistrationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Checking option 5 enables TextBox1 for the cheque number. ImageButton1_Click then requires
    ''' that number and uses it as the payment type. Unchecking disables the box but keeps its text.
    ''' </summary>
    Private Sub RadioOption5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioOption5.CheckedChanged
        If RadioOption5.Checked = True Then
            TextBox1.Enabled = True
        Else
            TextBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for option 10 and TextBox2, whose text becomes the payment value when this
    ''' option is checked.
    ''' </summary>
    Private Sub RadioOption10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioOption10.CheckedChanged
        If RadioOption10.Checked = True Then
            TextBox2.Enabled = True
        Else
            TextBox2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Inserts one CSTSCHEME row for the typed card number, tied to the main form's StatusText and
    ''' the logged-in user. ImageButton1_Click calls it after the SCHEMES insert.
    ''' </summary>
    Private Sub LOADVOUCHER()
        Dim mySQLCONNECTION As New MySql.Data.MySqlClient.MySqlConnection
        Dim mySQLCOMMAND As New MySql.Data.MySqlClient.MySqlCommand
        Dim mySQLADAPTER As New MySql.Data.MySqlClient.MySqlDataAdapter


        'CREATE TIME VARIABLES
        Dim TIMERECORDADDED As String = CStr(Date.Now.ToShortTimeString)
        Dim DATERECORDADDED As String = CStr(Date.Now.ToShortDateString)
        ' Separator placed between the date and the time in CREATEDATE.
        Dim FINDTIME As String = "@"

        mySQLCONNECTION.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
                                     & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                                     & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
                                   & "Convert Zero DateTime=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        mySQLCOMMAND.Connection = mySQLCONNECTION
        ' Parts 1234, 567 and 89 give 1234-567/89.
        Dim CARDTEXT As String = (TextBox5.Text & "-" & TextBox4.Text & "/" & TextBox3.Text)
        Dim SQLSALE4 As String = ("insert into SCHEMES(CNUMBER,VALUE,CREATEDBY,CREATEDATE,CREATETIME,CREATEDAY,USEDBY,USEDATE,USETIME,USEDAY)" _
                                    & " VALUES('" & CARDTEXT & "','FOR SALE','FOR SALE','FOR SALE','FOR SALE')")


        Try
            'OPEN CONNECTION
            mySQLCONNECTION.Open()

            mySQLCOMMAND.CommandText = "INSERT INTO CSTSCHEME(SYSM_ID,CARD_NUMBER,CREATEDBY,CREATEDATE,CREATETIME,CREATEDAY,VALUE)" _
                                    & " VALUES (?SYSM_ID,?CNUMBER,?CREATEDBY,?CREATEDATE,?CREATETIME,?CREATEDAY,?VALUE)"
            mySQLCOMMAND.Prepare()

            ' SYSM_ID takes the same StatusText value that SAVEAPPOINTMENTDATE later matches
            ' CLIENT_NUMBER against.
            mySQLCOMMAND.Parameters.Add("?SYSM_ID", Dialer.MainForm.StatusText.ToString)
            mySQLCOMMAND.Parameters.Add("?CNUMBER", CARDTEXT)
            mySQLCOMMAND.Parameters.Add("?CREATEDBY", Dialer.LoginForm.SavedUsernameBox.Text)
            ' Reads the clock again rather than using TIMERECORDADDED, so near a minute boundary
            ' it can differ from the time inside CREATEDATE.
            mySQLCOMMAND.Parameters.Add("?CREATETIME", Date.Now.ToShortTimeString)
            ' CREATEDATE holds the short date, then '@', then the short time, both in the current
            ' culture's formats.
            mySQLCOMMAND.Parameters.Add("?CREATEDATE", DATERECORDADDED & FINDTIME & TIMERECORDADDED)
            ' CREATEDAY gets the short date text, not a weekday name.
            mySQLCOMMAND.Parameters.Add("?CREATEDAY", DATERECORDADDED.ToString)
            ' VALUE is the card's value as SQLSALE4 gives it for SCHEMES ('FOR SALE'), not that
            ' statement's text.
            mySQLCOMMAND.Parameters.Add("?VALUE", "FOR SALE")

            mySQLCOMMAND.ExecuteNonQuery()

        Catch myEx As MySql.Data.MySqlClient.MySqlException
            ' handle specific cases
            MsgBox("Load Card doesn't work" & myEx.Message)
        Finally
            If mySQLCONNECTION.State <> ConnectionState.Closed Then
                mySQLCONNECTION.Close()
            End If
        End Try


    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' Moves on only at exactly four characters, so pasting longer text leaves focus here.
        If Len(TextBox5.Text) = 4 Then
            TextBox4.Focus()
        End If
    End Sub


    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' Same auto-advance for the second part, at exactly three characters.
        If Len(TextBox4.Text) = 3 Then
            TextBox3.Focus()
        End If
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' Hides without saving; the form instance and its typed values remain for the next time it
        ' is shown.
        Me.Hide()
    End Sub


    Private Sub ImageButton1_Click() Handles ImageButton1.Click


        ' Whitespace-only parts count as empty because of Trim.
        If TextBox5.Text.Trim = "" Or TextBox4.Text.Trim = "" Or TextBox3.Text.Trim = "" Then
            MessageBox.Show("You must complete all fields to load a voucher.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox1.Focus()
            Exit Sub
        End If
        If RadioOption5.Checked = True And TextBox1.Text.Trim = "" Then
            MessageBox.Show("Enter cheque number.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox1.Focus()
            Exit Sub
        End If
        If RadioOption10.Checked = True And TextBox2.Text.Trim = "" Then
            MessageBox.Show("Enter card number.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox2.Focus()
            Exit Sub
        End If
        ' The checks run in order, and a later checked option overwrites an earlier one. Option 5
        ' is tested last, so its cheque number replaces a fixed label such as CHEQUE. If no option
        ' is checked, the variable stays Nothing.
        Dim PAYMENTTYPE As String
        If RadioOption1.Checked Then
            PAYMENTTYPE = "CARD"
        End If
        If RadioOption2.Checked Then
            PAYMENTTYPE = "GOLD"
        End If
        If RadioOption3.Checked Then
            PAYMENTTYPE = "CHEQUE"
        End If
        If RadioOption4.Checked Then
            PAYMENTTYPE = "DEBIT/DIGI-CASH"
        End If
        If RadioOption9.Checked Then
            PAYMENTTYPE = "CASH"
        End If
        If RadioOption11.Checked Then
            PAYMENTTYPE = "MEMBER"
        End If


        If RadioOption5.Checked Then
            PAYMENTTYPE = TextBox1.Text
        End If

        ' Same last-wins rule: option 10's typed card number overrides the labels from options 6,
        ' 7, 8 and 12.
        Dim PAYMENTVALUE As String
        If RadioOption6.Checked Then
            PAYMENTVALUE = "CASH ON DROP"
        End If
        If RadioOption7.Checked Then
            PAYMENTVALUE = "CASH"
        End If
        If RadioOption8.Checked Then
            PAYMENTVALUE = "CARD"
        End If
        If RadioOption12.Checked Then
            PAYMENTVALUE = "CHEQUE"
        End If
        If RadioOption10.Checked Then
            PAYMENTVALUE = TextBox2.Text
        End If

        ' Only option 6 (CASH ON DROP) gives DEBIT CARD; every other case, including no option
        ' checked, gives CHEQUE.
        Dim PAYMENTTYPE1 As String
        If RadioOption6.Checked Then
            PAYMENTTYPE1 = "DEBIT CARD"
        Else
            PAYMENTTYPE1 = "CHEQUE"
        End If

        'CREATE MYSQLCONNECTION
        Dim mySQLCONNECTION As New MySql.Data.MySqlClient.MySqlConnection
        Dim mySQLCOMMAND As New MySql.Data.MySqlClient.MySqlCommand
        Dim mySQLADAPTER As New MySql.Data.MySqlClient.MySqlDataAdapter
        'CREATE TIME VARIABLES
        Dim TIMERECORDADDED As String = CStr(Date.Now.ToShortTimeString)
        Dim DATERECORDADDED As String = CStr(Date.Now.ToShortDateString)
        Dim DAYOFWEEKRECORDADDED As String = ("Tuesday")

        'open mysql connection
        mySQLCONNECTION.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
                                     & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                                     & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
                                   & "Convert Zero DateTime=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        mySQLCOMMAND.Connection = mySQLCONNECTION

        ' Uses the same format as LOADVOUCHER's CARDTEXT, so the SCHEMES and CSTSCHEME rows share
        ' one card number.
        Dim CARDTEXT As String = (TextBox5.Text & "-" & TextBox4.Text & "/" & TextBox3.Text)
        Try
            'OPEN MYSQL CONNECTION AND RUN MYSQL ADD SALE COMMANDS
            mySQLCONNECTION.Open()
            ' Columns are filled by position, not by their names: VALUE gets 'FOR SALE' as in
            ' LOADVOUCHER's SQLSALE4, CREATEDATE gets PAYMENTTYPE, CREATETIME gets PAYMENTVALUE,
            ' CREATEDAY gets PAYMENTTYPE1, and the USED columns get MainForm fields. Anything
            ' reading SCHEMES must use this mapping.
            mySQLCOMMAND.CommandText = "insert into SCHEMES(CNUMBER,VALUE,CREATEDBY,CREATEDATE,CREATETIME,CREATEDAY,USEDBY,USEDATE,USETIME,USEDAY)" _
                                    & " VALUES(?CNUMBER,?VALUE,?CREATEDBY,?CREATEDATE,?CREATETIME,?CREATEDAY, ?USEDBY, ?USEDATE, ?USETIME, ?USEDAY)"
            mySQLCOMMAND.Prepare()

            mySQLCOMMAND.Parameters.Add("?SYSM_ID", Dialer.MainForm.StatusText.ToString)
            mySQLCOMMAND.Parameters.Add("?CNUMBER", CARDTEXT)
            mySQLCOMMAND.Parameters.Add("?VALUE", "FOR SALE")
            ' CREATEDBY here is the main form's name box, while LOADVOUCHER's row uses the login
            ' user name.
            mySQLCOMMAND.Parameters.Add("?CREATEDBY", Dialer.MainForm.NameBox.Text)
            mySQLCOMMAND.Parameters.Add("?CREATEDATE", PAYMENTTYPE)
            mySQLCOMMAND.Parameters.Add("?CREATETIME", PAYMENTVALUE)
            mySQLCOMMAND.Parameters.Add("?CREATEDAY", PAYMENTTYPE1)
            mySQLCOMMAND.Parameters.Add("?USEDBY", Dialer.MainForm.CountryBox.Text)
            mySQLCOMMAND.Parameters.Add("?USEDATE", Dialer.MainForm.QuantityBox.Text)
            mySQLCOMMAND.Parameters.Add("?USETIME", Dialer.MainForm.SharedTextBox30.Text)
            mySQLCOMMAND.Parameters.Add("?USEDAY", Dialer.MainForm.AddressBox2.Text)

            mySQLCOMMAND.ExecuteNonQuery()

        Catch myEx As MySql.Data.MySqlClient.MySqlException
            ' handle specific cases
            MsgBox("Load Card doesn't work" & myEx.Message)
        Finally
            If mySQLCONNECTION.State <> ConnectionState.Closed Then
                mySQLCONNECTION.Close()
            End If
        End Try
        ' Runs even when the SCHEMES insert failed, since that error is only shown. The reload
        ' comes after LOADVOUCHER so it reads CSTSCHEME after the new row is written.
        LOADVOUCHER()
        SAVEAPPOINTMENTDATE()
        Me.Hide()
    End Sub

End Class
End Namespace
