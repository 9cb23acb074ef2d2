Imports MySql.Data.MySqlClient
Imports System.Data
Imports App.Text
Imports Dialer

Namespace App.Accounts
Friend NotInheritable Class PaymentForm

    Private Sub ımagbutcancel_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub PaymentForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AmountLabel.Text = MainForm.OutputBox.Text

        If MainForm.CommandText = LookupTables2.Decode(41961602) Or MainForm.CommandText = StringDecoder.GetString(41961657) Or MainForm.CommandText = StringDecoder.GetString(41962311) Then
            ReferenceTextBox.Visible = True
            InvoiceLabel.Visible = True
        End If

        If MainForm.CommandText = StringTable.Decode(41961637) Or MainForm.CommandText = StringDecoder2.GetString(41961661) Or MainForm.CommandText = StringDecoder2.GetString(41961650) Then
            AmountTextBox.Visible = True
            PromptLabel.Visible = True
            CardLabel.Visible = True
        End If

        If MainForm.CommandText = StringTable.Decode(41961627) Or MainForm.CommandText = StringDecoder2.GetString(41961651) Or MainForm.CommandText = StringDecoder2.GetString(41961648) Then
            DatePicker.Visible = True
            TimeLabel.Visible = True
        End If

        Me.Text = LookupTables4.Decode(41962277) + MainForm.StatusLabel.Text + "در معامله"
        ClockTimer.Start()
    End Sub

    Private Sub ClockTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClockTimer.Tick
        ClockTimer.Stop()
        If MainForm.CommandText = LookupTables3.DecodeString(41962333) Or MainForm.CommandText = LookupTables2.Decode(41961607) Or MainForm.CommandText = LookupTables2.Decode(41961604) Then
            ReferenceTextBox.Focus()
        End If

        If MainForm.CommandText = StringDecoder2.GetString(41961655) Or MainForm.CommandText = StringDecryptor2.GetString(41961855) Or MainForm.CommandText = StringDecryptor2.GetString(41961602) Then
            AmountTextBox.Focus()
        End If

    End Sub


    Private Sub ımagbut_Click() Handles SaveButton.Click
        Dim conn As New MySqlConnection
        Dim command As New MySqlCommand
        conn.ConnectionString = StringDecoder3.DecodeString(41961792) + LoginForm.SavedServerBox.Text + LookupTables2.Decode(41961793) + LoginForm.SavedUsernameBox.Text + LookupTables2.Decode(41961794) + LoginForm.SavedPasswordBox.Text + LookupTables2.Decode(41961795)

        command.Connection = conn


        Try
            conn.Open()

            If MainForm.DialPrefix = StringDecryptor.DecryptString(41961783) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962487)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962457), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41961772) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962278)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962286), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41961662) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962486)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962469), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962287) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962268)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962280), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962245) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962458)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962488), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41961634) And DatePicker.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962287)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962296), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962480) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962470)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962481), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962269) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962281)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962279), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962305) And DatePicker.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962489)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962487), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962269) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962297)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962270), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962349) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962482)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962459), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41961613) And DatePicker.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962272)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962280), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962362) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962480)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962471), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962272) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962271)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962282), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41961562) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962468)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962490), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962298) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962281)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962299), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962244) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962464)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962483), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41961615) And DatePicker.Visible = True Then
                command.CommandText = LookupTables.Decode(41962283)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962273), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962481) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962491)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962482), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962251) And AmountTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962436)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962264), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41961648) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962492)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962469), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962282) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962274)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962283), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962352) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962483)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962465), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41961623) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962265)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962292), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962372) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962470)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962373), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962288) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962292)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962437), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962309) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962466)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962493), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962275) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962293)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962284), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962492) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962374)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962493), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41961615) And DatePicker.Visible = True Then
                command.CommandText = StringTable.Decode(41962438)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962266), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962344) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962494)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962471), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962293) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962285)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962294), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41961656) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962494)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962467), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962294) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962267)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962295), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962375) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962464)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962368), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41961635) And DatePicker.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962295)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962439), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962495) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962476)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962488), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962286) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962288)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962287), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962307) And DatePicker.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962369)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962495), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962276) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962432)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962277), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962465) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962489)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962466), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41961615) And DatePicker.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962280)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962288), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962477) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962488)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962478), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962289) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962278)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962290), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962334) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962467)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962370), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962433) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962289)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962434), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962490) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962479)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962491), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41961609) And DatePicker.Visible = True Then
                command.CommandText = LookupTables.Decode(41962291)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962281), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962489) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962371)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962490), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962279) And AmountTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962435)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962272), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41961649) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962372)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962476), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962290) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962282)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962291), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962472) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962491)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962473), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41961616) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962273)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962300), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962380) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962477)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962381), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962444) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962300)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962445), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962310) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962474)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962373), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962283) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962301)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962292), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962372) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962382)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962373), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41961608) And DatePicker.Visible = True Then
                command.CommandText = StringTable.Decode(41962446)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962274), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962478) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962374)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962479), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962301) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962293)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962302), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41961657) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962374)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962475), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962302) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962275)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962303), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962383) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962472)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962376), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41961644) And DatePicker.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962303)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962447), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962375) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962484)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962368), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962294) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962296)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962295), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962316) And DatePicker.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962377)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962375), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962284) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962440)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962285), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962473) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962369)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962474), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41961608) And DatePicker.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962288)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962296), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962485) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962368)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962486), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962297) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962286)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962298), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962335) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962475)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962378), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962441) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962297)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962442), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962370) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962487)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962371), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41961610) And DatePicker.Visible = True Then
                command.CommandText = LookupTables.Decode(41962299)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962289), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962369) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962379)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962370), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962287) And AmountTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962443)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962280), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41961650) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962380)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962484), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962298) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962290)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962299), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962480) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962371)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962481), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41961617) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962281)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962436), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962388) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962485)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962389), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962452) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962436)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962453), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962311) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962482)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962381), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41961912) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962437)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962291), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962380) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962390)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962381), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41961609) And DatePicker.Visible = True Then
                command.CommandText = StringTable.Decode(41962454)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962282), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962486) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962382)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962487), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962437) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962300)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962438), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41961658) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962382)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962483), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962438) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962283)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962439), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962391) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962480)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962384), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41961645) And DatePicker.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962439)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962455), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962383) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962492)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962376), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962301) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962432)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962302), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962317) And DatePicker.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962385)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962383), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962292) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962448)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962293), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962481) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962377)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962482), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41961609) And DatePicker.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962303)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962432), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962493) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962376)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962494), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962433) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962294)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962434), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962328) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962483)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962386), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962449) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962433)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962450), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962378) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962495)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962379), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41961611) And DatePicker.Visible = True Then
                command.CommandText = LookupTables.Decode(41962435)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962296), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962377) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962387)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962378), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962295) And AmountTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962451)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962288), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41961651) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962388)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962492), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962434) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962297)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962435), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962488) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962379)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962489), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41961618) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962289)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962444), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962396) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962493)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962397), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962460) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962444)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962461), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962304) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962490)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962389), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962298) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962445)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962299), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962388) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962398)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962389), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41961610) And DatePicker.Visible = True Then
                command.CommandText = StringTable.Decode(41962462)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962290), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962494) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962390)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962495), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962445) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962436)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962446), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41961659) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962390)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962491), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962446) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962291)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962447), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962399) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962488)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962392), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41961646) And DatePicker.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962447)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962463), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962391) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962372)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962384), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962437) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962440)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962438), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962318) And DatePicker.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962393)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962391), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962300) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962456)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962301), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962489) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962385)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962490), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41961610) And DatePicker.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962439)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962440), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962373) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962384)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962374), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962441) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962302)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962442), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962329) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962491)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962394), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962457) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962441)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962458), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962386) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962375)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962387), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41961620) And DatePicker.Visible = True Then
                command.CommandText = LookupTables.Decode(41962443)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962432), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962385) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962395)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962386), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962303) And AmountTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962459)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962296), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41961660) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962396)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962372), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962442) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962433)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962443), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962368) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962387)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962369), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41961619) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962297)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962452), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962404) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962373)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962405), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962468) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962452)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962469), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962305) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962370)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962397), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962434) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962453)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962435), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962396) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962406)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962397), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41961611) And DatePicker.Visible = True Then
                command.CommandText = StringTable.Decode(41962470)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962298), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962374) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962398)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962375), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962453) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962444)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962454), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962308) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962398)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962371), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962454) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962299)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962455), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962407) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962368)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962400), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41961647) And DatePicker.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962455)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962471), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962399) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962380)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962392), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962445) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962448)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962446), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962319) And DatePicker.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962401)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962399), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962436) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962464)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962437), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41962369) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962393)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962370), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41961611) And DatePicker.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962447)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962448), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962381) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962392)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962382), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41962449) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962438)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962450), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962330) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962371)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962402), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962465) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962449)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962466), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962394) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962383)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962395), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41961621) And DatePicker.Visible = True Then
                command.CommandText = LookupTables.Decode(41962451)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962440), DatePicker.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41962393) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962403)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962394), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41962439) And AmountTextBox.Visible = True Then
                command.CommandText = StringTable.Decode(41962467)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962432), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor.DecryptString(41961661) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder3.DecodeString(41962404)
                command.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962380), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables2.Decode(41962450) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables4.Decode(41962441)
                command.Parameters.Add(StringTable.Decode(41961732), MainForm.StatusText)
                command.Parameters.Add(LookupTables2.Decode(41962451), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder2.GetString(41962376) And AmountTextBox.Visible = True Then
                command.CommandText = StringDecoder.GetString(41962395)
                command.Parameters.Add(StringDecoder3.DecodeString(41961940), MainForm.StatusText)
                command.Parameters.Add(StringDecoder2.GetString(41962377), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = LookupTables.Decode(41961628) And DatePicker.Visible = True Then
                command.CommandText = StringDecryptor2.GetString(41962433)
                command.Parameters.Add(LookupTables4.Decode(41961970), MainForm.StatusText)
                command.Parameters.Add(LookupTables.Decode(41962460), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables3.DecodeString(41962412) And ReferenceTextBox.Visible = True Then
                command.CommandText = StringDecryptor.DecryptString(41962381)
                command.Parameters.Add(StringDecoder.GetString(41961752), MainForm.StatusText)
                command.Parameters.Add(LookupTables3.DecodeString(41962413), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringTable.Decode(41962476) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables2.Decode(41962460)
                command.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.StatusText)
                command.Parameters.Add(StringTable.Decode(41962477), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder3.DecodeString(41962306) And DatePicker.Visible = True Then
                command.CommandText = StringDecoder2.GetString(41962378)
                command.Parameters.Add(StringDecryptor.DecryptString(41961792), MainForm.StatusText)
                command.Parameters.Add(StringDecoder3.DecodeString(41962405), DatePicker.Text)
            End If
            If MainForm.DialPrefix = LookupTables4.Decode(41962442) And ReferenceTextBox.Visible = True Then
                command.CommandText = LookupTables.Decode(41962461)
                command.Parameters.Add(LookupTables2.Decode(41961719), MainForm.StatusText)
                command.Parameters.Add(LookupTables4.Decode(41962443), ReferenceTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecoder.GetString(41961537) And AmountTextBox.Visible = True Then
                command.CommandText = LookupTables3.DecodeString(41962414)
                command.Parameters.Add(StringDecoder2.GetString(41961802), MainForm.StatusText)
                command.Parameters.Add(StringDecoder.GetString(41962404), AmountTextBox.Text)
            End If
            If MainForm.DialPrefix = StringDecryptor2.GetString(41961620) And DatePicker.Visible = True Then
                command.CommandText = StringTable.Decode(41962478)
                command.Parameters.Add(LookupTables.Decode(41961851), MainForm.StatusText)
                command.Parameters.Add(StringDecryptor2.GetString(41962434), DatePicker.Text)
            End If
            command.ExecuteNonQuery()
        Catch myerror As MySqlException


            MsgBox("  خطای اتصال به بانک اطلاعاتی" + myerror.Message)
        Finally

            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        If ReferenceTextBox.Visible = True Then
            MainForm.OutputBox.Text = ReferenceTextBox.Text
        End If
        If AmountTextBox.Visible = True Then
            MainForm.OutputBox.Text = AmountTextBox.Text
        End If


        If DatePicker.Visible = True Then
            MainForm.OutputBox.Text = DatePicker.Text
        End If

        injarig()
        con_dat()
        MainForm.ContextBox.Text = "_"
        Me.Hide()
        Me.Dispose()
    End Sub
    Private Sub injarig()
        Dim conn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim dk As Date = Date.Now

        Dim zm As String = dk.ToShortTimeString()
        Dim a As Date = Date.Now

        Dim JSDFn As String = a.ToShortDateString()
        Dim tIME_LOGINn As String = "_"
        Dim abc As String
        conn.ConnectionString = StringDecryptor.DecryptString(41961795) + LoginForm.SavedServerBox.Text + StringTable.Decode(41961801) + LoginForm.SavedUsernameBox.Text + StringTable.Decode(41961802) + LoginForm.SavedPasswordBox.Text + StringTable.Decode(41961803)
        command.Connection = conn

        If ReferenceTextBox.Visible = True Then

            abc = "شماره مبلغ  " + MainForm.StatusLabel.Text.ToUpper + "    به مقدار   " + AmountLabel.Text + "  میباشد که برابر دارد با  " + ReferenceTextBox.Text
        End If

        If AmountTextBox.Visible = True Then

            abc = "  شماره مبلغ" + "  " + MainForm.StatusLabel.Text.ToUpper + "     به مقدار      " + AmountLabel.Text + "  میباشد که برابر دارد با      " + AmountTextBox.Text
        End If
        If DatePicker.Visible = True Then

            abc = "    شماره مبلغ  " + MainForm.StatusLabel.Text.ToUpper + "  به مقدار      " + AmountLabel.Text + "       میباشد که برابر دارد با    " + DatePicker.Text
        End If

        Try
            conn.Open()
            command.CommandText = "INSERT INTO activity 
 (USERNAME,SYSSTARTTIME,TARIKHE_SAT,SYS_EXIT_TIME,TARIKHE_SAT_KHOROJ,JOZEAT) values 
 (@USERNAME,@SYSSTARTTIME,@TARIKHE_SAT,@SYS_EXIT_TIME,@TARIKHE_SAT_KHOROJ,@JOZEAT)"
            command.Prepare()
            command.Parameters.Add("USERNAME", MainForm.StatusText.ToString)
            command.Parameters.Add("SYSSTARTTIME", LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add("TARIKHE_SAT", DateTime.Now.ToShortTimeString())
            command.Parameters.Add("SYS_EXIT_TIME", JSDFn + tIME_LOGINn + zm)
            command.Parameters.Add("TARIKHE_SAT_KHOROJ", JSDFn.ToString)

            command.Parameters.Add("JOZEAT", abc)

            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException

            MsgBox("  خطای اتصال به بانک اطلاعاتی" + ex.Message)

        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub
    Private Sub con_dat()
        Dim conn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adpt As New MySqlDataAdapter

        MainForm.DataTable7.Clear()
        Dim LoginName As String = MainForm.StatusText
        Dim sqlSelectAll = "SELECT * FROM buyingsaletransact WHERE FACTORNUMFROMCUST = @FACTORNUMFROMCUST"

        conn.ConnectionString = LookupTables3.DecodeString(41961792) + LoginForm.SavedServerBox.Text + StringDecryptor2.GetString(41961793) + LoginForm.SavedUsernameBox.Text + StringDecryptor2.GetString(41961794) + LoginForm.SavedPasswordBox.Text + StringDecryptor2.GetString(41961795)

        Try
            conn.Open()
            Try
                command.Connection = conn
                command.CommandText = sqlSelectAll
                command.Parameters.Add("FACTORNUMFROMCUST", LoginName)
                adpt.SelectCommand = command
                adpt.Fill(MainForm.DataTable7)
            Catch er As MySql.Data.MySqlClient.MySqlException
                MsgBox("بارگذاری اطلاعات با مشکل همراه بود" + er.Message)

            End Try




        Catch err As MySqlException

            MessageBox.Show("بارگذاری اطلاعات با مشکل همراه بود" + err.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try


    End Sub

    Private Sub AmountTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AmountTextBox.KeyPress


        If (Not (e.KeyChar > Chr(47) And e.KeyChar < Chr(58) Or e.KeyChar = Chr(8) Or e.KeyChar = Chr(46))) Then
            e.Handled = True
            MessageBox.Show("لطفا مقدار عددی وارد نمایید ", "نوع داده نا معتبر", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        e.Handled = False
    End Sub
End Class
End Namespace
