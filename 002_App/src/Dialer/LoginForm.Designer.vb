Namespace Dialer
  Partial Class LoginForm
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

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container()
      Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LoginForm))
      Me.ConnectionGroup = New System.Windows.Forms.GroupBox()
      Me.ServerLabel = New System.Windows.Forms.Label()
      Me.ExitButton = New VbPowerPack.ImageButton()
      Me.StatusLabel = New System.Windows.Forms.Label()
      Me.TitleLabel = New System.Windows.Forms.Label()
      Me.ServerTextBox = New System.Windows.Forms.TextBox()
      Me.Logo = New System.Windows.Forms.PictureBox()
      Me.UsernameLabel = New System.Windows.Forms.Label()
      Me.UsernameTextBox = New System.Windows.Forms.TextBox()
      Me.PasswordTextBox = New System.Windows.Forms.TextBox()
      Me.LoginButton = New VbPowerPack.ImageButton()
      Me.PasswordFocusTimer = New System.Windows.Forms.Timer(Me.components)
      Me.ServerFocusTimer = New System.Windows.Forms.Timer(Me.components)
      Me.SaveTimer = New System.Windows.Forms.Timer(Me.components)
      Me.OpenMainTimer = New System.Windows.Forms.Timer(Me.components)
      Me.ConnectionGroup.SuspendLayout()
      Me.SuspendLayout()
      '
      'ConnectionGroup
      '
      Me.ConnectionGroup.Controls.Add(Me.ServerLabel)
      Me.ConnectionGroup.Controls.Add(Me.ExitButton)
      Me.ConnectionGroup.Controls.Add(Me.StatusLabel)
      Me.ConnectionGroup.Controls.Add(Me.TitleLabel)
      Me.ConnectionGroup.Controls.Add(Me.ServerTextBox)
      Me.ConnectionGroup.Controls.Add(Me.Logo)
      Me.ConnectionGroup.Controls.Add(Me.UsernameLabel)
      Me.ConnectionGroup.Controls.Add(Me.UsernameTextBox)
      Me.ConnectionGroup.Controls.Add(Me.PasswordTextBox)
      Me.ConnectionGroup.Controls.Add(Me.LoginButton)
      Me.ConnectionGroup.Location = New System.Drawing.Point(8, 8)
      Me.ConnectionGroup.Name = "GroupBox1"
      Me.ConnectionGroup.Size = New System.Drawing.Size(264, 184)
      Me.ConnectionGroup.TabIndex = 2
      Me.ConnectionGroup.TabStop = False
      '
      'ServerLabel
      '
      Me.ServerLabel.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.ServerLabel.Location = New System.Drawing.Point(32, 48)
      Me.ServerLabel.Name = "Label5"
      Me.ServerLabel.Size = New System.Drawing.Size(88, 16)
      Me.ServerLabel.TabIndex = 0
      Me.ServerLabel.Text = "Username :"
      Me.ServerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'ExitButton
      '
      Me.ExitButton.BackColor = System.Drawing.Color.Transparent
      Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Hand
      Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.OK
      Me.ExitButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
      Me.ExitButton.Location = New System.Drawing.Point(136, 136)
      Me.ExitButton.Name = "ImageButton2"
      Me.ExitButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
      Me.ExitButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
      Me.ExitButton.Size = New System.Drawing.Size(100, 32)
      Me.ExitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
      Me.ExitButton.TabIndex = 152
      Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
      '
      'StatusLabel
      '
      Me.StatusLabel.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.StatusLabel.Location = New System.Drawing.Point(24, 104)
      Me.StatusLabel.Name = "Label3"
      Me.StatusLabel.Size = New System.Drawing.Size(216, 24)
      Me.StatusLabel.TabIndex = 151
      Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'TitleLabel
      '
      Me.TitleLabel.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TitleLabel.Location = New System.Drawing.Point(40, 24)
      Me.TitleLabel.Name = "Label2"
      Me.TitleLabel.Size = New System.Drawing.Size(56, 16)
      Me.TitleLabel.TabIndex = 19
      Me.TitleLabel.Text = "Server :"
      Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'ServerTextBox
      '
      Me.ServerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.ServerTextBox.Font = New System.Drawing.Font("ALL Family Jaddah", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.ServerTextBox.Location = New System.Drawing.Point(128, 16)
      Me.ServerTextBox.Name = "servertextbox"
      Me.ServerTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
      Me.ServerTextBox.Size = New System.Drawing.Size(128, 26)
      Me.ServerTextBox.TabIndex = 50
      Me.ServerTextBox.Text = "localhost"
      '
      'Logo
      '
      Me.Logo.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
      Me.Logo.Location = New System.Drawing.Point(8, 16)
      Me.Logo.Name = "PictureBox1"
      Me.Logo.Size = New System.Drawing.Size(40, 32)
      Me.Logo.TabIndex = 15
      Me.Logo.TabStop = False
      '
      'UsernameLabel
      '
      Me.UsernameLabel.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.UsernameLabel.Location = New System.Drawing.Point(32, 72)
      Me.UsernameLabel.Name = "Label1"
      Me.UsernameLabel.Size = New System.Drawing.Size(80, 16)
      Me.UsernameLabel.TabIndex = 0
      Me.UsernameLabel.Text = "Password :"
      Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'UsernameTextBox
      '
      Me.UsernameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.UsernameTextBox.Font = New System.Drawing.Font("Al-KhateebQadeem", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.UsernameTextBox.Location = New System.Drawing.Point(128, 40)
      Me.UsernameTextBox.Name = "usernamebox"
      Me.UsernameTextBox.Size = New System.Drawing.Size(128, 26)
      Me.UsernameTextBox.TabIndex = 100
      Me.UsernameTextBox.Text = "root"
      '
      'PasswordTextBox
      '
      Me.PasswordTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.PasswordTextBox.Font = New System.Drawing.Font("AF_Batoul", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.PasswordTextBox.Location = New System.Drawing.Point(128, 64)
      Me.PasswordTextBox.Name = "passwordbox"
      Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
      Me.PasswordTextBox.Size = New System.Drawing.Size(128, 26)
      Me.PasswordTextBox.TabIndex = 150
      Me.PasswordTextBox.Text = "password_placeholder"
      '
      'LoginButton
      '
      Me.LoginButton.BackColor = System.Drawing.Color.Transparent
      Me.LoginButton.Cursor = System.Windows.Forms.Cursors.Hand
      Me.LoginButton.DialogResult = System.Windows.Forms.DialogResult.OK
      Me.LoginButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
      Me.LoginButton.Location = New System.Drawing.Point(24, 136)
      Me.LoginButton.Name = "ImageButton1"
      Me.LoginButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
      Me.LoginButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
      Me.LoginButton.Size = New System.Drawing.Size(100, 32)
      Me.LoginButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
      Me.LoginButton.TabIndex = 3
      Me.LoginButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
      '
      'PasswordFocusTimer
      '
      Me.PasswordFocusTimer.Interval = 650
      '
      'ServerFocusTimer
      '
      Me.ServerFocusTimer.Interval = 650
      '
      'SaveTimer
      '
      Me.SaveTimer.Interval = 1000
      '
      'OpenMainTimer
      '
      Me.OpenMainTimer.Interval = 2700
      '
      'LoginForm
      '
      Me.AcceptButton = Me.LoginButton
      Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
      Me.BackColor = System.Drawing.SystemColors.Control
      Me.CancelButton = Me.ExitButton
      Me.ClientSize = New System.Drawing.Size(282, 200)
      Me.ControlBox = False
      Me.Controls.Add(Me.ConnectionGroup)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.MaximizeBox = False
      Me.MinimizeBox = False
      Me.Name = "Form14"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "NET Connect"
      Me.ConnectionGroup.ResumeLayout(False)
      Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ConnectionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ServerFocusTimer As System.Windows.Forms.Timer
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents SaveTimer As System.Windows.Forms.Timer
    Friend WithEvents PasswordFocusTimer As System.Windows.Forms.Timer
    Friend WithEvents ServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoginButton As VbPowerPack.ImageButton
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents OpenMainTimer As System.Windows.Forms.Timer
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As VbPowerPack.ImageButton
    Friend WithEvents ServerLabel As System.Windows.Forms.Label
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
  End Class
End Namespace
