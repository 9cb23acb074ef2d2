Namespace App.Controls
''' <summary>
''' The dialog App.Forms2.DataContext (Button1) and App.Grids.MainForm (ToolsMenuItem) open with New
''' and ShowDialog. No window reads the boxes they publish before it, so this is the plain About
''' window: the program's title and version from My.Application.Info.
''' </summary>
Public Class AboutDialog
    Inherits Form

    Friend WithEvents TitleLabel As New Label
    Friend WithEvents VersionLabel As New Label
    Friend WithEvents OkButton As New Button

    Public Sub New()
        ' As Visual Basic's About box does: the assembly's name when it carries no title.
        Dim title As String = My.Application.Info.Title
        If title = "" Then title = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        Me.Text = "About " & title
        TitleLabel.Text = title
        TitleLabel.Location = New Point(16, 16)
        TitleLabel.AutoSize = True
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString()
        VersionLabel.Location = New Point(16, 40)
        VersionLabel.AutoSize = True
        OkButton.Text = "OK"
        OkButton.Location = New Point(16, 72)
        OkButton.DialogResult = DialogResult.OK
        Me.AcceptButton = OkButton
        Me.Controls.AddRange(New Control() {TitleLabel, VersionLabel, OkButton})
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ClientSize = New Size(260, 110)
    End Sub

End Class
End Namespace
