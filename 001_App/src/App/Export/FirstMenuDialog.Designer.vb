Namespace App.Export
Partial Class FirstMenuDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents BlendBackgroundPanel As VbPowerPack.BlendPanel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents LettersGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TemplateButton As System.Windows.Forms.Button
    Friend WithEvents LettersButton As System.Windows.Forms.Button
    Friend WithEvents ReportsButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.BlendBackgroundPanel = New VbPowerPack.BlendPanel
        Me.TitleLabel = New System.Windows.Forms.Label
        lettgrid = New System.Windows.Forms.DataGrid
        Me.LettersGrid = New System.Windows.Forms.DataGrid
        svr = New System.Windows.Forms.TextBox
        Me.TemplateButton = New System.Windows.Forms.Button
        Me.LettersButton = New System.Windows.Forms.Button
        Me.ReportsButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        Me.BlendBackgroundPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BlendBackgroundPanel
        '
        Me.BlendBackgroundPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SteelBlue, System.Drawing.SystemColors.Window)
        Me.BlendBackgroundPanel.Controls.Add(Me.TitleLabel)
        Me.BlendBackgroundPanel.Controls.Add(lettgrid)
        Me.BlendBackgroundPanel.Controls.Add(Me.LettersGrid)
        Me.BlendBackgroundPanel.Controls.Add(svr)
        Me.BlendBackgroundPanel.Controls.Add(Me.TemplateButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.LettersButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.ReportsButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.CloseButton)
        Me.BlendBackgroundPanel.Location = New System.Drawing.Point(0, 0)
        Me.BlendBackgroundPanel.Name = "BlendBackgroundPanel"
        Me.BlendBackgroundPanel.Size = New System.Drawing.Size(848, 752)
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.Location = New System.Drawing.Point(24, 24)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(528, 32)
        Me.TitleLabel.Text = "LETTERS LIBRARY"
        '
        'lettgrid
        '
        lettgrid.AllowSorting = False
        lettgrid.CaptionText = "Letters"
        lettgrid.DataMember = ""
        lettgrid.Location = New System.Drawing.Point(24, 64)
        lettgrid.Name = "lettgrid"
        lettgrid.ReadOnly = True
        lettgrid.Size = New System.Drawing.Size(528, 400)
        lettgrid.TabIndex = 21
        '
        'LettersGrid
        '
        Me.LettersGrid.CaptionText = "Letter Setup"
        Me.LettersGrid.DataMember = ""
        Me.LettersGrid.Location = New System.Drawing.Point(24, 480)
        Me.LettersGrid.Name = "LettersGrid"
        Me.LettersGrid.ReadOnly = True
        Me.LettersGrid.Size = New System.Drawing.Size(528, 208)
        Me.LettersGrid.TabIndex = 22
        '
        'svr
        '
        svr.Location = New System.Drawing.Point(584, 72)
        svr.Name = "svr"
        svr.ReadOnly = True
        svr.Size = New System.Drawing.Size(248, 20)
        '
        'TemplateButton
        '
        Me.TemplateButton.Location = New System.Drawing.Point(632, 120)
        Me.TemplateButton.Name = "TemplateButton"
        Me.TemplateButton.Size = New System.Drawing.Size(160, 40)
        Me.TemplateButton.Text = "Library Wizard"
        '
        'LettersButton
        '
        Me.LettersButton.Location = New System.Drawing.Point(632, 184)
        Me.LettersButton.Name = "LettersButton"
        Me.LettersButton.Size = New System.Drawing.Size(160, 40)
        Me.LettersButton.Text = "Letters"
        '
        'ReportsButton
        '
        Me.ReportsButton.Location = New System.Drawing.Point(632, 248)
        Me.ReportsButton.Name = "ReportsButton"
        Me.ReportsButton.Size = New System.Drawing.Size(160, 40)
        Me.ReportsButton.Text = "Reports"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(728, 24)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.Text = "Close"
        '
        'FirstMenuDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendBackgroundPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(180, 28)
        Me.Name = "FirstMenuDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BlendBackgroundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
