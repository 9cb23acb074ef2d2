' Shows a message window whose OK button hides the form instead of closing it.
Namespace App.Forms2
Partial Public NotInheritable Class MessageForm
    Inherits System.Windows.Forms.Form

    Private Sub CloseMessage() Handles OkButton.Click

        Me.Hide()
        Exit Sub

    End Sub


    Private Sub MessageForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
