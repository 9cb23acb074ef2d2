Namespace App.LinkEditor
Partial Class NinthMenuDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents BlendBackgroundPanel As VbPowerPack.BlendPanel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents UsersGrid As System.Windows.Forms.DataGrid
    Friend WithEvents AccountsGrid As System.Windows.Forms.DataGrid
    Friend WithEvents LinksGrid As System.Windows.Forms.DataGrid
    Friend WithEvents LockersGrid As System.Windows.Forms.DataGrid
    Friend WithEvents EditUserButton As System.Windows.Forms.Button
    Friend WithEvents UserManagerButton As System.Windows.Forms.Button
    Friend WithEvents CreateUserButton As System.Windows.Forms.Button
    Friend WithEvents ProfilesButton As System.Windows.Forms.Button
    Friend WithEvents LicenseButton As System.Windows.Forms.Button
    Friend WithEvents LogoButton As System.Windows.Forms.Button
    Friend WithEvents WebsitesButton As System.Windows.Forms.Button
    Friend WithEvents SuperAdminButton As System.Windows.Forms.Button
    Friend WithEvents AgreementsButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents UpdateButton As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.BlendBackgroundPanel = New VbPowerPack.BlendPanel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.UsersGrid = New System.Windows.Forms.DataGrid
        Me.AccountsGrid = New System.Windows.Forms.DataGrid
        Me.LinksGrid = New System.Windows.Forms.DataGrid
        Me.LockersGrid = New System.Windows.Forms.DataGrid
        Me.EditUserButton = New System.Windows.Forms.Button
        Me.UserManagerButton = New System.Windows.Forms.Button
        Me.CreateUserButton = New System.Windows.Forms.Button
        Me.ProfilesButton = New System.Windows.Forms.Button
        Me.LicenseButton = New System.Windows.Forms.Button
        Me.LogoButton = New System.Windows.Forms.Button
        Me.WebsitesButton = New System.Windows.Forms.Button
        Me.SuperAdminButton = New System.Windows.Forms.Button
        Me.AgreementsButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        Me.UpdateButton = New System.Windows.Forms.Button
        Me.BlendBackgroundPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BlendBackgroundPanel
        '
        Me.BlendBackgroundPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SteelBlue, System.Drawing.SystemColors.Window)
        Me.BlendBackgroundPanel.Controls.Add(Me.TitleLabel)
        Me.BlendBackgroundPanel.Controls.Add(Me.UsersGrid)
        Me.BlendBackgroundPanel.Controls.Add(Me.AccountsGrid)
        Me.BlendBackgroundPanel.Controls.Add(Me.LinksGrid)
        Me.BlendBackgroundPanel.Controls.Add(Me.LockersGrid)
        Me.BlendBackgroundPanel.Controls.Add(Me.EditUserButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.UserManagerButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.CreateUserButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.ProfilesButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.LicenseButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.LogoButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.WebsitesButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.SuperAdminButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.AgreementsButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.CloseButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.UpdateButton)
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
        Me.TitleLabel.Text = "SHORTCUTS"
        '
        'UsersGrid
        '
        Me.UsersGrid.AllowSorting = False
        Me.UsersGrid.CaptionText = "Representatives"
        Me.UsersGrid.DataMember = ""
        Me.UsersGrid.Location = New System.Drawing.Point(24, 64)
        Me.UsersGrid.Name = "UsersGrid"
        Me.UsersGrid.ReadOnly = True
        Me.UsersGrid.Size = New System.Drawing.Size(528, 144)
        Me.UsersGrid.TabIndex = 21
        '
        'AccountsGrid
        '
        Me.AccountsGrid.AllowSorting = False
        Me.AccountsGrid.CaptionText = "Accounting"
        Me.AccountsGrid.DataMember = ""
        Me.AccountsGrid.Location = New System.Drawing.Point(24, 224)
        Me.AccountsGrid.Name = "AccountsGrid"
        Me.AccountsGrid.ReadOnly = True
        Me.AccountsGrid.Size = New System.Drawing.Size(528, 144)
        Me.AccountsGrid.TabIndex = 22
        '
        'LinksGrid
        '
        Me.LinksGrid.AllowSorting = False
        Me.LinksGrid.CaptionText = "Logos"
        Me.LinksGrid.DataMember = ""
        Me.LinksGrid.Location = New System.Drawing.Point(24, 384)
        Me.LinksGrid.Name = "LinksGrid"
        Me.LinksGrid.ReadOnly = True
        Me.LinksGrid.Size = New System.Drawing.Size(528, 144)
        Me.LinksGrid.TabIndex = 23
        '
        'LockersGrid
        '
        Me.LockersGrid.AllowSorting = False
        Me.LockersGrid.CaptionText = "Websites"
        Me.LockersGrid.DataMember = ""
        Me.LockersGrid.Location = New System.Drawing.Point(24, 544)
        Me.LockersGrid.Name = "LockersGrid"
        Me.LockersGrid.ReadOnly = True
        Me.LockersGrid.Size = New System.Drawing.Size(528, 144)
        Me.LockersGrid.TabIndex = 24
        '
        'EditUserButton
        '
        Me.EditUserButton.Location = New System.Drawing.Point(632, 72)
        Me.EditUserButton.Name = "EditUserButton"
        Me.EditUserButton.Size = New System.Drawing.Size(160, 40)
        Me.EditUserButton.Text = "Edit User"
        '
        'UserManagerButton
        '
        Me.UserManagerButton.Location = New System.Drawing.Point(632, 136)
        Me.UserManagerButton.Name = "UserManagerButton"
        Me.UserManagerButton.Size = New System.Drawing.Size(160, 40)
        Me.UserManagerButton.Text = "User Manager"
        '
        'LogoButton
        '
        Me.LogoButton.Location = New System.Drawing.Point(632, 392)
        Me.LogoButton.Name = "LogoButton"
        Me.LogoButton.Size = New System.Drawing.Size(160, 40)
        Me.LogoButton.Text = "Logo Manager"
        '
        'WebsitesButton
        '
        Me.WebsitesButton.Location = New System.Drawing.Point(632, 552)
        Me.WebsitesButton.Name = "WebsitesButton"
        Me.WebsitesButton.Size = New System.Drawing.Size(160, 40)
        Me.WebsitesButton.Text = "Websites"
        '
        'SuperAdminButton
        '
        Me.SuperAdminButton.Location = New System.Drawing.Point(632, 616)
        Me.SuperAdminButton.Name = "SuperAdminButton"
        Me.SuperAdminButton.Size = New System.Drawing.Size(160, 40)
        Me.SuperAdminButton.Text = "Super Admin"
        '
        'AgreementsButton
        '
        Me.AgreementsButton.Location = New System.Drawing.Point(632, 680)
        Me.AgreementsButton.Name = "AgreementsButton"
        Me.AgreementsButton.Size = New System.Drawing.Size(160, 40)
        Me.AgreementsButton.Text = "Agreements"
        '
        'CreateUserButton
        '
        Me.CreateUserButton.Location = New System.Drawing.Point(632, 200)
        Me.CreateUserButton.Name = "CreateUserButton"
        Me.CreateUserButton.Size = New System.Drawing.Size(160, 40)
        Me.CreateUserButton.Text = "Create User"
        '
        'ProfilesButton
        '
        Me.ProfilesButton.Location = New System.Drawing.Point(632, 264)
        Me.ProfilesButton.Name = "ProfilesButton"
        Me.ProfilesButton.Size = New System.Drawing.Size(160, 40)
        Me.ProfilesButton.Text = "Access Profiles"
        '
        'LicenseButton
        '
        Me.LicenseButton.Location = New System.Drawing.Point(632, 328)
        Me.LicenseButton.Name = "LicenseButton"
        Me.LicenseButton.Size = New System.Drawing.Size(160, 40)
        Me.LicenseButton.Text = "License Agreement"
        '
        'UpdateButton
        '
        Me.UpdateButton.Location = New System.Drawing.Point(632, 456)
        Me.UpdateButton.Name = "UpdateButton"
        Me.UpdateButton.Size = New System.Drawing.Size(160, 40)
        Me.UpdateButton.Text = "Harbor Ridge Resources"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(728, 24)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.Text = "Close"
        '
        'NinthMenuDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendBackgroundPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(180, 28)
        Me.Name = "NinthMenuDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BlendBackgroundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
