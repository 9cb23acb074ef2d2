' Collects one entry typed in three parts, moving focus forward automatically once a part reaches
' its length (3, 3, then 4 characters). On submit it joins the parts into another form's box. Both
' buttons hide the form rather than close it.
Namespace CodeEntry
Friend NotInheritable Class DateEntryForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub FirstPartBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstPartBox.TextChanged
        ' Runs on every edit, including deletions, but focus moves only when the length is exactly
        ' 3.
        If Len(FirstPartBox.Text) = 3 Then
            SecondPartBox.Focus()
        End If
    End Sub

    Private Sub SecondPartBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondPartBox.TextChanged
        If Len(SecondPartBox.Text) = 3 Then
            ThirdPartBox.Focus()
        End If
    End Sub

    Private Sub ThirdPartBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdPartBox.TextChanged
        If Len(ThirdPartBox.Text) = 4 Then
            SubmitButton.Focus()
        End If
    End Sub

    Private Sub DateEntryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub SubmitButton_Click() Handles SubmitButton.Click
        ' Only blank or all-space parts are rejected. Length and content are not checked.
        If FirstPartBox.Text.Trim = "" Or SecondPartBox.Text.Trim = "" Or ThirdPartBox.Text.Trim = "" Then
            MessageBox.Show("Fill in all fields with a valid entry.", "Collections Max (Warning)", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' For example, parts "123", "456" and "7890" are written as "123-456/7890".
            AttorneyInfoForm.SelectedCellBox.Text = FirstPartBox.Text + "-" + SecondPartBox.Text + "/" + ThirdPartBox.Text
            Me.Hide()
        End If
    End Sub

End Class
End Namespace
