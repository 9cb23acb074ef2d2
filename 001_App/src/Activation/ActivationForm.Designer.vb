Namespace Activation
Partial Public NotInheritable Class ActivationForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents KeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MessageTimer As System.Windows.Forms.Timer
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ActivationForm))
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.SubmitButton = New VbPowerPack.ImageButton()
        Me.CloseButton = New VbPowerPack.ImageButton()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.KeyTextBox = New System.Windows.Forms.TextBox()
        Me.PromptLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.MessageTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'FooterLabel
        '
        Me.FooterLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.Location = New System.Drawing.Point(15, 211)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(448, 24)
        Me.FooterLabel.TabIndex = 253
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(247, 251)
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.SubmitButton.TabIndex = 252
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(128, 251)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.CloseButton.TabIndex = 251
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Green
        Me.StatusLabel.Location = New System.Drawing.Point(39, 131)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(392, 40)
        Me.StatusLabel.TabIndex = 250
        Me.StatusLabel.Text = "Since you dont need the backup to disc please just enter the name of the backup f" & _
        "ile that you wish to restore"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KeyTextBox
        '
        Me.KeyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyTextBox.Location = New System.Drawing.Point(15, 179)
        Me.KeyTextBox.Name = "KeyTextBox"
        Me.KeyTextBox.Size = New System.Drawing.Size(448, 26)
        Me.KeyTextBox.TabIndex = 249
        Me.KeyTextBox.Text = "SMAXBACKUP.ZIP"
        Me.KeyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PromptLabel
        '
        Me.PromptLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel.ForeColor = System.Drawing.Color.Black
        Me.PromptLabel.Location = New System.Drawing.Point(80, 64)
        Me.PromptLabel.Name = "PromptLabel"
        Me.PromptLabel.Size = New System.Drawing.Size(329, 61)
        Me.PromptLabel.TabIndex = 247
        Me.PromptLabel.Text = "In order to restore your SMAX program and databases please insert the disc marked" & _
        " BACKUP Disc1 of 3 and click OK!"
        Me.PromptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Red
        Me.TitleLabel.Location = New System.Drawing.Point(47, 11)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(392, 40)
        Me.TitleLabel.TabIndex = 246
        Me.TitleLabel.Text = "Please Note"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageTimer
        '
        Me.MessageTimer.Interval = 8000
        '
        'ActivationForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(478, 294)
        Me.ControlBox = False
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.KeyTextBox)
        Me.Controls.Add(Me.PromptLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ActivationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
