Imports MySql.Data.MySqlClient

Namespace App.Placeholder
Friend NotInheritable Class CodebtorForm

    Public Shared SharedPrimaryPhone As System.Windows.Forms.TextBox
    Public Shared SharedSecondaryPhone As System.Windows.Forms.TextBox

    Private Sub CodebtorForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FirstNameBox.Focus()
        FirstNameBox.Text = CoBorrowerForm.Borrower1FirstName.Text
        MiddleNameBox.Text = CoBorrowerForm.Borrower1MiddleName.Text
        LastNameBox.Text = CoBorrowerForm.Borrower1LastName.Text
        AddressBox.Text = CoBorrowerForm.Borrower1Address.Text
        Address2Box.Text = CoBorrowerForm.Borrower1Address2.Text
        CityBox.Text = CoBorrowerForm.Borrower1City.Text
        StateBox.Text = CoBorrowerForm.Borrower1State.Text
        ZipBox.Text = CoBorrowerForm.Borrower1Zip.Text
        PrimaryPhoneBox.Text = CoBorrowerForm.Borrower1PrimaryPhone.Text
        SecondaryPhoneBox.Text = CoBorrowerForm.Borrower1SecondaryPhone.Text
        SocialBox.Text = CoBorrowerForm.Borrower1Social.Text
        OccupationBox.Text = CoBorrowerForm.Borrower1Occupation.Text
        EmployerBox.Text = CoBorrowerForm.Borrower1Employer.Text
        EmployerAddressBox.Text = CoBorrowerForm.Borrower1EmployerAddress.Text
        EmployerCityBox.Text = CoBorrowerForm.Borrower1EmployerCity.Text
        EmployerStateBox.Text = CoBorrowerForm.Borrower1EmployerState.Text
        EmployerZipBox.Text = CoBorrowerForm.Borrower1EmployerZip.Text
        Me.ContactInfoBox.Text = CoBorrowerForm.Borrower1ContactInfo.Text
    End Sub

    Private Sub LookupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookupButton.Click
        SharedPrimaryPhone = PrimaryPhoneBox
        SharedSecondaryPhone = SecondaryPhoneBox
        Dim entry As New EntryForm
        entry.ShowInTaskbar = False
        entry.ShowDialog()
    End Sub

    Private Sub SelectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButton.Click
        SharedPrimaryPhone = PrimaryPhoneBox
        SharedSecondaryPhone = SecondaryPhoneBox
        Dim selector As New CodebtorSelectForm
        selector.ShowInTaskbar = False
        selector.ShowDialog()
    End Sub

    Private Sub CancelImageButton_Click() Handles CancelImageButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveImageButton_Click() Handles SaveImageButton.Click

        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim fullName As String
        If MiddleNameBox.Text <> "NONE" Then
            fullName = FirstNameBox.Text & " " & MiddleNameBox.Text & " " & LastNameBox.Text
        Else
            fullName = FirstNameBox.Text & " " & LastNameBox.Text
        End If
        connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
                "; userid=" & Dialer.LoginForm.SavedUsernameBox.Text & _
                "; password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                "; database=sys"

        command.Connection = connection
        command.CommandText = "update codebtor set CODEBTOR1FIRSTNAME=@CODEBTOR1FIRSTNAME, CODEBTOR1MIDDLENAME=@CODEBTOR1MIDDLENAME, " & _
                    "CODEBTOR1LASTNAME=@CODEBTOR1LASTNAME, CODEBTOR=@CODEBTOR, CODEBTOR1ADDRESS=@CODEBTOR1ADDRESS, " & _
                    "CODEBTOR1ADDRESS2=@CODEBTOR1ADDRESS2, CODEBTOR1CITY=@CODEBTOR1CITY, CODEBTOR1STATE=@CODEBTOR1STATE, " & _
                    "CODEBTOR1ZIP=@CODEBTOR1ZIP, CODEBTOR1PRIMARYPHONE=@CODEBTOR1PRIMARYPHONE, CODEBTOR1SECONDARYPHONE=@CODEBTOR1SECONDARYPHONE, " & _
                    "CODEBTOR1SOCIAL=@CODEBTOR1SOCIAL, CODEBTOR1OCCUPATION=@CODEBTOR1OCCUPATION, CODEBTOR1EMPLOYER=@CODEBTOR1EMPLOYER, " & _
                    "CODEBTOR1EMPLOYERADDRESS=@CODEBTOR1EMPLOYERADDRESS, CODEBTOR1EMPLOYERCITY=@CODEBTOR1EMPLOYERCITY, " & _
                    "CODEBTOR1EMPLOYERSTATE=@CODEBTOR1EMPLOYERSTATE, CODEBTOR1EMPLOYERZIP=@CODEBTOR1EMPLOYERZIP, " & _
                    "CODEBTOR1CONTACTINFO=@CODEBTOR1CONTACTINFO WHERE USERID = @USERID"
        command.Parameters.Add("@USERID", Dialer.MainForm.StatusText.ToString())
        command.Parameters.Add("@CODEBTOR1FIRSTNAME", FirstNameBox.Text)
        command.Parameters.Add("@CODEBTOR1MIDDLENAME", MiddleNameBox.Text)
        command.Parameters.Add("@CODEBTOR1LASTNAME", LastNameBox.Text)
        command.Parameters.Add("@CODEBTOR", fullName)
        command.Parameters.Add("@CODEBTOR1ADDRESS", AddressBox.Text)
        command.Parameters.Add("@CODEBTOR1ADDRESS2", Address2Box.Text)
        command.Parameters.Add("@CODEBTOR1CITY", CityBox.Text)
        command.Parameters.Add("@CODEBTOR1STATE", Me.StateBox.Text)
        command.Parameters.Add("@CODEBTOR1ZIP", ZipBox.Text)
        command.Parameters.Add("@CODEBTOR1PRIMARYPHONE", PrimaryPhoneBox.Text)
        command.Parameters.Add("@CODEBTOR1SECONDARYPHONE", SecondaryPhoneBox.Text)
        command.Parameters.Add("@CODEBTOR1SOCIAL", SocialBox.Text)
        command.Parameters.Add("@CODEBTOR1OCCUPATION", OccupationBox.Text)
        command.Parameters.Add("@CODEBTOR1EMPLOYER", EmployerBox.Text)
        command.Parameters.Add("@CODEBTOR1EMPLOYERADDRESS", EmployerAddressBox.Text)
        command.Parameters.Add("@CODEBTOR1EMPLOYERCITY", EmployerCityBox.Text)
        command.Parameters.Add("@CODEBTOR1EMPLOYERSTATE", EmployerStateBox.Text)
        command.Parameters.Add("@CODEBTOR1EMPLOYERZIP", EmployerZipBox.Text)
        command.Parameters.Add("@CODEBTOR1CONTACTINFO", ContactInfoBox.Text)

        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("there is a problem in UPDATING the infirmations" & ex.Message)

        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()

            End If
        End Try
        CoBorrowerForm.Borrower1FirstName.Text = FirstNameBox.Text
        CoBorrowerForm.Borrower1MiddleName.Text = MiddleNameBox.Text
        CoBorrowerForm.Borrower1LastName.Text = LastNameBox.Text
        CoBorrowerForm.Borrower1Address.Text = AddressBox.Text
        CoBorrowerForm.Borrower1Address2.Text = Address2Box.Text
        CoBorrowerForm.Borrower1City.Text = CityBox.Text
        CoBorrowerForm.Borrower1State.Text = Me.StateBox.Text
        CoBorrowerForm.Borrower1Zip.Text = ZipBox.Text
        CoBorrowerForm.Borrower1PrimaryPhone.Text = PrimaryPhoneBox.Text
        CoBorrowerForm.Borrower1SecondaryPhone.Text = SecondaryPhoneBox.Text
        CoBorrowerForm.Borrower1Social.Text = SocialBox.Text
        CoBorrowerForm.Borrower1Occupation.Text = OccupationBox.Text
        CoBorrowerForm.Borrower1Employer.Text = EmployerBox.Text
        CoBorrowerForm.Borrower1EmployerAddress.Text = EmployerAddressBox.Text
        CoBorrowerForm.Borrower1EmployerCity.Text = EmployerCityBox.Text
        CoBorrowerForm.Borrower1EmployerState.Text = EmployerStateBox.Text
        CoBorrowerForm.Borrower1EmployerZip.Text = EmployerZipBox.Text
        CoBorrowerForm.Borrower1ContactInfo.Text = ContactInfoBox.Text
        Me.Hide()

    End Sub


End Class
End Namespace
