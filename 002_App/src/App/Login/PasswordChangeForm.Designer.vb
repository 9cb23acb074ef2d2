Namespace App.Login
Partial Class PasswordChangeForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ConfirmButton As VbPowerPack.ImageButton
    Friend WithEvents UserNameLabel As System.Windows.Forms.Label
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents InputLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PasswordChangeForm))
        Me.InputTextBox = New System.Windows.Forms.TextBox
        Me.InputLabel = New System.Windows.Forms.Label
        Me.UserNameLabel = New System.Windows.Forms.Label
        Me.PromptLabel = New System.Windows.Forms.Label
        Me.ConfirmButton = New VbPowerPack.ImageButton
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'InputTextBox
        '
        Me.InputTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InputTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox.Location = New System.Drawing.Point(168, 88)
        Me.InputTextBox.Name = "TextBox1"
        Me.InputTextBox.Size = New System.Drawing.Size(200, 23)
        Me.InputTextBox.TabIndex = 60
        Me.InputTextBox.Text = "Enter a User Name"
        '
        'InputLabel
        '
        Me.InputLabel.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputLabel.Location = New System.Drawing.Point(96, 88)
        Me.InputLabel.Name = "Label3"
        Me.InputLabel.Size = New System.Drawing.Size(64, 16)
        Me.InputLabel.TabIndex = 59
        Me.InputLabel.Text = "Send To:"
        Me.InputLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UserNameLabel
        '
        Me.UserNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLabel.ForeColor = System.Drawing.Color.Blue
        Me.UserNameLabel.Location = New System.Drawing.Point(168, 48)
        Me.UserNameLabel.Name = "Label2"
        Me.UserNameLabel.Size = New System.Drawing.Size(208, 16)
        Me.UserNameLabel.TabIndex = 58
        '
        'PromptLabel
        '
        Me.PromptLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel.Location = New System.Drawing.Point(16, 48)
        Me.PromptLabel.Name = "Label1"
        Me.PromptLabel.Size = New System.Drawing.Size(136, 16)
        Me.PromptLabel.TabIndex = 57
        Me.PromptLabel.Text = "Who are you about?"
        '
        'ConfirmButton
        '
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ConfirmButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ConfirmButton.Location = New System.Drawing.Point(200, 136)
        Me.ConfirmButton.Name = "ImageButton2"
        Me.ConfirmButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ConfirmButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ConfirmButton.Size = New System.Drawing.Size(100, 32)
        Me.ConfirmButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ConfirmButton.TabIndex = 441
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(88, 136)
        Me.CancelButton.Name = "ImageButton1"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CancelButton.TabIndex = 440
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PasswordChangeForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(392, 176)
        Me.ControlBox = False
        Me.Controls.Add(Me.ConfirmButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.InputTextBox)
        Me.Controls.Add(Me.InputLabel)
        Me.Controls.Add(Me.UserNameLabel)
        Me.Controls.Add(Me.PromptLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "d"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "What's New"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
