Imports Dialer
Imports MySql.Data.MySqlClient

Namespace Payments
''' <summary>
''' Records one payment as an IMPORTPAY row, an AGENTSTATEMENT row and a POLICYHOLDERSTATEMENT row,
''' then reloads the policyholder into LetterForm.LetterTable. It reads MainForm, ReservationForm
''' and LoginForm through their default instances, so those forms must already hold the current
''' policyholder, selection and login.
''' </summary>
Friend NotInheritable Class SettlementForm

    ''' <summary>
    ''' Hides rather than disposes, so the entered amount and date are still there the next time the
    ''' form is shown.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click
        If AmountTextBox.Text = "_________" Then
            MessageBox.Show("Cannot Settle Zero Balance... Try Again!", "OPSS", MessageBoxButtons.OK, MessageBoxIcon.Error)
            AmountTextBox.Focus()
            Return
        End If
        Dim MYCONNECTION As New MySqlConnection
        Dim MYCOMMAND As New MySqlCommand
        Dim DATAADAPTER As New MySqlDataAdapter
        Dim COMSUMPTIONPAY As String
        COMSUMPTIONPAY = "PAY TC:" + MainForm.CodeBox.Text + ""
        Dim PAYAMOUNT As Double
        Dim PAYAMOUNT1 As String
        ' On exactly "0.00" the box text becomes "0" and PAYAMOUNT1 stays Nothing. Otherwise CDbl
        ' parses the text and Format gives two decimals, so 12.5 becomes "12.50". Text CDbl can't
        ' read (empty, a lone dot, "1.2.3") is refused first, as only MySqlException is caught below.
        If AmountTextBox.Text.Trim = "0.00" Then
            AmountTextBox.Text = "0"
        Else
            If Not IsNumeric(AmountTextBox.Text) Then
                MessageBox.Show("Enter Only Numbers(Digits)", "COLLECTIONS", MessageBoxButtons.OK, MessageBoxIcon.Error)
                AmountTextBox.Focus()
                Return
            End If
            PAYAMOUNT = CDbl(AmountTextBox.Text)
            PAYAMOUNT1 = Format(PAYAMOUNT, "0.00")
        End If

        Dim TIMENOW As String = DateTime.Now.ToShortTimeString
        Dim currentDate As String = DateTime.Now.ToShortDateString
        Dim TIMEZONE As String = "PM"
        Dim PAYYEAR As String = CStr(ReservationForm.SelectedDatePicker.Value.Year)
        Dim PAYMONTH As String = CStr(ReservationForm.SelectedDatePicker.Value.Month)
        Dim PAYDATE As String = CStr(ReservationForm.SelectedDatePicker.Value.Day)
        Dim DASH As String = "-"
        ' Month and day are not zero-padded, so March 7 gives "<year>-3-7".
        Dim PAYDAY As String = PAYYEAR + DASH + PAYMONTH + DASH + PAYDATE
        Dim BANK As String = "NO BANK"
        ' Five MainForm fields joined by "/", with the literal CLAIMSETTLEMENT in the fourth slot.
        Dim SETTLEMENTINFO As String = MainForm.SharedTextBox48.Text + "/" + MainForm.SharedTextBox49.Text + "/" + MainForm.SharedTextBox50.Text + "/" + "CLAIMSETTLEMENT/" + MainForm.SharedTextBox51.Text + "/" + MainForm.SharedTextBox52.Text
        ' Every method builds the same string from the LoginForm boxes, always against the
        ' collectionsmax database.
        MYCONNECTION.ConnectionString = "server=" + LoginForm.SavedServerBox.Text _
        + ";user id=" + LoginForm.SavedUsernameBox.Text _
        + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" _
        + ";database=collectionsmax"
        Dim TKT1 As String = "PAYTC"
        MYCOMMAND.Connection = MYCONNECTION

        Dim SETTLEMENTREMARKS As String = System.DBNull.Value.ToString
        Try
            MYCONNECTION.Open()
            MYCOMMAND.CommandText = "INSERT INTO IMPORTPAY(POLICYHOLDERID,COMMENTS,POLICYHOLDERS,SECONDARYCONTACTS,AGENTCONTACTS,PERSONALEMAIL,AGENT,POLICY,ANTITHEFTCOVERLIMIT,ACCIDENTCOVERLIMIT,DEATHCOVERLIMIT,CAMERAASSISTCOVERLIMIT,LOANLIMIT,INDEMNITYLIMIT,OUTDOORSLIMIT,BALANCE,BALANCETYPE,TOPUPS,TOPUPTYPE,PAIDAMOUNT,PAIDAMOUNTTYPE,LOADREPAY,LOADREPAYTYPE,ROLLOVER,ROLLOVERTYPE,PAYMENTREMARKS,OPERATINGPROVIDER,PROCESSINGPAYMENTS,CHEQUEBANK,CHEQUENUMBER,CHEQUEDATE,COMMISSION,COMMISSIONMONTHS,SECONDCOMMISSION,SECONDYEARCOMMISSION,THIRDCOMMISSION,QUARTERCOMMISSION) VALUES" + "( @a,@b,@c,@d,@e,@f,@g,@h,@i,@j,@k,@l,@m,@n,@o ,@p ,@q ,@r ,@s ,@t ,@u ,@v ,@w ,@x ,@y ,@z ,@za,@zb,@zc,@zd,@ze,@zf,@zg,@zh,@zi,@zj,@zk,@zl)"

            MYCOMMAND.Prepare()

            ' Values bind by name, so the order of the Add calls does not matter. Each name must
            ' match a placeholder in CommandText.
            MYCOMMAND.Parameters.Add("@a", MainForm.StatusText.ToString)
            MYCOMMAND.Parameters.Add("@b", MainForm.CodeBox.Text)

            MYCOMMAND.Parameters.Add("@c", MainForm.RegionBox.Text)
            MYCOMMAND.Parameters.Add("@d", MainForm.CountryBox.Text)
            MYCOMMAND.Parameters.Add("@e", MainForm.CityBox.Text)
            MYCOMMAND.Parameters.Add("@f", MainForm.QuantityBox.Text)
            MYCOMMAND.Parameters.Add("@g", MainForm.SharedTextBox47.Text)
            MYCOMMAND.Parameters.Add("@h", MainForm.SharedTextBox48.Text)
            MYCOMMAND.Parameters.Add("@i", MainForm.SharedTextBox49.Text)
            MYCOMMAND.Parameters.Add("@j", MainForm.SharedTextBox50.Text)
            MYCOMMAND.Parameters.Add("@k", MainForm.SharedTextBox51.Text)
            MYCOMMAND.Parameters.Add("@l", MainForm.SharedTextBox52.Text)
            MYCOMMAND.Parameters.Add("@m", MainForm.SharedTextBox26.Text)
            MYCOMMAND.Parameters.Add("@n", MainForm.SharedTextBox28.Text)
            MYCOMMAND.Parameters.Add("@o", MainForm.AddressBox2.Text)
            MYCOMMAND.Parameters.Add("@p", MainForm.SharedTextBox29.Text)
            MYCOMMAND.Parameters.Add("@q", MainForm.SharedTextBox30.Text)
            MYCOMMAND.Parameters.Add("@r", MainForm.SharedTextBox31.Text)
            MYCOMMAND.Parameters.Add("@s", MainForm.SharedTextBox32.Text)
            MYCOMMAND.Parameters.Add("@t", MainForm.SharedTextBox33.Text)
            MYCOMMAND.Parameters.Add("@u", MainForm.SharedTextBox34.Text)
            MYCOMMAND.Parameters.Add("@v", MainForm.SharedTextBox35.Text)
            MYCOMMAND.Parameters.Add("@w", MainForm.SharedTextBox36.Text)
            MYCOMMAND.Parameters.Add("@x", PAYDAY)
            MYCOMMAND.Parameters.Add("@y", ReservationForm.SelectedDatePicker.Text)
            MYCOMMAND.Parameters.Add("@z", ReservationForm.SelectedText)
            MYCOMMAND.Parameters.Add("@za", MainForm.SharedTextBox37.Text)
            MYCOMMAND.Parameters.Add("@zb", BANK)
            MYCOMMAND.Parameters.Add("@zc", PAYMONTH)
            MYCOMMAND.Parameters.Add("@zd", PAYDATE)
            MYCOMMAND.Parameters.Add("@ze", PAYYEAR)
            MYCOMMAND.Parameters.Add("@zf", SETTLEMENTINFO)
            MYCOMMAND.Parameters.Add("@zg", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zh", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zi", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zj", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zk", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zl", COMSUMPTIONPAY)
            MYCOMMAND.Parameters.Add("@zm", TKT1)
            MYCOMMAND.Parameters.Add("@zn", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zo", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zp", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zq", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zr", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zs", SETTLEMENTREMARKS)
            MYCOMMAND.Parameters.Add("@zt", AmountTextBox.Text)
            MYCOMMAND.Parameters.Add("@zu", PAYAMOUNT1)
            MYCOMMAND.Parameters.Add("@zv", DatePicker.Text)
            MYCOMMAND.Parameters.Add("@zw", SETTLEMENTREMARKS)
            MYCOMMAND.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error getting Data" + myerror.Message)
        Finally
            ' Runs on success and on error alike, closing the connection whenever Open got that
            ' far.
            If MYCONNECTION.State <> ConnectionState.Closed Then
                MYCONNECTION.Close()
            End If
        End Try
        ' Each helper opens its own connection and reports its own errors, so one failing does not
        ' stop the next. POLICYHOLDER runs last to refill LetterForm.LetterTable.
        AGENTSTATEMENT()
        POLICYHOLDERSTATEMENT()
        POLICYHOLDER()
        ' Hide keeps this instance alive, so the amount box may still read "0" from the rewrite
        ' above.
        Me.Hide()
    End Sub
    Private Sub AGENTSTATEMENT()
        Dim MYCONNECTION As New MySqlConnection
        Dim MYCOMMAND As New MySqlCommand
        Dim DATAADAPTER As New MySqlDataAdapter
        Dim TIMENOW As String = DateTime.Now.ToShortTimeString
        Dim currentDate As String = DateTime.Now.ToShortDateString
        Dim TIMEZONE As String = "PM"
        Dim TKT1 As String = "PAYTC"
        Dim PAYAMOUNT As Double
        Dim PAYAMOUNT1 As String
        ' By now SaveButton_Click has already turned "0.00" into "0", so this takes the Else
        ' branch and CDbl("0") gives "0.00".
        If AmountTextBox.Text.Trim = "0.00" Then
            AmountTextBox.Text = "0"
        Else
            PAYAMOUNT = CDbl(AmountTextBox.Text)
            PAYAMOUNT1 = Format(PAYAMOUNT, "0.00")
        End If

        ' 12.5 entered gives "CLAIMSETTLEMENT/12.50/<DatePicker text>".
        Dim SETTLEMENTINFO As String = "CLAIMSETTLEMENT/" + PAYAMOUNT1 + "/" + DatePicker.Text + ""

        MYCONNECTION.ConnectionString = "server=" + LoginForm.SavedServerBox.Text _
        + ";user id=" + LoginForm.SavedUsernameBox.Text _
        + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" _
        + ";database=collectionsmax"
        MYCOMMAND.Connection = MYCONNECTION
        Try
            MYCONNECTION.Open()
            MYCOMMAND.CommandText = "INSERT INTO AGENTSTATEMENT(CASHWAVEID,AGENTCODE,PAYMENTSANDCLAIMSETTLEMENT,MOTIONDATE,ENTRYDATE,DATESORTER) VALUES(@IMG1,@PA0,@G0,@D0,@E0,@F0)"
            MYCOMMAND.Prepare()

            MYCOMMAND.Parameters.Add("@IMG1", MainForm.StatusText.ToString)
            MYCOMMAND.Parameters.Add("@PA0", TKT1)
            ' MOTIONDATE holds the time of day only.
            MYCOMMAND.Parameters.Add("@D0", DateTime.Now.ToShortTimeString)
            ' TIMEZONE is always the literal "PM", whatever the hour. The result is the short
            ' date, "PM" and then the short time, with no separators.
            MYCOMMAND.Parameters.Add("@E0", currentDate + TIMEZONE + TIMENOW)
            ' DATESORTER is the short date text in the current culture's format.
            MYCOMMAND.Parameters.Add("@F0", currentDate.ToString)
            MYCOMMAND.Parameters.Add("@G0", SETTLEMENTINFO)

            MYCOMMAND.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error getting Data" + myerror.Message)
        Finally
            If MYCONNECTION.State <> ConnectionState.Closed Then
                MYCONNECTION.Close()
            End If
        End Try

    End Sub
    Private Sub POLICYHOLDERSTATEMENT()
        Dim MYCONNECTION As New MySqlConnection
        Dim MYCOMMAND As New MySqlCommand
        Dim DATAADAPTER As New MySqlDataAdapter
        Dim TIMENOW As String = DateTime.Now.ToShortTimeString
        Dim currentDate As String = DateTime.Now.ToShortDateString
        Dim TIMEZONE As String = "PM"
        ' Built from the ReservationForm selection, not from this form's amount or date.
        Dim POLICYSTATEMENT As String = "CLAIMSETTLEMENT/" + ReservationForm.SelectedText + "/" + ReservationForm.SelectedDatePicker.Text + ""
        MYCONNECTION.ConnectionString = "server=" + LoginForm.SavedServerBox.Text _
        + ";user id=" + LoginForm.SavedUsernameBox.Text _
        + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" _
        + ";database=collectionsmax"
        MYCOMMAND.Connection = MYCONNECTION
        Try
            MYCONNECTION.Open()
            MYCOMMAND.CommandText = "INSERT INTO POLICYHOLDERSTATEMENT(POLICYHOLDERID,ACTIVITIES,MOTIONDATE,ENTRYDATE,DATESORTER) VALUES(@IMG1,@G0,@D0,@E0,@F0)"
            MYCOMMAND.Prepare()

            MYCOMMAND.Parameters.Add("@IMG1", MainForm.StatusText.ToString)
            MYCOMMAND.Parameters.Add("@PA0", LoginForm.SavedUsernameBox.Text)
            MYCOMMAND.Parameters.Add("@D0", DateTime.Now.ToShortTimeString)
            MYCOMMAND.Parameters.Add("@E0", currentDate + TIMEZONE + TIMENOW)
            MYCOMMAND.Parameters.Add("@F0", currentDate.ToString)
            MYCOMMAND.Parameters.Add("@G0", POLICYSTATEMENT)
            MYCOMMAND.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error getting Data" + myerror.Message)
        Finally
            If MYCONNECTION.State <> ConnectionState.Closed Then
                MYCONNECTION.Close()
            End If
        End Try

    End Sub
    Private Sub POLICYHOLDER()
        Dim TIMENOW As String = DateTime.Now.ToShortTimeString
        Dim currentDate As String = DateTime.Now.ToShortDateString
        Dim TKT1 As String = "PAYTC"

        Dim MYCONNECTION As New MySqlConnection
        Dim MYCOMMAND As New MySqlCommand
        Dim DATAADAPTER As New MySqlDataAdapter
        ' Fill adds to the rows already in the table, so it is emptied first. This leaves only
        ' this policyholder's rows.
        LetterForm.LetterTable.Clear()
        Dim POLICYHOLDERID As String = MainForm.StatusText
        MYCONNECTION.ConnectionString = "server=" + LoginForm.SavedServerBox.Text _
          + ";user id=" + LoginForm.SavedUsernameBox.Text _
          + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" _
          + ";database=collectionsmax"
        Dim COMMAND1 As String = "SELECT * FROM POLICYHOLDER" + " " + "WHERE" + " " + "POLICYHOLDERID = @POLICYHOLDERID"

        MYCONNECTION.ConnectionString = "server=" + LoginForm.SavedServerBox.Text _
         + ";user id=" + LoginForm.SavedUsernameBox.Text _
         + ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" _
         + ";database=collectionsmax"
        Try
            MYCONNECTION.Open()
            ' The inner handler reports query and fill errors. The outer one reports a failure to
            ' open the connection.
            Try
                MYCOMMAND.Connection = MYCONNECTION
                MYCOMMAND.CommandText = COMMAND1
                MYCOMMAND.Parameters.Add("@POLICYHOLDERID", POLICYHOLDERID)
                DATAADAPTER.SelectCommand = MYCOMMAND
                DATAADAPTER.Fill(LetterForm.LetterTable)
            Catch LOADERROR As MySqlException
                MsgBox(" Error loading Data:" + LOADERROR.Message)
            End Try
        Catch MYERROR As MySqlException
            MessageBox.Show(" Error loading Data:" + MYERROR.Message)
        Finally
            If MYCONNECTION.State <> ConnectionState.Closed Then
                MYCONNECTION.Close()
            End If
        End Try

    End Sub

    Private Sub AmountTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AmountTextBox.KeyPress
        ' Characters between '/' and ':' are the digits 0 to 9. Digits, Backspace and '.' pass.
        ' Any other key is swallowed and a message is shown.
        If Not (e.KeyChar > "/"c And e.KeyChar < ":"c) And e.KeyChar <> ControlChars.Back And e.KeyChar <> "."c Then

            e.Handled = True
            MessageBox.Show("Enter Only Numbers(Digits)", "COLLECTIONS", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            e.Handled = False


        End If
    End Sub

    Private Sub SettlementForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
End Class
End Namespace
