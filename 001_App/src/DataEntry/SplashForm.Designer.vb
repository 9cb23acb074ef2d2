Namespace DataEntry
Partial Public NotInheritable Class SplashForm
    Inherits System.Windows.Forms.Form

#Region " Global Vars "
    'Global vars
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents DontShowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents BodyLabel As System.Windows.Forms.Label
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

#Region " Dispose "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SplashForm))
        Me.Logo = New System.Windows.Forms.PictureBox
        Me.OkButton = New VbPowerPack.ImageButton
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.SubtitleLabel = New System.Windows.Forms.Label
        Me.VersionLabel = New System.Windows.Forms.Label
        Me.DontShowCheckBox = New System.Windows.Forms.CheckBox
        Me.DateLabel = New System.Windows.Forms.Label
        Me.BodyLabel = New System.Windows.Forms.Label
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'Logo
        '
        Me.Logo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Logo.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.Logo.Location = New System.Drawing.Point(144, 8)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(152, 128)
        Me.Logo.TabIndex = 0
        Me.Logo.TabStop = False
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(176, 472)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.OkButton.TabIndex = 44
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(40, 144)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(368, 80)
        Me.TitleLabel.TabIndex = 45
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Location = New System.Drawing.Point(152, 232)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(144, 24)
        Me.HeaderLabel.TabIndex = 46
        Me.HeaderLabel.Text = "Jordan Smith"
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Location = New System.Drawing.Point(152, 256)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Size = New System.Drawing.Size(144, 24)
        Me.SubtitleLabel.TabIndex = 47
        Me.SubtitleLabel.Text = "Developer"
        Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VersionLabel
        '
        Me.VersionLabel.Location = New System.Drawing.Point(152, 280)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(144, 24)
        Me.VersionLabel.TabIndex = 48
        Me.VersionLabel.Text = "Fabrikam Software"
        Me.VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DontShowCheckBox
        '
        Me.DontShowCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DontShowCheckBox.Location = New System.Drawing.Point(128, 440)
        Me.DontShowCheckBox.Name = "DontShowCheckBox"
        Me.DontShowCheckBox.Size = New System.Drawing.Size(200, 24)
        Me.DontShowCheckBox.TabIndex = 49
        Me.DontShowCheckBox.Text = "Do not show this dialog again."
        '
        'DateLabel
        '
        Me.DateLabel.Location = New System.Drawing.Point(152, 304)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(144, 24)
        Me.DateLabel.TabIndex = 50
        Me.DateLabel.Text = "2008"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BodyLabel
        '
        Me.BodyLabel.BackColor = System.Drawing.Color.Yellow
        Me.BodyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BodyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BodyLabel.Location = New System.Drawing.Point(40, 336)
        Me.BodyLabel.Name = "BodyLabel"
        Me.BodyLabel.Size = New System.Drawing.Size(376, 64)
        Me.BodyLabel.TabIndex = 51
        Me.BodyLabel.Text = "This End-User License Agreement is a legal agreement between YOU and Fabrikam So" & _
            "ftware for YOUR use of CollectionsMax software (the ""Software""). By clicking " & _
            "on the ""Accept"" button below, YOU agree to be bound by the terms and conditions " & _
            "of the agreement. This End-User License Agreement can be viewed at any time at w" & _
            "ww.product-site.example."
        Me.BodyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WebsiteLink
        '
        Me.WebsiteLink.Location = New System.Drawing.Point(80, 408)
        Me.WebsiteLink.Name = "WebsiteLink"
        Me.WebsiteLink.Size = New System.Drawing.Size(280, 24)
        Me.WebsiteLink.TabIndex = 52
        Me.WebsiteLink.TabStop = True
        Me.WebsiteLink.Text = "www.product-site.example"
        Me.WebsiteLink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplashForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(456, 510)
        Me.ControlBox = False
        Me.Controls.Add(Me.WebsiteLink)
        Me.Controls.Add(Me.BodyLabel)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DontShowCheckBox)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.Logo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SplashForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
End Namespace
