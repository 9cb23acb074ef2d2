Namespace CodeEntry
''' <summary>
''' Dialog that takes a phone number in three boxes and writes the joined value into
''' AttorneyInfoForm.SelectedBeeperBox.
''' </summary>
Friend NotInheritable Class CodeEntryForm2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub CodeEntryForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Focus moves only at the moment the length equals 3; deleting back or typing further does not
    ''' move it.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        'Move focus to the next textbox
        If Len(TextBox1.Text) = 3 Then TextBox2.Focus()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        'Move focus to the next textbox
        If Len(TextBox2.Text) = 3 Then
            TextBox3.Focus()
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        'Move focus to the send button
        If Len(TextBox3.Text) = 4 Then ImageButton1.Focus()
    End Sub

    ''' <summary>
    ''' Hide keeps this instance and its typed text, so the values reappear if the same instance is
    ''' shown again.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        'Close form
        Me.Hide()
    End Sub

    'Send data from the textboxes to the beeper box
    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        'The text boxes should have a phone value
        If TextBox1.Text.Trim = App.Text.LookupTables2.Decode(41961798) Or TextBox2.Text.Trim = App.Text.LookupTables2.Decode(41961798) Or TextBox3.Text.Trim = App.Text.LookupTables3.DecodeString(41961797) Then
            MessageBox.Show(App.Text.LookupTables3.DecodeString(41961517), App.Text.StringDecryptor2.GetString(41961923), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Returning here leaves the beeper box unchanged and the dialog open for correction.
            Exit Sub
        End If

        'Send data to the beeper box
        AttorneyInfoForm.SelectedBeeperBox.Text = TextBox1.Text & App.Text.LookupTables.Decode(41961939) & TextBox2.Text & App.Text.StringDecryptor2.GetString(41961744) & TextBox3.Text

        'Close form
        Me.Hide()

    End Sub

End Class
End Namespace
