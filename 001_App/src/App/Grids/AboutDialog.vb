Namespace App.Controls
    ''' <summary>
    ''' Written from its caller (App.Grids.MainForm opens it with New, ShowInTaskbar and
    ''' ShowDialog): shows the program's name and version, closed by OK.
    ''' </summary>
    Public Class AboutDialog
        Inherits System.Windows.Forms.Form

        Friend WithEvents InfoLabel As System.Windows.Forms.Label
        Friend WithEvents OkButton As System.Windows.Forms.Button

        Public Sub New()
            Me.InfoLabel = New System.Windows.Forms.Label
            Me.OkButton = New System.Windows.Forms.Button
            Me.InfoLabel.Location = New System.Drawing.Point(12, 12)
            Me.InfoLabel.Size = New System.Drawing.Size(256, 40)
            Me.InfoLabel.Name = "InfoLabel"
            Me.InfoLabel.Text = Application.ProductName & " " & Application.ProductVersion
            Me.OkButton.Location = New System.Drawing.Point(100, 60)
            Me.OkButton.Name = "OkButton"
            Me.OkButton.Text = "OK"
            Me.ClientSize = New System.Drawing.Size(280, 100)
            Me.Controls.Add(Me.InfoLabel)
            Me.Controls.Add(Me.OkButton)
            Me.Name = "AboutDialog"
        End Sub

        Private Sub OkButton_Click() Handles OkButton.Click
            Me.Close()
        End Sub
    End Class
End Namespace
