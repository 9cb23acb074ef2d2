' Shows the AppState.ActiveDatabase value as the subtitle when loaded, and hides itself on OK.
Namespace ClientManagement
Partial Public NotInheritable Class StartupForm

    Private Sub OkButton_Click() Handles OkButton.Click
        ' Hide keeps the form instance undisposed, unlike Close.
        Me.Hide()
    End Sub


    Private Sub StartupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SubtitleLabel.Text = App.Controls.AppState.ActiveDatabase

    End Sub

End Class
End Namespace
