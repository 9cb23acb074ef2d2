Namespace App.Records
    Partial Class ClaimStatusForm
        Inherits System.Windows.Forms.Form

        'Form overrides dispose to clean up the component list.
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        Friend WithEvents ReportCheckBox As System.Windows.Forms.CheckBox
        Friend WithEvents StatusTypeBox As System.Windows.Forms.TextBox
        Friend WithEvents StatusColorBox As System.Windows.Forms.TextBox
        Friend WithEvents ReportFileNumberBox As System.Windows.Forms.TextBox
        Friend WithEvents DetailLabel As System.Windows.Forms.Label
        Friend WithEvents TitleLabel As System.Windows.Forms.Label
        Friend WithEvents ClaimStatusBox As System.Windows.Forms.TextBox
        Friend WithEvents WarningButton As System.Windows.Forms.Button
        Friend WithEvents BackgroundPanel As VbPowerPack.BlendPanel
        Friend WithEvents ClaimsGrid As System.Windows.Forms.DataGrid
        Friend WithEvents ActionPanel As System.Windows.Forms.Panel
        Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
        Friend WithEvents IdBox As System.Windows.Forms.TextBox
        Friend WithEvents CloseButton As VbPowerPack.ImageButton
        Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
        Friend WithEvents SaveButton As VbPowerPack.ImageButton
        Friend WithEvents StatusLabel As System.Windows.Forms.Label
        Friend WithEvents FooterPanel As System.Windows.Forms.Panel
        Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ClaimStatusForm))
            Me.ClaimsGrid = New System.Windows.Forms.DataGrid
            Me.HeaderPanel = New System.Windows.Forms.Panel
            Me.DetailLabel = New System.Windows.Forms.Label
            Me.StatusLabel = New System.Windows.Forms.Label
            Me.TitleLabel = New System.Windows.Forms.Label
            Me.ReferenceLabel = New System.Windows.Forms.Label
            Me.StatusTypeBox = New System.Windows.Forms.TextBox
            Me.StatusColorBox = New System.Windows.Forms.TextBox
            Me.BackgroundPanel = New VbPowerPack.BlendPanel
            Me.ActionPanel = New System.Windows.Forms.Panel
            Me.IdBox = New System.Windows.Forms.TextBox
            Me.ReportCheckBox = New System.Windows.Forms.CheckBox
            Me.ReportFileNumberBox = New System.Windows.Forms.TextBox
            Me.FooterPanel = New System.Windows.Forms.Panel
            Me.ClaimStatusBox = New System.Windows.Forms.TextBox
            Me.CloseButton = New VbPowerPack.ImageButton
            Me.SaveButton = New VbPowerPack.ImageButton
            Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
            Me.WarningButton = New System.Windows.Forms.Button
            CType(Me.ClaimsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.HeaderPanel.SuspendLayout()
            Me.BackgroundPanel.SuspendLayout()
            Me.SuspendLayout()
            '
            'ClaimsGrid
            '
            Me.ClaimsGrid.BackgroundColor = System.Drawing.SystemColors.Control
            Me.ClaimsGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.ClaimsGrid.CaptionVisible = False
            Me.ClaimsGrid.DataMember = ""
            Me.ClaimsGrid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ClaimsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.ClaimsGrid.Location = New System.Drawing.Point(24, 16)
            Me.ClaimsGrid.Name = "ClaimsGrid"
            Me.ClaimsGrid.ReadOnly = True
            Me.ClaimsGrid.Size = New System.Drawing.Size(472, 304)
            Me.ClaimsGrid.TabIndex = 39
            Me.ClaimsGrid.TabStop = False
            '
            'HeaderPanel
            '
            Me.HeaderPanel.BackColor = System.Drawing.Color.Transparent
            Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.HeaderPanel.Controls.Add(Me.DetailLabel)
            Me.HeaderPanel.Controls.Add(Me.StatusLabel)
            Me.HeaderPanel.Controls.Add(Me.TitleLabel)
            Me.HeaderPanel.Controls.Add(Me.ReferenceLabel)
            Me.HeaderPanel.Location = New System.Drawing.Point(24, 328)
            Me.HeaderPanel.Name = "HeaderPanel"
            Me.HeaderPanel.Size = New System.Drawing.Size(472, 88)
            Me.HeaderPanel.TabIndex = 40
            '
            'DetailLabel
            '
            Me.DetailLabel.BackColor = System.Drawing.Color.Transparent
            Me.DetailLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DetailLabel.ForeColor = System.Drawing.Color.Firebrick
            Me.DetailLabel.Location = New System.Drawing.Point(248, 48)
            Me.DetailLabel.Name = "DetailLabel"
            Me.DetailLabel.Size = New System.Drawing.Size(200, 24)
            Me.DetailLabel.TabIndex = 26
            '
            'StatusLabel
            '
            Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
            Me.StatusLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.StatusLabel.Location = New System.Drawing.Point(80, 48)
            Me.StatusLabel.Name = "StatusLabel"
            Me.StatusLabel.Size = New System.Drawing.Size(160, 24)
            Me.StatusLabel.TabIndex = 27
            Me.StatusLabel.Text = "CLAIM STATUS:"
            '
            'TitleLabel
            '
            Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
            Me.TitleLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TitleLabel.Location = New System.Drawing.Point(48, 8)
            Me.TitleLabel.Name = "TitleLabel"
            Me.TitleLabel.Size = New System.Drawing.Size(192, 32)
            Me.TitleLabel.TabIndex = 25
            Me.TitleLabel.Text = "REPORT FILE:"
            '
            'ReferenceLabel
            '
            Me.ReferenceLabel.BackColor = System.Drawing.Color.Transparent
            Me.ReferenceLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ReferenceLabel.ForeColor = System.Drawing.Color.Blue
            Me.ReferenceLabel.Location = New System.Drawing.Point(248, 8)
            Me.ReferenceLabel.Name = "ReferenceLabel"
            Me.ReferenceLabel.Size = New System.Drawing.Size(200, 32)
            Me.ReferenceLabel.TabIndex = 28
            '
            'StatusTypeBox
            '
            Me.StatusTypeBox.Location = New System.Drawing.Point(472, 440)
            Me.StatusTypeBox.Name = "StatusTypeBox"
            Me.StatusTypeBox.Size = New System.Drawing.Size(8, 20)
            Me.StatusTypeBox.TabIndex = 45
            Me.StatusTypeBox.Text = "x"
            '
            'StatusColorBox
            '
            Me.StatusColorBox.Location = New System.Drawing.Point(480, 440)
            Me.StatusColorBox.Name = "StatusColorBox"
            Me.StatusColorBox.Size = New System.Drawing.Size(8, 20)
            Me.StatusColorBox.TabIndex = 46
            Me.StatusColorBox.Text = "xd"
            '
            'BackgroundPanel
            '
            Me.BackgroundPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.SystemColors.InactiveCaption, System.Drawing.SystemColors.Window)
            Me.BackgroundPanel.Controls.Add(Me.WarningButton)
            Me.BackgroundPanel.Controls.Add(Me.ActionPanel)
            Me.BackgroundPanel.Controls.Add(Me.IdBox)
            Me.BackgroundPanel.Controls.Add(Me.ReportCheckBox)
            Me.BackgroundPanel.Controls.Add(Me.ReportFileNumberBox)
            Me.BackgroundPanel.Controls.Add(Me.FooterPanel)
            Me.BackgroundPanel.Controls.Add(Me.ClaimStatusBox)
            Me.BackgroundPanel.Controls.Add(Me.CloseButton)
            Me.BackgroundPanel.Controls.Add(Me.SaveButton)
            Me.BackgroundPanel.Controls.Add(Me.HeaderPanel)
            Me.BackgroundPanel.Controls.Add(Me.ClaimsGrid)
            Me.BackgroundPanel.Location = New System.Drawing.Point(0, 0)
            Me.BackgroundPanel.Name = "BackgroundPanel"
            Me.BackgroundPanel.Size = New System.Drawing.Size(768, 552)
            Me.BackgroundPanel.TabIndex = 48
            '
            'ActionPanel
            '
            Me.ActionPanel.BackColor = System.Drawing.Color.Transparent
            Me.ActionPanel.Location = New System.Drawing.Point(424, 432)
            Me.ActionPanel.Name = "ActionPanel"
            Me.ActionPanel.Size = New System.Drawing.Size(80, 64)
            Me.ActionPanel.TabIndex = 51
            '
            'IdBox
            '
            Me.IdBox.Location = New System.Drawing.Point(440, 464)
            Me.IdBox.Name = "IdBox"
            Me.IdBox.Size = New System.Drawing.Size(48, 20)
            Me.IdBox.TabIndex = 50
            Me.IdBox.Text = "TextBox1"
            '
            'ReportCheckBox
            '
            Me.ReportCheckBox.BackColor = System.Drawing.Color.Yellow
            Me.ReportCheckBox.Enabled = False
            Me.ReportCheckBox.Location = New System.Drawing.Point(144, 424)
            Me.ReportCheckBox.Name = "ReportCheckBox"
            Me.ReportCheckBox.Size = New System.Drawing.Size(240, 24)
            Me.ReportCheckBox.TabIndex = 49
            Me.ReportCheckBox.Text = "Status Is Changed"
            Me.ReportCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ReportCheckBox.Visible = False
            '
            'ReportFileNumberBox
            '
            Me.ReportFileNumberBox.Location = New System.Drawing.Point(440, 440)
            Me.ReportFileNumberBox.Name = "ReportFileNumberBox"
            Me.ReportFileNumberBox.Size = New System.Drawing.Size(48, 20)
            Me.ReportFileNumberBox.TabIndex = 48
            Me.ReportFileNumberBox.Text = "TextBox2"
            '
            'FooterPanel
            '
            Me.FooterPanel.BackColor = System.Drawing.Color.Transparent
            Me.FooterPanel.Location = New System.Drawing.Point(8, 432)
            Me.FooterPanel.Name = "FooterPanel"
            Me.FooterPanel.Size = New System.Drawing.Size(40, 40)
            Me.FooterPanel.TabIndex = 47
            '
            'ClaimStatusBox
            '
            Me.ClaimStatusBox.Location = New System.Drawing.Point(16, 440)
            Me.ClaimStatusBox.Name = "ClaimStatusBox"
            Me.ClaimStatusBox.Size = New System.Drawing.Size(24, 20)
            Me.ClaimStatusBox.TabIndex = 46
            Me.ClaimStatusBox.Text = "NO"
            '
            'CloseButton
            '
            Me.CloseButton.BackColor = System.Drawing.Color.Transparent
            Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
            Me.CloseButton.Location = New System.Drawing.Point(272, 496)
            Me.CloseButton.Name = "CloseButton"
            Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
            Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
            Me.CloseButton.Size = New System.Drawing.Size(100, 32)
            Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Zoom
            Me.CloseButton.TabIndex = 45
            Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'SaveButton
            '
            Me.SaveButton.BackColor = System.Drawing.Color.Transparent
            Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
            Me.SaveButton.Location = New System.Drawing.Point(152, 496)
            Me.SaveButton.Name = "SaveButton"
            Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
            Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
            Me.SaveButton.Size = New System.Drawing.Size(100, 32)
            Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Zoom
            Me.SaveButton.TabIndex = 44
            Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'RefreshTimer
            '
            Me.RefreshTimer.Interval = 500
            '
            'WarningButton
            '
            Me.WarningButton.BackColor = System.Drawing.Color.Red
            Me.WarningButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.WarningButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.WarningButton.ForeColor = System.Drawing.Color.WhiteSmoke
            Me.WarningButton.Location = New System.Drawing.Point(176, 456)
            Me.WarningButton.Name = "WarningButton"
            Me.WarningButton.Size = New System.Drawing.Size(168, 24)
            Me.WarningButton.TabIndex = 177
            Me.WarningButton.Text = "CLICK TO VIEW HISTORY"
            Me.WarningButton.Visible = False
            '
            'ClaimStatusForm
            '
            Me.AcceptButton = Me.SaveButton
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.BackColor = System.Drawing.SystemColors.Control
            Me.CancelButton = Me.CloseButton
            Me.ClientSize = New System.Drawing.Size(522, 536)
            Me.ControlBox = False
            Me.Controls.Add(Me.BackgroundPanel)
            Me.Controls.Add(Me.StatusTypeBox)
            Me.Controls.Add(Me.StatusColorBox)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "ClaimStatusForm"
            Me.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
            Me.Text = "UPDATE"
            CType(Me.ClaimsGrid, System.ComponentModel.ISupportInitialize).EndInit()
            Me.HeaderPanel.ResumeLayout(False)
            Me.BackgroundPanel.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
