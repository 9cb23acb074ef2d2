' Lets the user view and edit one attorney and court record held in shared text boxes on
' AttorneyLetterForm. On load, each shared box is copied into this form's matching box, and the
' confirm check box is set from the shared letters value. Several edit buttons each store one of
' this form's boxes in a shared field and then open a modal entry dialog. The CancelImageButton
' handler validates the required address fields when confirmation is ticked. It then inserts all
' fields as one row into USERHOMEATTORNEY and copies the boxes back into the shared record only
' after the insert succeeds, while OkImageButton just hides the form without saving.
Imports App.Text

Namespace CodeEntry
    Partial Friend NotInheritable Class AttorneyInfoForm

        ''' <summary>
        ''' These shared fields outlive any instance of this form; each is set only by its own edit
        ''' button handler below and keeps the last box assigned until that handler runs again.
        ''' </summary>
        Public Shared SelectedPhoneBox, SelectedCellBox, SelectedBeeperBox, SelectedFaxBox, SelectedCourtPhoneBox As System.Windows.Forms.TextBox

        Public Sub New()
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' Load fires before an instance is first displayed, so if this instance is hidden and
        ''' shown again its boxes are not refreshed from the shared record.
        ''' </summary>
        Private Sub Form5_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
            AttorneyNameBox.Text = AttorneyLetterForm.SharedAttorneyName.Text
            AttorneyAddressBox.Text = AttorneyLetterForm.SharedAttorneyAddress.Text
            AttorneyAddress2Box.Text = AttorneyLetterForm.SharedAttorneyAddress2.Text
            AttorneyCityBox.Text = AttorneyLetterForm.SharedAttorneyCity.Text
            AttorneyStateBox.Text = AttorneyLetterForm.SharedAttorneyState.Text
            AttorneyZipBox.Text = AttorneyLetterForm.SharedAttorneyZip.Text
            AttorneyPhoneBox.Text = AttorneyLetterForm.SharedAttorneyPhone.Text
            AttorneyEmailBox.Text = AttorneyLetterForm.SharedAttorneyEmail.Text
            AttorneyBeeperBox.Text = AttorneyLetterForm.SharedBeeper.Text
            AttorneyCellBox.Text = AttorneyLetterForm.SharedCell.Text
            AttorneyFaxBox.Text = AttorneyLetterForm.SharedFax.Text
            DocketNumberBox.Text = AttorneyLetterForm.SharedDocket.Text
            DateFiledBox.Text = AttorneyLetterForm.SharedDateFiled.Text
            CourtFiledBox.Text = AttorneyLetterForm.SharedCourtFiled.Text
            CourtAddressBox.Text = AttorneyLetterForm.SharedCourtAddress.Text
            CourtCityBox.Text = AttorneyLetterForm.SharedCourtCity.Text
            CourtStateBox.Text = AttorneyLetterForm.SharedCourtState.Text
            CourtPhoneBox.Text = AttorneyLetterForm.SharedCourtPhone.Text
            BankruptcyTypeBox.Text = AttorneyLetterForm.SharedBankruptcyType.Text
            VerificationStatusBox.Text = AttorneyLetterForm.SharedVerificationStatus.Text
            ' The check box mirrors the shared letters value: it is checked only when that text
            ' equals the decoded string and cleared otherwise, including when the shared text is
            ' empty.
            If AttorneyLetterForm.SharedLetters.Text <> LookupTables3.DecodeString(41961900) Then
                ConfirmCheck.Checked = False
            Else
                ConfirmCheck.Checked = True
            End If
        End Sub

        ''' <summary>
        ''' Stores the phone box in the shared field before opening the dialog; ShowDialog blocks
        ''' this handler until the dialog closes, and ShowInTaskbar False keeps the dialog off the
        ''' taskbar.
        ''' </summary>
        Private Sub CreditorsButtonClick11(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton.Click
            SelectedPhoneBox = AttorneyPhoneBox
            Dim MR As New CodeEntry.PhoneEntryForm
            MR.ShowInTaskbar = False
            MR.ShowDialog()
        End Sub

        ''' <summary>
        ''' Same pattern as the phone button, pairing the cell box with DateEntryForm; each button
        ''' sets only its own shared field, so the others keep their earlier values.
        ''' </summary>
        Private Sub CreditorsButtonClick13(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CellEditButton.Click
            SelectedCellBox = AttorneyCellBox
            Dim MR As New CodeEntry.DateEntryForm
            MR.ShowInTaskbar = False
            MR.ShowDialog()
        End Sub

        ''' <summary>
        ''' Pairs the beeper box with CodeEntryForm2, even though the handler is wired to
        ''' ZipSearchButton.
        ''' </summary>
        Private Sub CreditorsButtonClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZipSearchButton.Click
            SelectedBeeperBox = AttorneyBeeperBox
            Dim MR As New CodeEntry.CodeEntryForm2
            MR.ShowInTaskbar = False
            MR.ShowDialog()
        End Sub

        ''' <summary>
        ''' Pairs the fax box with CodeEntryForm, wired to PhoneSearchButton.
        ''' </summary>
        Private Sub CreditorsButtonClick12(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhoneSearchButton.Click
            SelectedFaxBox = AttorneyFaxBox
            Dim MR As New CodeEntry.CodeEntryForm
            MR.ShowInTaskbar = False
            MR.ShowDialog()
        End Sub

        ''' <summary>
        ''' Pairs the court phone box, not an attorney box, with DateEntryForm2.
        ''' </summary>
        Private Sub CreditorsButtonClick3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CourtEditButton.Click
            SelectedCourtPhoneBox = CourtPhoneBox
            Dim MR As New CodeEntry.DateEntryForm2
            MR.ShowInTaskbar = False
            MR.ShowDialog()
        End Sub

        ''' <summary>
        ''' Hides without validating or saving, so the shared record stays as it was and this
        ''' instance keeps whatever was typed.
        ''' </summary>
        Private Sub Button2_Click() Handles OkImageButton.Click
            Me.Hide()
        End Sub

        ''' <summary>
        ''' Saves in three steps (validate, insert, write back) so that a rejected or failed save
        ''' leaves the shared record unchanged.
        ''' </summary>
        Private Sub ImageButton2_Click() Handles CancelImageButton.Click
            ' Required fields are checked only when confirmation is ticked, in the order name,
            ' address, city, state, zip; the first empty one gets a message and focus and the save
            ' stops. For example, with the name filled but address and state empty, only the
            ' address message shows. Address2 and the other boxes are never required, and a box
            ' holding only spaces passes.
            If (ConfirmCheck.Checked) Then
                If AttorneyNameBox.Text = "" Then
                    MessageBox.Show(LookupTables4.Decode(41962380), "HEY", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    AttorneyNameBox.Focus()
                    Exit Sub
                ElseIf AttorneyAddressBox.Text = "" Then
                    MessageBox.Show("ENTER AN ADDRESS.", "HEY", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    AttorneyAddressBox.Focus()
                    Exit Sub
                ElseIf AttorneyCityBox.Text = "" Then
                    MessageBox.Show("ENTER COUNTY.", "HEY", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    AttorneyCityBox.Focus()
                    Exit Sub
                ElseIf AttorneyStateBox.Text = "" Then
                    MessageBox.Show("ENTER STATE.", "HEY", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    AttorneyStateBox.Focus()
                    Exit Sub
                ElseIf AttorneyZipBox.Text = "" Then
                    MessageBox.Show("ENTER ZIP.", "HEY", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    AttorneyZipBox.Focus()
                    Exit Sub
                End If
            End If
            ' CHECKYES turns the check box into YES or NO; the same value is inserted and written
            ' to the shared letters box.
            Dim CHECKYES As String
            If (ConfirmCheck.Checked) Then
                CHECKYES = "YES"
            Else
                CHECKYES = "NO"
            End If

            Dim accesconnection As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
            Dim accescommand As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
            Dim accessadapter As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
            ' The password is wrapped in double quotes with each inner quote doubled, so
            ' semicolons or quotes stay inside the value; for example ab"c becomes "ab""c".
            ' Server, user and password are read from LoginForm's shared boxes as they stand at
            ' save time.
            accesconnection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";database=data"
            accescommand.Connection = accesconnection
            ' VALUES lists 21 placeholders by position, so the table's columns must follow this
            ' order; the parameters below bind by name, so the order of their Add calls does not
            ' matter.
            accescommand.CommandText = "INSERT into USERHOMEATTORNEY VALUES (@ID,@ATTORNEYNAME,@ATTORNEYADDRESS,@ATTORNEYADDRESS2BOX,@ATTORNEYCITY,@ATTORNEYSTATE,@ATTORNEYZIP,@ATTORNEYPHONENUMBER,@ATTORNEYFAXNUMBER,@ATTORNEYBEEPERNUMBER,@ATTORNEYCELLPHONE,@ATTORNEYEMAILADDRESS,@BANKRUPTCYTYPE,@DOCKETNUMBER,@DATEFILED,@COURTFILED,@COURTADDRESS,@COURTCITY,@COURTSTATE,@COURTPHONE,@VERIFICATIONSTATUS)"
            ' The @ID value is whatever StatusText.ToString returns on MainForm at save time.
            accescommand.Parameters.Add("@ID", Dialer.MainForm.StatusText.ToString)
            accescommand.Parameters.Add("@ATTORNEYNAME", AttorneyNameBox.Text)
            accescommand.Parameters.Add("@ATTORNEYADDRESS", AttorneyAddressBox.Text)
            accescommand.Parameters.Add("@ATTORNEYADDRESS2BOX", AttorneyAddress2Box.Text)
            accescommand.Parameters.Add("@ATTORNEYCITY", AttorneyCityBox.Text)
            accescommand.Parameters.Add("@ATTORNEYSTATE", AttorneyStateBox.Text)
            accescommand.Parameters.Add("@ATTORNEYZIP", AttorneyZipBox.Text)
            accescommand.Parameters.Add("@ATTORNEYPHONENUMBER", AttorneyPhoneBox.Text)
            accescommand.Parameters.Add("@ATTORNEYEMAILADDRESS", AttorneyEmailBox.Text)
            accescommand.Parameters.Add("@ATTORNEYBEEPERNUMBER", AttorneyBeeperBox.Text)
            accescommand.Parameters.Add("@ATTORNEYCELLPHONE", AttorneyCellBox.Text)
            accescommand.Parameters.Add("@ATTORNEYFAXNUMBER", AttorneyFaxBox.Text)
            ' This parameter's name comes from a decode call and its value is CHECKYES; it binds
            ' only if the decoded name matches a placeholder in the command text.
            accescommand.Parameters.Add(StringDecoder3.DecodeString(41962066), CHECKYES)
            accescommand.Parameters.Add("@DOCKETNUMBER", DocketNumberBox.Text)
            accescommand.Parameters.Add("@DATEFILED", DateFiledBox.Text)
            accescommand.Parameters.Add("@COURTFILED", CourtFiledBox.Text)
            accescommand.Parameters.Add("@COURTADDRESS", CourtAddressBox.Text)
            accescommand.Parameters.Add("@COURTCITY", CourtCityBox.Text)
            accescommand.Parameters.Add("@COURTSTATE", CourtStateBox.Text)
            accescommand.Parameters.Add("@COURTPHONE", CourtPhoneBox.Text)
            accescommand.Parameters.Add("@BANKRUPTCYTYPE", BankruptcyTypeBox.Text)
            accescommand.Parameters.Add("@VERIFICATIONSTATUS", VerificationStatusBox.Text)

            ' Only MySqlException is caught and shown. Other exceptions propagate out of this
            ' handler. After a caught error the method returns without updating the shared record
            ' or hiding the form.
            Try
                accesconnection.Open()
                accescommand.ExecuteNonQuery()
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("There was an error processing your request. Please try again later. " & myerror.Message)
                Exit Sub
            Finally
                ' Finally runs after success and after the Exit Sub in Catch, so the connection is
                ' closed on both paths; the State check skips Close when Open never succeeded.
                If (accesconnection.State <> ConnectionState.Closed) Then
                    accesconnection.Close()
                End If
            End Try

            ' The shared record is updated from the boxes only once the insert has succeeded.
            AttorneyLetterForm.SharedAttorneyName.Text = AttorneyNameBox.Text
            AttorneyLetterForm.SharedAttorneyAddress.Text = AttorneyAddressBox.Text
            AttorneyLetterForm.SharedAttorneyAddress2.Text = AttorneyAddress2Box.Text
            AttorneyLetterForm.SharedAttorneyCity.Text = AttorneyCityBox.Text
            AttorneyLetterForm.SharedAttorneyState.Text = AttorneyStateBox.Text
            AttorneyLetterForm.SharedAttorneyZip.Text = AttorneyZipBox.Text
            AttorneyLetterForm.SharedAttorneyPhone.Text = AttorneyPhoneBox.Text
            AttorneyLetterForm.SharedAttorneyEmail.Text = AttorneyEmailBox.Text
            AttorneyLetterForm.SharedBeeper.Text = AttorneyBeeperBox.Text
            AttorneyLetterForm.SharedCell.Text = AttorneyCellBox.Text
            AttorneyLetterForm.SharedFax.Text = AttorneyFaxBox.Text
            ' Stores YES or NO, which the Load handler later compares to decide whether the check
            ' box starts ticked.
            AttorneyLetterForm.SharedLetters.Text = CHECKYES
            AttorneyLetterForm.SharedDocket.Text = DocketNumberBox.Text
            AttorneyLetterForm.SharedDateFiled.Text = DateFiledBox.Text
            AttorneyLetterForm.SharedCourtFiled.Text = CourtFiledBox.Text
            AttorneyLetterForm.SharedCourtAddress.Text = CourtAddressBox.Text
            AttorneyLetterForm.SharedCourtCity.Text = CourtCityBox.Text
            AttorneyLetterForm.SharedCourtState.Text = CourtStateBox.Text
            AttorneyLetterForm.SharedCourtPhone.Text = CourtPhoneBox.Text
            AttorneyLetterForm.SharedBankruptcyType.Text = BankruptcyTypeBox.Text
            AttorneyLetterForm.SharedVerificationStatus.Text = VerificationStatusBox.Text

            ' Hides rather than closes, so this instance and its box contents stay available.
            Me.Hide()
        End Sub

    End Class
End Namespace
