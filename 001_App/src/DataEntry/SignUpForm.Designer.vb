Namespace DataEntry
Partial Class SignUpForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SignUpForm))
        Me.PasswordBox = New System.Windows.Forms.TextBox
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.UserNameBox = New System.Windows.Forms.TextBox
        Me.UserNameLabel = New System.Windows.Forms.Label
        Me.ConfirmPasswordBox = New System.Windows.Forms.TextBox
        Me.ConfirmPasswordLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'PasswordBox
        '
        Me.PasswordBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordBox.Location = New System.Drawing.Point(128, 40)
        Me.PasswordBox.Name = "NEWPASSWORDBOX"
        Me.PasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordBox.Size = New System.Drawing.Size(208, 21)
        Me.PasswordBox.TabIndex = 217
        Me.PasswordBox.Text = ""
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.PasswordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordLabel.Location = New System.Drawing.Point(16, 40)
        Me.PasswordLabel.Name = "Label3"
        Me.PasswordLabel.Size = New System.Drawing.Size(104, 24)
        Me.PasswordLabel.TabIndex = 216
        Me.PasswordLabel.Text = "NEW PASSWORD"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UserNameBox
        '
        Me.UserNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserNameBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameBox.Location = New System.Drawing.Point(128, 5)
        Me.UserNameBox.Name = "NAMEBOX"
        Me.UserNameBox.Size = New System.Drawing.Size(208, 21)
        Me.UserNameBox.TabIndex = 215
        Me.UserNameBox.Text = ""
        '
        'UserNameLabel
        '
        Me.UserNameLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.UserNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserNameLabel.Location = New System.Drawing.Point(16, 5)
        Me.UserNameLabel.Name = "Label1"
        Me.UserNameLabel.Size = New System.Drawing.Size(104, 24)
        Me.UserNameLabel.TabIndex = 214
        Me.UserNameLabel.Text = "USER NAME"
        Me.UserNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ConfirmPasswordBox
        '
        Me.ConfirmPasswordBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConfirmPasswordBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmPasswordBox.Location = New System.Drawing.Point(128, 72)
        Me.ConfirmPasswordBox.Name = "OLDPASSWORDBOX"
        Me.ConfirmPasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ConfirmPasswordBox.Size = New System.Drawing.Size(208, 21)
        Me.ConfirmPasswordBox.TabIndex = 224
        Me.ConfirmPasswordBox.Text = ""
        '
        'ConfirmPasswordLabel
        '
        Me.ConfirmPasswordLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.ConfirmPasswordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConfirmPasswordLabel.Location = New System.Drawing.Point(16, 72)
        Me.ConfirmPasswordLabel.Name = "Label2"
        Me.ConfirmPasswordLabel.Size = New System.Drawing.Size(104, 24)
        Me.ConfirmPasswordLabel.TabIndex = 223
        Me.ConfirmPasswordLabel.Text = "OLD PASSWORD"
        Me.ConfirmPasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.PaleGreen
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Location = New System.Drawing.Point(24, 112)
        Me.StatusLabel.Name = "Label5"
        Me.StatusLabel.Size = New System.Drawing.Size(296, 56)
        Me.StatusLabel.TabIndex = 225
        Me.StatusLabel.Text = "Change Password"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(120, 192)
        Me.SubmitButton.Name = "ImageButton1"
        Me.SubmitButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.SubmitButton.TabIndex = 226
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SignUpForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(352, 232)
        Me.ControlBox = False
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.ConfirmPasswordBox)
        Me.Controls.Add(Me.ConfirmPasswordLabel)
        Me.Controls.Add(Me.PasswordBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UserNameBox)
        Me.Controls.Add(Me.UserNameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SignUpForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CHANGE PASSWORD"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Friend WithEvents ConfirmPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UserNameLabel As System.Windows.Forms.Label
    Friend WithEvents UserNameBox As System.Windows.Forms.TextBox
    Friend WithEvents ConfirmPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
End Class
End Namespace
