Namespace App.Controls
Partial Class LoginForm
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
    Friend WithEvents MainGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents CancelImageButton As VbPowerPack.ImageButton
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorTimer As System.Windows.Forms.Timer
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents LoginTimer As System.Windows.Forms.Timer
    Friend WithEvents ServerTimer As System.Windows.Forms.Timer
    Friend WithEvents ServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameBox As System.Windows.Forms.TextBox
    Friend WithEvents ServerLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTimer As System.Windows.Forms.Timer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LoginForm))
        Me.MainGroup = New System.Windows.Forms.GroupBox
        Me.CancelImageButton = New VbPowerPack.ImageButton
        Me.OkButton = New VbPowerPack.ImageButton
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.ServerLabel = New System.Windows.Forms.Label
        Me.ServerTextBox = New System.Windows.Forms.TextBox
        Me.LogoBox = New System.Windows.Forms.PictureBox
        Me.InfoLabel = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.UserNameBox = New System.Windows.Forms.TextBox
        Me.PasswordBox = New System.Windows.Forms.TextBox
        Me.PasswordTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ServerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LoginTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainGroup
        '
        Me.MainGroup.BackColor = System.Drawing.Color.Black
        Me.MainGroup.Controls.Add(Me.CancelImageButton)
        Me.MainGroup.Controls.Add(Me.OkButton)
        Me.MainGroup.Controls.Add(Me.StatusLabel)
        Me.MainGroup.Controls.Add(Me.ServerLabel)
        Me.MainGroup.Controls.Add(Me.ServerTextBox)
        Me.MainGroup.Controls.Add(Me.LogoBox)
        Me.MainGroup.Controls.Add(Me.InfoLabel)
        Me.MainGroup.Controls.Add(Me.PasswordLabel)
        Me.MainGroup.Controls.Add(Me.UserNameBox)
        Me.MainGroup.Controls.Add(Me.PasswordBox)
        Me.MainGroup.Location = New System.Drawing.Point(0, -8)
        Me.MainGroup.Name = "MainGroup"
        Me.MainGroup.Size = New System.Drawing.Size(304, 184)
        Me.MainGroup.TabIndex = 2
        Me.MainGroup.TabStop = False
        '
        'CancelImageButton
        '
        Me.CancelImageButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelImageButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelImageButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelImageButton.Location = New System.Drawing.Point(152, 136)
        Me.CancelImageButton.Name = "CancelImageButton"
        Me.CancelImageButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelImageButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelImageButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CancelImageButton.TabIndex = 154
        Me.CancelImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(40, 136)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.OkButton.TabIndex = 153
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Location = New System.Drawing.Point(8, 96)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(264, 24)
        Me.StatusLabel.TabIndex = 152
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ServerLabel
        '
        Me.ServerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerLabel.ForeColor = System.Drawing.Color.Yellow
        Me.ServerLabel.Location = New System.Drawing.Point(40, 16)
        Me.ServerLabel.Name = "ServerLabel"
        Me.ServerLabel.Size = New System.Drawing.Size(64, 16)
        Me.ServerLabel.TabIndex = 1
        Me.ServerLabel.Text = "Server:"
        '
        'ServerTextBox
        '
        Me.ServerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerTextBox.Location = New System.Drawing.Point(128, 16)
        Me.ServerTextBox.Name = "ServerTextBox"
        Me.ServerTextBox.Size = New System.Drawing.Size(128, 26)
        Me.ServerTextBox.TabIndex = 50
        Me.ServerTextBox.TabStop = False
        Me.ServerTextBox.Text = "localhost"
        '
        'LogoBox
        '
        Me.LogoBox.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        Me.LogoBox.Location = New System.Drawing.Point(8, 16)
        Me.LogoBox.Name = "LogoBox"
        Me.LogoBox.Size = New System.Drawing.Size(32, 32)
        Me.LogoBox.TabIndex = 15
        Me.LogoBox.TabStop = False
        '
        'InfoLabel
        '
        Me.InfoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel.ForeColor = System.Drawing.Color.Yellow
        Me.InfoLabel.Location = New System.Drawing.Point(40, 40)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(88, 16)
        Me.InfoLabel.TabIndex = 0
        Me.InfoLabel.Text = "Username:"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.ForeColor = System.Drawing.Color.Yellow
        Me.PasswordLabel.Location = New System.Drawing.Point(40, 64)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(80, 16)
        Me.PasswordLabel.TabIndex = 0
        Me.PasswordLabel.Text = "Password:"
        '
        'UserNameBox
        '
        Me.UserNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameBox.Location = New System.Drawing.Point(128, 40)
        Me.UserNameBox.Name = "UserNameBox"
        Me.UserNameBox.Size = New System.Drawing.Size(128, 26)
        Me.UserNameBox.TabIndex = 100
        Me.UserNameBox.TabStop = False
        Me.UserNameBox.Text = "root"
        '
        'PasswordBox
        '
        Me.PasswordBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordBox.Location = New System.Drawing.Point(128, 64)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordBox.Size = New System.Drawing.Size(128, 26)
        Me.PasswordBox.TabIndex = 150
        Me.PasswordBox.Text = ""
        '
        'PasswordTimer
        '
        Me.PasswordTimer.Interval = 650
        '
        'ServerTimer
        '
        Me.ServerTimer.Interval = 650
        '
        'LoginTimer
        '
        Me.LoginTimer.Interval = 1000
        '
        'ErrorTimer
        '
        Me.ErrorTimer.Interval = 1700
        '
        'LoginForm
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.CancelImageButton
        Me.ClientSize = New System.Drawing.Size(274, 176)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoginForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Log-In"
        Me.MainGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
