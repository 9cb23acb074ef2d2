Imports MySql.Data.MySqlClient
Imports System.IO
Imports USAePayAPI
Imports App.Text

Namespace Dialogs
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub SaveTransaction()
        Dim paymentMethod As String
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        Dim timeNow As String = DateTime.Now.ToShortTimeString
        Dim dateNow As String = DateTime.Now.ToShortDateString
        Dim sourceCode As String = LookupTables2.Decode(41961835)
        Dim location As String

        If Dialer.MainForm.CityBox.Text <> StringDecoder2.GetString(41961792) Then
            location = Dialer.MainForm.CountryBox.Text & StringDecoder.GetString(41961745) & Dialer.MainForm.CityBox.Text & LookupTables4.Decode(41961736) & Dialer.MainForm.QuantityBox.Text
        Else
            location = Dialer.MainForm.CountryBox.Text & StringDecryptor2.GetString(41961762) & Dialer.MainForm.QuantityBox.Text
        End If

        Dim emptyValue As String = DBNull.Value.ToString

        Dim yearText As String = _datePicker.Value.Year.ToString
        Dim monthText As String = _datePicker.Value.Month.ToString
        Dim dayText As String = _datePicker.Value.Day.ToString
        Dim separator As String = LookupTables2.Decode(41961833)
        Dim dueDate As String = yearText & separator & monthText & separator & dayText
        Dim statusValue As String = LookupTables.Decode(41961596)
        Dim noneText As String = LookupTables3.DecodeString(41961497)
        Dim frequency As String = StringTable.Decode(41961539)
        Dim amount As Double = InputBox.Text
        Dim amountText As String = Format((amount), LookupTables2.Decode(41961982))


        If FullRadio.Checked = True Then
            paymentMethod = StringTable.Decode(41961478)
        End If

        If SlowRadio.Checked = True Then
            paymentMethod = LookupTables3.DecodeString(41961498)
        End If

        If FastRadio.Checked = True Then
            paymentMethod = LookupTables.Decode(41961597)
        End If


        If CompactRadio.Checked = True Then
            paymentMethod = StringDecoder2.GetString(41961585)
        End If

        If ModeRadio.Checked = True Then
            paymentMethod = PathBox.Text
        End If


        Dim notesText As String = StringDecryptor.DecryptString(41961591)

        Dim expiration As String = InputTextBox.Text & LookupTables3.DecodeString(41961903) & SecondaryTextBox.Text

        connection.ConnectionString = StringDecoder3.DecodeString(41961792) & Dialer.LoginForm.SavedServerBox.Text _
        & LookupTables2.Decode(41961793) & Dialer.LoginForm.SavedUsernameBox.Text _
        & LookupTables2.Decode(41961794) _
        & Dialer.LoginForm.SavedPasswordBox.Text _
        & LookupTables2.Decode(41961795)

        command.Connection = connection

        Try
            connection.Open()
            command.CommandText = StringDecoder.GetString(41961598)

            command.Prepare()
            Dim address As String = TextBox5.Text & LookupTables3.DecodeString(41961744) & TextBox4.Text & StringDecoder3.DecodeString(41961854) & TextBox3.Text
            command.Parameters.Add(LookupTables3.DecodeString(41961885), Dialer.MainForm.StatusText.ToString)
            command.Parameters.Add(StringTable.Decode(41961970), Dialer.MainForm.CodeBox.Text)
            command.Parameters.Add(StringDecoder3.DecodeString(41961592), dueDate)
            command.Parameters.Add(LookupTables.Decode(41961598), _datePicker.Text)
            command.Parameters.Add(LookupTables4.Decode(41961592), monthText)
            command.Parameters.Add(LookupTables3.DecodeString(41961499), yearText)
            command.Parameters.Add(LookupTables2.Decode(41961578), TextBox2.Text)
            command.Parameters.Add(StringTable.Decode(41961479), location)
            command.Parameters.Add(StringDecoder2.GetString(41961586), Dialer.MainForm.SharedTextBox26.Text)
            command.Parameters.Add(LookupTables.Decode(41961872), Dialer.MainForm.NinthBox.Text)
            command.Parameters.Add(LookupTables3.DecodeString(41961508), Dialer.MainForm.EighthBox.Text)
            command.Parameters.Add(StringTable.Decode(41961472), Dialer.MainForm.SharedTextBox62.Text)
            command.Parameters.Add(StringDecoder3.DecodeString(41961570), noneText)
            command.Parameters.Add(LookupTables.Decode(41961564), frequency)
            command.Parameters.Add(StringDecryptor.DecryptString(41961879), Dialer.MainForm.NameBox.Text)
            command.Parameters.Add(LookupTables2.Decode(41961579), Dialer.MainForm.SharedTextBox28.Text)
            command.Parameters.Add(StringDecoder2.GetString(41961587), Dialer.MainForm.AddressBox2.Text)
            command.Parameters.Add(LookupTables.Decode(41961599), statusValue)
            command.Parameters.Add(StringDecryptor.DecryptString(41961584), emptyValue)
            command.Parameters.Add(LookupTables4.Decode(41961593), emptyValue)
            command.Parameters.Add(LookupTables3.DecodeString(41961509), emptyValue)
            command.Parameters.Add(LookupTables2.Decode(41961588), emptyValue)
            command.Parameters.Add(StringDecoder.GetString(41961599), emptyValue)
            command.Parameters.Add(StringTable.Decode(41961473), emptyValue)
            command.Parameters.Add(StringDecoder2.GetString(41961596), emptyValue)
            command.Parameters.Add(StringDecryptor2.GetString(41961485), emptyValue)
            command.Parameters.Add(StringDecoder3.DecodeString(41961593), emptyValue)
            command.Parameters.Add(LookupTables.Decode(41961592), emptyValue)
            command.Parameters.Add(StringDecryptor.DecryptString(41961585), emptyValue)
            command.Parameters.Add(LookupTables4.Decode(41961594), emptyValue)
            command.Parameters.Add(LookupTables3.DecodeString(41961510), emptyValue)
            command.Parameters.Add(LookupTables2.Decode(41961589), _cardTypeCombo.SelectedValue)
            command.Parameters.Add(StringDecryptor.DecryptString(41961586), TextBox1.Text)
            command.Parameters.Add(LookupTables3.DecodeString(41961511), TextBox3.Text)
            command.Parameters.Add(StringDecoder.GetString(41961592), TextBox4.Text)
            command.Parameters.Add(StringDecoder2.GetString(41961597), TextBox5.Text)
            command.Parameters.Add(StringDecoder3.DecodeString(41961594), InputTextBox.Text)
            command.Parameters.Add(StringDecryptor.DecryptString(41961587), SecondaryTextBox.Text)
            command.Parameters.Add(LookupTables3.DecodeString(41961504), expiration)
            command.Parameters.Add(LookupTables2.Decode(41961590), amountText)
            command.Parameters.Add(StringDecoder.GetString(41961593), InputBox.Text)
            command.Parameters.Add(StringDecoder2.GetString(41961598), InputBox.Text)
            command.Parameters.Add(StringDecoder3.DecodeString(41961595), paymentMethod)
            command.Parameters.Add(LookupTables.Decode(41961593), Dialer.MainForm.SharedTextBox31.Text)
            command.Parameters.Add(LookupTables3.DecodeString(41961505), Dialer.MainForm.SharedTextBox71.Text)
            command.Parameters.Add(StringTable.Decode(41961474), Dialer.MainForm.SharedTextBox72.Text)
            command.Parameters.Add(StringDecoder3.DecodeString(41961476), Dialer.MainForm.SharedTextBox73.Text)
            command.Parameters.Add(LookupTables4.Decode(41961595), Dialer.MainForm.SharedTextBox74.Text)
            command.Parameters.Add(StringDecoder.GetString(41961594), Dialer.MainForm.SharedTextBox75.Text)
            command.Parameters.Add(StringDecryptor2.GetString(41961486), emptyValue)
            command.Parameters.Add(StringDecoder3.DecodeString(41961477), notesText)
            command.Parameters.Add(LookupTables.Decode(41961594), emptyValue)
            command.Parameters.Add(StringDecryptor.DecryptString(41961596), emptyValue)
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(LookupTables3.DecodeString(41961807) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If

        End Try

        Call LoadOrders()
        DefaultCode = LookupTables3.DecodeString(41961900)


    End Sub
    Private Sub OnStatusTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrimaryTimer.Tick
        PrimaryTimer.Stop()
        QuaternaryTextBox.Text = ResponseText
        SecondaryTimer.Start()
    End Sub


    Private Sub OnPollTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryTimer.Tick

        SecondaryTimer.Stop()
        Call ShowValidationResult()

    End Sub

    Private Sub OnStartupTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TertiaryTimer.Tick, _cancelButton.Click

        TertiaryTimer.Stop()
        Dim filePath As String = Application.StartupPath & LookupTables3.DecodeString(41961506)
        Dim fileExists As Boolean = File.Exists(filePath)
        If fileExists Then
            Call ValidateFormInputs()
            Exit Sub
        End If

        Call ValidateFields()


    End Sub

    Private Sub OnFieldTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeptenaryTextBox.TextChanged


        If SeptenaryTextBox.Text.Trim = LookupTables4.Decode(41961476) Then
            TertiaryButton.Visible = True
        Else
            TertiaryButton.Visible = False
        End If


    End Sub
    Private Sub ValidateFormInputs()

        If TextBox1.Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961591), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Focus()
            Exit Sub
        End If

        If TextBox2.Text.Trim = StringTable.Decode(41961797) Then
            MessageBox.Show(StringDecoder3.DecodeString(41961478), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.TextBox2.Focus()
            Exit Sub
        End If

        If TextBox4.Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961584), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox4.Focus()
            Exit Sub
        End If

        If InputBox.Text.Trim = StringTable.Decode(41961797) Then
            MessageBox.Show(StringDecoder3.DecodeString(41961479), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            InputBox.Focus()
            Exit Sub
        End If


        If TextBox5.Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961585), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox5.Focus()
            Exit Sub
        End If

        If ModeRadio.Checked = True And PathBox.Text.Trim = StringDecoder.GetString(41961796) Then
            MessageBox.Show(StringDecoder.GetString(41961595), LookupTables.Decode(41961921), MessageBoxButtons.OK, MessageBoxIcon.Error)
            PathBox.Focus()
            Exit Sub
        End If

        If InputTextBox.Text.Trim = StringDecoder2.GetString(41961792) Then
            MessageBox.Show(LookupTables.Decode(41961595), StringDecoder.GetString(41961831), MessageBoxButtons.OK, MessageBoxIcon.Error)
            InputTextBox.Focus()
            Exit Sub
        End If

        If SecondaryTextBox.Text.Trim = LookupTables4.Decode(41961805) Then
            MessageBox.Show(StringDecoder.GetString(41961476), LookupTables.Decode(41961921), MessageBoxButtons.OK, MessageBoxIcon.Error)
            SecondaryTextBox.Focus()
            Exit Sub
        End If

        If Len(InputTextBox.Text) <> 2 Then
            MessageBox.Show(StringDecryptor.DecryptString(41961597), StringTable.Decode(41961927), MessageBoxButtons.OK, MessageBoxIcon.Error)
            InputTextBox.Focus()
            Exit Sub
        End If

        SecondaryPanel.BackColor = Color.White
        QuaternaryLabel.ForeColor = Color.Black
        QuinaryLabel.ForeColor = Color.Black
        QuinaryLabel.Text = StringDecoder.GetString(41961796)
        TertiaryLabel.Text = StringDecoder3.DecodeString(41961823)
        QuaternaryLabel.Text = LookupTables3.DecodeString(41961507)
        QuaternaryTimer.Start()


    End Sub

    Private Sub ProcessCardPayment()

        Dim keyFile As String = Application.StartupPath & StringDecryptor.DecryptString(41961598)

        Dim fileExists As Boolean = File.Exists(keyFile)

        Dim sourceKey As String
        Dim pin As String

        If fileExists Then

            Dim lines(4) As String
            Dim reader As New StreamReader(keyFile)
            Dim index As Integer


            Do
                lines(index) = reader.ReadLine

                index += 1
            Loop While (index <= 2)

            Dim encryptedKey As String = lines(1)
            Dim encryptedPin As String = lines(2)

            reader.Close()

            Dim key As Byte() = New Byte(23) {}
            Dim iv As Byte() = New Byte(7) {}

            Dim cipher As New App.Accounts.StringCipher(key, iv)


            sourceKey = cipher.Decrypt(encryptedKey)
            pin = cipher.Decrypt(encryptedPin)
        End If

        Dim expiryDate As Date = New Date(CInt(SecondaryTextBox.Text), 1, 28)

        Dim yearPart As String = expiryDate.ToString(LookupTables2.Decode(41961586))
        Dim cardExpiry As String = InputTextBox.Text & yearPart


        Dim gateway As USAePay
        gateway = New USAePay

        gateway.SourceKey = sourceKey
        gateway.Pin = pin
        gateway.Amount = InputBox.Text
        gateway.Description = (LookupTables4.Decode(41961477))
        gateway.CardHolder = (TextBox2.Text)
        gateway.CardNumber = (TextBox1.Text)
        gateway.CardExp = (cardExpiry)
        gateway.IgnoreDupe = True
        gateway.Cvv2 = (TextBox3.Text)
        gateway.Invoice = (Dialer.MainForm.CodeBox.Text)
        gateway.AvsStreet = (TextBox4.Text)
        gateway.AvsZip = (TextBox5.Text)

        gateway.GatewayURL = (StringTable.Decode(41961475))
        Try
            gateway.Sale()

            If (gateway.ResultCode = (StringDecryptor.DecryptString(41961599))) Then
                SecondaryPanel.BackColor = (Color.Green)
                QuaternaryLabel.ForeColor = (Color.White)
                QuinaryLabel.ForeColor = (Color.White)
                QuaternaryLabel.Text = (LookupTables.Decode(41961476))
                QuinaryLabel.Text = (LookupTables2.Decode(41961587) & gateway.ResultRefNum)
                Call SaveTransaction()

                SaveTotal()

            ElseIf (gateway.ResultCode = (StringDecryptor2.GetString(41961487))) Then
                SecondaryPanel.BackColor = (Color.Red)
                QuaternaryLabel.ForeColor = (Color.White)
                QuinaryLabel.ForeColor = (Color.White)
                QuaternaryLabel.Text = (StringDecoder2.GetString(41961599))
                QuinaryLabel.Text = (StringDecryptor.DecryptString(41961592) & gateway.ErrorMesg)
            Else
                SecondaryPanel.BackColor = (Color.Red)
                QuaternaryLabel.ForeColor = (Color.White)
                QuinaryLabel.ForeColor = (Color.White)
                QuaternaryLabel.Text = (LookupTables.Decode(41961587))
                QuinaryLabel.Text = (LookupTables2.Decode(41961596) & gateway.ErrorMesg)
            End If


        Catch ex As Exception
            MsgBox(StringDecoder3.DecodeString(41961472) & ex.Message)
        End Try

    End Sub
    Private Sub OnPaymentTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuaternaryTimer.Tick

        QuaternaryTimer.Stop()
        Call ProcessCardPayment()
    End Sub
    Private Sub LogTransaction()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim timeNow As String = DateTime.Now.ToShortTimeString
        Dim dateNow As String = DateTime.Now.ToShortDateString
        Dim paymentLabel As String = StringTable.Decode(41961788)
        Dim amount As Double = InputBox.Text
        Dim amountText As String = Format((amount), LookupTables2.Decode(41961982))

        connection.ConnectionString = StringDecryptor.DecryptString(41961795) + Dialer.LoginForm.SavedServerBox.Text _
        + StringTable.Decode(41961801) + Dialer.LoginForm.SavedUsernameBox.Text _
        + StringTable.Decode(41961802) _
        + Dialer.LoginForm.SavedPasswordBox.Text _
        + StringTable.Decode(41961803)

        command.Connection = connection
        Dim description As String = LookupTables2.Decode(41961597) + amountText + StringDecoder2.GetString(41961592) + _datePicker.Text

        Try
            connection.Open()
            command.CommandText = StringDecoder2.GetString(41961812)
            command.Prepare()
            command.Parameters.Add(StringDecoder.GetString(41961806), Dialer.MainForm.StatusText.ToString)
            command.Parameters.Add(StringDecryptor2.GetString(41961813), Dialer.LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add(StringDecryptor.DecryptString(41961804), DateTime.Now.ToShortTimeString)
            command.Parameters.Add(StringDecryptor.DecryptString(41961805), dateNow + paymentLabel + timeNow)
            command.Parameters.Add(LookupTables3.DecodeString(41961801), dateNow.ToString)
            command.Parameters.Add(StringDecoder3.DecodeString(41961800), description)
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecryptor.DecryptString(41961806) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' No part held a body for this or ValidateFields; both are written from their callers. The
    ''' status tick has put the gateway's response in QuaternaryTextBox: the result panel shows it.
    ''' </summary>
    Private Sub ShowValidationResult()
        QuaternaryLabel.Text = QuaternaryTextBox.Text
    End Sub

    ''' <summary>
    ''' Reached when the key file is missing: without it no card can go to the gateway, so the
    ''' result panel says so and nothing is sent.
    ''' </summary>
    Private Sub ValidateFields()
        SecondaryPanel.BackColor = Color.Red
        QuaternaryLabel.Text = "No key file"
        QuinaryLabel.Text = Application.StartupPath
    End Sub

End Class
End Namespace
