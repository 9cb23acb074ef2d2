Namespace App.Login
Partial Class FourthMenuDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents BlendBackgroundPanel As VbPowerPack.BlendPanel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents LettersButton As System.Windows.Forms.Button
    Friend WithEvents BilledEventsButton As System.Windows.Forms.Button
    Friend WithEvents InvestigatorButton As System.Windows.Forms.Button
    Friend WithEvents ReportsButton As System.Windows.Forms.Button
    Friend WithEvents PortfoliosButton As System.Windows.Forms.Button
    Friend WithEvents ContactsButton As System.Windows.Forms.Button
    Friend WithEvents DocketsButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.BlendBackgroundPanel = New VbPowerPack.BlendPanel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.LettersButton = New System.Windows.Forms.Button
        Me.BilledEventsButton = New System.Windows.Forms.Button
        Me.InvestigatorButton = New System.Windows.Forms.Button
        Me.ReportsButton = New System.Windows.Forms.Button
        Me.PortfoliosButton = New System.Windows.Forms.Button
        Me.ContactsButton = New System.Windows.Forms.Button
        Me.DocketsButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        Me.BlendBackgroundPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BlendBackgroundPanel
        '
        Me.BlendBackgroundPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SteelBlue, System.Drawing.SystemColors.Window)
        Me.BlendBackgroundPanel.Controls.Add(Me.TitleLabel)
        Me.BlendBackgroundPanel.Controls.Add(Me.LettersButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.BilledEventsButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.InvestigatorButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.ReportsButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.PortfoliosButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.ContactsButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.DocketsButton)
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
        Me.TitleLabel.Text = "DAILY RUN"
        '
        'LettersButton
        '
        Me.LettersButton.Location = New System.Drawing.Point(632, 72)
        Me.LettersButton.Name = "LettersButton"
        Me.LettersButton.Size = New System.Drawing.Size(160, 40)
        Me.LettersButton.Text = "Letters Generation"
        '
        'BilledEventsButton
        '
        Me.BilledEventsButton.Location = New System.Drawing.Point(632, 136)
        Me.BilledEventsButton.Name = "BilledEventsButton"
        Me.BilledEventsButton.Size = New System.Drawing.Size(160, 40)
        Me.BilledEventsButton.Text = "Update Billed Events"
        '
        'InvestigatorButton
        '
        Me.InvestigatorButton.Location = New System.Drawing.Point(632, 200)
        Me.InvestigatorButton.Name = "InvestigatorButton"
        Me.InvestigatorButton.Size = New System.Drawing.Size(160, 40)
        Me.InvestigatorButton.Text = "Investigator"
        '
        'ReportsButton
        '
        Me.ReportsButton.Location = New System.Drawing.Point(632, 264)
        Me.ReportsButton.Name = "ReportsButton"
        Me.ReportsButton.Size = New System.Drawing.Size(160, 40)
        Me.ReportsButton.Text = "Collections Reports"
        '
        'PortfoliosButton
        '
        Me.PortfoliosButton.Location = New System.Drawing.Point(632, 328)
        Me.PortfoliosButton.Name = "PortfoliosButton"
        Me.PortfoliosButton.Size = New System.Drawing.Size(160, 40)
        Me.PortfoliosButton.Text = "Portfolios"
        '
        'ContactsButton
        '
        Me.ContactsButton.Location = New System.Drawing.Point(632, 392)
        Me.ContactsButton.Name = "ContactsButton"
        Me.ContactsButton.Size = New System.Drawing.Size(160, 40)
        Me.ContactsButton.Text = "Contact Calls"
        '
        'DocketsButton
        '
        Me.DocketsButton.Location = New System.Drawing.Point(632, 456)
        Me.DocketsButton.Name = "DocketsButton"
        Me.DocketsButton.Size = New System.Drawing.Size(160, 40)
        Me.DocketsButton.Text = "Dockets"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(728, 24)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.Text = "Close"
        '
        'FourthMenuDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendBackgroundPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(180, 28)
        Me.Name = "FourthMenuDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BlendBackgroundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
