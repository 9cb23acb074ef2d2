Namespace App.LinkEditor
Partial Class SecondMenuDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents BlendBackgroundPanel As VbPowerPack.BlendPanel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents StatusGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NamesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StatusGrid As System.Windows.Forms.DataGrid
    Friend WithEvents NamesGrid As System.Windows.Forms.DataGrid
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents StatusButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.BlendBackgroundPanel = New VbPowerPack.BlendPanel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.StatusGroup = New System.Windows.Forms.GroupBox
        Me.NamesGroup = New System.Windows.Forms.GroupBox
        jmo = New System.Windows.Forms.RadioButton
        jmp = New System.Windows.Forms.RadioButton
        RadioButton9 = New System.Windows.Forms.RadioButton
        RadioButton10 = New System.Windows.Forms.RadioButton
        Me.StatusGrid = New System.Windows.Forms.DataGrid
        Me.NamesGrid = New System.Windows.Forms.DataGrid
        Me.EditButton = New System.Windows.Forms.Button
        Me.StatusButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        Me.BlendBackgroundPanel.SuspendLayout()
        Me.StatusGroup.SuspendLayout()
        Me.NamesGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'BlendBackgroundPanel
        '
        Me.BlendBackgroundPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SteelBlue, System.Drawing.SystemColors.Window)
        Me.BlendBackgroundPanel.Controls.Add(Me.TitleLabel)
        Me.BlendBackgroundPanel.Controls.Add(Me.StatusGrid)
        Me.BlendBackgroundPanel.Controls.Add(Me.NamesGrid)
        Me.BlendBackgroundPanel.Controls.Add(Me.StatusGroup)
        Me.BlendBackgroundPanel.Controls.Add(Me.NamesGroup)
        Me.BlendBackgroundPanel.Controls.Add(Me.EditButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.StatusButton)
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
        Me.TitleLabel.Text = "STATUSES"
        '
        'StatusGrid
        '
        Me.StatusGrid.AllowSorting = False
        Me.StatusGrid.CaptionText = "Claim Status / Status"
        Me.StatusGrid.DataMember = ""
        Me.StatusGrid.Location = New System.Drawing.Point(24, 64)
        Me.StatusGrid.Name = "StatusGrid"
        Me.StatusGrid.ReadOnly = True
        Me.StatusGrid.Size = New System.Drawing.Size(528, 304)
        Me.StatusGrid.TabIndex = 21
        '
        'NamesGrid
        '
        Me.NamesGrid.AllowSorting = False
        Me.NamesGrid.CaptionText = "Status Names"
        Me.NamesGrid.DataMember = ""
        Me.NamesGrid.Location = New System.Drawing.Point(24, 384)
        Me.NamesGrid.Name = "NamesGrid"
        Me.NamesGrid.ReadOnly = True
        Me.NamesGrid.Size = New System.Drawing.Size(528, 304)
        Me.NamesGrid.TabIndex = 22
        '
        'StatusGroup
        '
        Me.StatusGroup.BackColor = System.Drawing.Color.Transparent
        Me.StatusGroup.Controls.Add(jmo)
        Me.StatusGroup.Controls.Add(jmp)
        Me.StatusGroup.Location = New System.Drawing.Point(584, 72)
        Me.StatusGroup.Name = "StatusGroup"
        Me.StatusGroup.Size = New System.Drawing.Size(248, 88)
        Me.StatusGroup.Text = "Edit"
        '
        'jmo
        '
        jmo.Checked = True
        jmo.Location = New System.Drawing.Point(16, 24)
        jmo.Name = "jmo"
        jmo.Size = New System.Drawing.Size(216, 24)
        jmo.Text = "Claim Status"
        '
        'jmp
        '
        jmp.Location = New System.Drawing.Point(16, 52)
        jmp.Name = "jmp"
        jmp.Size = New System.Drawing.Size(216, 24)
        jmp.Text = "Status"
        '
        'EditButton
        '
        Me.EditButton.Location = New System.Drawing.Point(632, 176)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(160, 40)
        Me.EditButton.Text = "Edit Status"
        '
        'NamesGroup
        '
        Me.NamesGroup.BackColor = System.Drawing.Color.Transparent
        Me.NamesGroup.Controls.Add(RadioButton9)
        Me.NamesGroup.Controls.Add(RadioButton10)
        Me.NamesGroup.Location = New System.Drawing.Point(584, 392)
        Me.NamesGroup.Name = "NamesGroup"
        Me.NamesGroup.Size = New System.Drawing.Size(248, 88)
        Me.NamesGroup.Text = "Change"
        '
        'RadioButton9
        '
        RadioButton9.Checked = True
        RadioButton9.Location = New System.Drawing.Point(16, 24)
        RadioButton9.Name = "RadioButton9"
        RadioButton9.Size = New System.Drawing.Size(216, 24)
        RadioButton9.Text = "Individual Status"
        '
        'RadioButton10
        '
        RadioButton10.Location = New System.Drawing.Point(16, 52)
        RadioButton10.Name = "RadioButton10"
        RadioButton10.Size = New System.Drawing.Size(216, 24)
        RadioButton10.Text = "Status Names on Calendar"
        '
        'StatusButton
        '
        Me.StatusButton.Location = New System.Drawing.Point(632, 496)
        Me.StatusButton.Name = "StatusButton"
        Me.StatusButton.Size = New System.Drawing.Size(160, 40)
        Me.StatusButton.Text = "Change Status"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(728, 24)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.Text = "Close"
        '
        'SecondMenuDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendBackgroundPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(180, 28)
        Me.Name = "SecondMenuDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.StatusGroup.ResumeLayout(False)
        Me.NamesGroup.ResumeLayout(False)
        Me.BlendBackgroundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
