Namespace Activation
Partial Class ActivationForm2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents ActivateButton As VbPowerPack.ImageButton
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents LicenseKeyBox As System.Windows.Forms.TextBox
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents MessageTimer As System.Windows.Forms.Timer
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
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

    'Required by the Windows Form Designer
    'Do not modify the following procedure
    'You may modify it using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ActivationForm2))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.LicenseKeyBox = New System.Windows.Forms.TextBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.ActivateButton = New VbPowerPack.ImageButton
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.MessageTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Red
        Me.TitleLabel.Location = New System.Drawing.Point(48, 16)
        Me.TitleLabel.Name = "Label3"
        Me.TitleLabel.Size = New System.Drawing.Size(392, 40)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "We hope you have recovered your password. Please go to the main login screen and " & _
            "log on with your original correct password."
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageLabel
        '
        Me.MessageLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.Color.Black
        Me.MessageLabel.Location = New System.Drawing.Point(64, 64)
        Me.MessageLabel.Name = "Label4"
        Me.MessageLabel.Size = New System.Drawing.Size(352, 56)
        Me.MessageLabel.TabIndex = 1
        Me.MessageLabel.Text = "Well may be you're lying when you told us the correct information. Click Enter Pa" & _
            "ssword and enter your passord & username"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LicenseKeyBox
        '
        Me.LicenseKeyBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LicenseKeyBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenseKeyBox.Location = New System.Drawing.Point(16, 184)
        Me.LicenseKeyBox.Name = "TextBox1"
        Me.LicenseKeyBox.Size = New System.Drawing.Size(448, 26)
        Me.LicenseKeyBox.TabIndex = 3
        Me.LicenseKeyBox.Text = "Secret Answer 53245576Ed09700090980909090809898090909"
        Me.LicenseKeyBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Green
        Me.StatusLabel.Location = New System.Drawing.Point(40, 136)
        Me.StatusLabel.Name = "Label5"
        Me.StatusLabel.Size = New System.Drawing.Size(392, 40)
        Me.StatusLabel.TabIndex = 4
        Me.StatusLabel.Text = "Very good. Now can you prove that the correct Security Answer is 'yes'?"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(248, 256)
        Me.CancelButton.Name = "ImageButton2"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CancelButton.TabIndex = 244
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ActivateButton
        '
        Me.ActivateButton.BackColor = System.Drawing.Color.Transparent
        Me.ActivateButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ActivateButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ActivateButton.Location = New System.Drawing.Point(128, 256)
        Me.ActivateButton.Name = "ImageButton1"
        Me.ActivateButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ActivateButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ActivateButton.Size = New System.Drawing.Size(100, 32)
        Me.ActivateButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ActivateButton.TabIndex = 243
        Me.ActivateButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FooterLabel
        '
        Me.FooterLabel.Font = New System.Drawing.Font("Lucida Handwriting", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.Location = New System.Drawing.Point(16, 216)
        Me.FooterLabel.Name = "Label1"
        Me.FooterLabel.Size = New System.Drawing.Size(448, 24)
        Me.FooterLabel.TabIndex = 245
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageTimer
        '
        Me.MessageTimer.Interval = 8000
        '
        'ActivationForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(478, 294)
        Me.ControlBox = False
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.ActivateButton)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.LicenseKeyBox)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ForgotUserName"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
End Namespace
