Namespace App.LinkEditor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents DatabaseRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FileRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GenerateButton As System.Windows.Forms.Button
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LoginButton As VbPowerPack.ImageButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LoginForm))
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NameBox = New System.Windows.Forms.TextBox
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordBox = New System.Windows.Forms.TextBox
        Me.GenerateButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.FileRadio = New System.Windows.Forms.RadioButton
        Me.DatabaseRadio = New System.Windows.Forms.RadioButton
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.LoginButton = New VbPowerPack.ImageButton
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.OptionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Location = New System.Drawing.Point(8, 16)
        Me.NameLabel.Name = "Label1"
        Me.NameLabel.Size = New System.Drawing.Size(96, 24)
        Me.NameLabel.TabIndex = 0
        Me.NameLabel.Text = "User Name:"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NameBox
        '
        Me.NameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox.Location = New System.Drawing.Point(112, 16)
        Me.NameBox.Name = "NAMEBOX"
        Me.NameBox.Size = New System.Drawing.Size(208, 21)
        Me.NameBox.TabIndex = 1
        Me.NameBox.Text = "newuser"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.PasswordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordLabel.Location = New System.Drawing.Point(8, 56)
        Me.PasswordLabel.Name = "Label2"
        Me.PasswordLabel.Size = New System.Drawing.Size(96, 24)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "Password:"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PasswordBox
        '
        Me.PasswordBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordBox.Location = New System.Drawing.Point(112, 56)
        Me.PasswordBox.Name = "PASSWORDBOX"
        Me.PasswordBox.Size = New System.Drawing.Size(208, 21)
        Me.PasswordBox.TabIndex = 3
        Me.PasswordBox.Text = ""
        '
        'GenerateButton
        '
        Me.GenerateButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GenerateButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GenerateButton.Location = New System.Drawing.Point(112, 88)
        Me.GenerateButton.Name = "Button2"
        Me.GenerateButton.Size = New System.Drawing.Size(208, 24)
        Me.GenerateButton.TabIndex = 4
        Me.GenerateButton.Text = "Genertate SINGLE"
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Yellow
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton.Location = New System.Drawing.Point(72, 200)
        Me.SaveButton.Name = "Button1"
        Me.SaveButton.Size = New System.Drawing.Size(184, 32)
        Me.SaveButton.TabIndex = 5
        Me.SaveButton.Text = "GENERATE MULTIPPLE"
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.FileRadio)
        Me.OptionsGroup.Controls.Add(Me.DatabaseRadio)
        Me.OptionsGroup.Location = New System.Drawing.Point(40, 120)
        Me.OptionsGroup.Name = "GroupBox1"
        Me.OptionsGroup.Size = New System.Drawing.Size(248, 72)
        Me.OptionsGroup.TabIndex = 213
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "GroupBox1"
        '
        'FileRadio
        '
        Me.FileRadio.Location = New System.Drawing.Point(8, 40)
        Me.FileRadio.Name = "RadioButton2"
        Me.FileRadio.Size = New System.Drawing.Size(160, 24)
        Me.FileRadio.TabIndex = 1
        Me.FileRadio.Text = "EDIT"
        '
        'DatabaseRadio
        '
        Me.DatabaseRadio.Checked = True
        Me.DatabaseRadio.Location = New System.Drawing.Point(8, 16)
        Me.DatabaseRadio.Name = "RadioButton1"
        Me.DatabaseRadio.Size = New System.Drawing.Size(160, 24)
        Me.DatabaseRadio.TabIndex = 0
        Me.DatabaseRadio.TabStop = True
        Me.DatabaseRadio.Text = "NEW"
        '
        'LoginButton
        '
        Me.LoginButton.BackColor = System.Drawing.Color.Transparent
        Me.LoginButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.LoginButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.LoginButton.Location = New System.Drawing.Point(56, 248)
        Me.LoginButton.Name = "ImageButton2"
        Me.LoginButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.LoginButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.LoginButton.Size = New System.Drawing.Size(100, 32)
        Me.LoginButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.LoginButton.TabIndex = 215
        Me.LoginButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(176, 248)
        Me.CancelButton.Name = "ImageButton1"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelButton.TabIndex = 214
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LoginForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(330, 288)
        Me.ControlBox = False
        Me.Controls.Add(Me.LoginButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.GenerateButton)
        Me.Controls.Add(Me.PasswordBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.NameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "LoginForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Manager"
        Me.OptionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
