Namespace App.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClaimForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PrefixLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents StatusTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusColorBox As System.Windows.Forms.TextBox
    Friend WithEvents MainPanel As VbPowerPack.BlendPanel
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents ClaimStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents SidePanel As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ClaimForm))
        Me.ResultGrid = New System.Windows.Forms.DataGrid
        Me.DetailsPanel = New System.Windows.Forms.Panel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.PrefixLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.StatusTypeBox = New System.Windows.Forms.TextBox
        Me.StatusColorBox = New System.Windows.Forms.TextBox
        Me.MainPanel = New VbPowerPack.BlendPanel
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.ClaimStatusBox = New System.Windows.Forms.TextBox
        Me.SidePanel = New System.Windows.Forms.Panel
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailsPanel.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ResultGrid
        '
        Me.ResultGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ResultGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultGrid.CaptionVisible = False
        Me.ResultGrid.DataMember = ""
        Me.ResultGrid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultGrid.Location = New System.Drawing.Point(24, 16)
        Me.ResultGrid.Name = "DataGrid1"
        Me.ResultGrid.ReadOnly = True
        Me.ResultGrid.Size = New System.Drawing.Size(472, 304)
        Me.ResultGrid.TabIndex = 39
        Me.ResultGrid.TabStop = False
        '
        'DetailsPanel
        '
        Me.DetailsPanel.BackColor = System.Drawing.Color.Transparent
        Me.DetailsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailsPanel.Controls.Add(Me.TitleLabel)
        Me.DetailsPanel.Controls.Add(Me.CaptionLabel)
        Me.DetailsPanel.Controls.Add(Me.PrefixLabel)
        Me.DetailsPanel.Controls.Add(Me.DescriptionLabel)
        Me.DetailsPanel.Location = New System.Drawing.Point(24, 328)
        Me.DetailsPanel.Name = "Panel1"
        Me.DetailsPanel.Size = New System.Drawing.Size(472, 88)
        Me.DetailsPanel.TabIndex = 40
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.TitleLabel.Location = New System.Drawing.Point(248, 48)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(200, 24)
        Me.TitleLabel.TabIndex = 26
        '
        'CaptionLabel
        '
        Me.CaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(80, 48)
        Me.CaptionLabel.Name = "Label2"
        Me.CaptionLabel.Size = New System.Drawing.Size(160, 24)
        Me.CaptionLabel.TabIndex = 27
        Me.CaptionLabel.Text = "TASK STATUS COLOR"
        '
        'PrefixLabel
        '
        Me.PrefixLabel.BackColor = System.Drawing.Color.Transparent
        Me.PrefixLabel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrefixLabel.Location = New System.Drawing.Point(48, 8)
        Me.PrefixLabel.Name = "Label3"
        Me.PrefixLabel.Size = New System.Drawing.Size(192, 32)
        Me.PrefixLabel.TabIndex = 25
        Me.PrefixLabel.Text = "ENTER TASK STATUS: "
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.Blue
        Me.DescriptionLabel.Location = New System.Drawing.Point(248, 8)
        Me.DescriptionLabel.Name = "Label4"
        Me.DescriptionLabel.Size = New System.Drawing.Size(200, 32)
        Me.DescriptionLabel.TabIndex = 28
        '
        'StatusTypeBox
        '
        Me.StatusTypeBox.Location = New System.Drawing.Point(472, 440)
        Me.StatusTypeBox.Name = "STATUSTYPEBOX"
        Me.StatusTypeBox.Size = New System.Drawing.Size(8, 20)
        Me.StatusTypeBox.TabIndex = 45
        Me.StatusTypeBox.Text = ""
        '
        'StatusColorBox
        '
        Me.StatusColorBox.Location = New System.Drawing.Point(480, 440)
        Me.StatusColorBox.Name = "STATUSCOLORBOX"
        Me.StatusColorBox.Size = New System.Drawing.Size(8, 20)
        Me.StatusColorBox.TabIndex = 46
        Me.StatusColorBox.Text = "0"
        '
        'MainPanel
        '
        Me.MainPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.SystemColors.InactiveCaption, System.Drawing.SystemColors.Window)
        Me.MainPanel.Controls.Add(Me.SidePanel)
        Me.MainPanel.Controls.Add(Me.ClaimStatusBox)
        Me.MainPanel.Controls.Add(Me.CloseButton)
        Me.MainPanel.Controls.Add(Me.SaveButton)
        Me.MainPanel.Controls.Add(Me.DetailsPanel)
        Me.MainPanel.Controls.Add(Me.ResultGrid)
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "BlendPanel1"
        Me.MainPanel.Size = New System.Drawing.Size(768, 552)
        Me.MainPanel.TabIndex = 48
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(272, 472)
        Me.CloseButton.Name = "ImageButton2"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 45
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(152, 472)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 44
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ClaimStatusBox
        '
        Me.ClaimStatusBox.Location = New System.Drawing.Point(32, 456)
        Me.ClaimStatusBox.Name = "CLAIMSTATUSBOX"
        Me.ClaimStatusBox.Size = New System.Drawing.Size(48, 20)
        Me.ClaimStatusBox.TabIndex = 46
        Me.ClaimStatusBox.Text = "0"
        '
        'SidePanel
        '
        Me.SidePanel.BackColor = System.Drawing.Color.Transparent
        Me.SidePanel.Location = New System.Drawing.Point(16, 432)
        Me.SidePanel.Name = "Panel2"
        Me.SidePanel.Size = New System.Drawing.Size(80, 56)
        Me.SidePanel.TabIndex = 47
        '
        'ClaimForm
        '
        Me.AcceptButton = Me.SaveButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(522, 520)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.StatusTypeBox)
        Me.Controls.Add(Me.StatusColorBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClaimForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TASK TYPE"
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailsPanel.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
