' Collects a phone number typed across three boxes of 3, 3 and 4 characters, moving focus forward
' as each box fills. On confirm it checks each part against a decoded value, joins the parts and
' writes the result into PatientIntakeForm.SelectedPrimaryPhone, then hides.
Namespace CodeEntry2
Friend NotInheritable Partial Class CodeEntryForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub CodeEntryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Focus advances only at exactly three characters, so pasting longer text stays in this
        ' box.
        If Len(TextBox1.Text) = 3 Then
            TextBox2.Focus()
        Else
            Return
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Len(TextBox2.Text) = 3 Then
            TextBox3.Focus()
        Else
            Return
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' A full last part moves focus to the confirm button.
        If Len(TextBox3.Text) = 4 Then
            Me.ImageButton1.Focus()
        Else
            Return
        End If
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' Hiding keeps the form and its box contents, and the intake field is left unchanged.
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim phoneNumber As String = Nothing
        ' If any trimmed part matches its decoded value, an error shows and the intake field is
        ' not written.
        If TextBox1.Text.Trim = App.Text.LookupTables2.Decode(41961798) Or TextBox2.Text.Trim = App.Text.LookupTables2.Decode(41961798) Or TextBox3.Text.Trim = App.Text.LookupTables3.DecodeString(41961797) Then
            System.Windows.Forms.MessageBox.Show(App.Text.LookupTables3.DecodeString(41961517), App.Text.StringDecryptor2.GetString(41961923), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Return
        Else
            ' The untrimmed parts are joined with two decoded separators.
            phoneNumber = TextBox1.Text & App.Text.LookupTables.Decode(41961939) & TextBox2.Text & App.Text.StringDecryptor2.GetString(41961744) & TextBox3.Text
        End If
        PatientIntakeForm.SelectedPrimaryPhone.Text = phoneNumber
        Me.Hide()
    End Sub

End Class
End Namespace
