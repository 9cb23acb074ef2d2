Namespace AboutBox
Partial Friend NotInheritable Class AboutDialog
    Inherits System.Windows.Forms.Form

    Friend WithEvents NoticeLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents CopyrightLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AboutDialog))
        Me.OkButton = New VbPowerPack.ImageButton()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.CopyrightLabel = New System.Windows.Forms.Label()
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel()
        Me.NoticeLabel = New System.Windows.Forms.Label()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(120, 376)
        Me.OkButton.Name = "ImageButton2"
        Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Zoom
        Me.OkButton.TabIndex = 153
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(24, 16)
        Me.TitleLabel.Name = "Label4"
        Me.TitleLabel.Size = New System.Drawing.Size(296, 64)
        Me.TitleLabel.TabIndex = 154
        Me.TitleLabel.Text = "THANK YOU FOR USING COLLECTIONS MAX MYSQL!"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.LightYellow
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.DescriptionLabel)
        Me.ContentPanel.Location = New System.Drawing.Point(24, 88)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(296, 96)
        Me.ContentPanel.TabIndex = 155
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.Location = New System.Drawing.Point(8, 8)
        Me.DescriptionLabel.Name = "Label2"
        Me.DescriptionLabel.Size = New System.Drawing.Size(280, 72)
        Me.DescriptionLabel.TabIndex = 0
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyrightLabel.Location = New System.Drawing.Point(40, 200)
        Me.CopyrightLabel.Name = "Label3"
        Me.CopyrightLabel.Size = New System.Drawing.Size(256, 72)
        Me.CopyrightLabel.TabIndex = 156
        Me.CopyrightLabel.Text = "ALL RIGHTS RESERVED."
        Me.CopyrightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WebsiteLink
        '
        Me.WebsiteLink.Location = New System.Drawing.Point(32, 320)
        Me.WebsiteLink.Name = "LinkLabel1"
        Me.WebsiteLink.Size = New System.Drawing.Size(288, 24)
        Me.WebsiteLink.TabIndex = 157
        Me.WebsiteLink.TabStop = True
        Me.WebsiteLink.Text = "COLLECTIONS MAX"
        Me.WebsiteLink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoticeLabel
        '
        Me.NoticeLabel.BackColor = System.Drawing.Color.Yellow
        Me.NoticeLabel.Location = New System.Drawing.Point(32, 288)
        Me.NoticeLabel.Name = "Label1"
        Me.NoticeLabel.Size = New System.Drawing.Size(288, 24)
        Me.NoticeLabel.TabIndex = 158
        Me.NoticeLabel.Text = "COLLECTIONS MAX"
        Me.NoticeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AboutDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(344, 422)
        Me.ControlBox = False
        Me.Controls.Add(Me.NoticeLabel)
        Me.Controls.Add(Me.WebsiteLink)
        Me.Controls.Add(Me.CopyrightLabel)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ContentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
