' Displays an about dialog whose description is filled on load from the main form's result
' message, with a link that opens a web page.
Namespace AboutBox
Partial Friend NotInheritable Class AboutDialog

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        ' The End that follows stops the whole process at once, so pressing OK ends the program
        ' rather than only closing this dialog.
        Me.Hide()
        End
    End Sub

    Private Sub WebsiteLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WebsiteLink.LinkClicked
        Process.Start("http://www.talnevia.com/collectionsmaxmysql.htm")
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DescriptionLabel.Text = Dialer.MainForm.ResultMessage
    End Sub

End Class
End Namespace
