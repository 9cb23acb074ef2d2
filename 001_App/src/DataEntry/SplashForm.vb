Namespace DataEntry
Partial Public NotInheritable Class SplashForm

#Region " EULA Form "

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Subs "

    Private Sub OkButton_Click() Handles OkButton.Click
        'This sub if fired when the user clicks the "accept" button on the EULA

        'Test if the "agreement" check-box is check
        If DontShowCheckBox.Checked = True Then
            'If it is checked then write a new file
            'named "eula.eula" in the application path
            'This used for reference during application
            'loading.  If the file exists, then the
            'eula will not be shown.
            Dim path As String = Application.StartupPath
            Dim writer As New System.IO.StreamWriter(path & "\eula.eula")
            writer.Close()
        Else
            'If no checKbox is checked, then no file
            'is written and the user will have to click
            'accept again.
        End If

        'Closes the form
        Me.Hide()

    End Sub

    Private Sub SplashForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If App.Controls.AppState.manualEULA = "True" Then
            TitleLabel.Text = "User Initiated"
        ElseIf App.Controls.AppState.manualEULA = "False" Then
            TitleLabel.Text = "Upon Launching CMax"
        End If
    End Sub

    Private Sub WebsiteLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WebsiteLink.LinkClicked
        System.Diagnostics.Process.Start("http://www.product-site.example")
    End Sub

#End Region

#End Region

End Class
End Namespace
