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

        Dim yearText As String = GetDatePicker().Value.Year.ToString
        Dim monthText As String = GetDatePicker().Value.Month.ToString
        Dim dayText As String = GetDatePicker().Value.Day.ToString
        Dim separator As String = LookupTables2.Decode(41961833)
        Dim dueDate As String = yearText & separator & monthText & separator & dayText
        Dim statusValue As String = LookupTables.Decode(41961596)
        Dim noneText As String = LookupTables3.DecodeString(41961497)
        Dim frequency As String = StringTable.Decode(41961539)
        Dim amount As Double = GetInputBox().Text
        Dim amountText As String = Format((amount), LookupTables2.Decode(41961982))


        If GetFullRadio().Checked = True Then
            paymentMethod = StringTable.Decode(41961478)
        End If

        If GetSlowRadio().Checked = True Then
            paymentMethod = LookupTables3.DecodeString(41961498)
        End If

        If GetFastRadio().Checked = True Then
            paymentMethod = LookupTables.Decode(41961597)
        End If


        If GetCompactRadio().Checked = True Then
            paymentMethod = StringDecoder2.GetString(41961585)
        End If

        If GetModeRadio().Checked = True Then
            paymentMethod = GetPathBox().Text
        End If


        Dim notesText As String = StringDecryptor.DecryptString(41961591)

        Dim expiration As String = GetInputTextBox().Text & LookupTables3.DecodeString(41961903) & GetSecondaryTextBox().Text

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
            Dim address As String = GetTextBox5().Text & LookupTables3.DecodeString(41961744) & GetTextBox4().Text & StringDecoder3.DecodeString(41961854) & GetTextBox3().Text
            command.Parameters.Add(LookupTables3.DecodeString(41961885), Dialer.MainForm.StatusText.ToString)
            command.Parameters.Add(StringTable.Decode(41961970), Dialer.MainForm.CodeBox.Text)
            command.Parameters.Add(StringDecoder3.DecodeString(41961592), dueDate)
            command.Parameters.Add(LookupTables.Decode(41961598), GetDatePicker().Text)
            command.Parameters.Add(LookupTables4.Decode(41961592), monthText)
            command.Parameters.Add(LookupTables3.DecodeString(41961499), yearText)
            command.Parameters.Add(LookupTables2.Decode(41961578), GetTextBox2().Text)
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
            command.Parameters.Add(LookupTables2.Decode(41961589), GetCardTypeCombo().SelectedValue)
            command.Parameters.Add(StringDecryptor.DecryptString(41961586), GetTextBox1().Text)
            command.Parameters.Add(LookupTables3.DecodeString(41961511), GetTextBox3().Text)
            command.Parameters.Add(StringDecoder.GetString(41961592), GetTextBox4().Text)
            command.Parameters.Add(StringDecoder2.GetString(41961597), GetTextBox5().Text)
            command.Parameters.Add(StringDecoder3.DecodeString(41961594), GetInputTextBox().Text)
            command.Parameters.Add(StringDecryptor.DecryptString(41961587), GetSecondaryTextBox().Text)
            command.Parameters.Add(LookupTables3.DecodeString(41961504), expiration)
            command.Parameters.Add(LookupTables2.Decode(41961590), amountText)
            command.Parameters.Add(StringDecoder.GetString(41961593), GetInputBox().Text)
            command.Parameters.Add(StringDecoder2.GetString(41961598), GetInputBox().Text)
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
    Private Sub OnStatusTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetPrimaryTimer().Stop()
        GetQuaternaryTextBox().Text = ResponseText
        GetSecondaryTimer().Start()
    End Sub


    Private Sub OnPollTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        GetSecondaryTimer().Stop()
        Call ShowValidationResult()

    End Sub

    Private Sub OnStartupTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        GetTertiaryTimer().Stop()
        Dim filePath As String = Application.StartupPath & LookupTables3.DecodeString(41961506)
        Dim fileExists As Boolean = File.Exists(filePath)
        If fileExists Then
            Call ValidateFormInputs()
            Exit Sub
        End If

        Call ValidateFields()


    End Sub

    Private Sub OnFieldTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If GetSeptenaryTextBox().Text.Trim = LookupTables4.Decode(41961476) Then
            GetTertiaryButton().Visible = True
        Else
            GetTertiaryButton().Visible = False
        End If


    End Sub
    Private Sub ValidateFormInputs()

        If GetTextBox1().Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961591), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GetTextBox1().Focus()
            Exit Sub
        End If

        If GetTextBox2().Text.Trim = StringTable.Decode(41961797) Then
            MessageBox.Show(StringDecoder3.DecodeString(41961478), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.GetTextBox2().Focus()
            Exit Sub
        End If

        If GetTextBox4().Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961584), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GetTextBox4().Focus()
            Exit Sub
        End If

        If GetInputBox().Text.Trim = StringTable.Decode(41961797) Then
            MessageBox.Show(StringDecoder3.DecodeString(41961479), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GetInputBox().Focus()
            Exit Sub
        End If


        If GetTextBox5().Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961585), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GetTextBox5().Focus()
            Exit Sub
        End If

        If GetModeRadio().Checked = True And GetPathBox().Text.Trim = StringDecoder.GetString(41961796) Then
            MessageBox.Show(StringDecoder.GetString(41961595), LookupTables.Decode(41961921), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GetPathBox().Focus()
            Exit Sub
        End If

        If GetInputTextBox().Text.Trim = StringDecoder2.GetString(41961792) Then
            MessageBox.Show(LookupTables.Decode(41961595), StringDecoder.GetString(41961831), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GetInputTextBox().Focus()
            Exit Sub
        End If

        If GetSecondaryTextBox().Text.Trim = LookupTables4.Decode(41961805) Then
            MessageBox.Show(StringDecoder.GetString(41961476), LookupTables.Decode(41961921), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GetSecondaryTextBox().Focus()
            Exit Sub
        End If

        If Len(GetInputTextBox().Text) <> 2 Then
            MessageBox.Show(StringDecryptor.DecryptString(41961597), StringTable.Decode(41961927), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GetInputTextBox().Focus()
            Exit Sub
        End If

        GetSecondaryPanel().BackColor = Color.White
        GetQuaternaryLabel().ForeColor = Color.Black
        GetQuinaryLabel().ForeColor = Color.Black
        GetQuinaryLabel().Text = StringDecoder.GetString(41961796)
        GetTertiaryLabel().Text = StringDecoder3.DecodeString(41961823)
        GetQuaternaryLabel().Text = LookupTables3.DecodeString(41961507)
        GetQuaternaryTimer().Start()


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

        Dim expiryDate As Date = New Date(CInt(GetSecondaryTextBox().Text), 1, 28)

        Dim yearPart As String = expiryDate.ToString(LookupTables2.Decode(41961586))
        Dim cardExpiry As String = GetInputTextBox().Text & yearPart


        Dim gateway As USAePay
        gateway = New USAePay

        gateway.SourceKey = sourceKey
        gateway.Pin = pin
        gateway.Amount = GetInputBox().Text
        gateway.Description = (LookupTables4.Decode(41961477))
        gateway.CardHolder = (GetTextBox2().Text)
        gateway.CardNumber = (GetTextBox1().Text)
        gateway.CardExp = (cardExpiry)
        gateway.IgnoreDupe = True
        gateway.Cvv2 = (GetTextBox3().Text)
        gateway.Invoice = (Dialer.MainForm.CodeBox.Text)
        gateway.AvsStreet = (GetTextBox4().Text)
        gateway.AvsZip = (GetTextBox5().Text)

        gateway.GatewayURL = (StringTable.Decode(41961475))
        Try
            gateway.Sale()

            If (gateway.ResultCode = (StringDecryptor.DecryptString(41961599))) Then
                GetSecondaryPanel().BackColor = (Color.Green)
                GetQuaternaryLabel().ForeColor = (Color.White)
                GetQuinaryLabel().ForeColor = (Color.White)
                GetQuaternaryLabel().Text = (LookupTables.Decode(41961476))
                GetQuinaryLabel().Text = (LookupTables2.Decode(41961587) & gateway.ResultRefNum)
                Call SaveTransaction()

                SaveTotal()

            ElseIf (gateway.ResultCode = (StringDecryptor2.GetString(41961487))) Then
                GetSecondaryPanel().BackColor = (Color.Red)
                GetQuaternaryLabel().ForeColor = (Color.White)
                GetQuinaryLabel().ForeColor = (Color.White)
                GetQuaternaryLabel().Text = (StringDecoder2.GetString(41961599))
                GetQuinaryLabel().Text = (StringDecryptor.DecryptString(41961592) & gateway.ErrorMesg)
            Else
                GetSecondaryPanel().BackColor = (Color.Red)
                GetQuaternaryLabel().ForeColor = (Color.White)
                GetQuinaryLabel().ForeColor = (Color.White)
                GetQuaternaryLabel().Text = (LookupTables.Decode(41961587))
                GetQuinaryLabel().Text = (LookupTables2.Decode(41961596) & gateway.ErrorMesg)
            End If


        Catch ex As Exception
            MsgBox(StringDecoder3.DecodeString(41961472) & ex.Message)
        End Try

    End Sub
    Private Sub OnPaymentTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        GetQuaternaryTimer().Stop()
        Call ProcessCardPayment()
    End Sub
    Private Sub LogTransaction()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim timeNow As String = DateTime.Now.ToShortTimeString
        Dim dateNow As String = DateTime.Now.ToShortDateString
        Dim paymentLabel As String = StringTable.Decode(41961788)
        Dim amount As Double = GetInputBox().Text
        Dim amountText As String = Format((amount), LookupTables2.Decode(41961982))

        connection.ConnectionString = StringDecryptor.DecryptString(41961795) + Dialer.LoginForm.SavedServerBox.Text _
        + StringTable.Decode(41961801) + Dialer.LoginForm.SavedUsernameBox.Text _
        + StringTable.Decode(41961802) _
        + Dialer.LoginForm.SavedPasswordBox.Text _
        + StringTable.Decode(41961803)

        command.Connection = connection
        Dim description As String = LookupTables2.Decode(41961597) + amountText + StringDecoder2.GetString(41961592) + GetDatePicker().Text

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

End Class
End Namespace
