' Borrower2Dialog: written for this project from its callers (CoBorrowerForm.vb:207-226,
' EntryDialog.vb:52,119-126); no file of the project held it. It is the co-debtor-2 twin of
' CodebtorForm: it shows the Borrower2 fields, saves them to the CODEBTOR2 columns of codebtor and
' hands them back, and opens EntryDialog for the phone, which reads and fills PhoneTextBox.
Imports MySql.Data.MySqlClient

Namespace App.Placeholder
Friend NotInheritable Class Borrower2Dialog
    Inherits System.Windows.Forms.Form

    Public Shared PhoneTextBox As System.Windows.Forms.TextBox

    Private Shared ReadOnly Columns As String() = {"FIRSTNAME", "MIDDLENAME", "LASTNAME", "ADDRESS", "ADDRESS2", "CITY", "STATE", "ZIP", _
        "PRIMARYPHONE", "SECONDARYPHONE", "SOCIAL", "OCCUPATION", "EMPLOYER", "EMPLOYERADDRESS", "EMPLOYERCITY", "EMPLOYERSTATE", "EMPLOYERZIP", "CONTACTINFO"}
    Private ReadOnly Boxes(17) As System.Windows.Forms.TextBox
    Friend WithEvents PhoneButton As New System.Windows.Forms.Button
    Friend WithEvents SaveButton As New System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As New System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        For i As Integer = 0 To Columns.Length - 1
            Dim caption As New System.Windows.Forms.Label
            caption.SetBounds(8, 8 + i * 24, 120, 20)
            caption.Text = Columns(i)
            Boxes(i) = New System.Windows.Forms.TextBox
            Boxes(i).SetBounds(136, 8 + i * 24, 220, 20)
            Me.Controls.Add(caption)
            Me.Controls.Add(Boxes(i))
        Next
        PhoneButton.SetBounds(364, 8 + 8 * 24, 70, 22) : PhoneButton.Text = "Phone"
        SaveButton.SetBounds(136, 8 + 18 * 24, 90, 28) : SaveButton.Text = "Save"
        CancelButton.SetBounds(236, 8 + 18 * 24, 90, 28) : CancelButton.Text = "Cancel"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {PhoneButton, SaveButton, CancelButton})
        Me.ClientSize = New System.Drawing.Size(444, 48 + 18 * 24)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Co-Debtor 2"
    End Sub

    Private Function Borrower2Boxes() As System.Windows.Forms.TextBox()
        Return New System.Windows.Forms.TextBox() {CoBorrowerForm.Borrower2FirstName, CoBorrowerForm.Borrower2MiddleName, CoBorrowerForm.Borrower2LastName, _
            CoBorrowerForm.Borrower2Address, CoBorrowerForm.Borrower2Address2, CoBorrowerForm.Borrower2City, CoBorrowerForm.Borrower2State, _
            CoBorrowerForm.Borrower2Zip, CoBorrowerForm.Borrower2PrimaryPhone, CoBorrowerForm.Borrower2SecondaryPhone, CoBorrowerForm.Borrower2Social, _
            CoBorrowerForm.Borrower2Occupation, CoBorrowerForm.Borrower2Employer, CoBorrowerForm.Borrower2EmployerAddress, _
            CoBorrowerForm.Borrower2EmployerCity, CoBorrowerForm.Borrower2EmployerState, CoBorrowerForm.Borrower2EmployerZip, CoBorrowerForm.Borrower2ContactInfo}
    End Function

    Private Sub Borrower2Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sources As System.Windows.Forms.TextBox() = Borrower2Boxes()
        For i As Integer = 0 To Columns.Length - 1
            Boxes(i).Text = sources(i).Text
        Next
    End Sub

    Private Sub PhoneButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhoneButton.Click
        PhoneTextBox = Boxes(8)
        Dim entry As New EntryDialog
        entry.ShowInTaskbar = False
        entry.ShowDialog()
    End Sub

    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim sets As New System.Collections.Generic.List(Of String)
        connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
                "; userid=" & Dialer.LoginForm.SavedUsernameBox.Text & _
                "; password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                "; database=sys"
        command.Connection = connection
        For i As Integer = 0 To Columns.Length - 1
            sets.Add("CODEBTOR2" & Columns(i) & "=@P" & i)
            command.Parameters.Add("@P" & i, Boxes(i).Text)
        Next
        command.CommandText = "update codebtor set " & String.Join(", ", sets.ToArray()) & " WHERE USERID = @USERID"
        command.Parameters.Add("@USERID", Dialer.MainForm.StatusText.ToString())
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
        Dim targets As System.Windows.Forms.TextBox() = Borrower2Boxes()
        For i As Integer = 0 To Columns.Length - 1
            targets(i).Text = Boxes(i).Text
        Next
        Me.Hide()
    End Sub
End Class
End Namespace
