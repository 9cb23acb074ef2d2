Namespace AttorneyDialer
Partial Class TimeClockForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ResetTimer As System.Windows.Forms.Timer
    Friend WithEvents ConfirmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StatusBox As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TimeClockForm))
        Me.StatusBox = New System.Windows.Forms.TextBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.ConfirmCheckBox = New System.Windows.Forms.CheckBox
        Me.ResetTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'StatusBox
        '
        Me.StatusBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusBox.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBox.Location = New System.Drawing.Point(0, 80)
        Me.StatusBox.MaxLength = 255
        Me.StatusBox.Multiline = True
        Me.StatusBox.Name = "STATUSBOX"
        Me.StatusBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.StatusBox.Size = New System.Drawing.Size(488, 120)
        Me.StatusBox.TabIndex = 38
        Me.StatusBox.TabStop = False
        Me.StatusBox.Text = ""
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(0, 24)
        Me.StatusLabel.Name = "Label1"
        Me.StatusLabel.Size = New System.Drawing.Size(488, 32)
        Me.StatusLabel.TabIndex = 39
        Me.StatusLabel.Text = "Enter Note for charge back below."
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(256, 256)
        Me.CloseButton.Name = "ImageButton2"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CloseButton.TabIndex = 416
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(144, 256)
        Me.SubmitButton.Name = "ImageButton1"
        Me.SubmitButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.SubmitButton.TabIndex = 415
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ConfirmCheckBox
        '
        Me.ConfirmCheckBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmCheckBox.ForeColor = System.Drawing.Color.White
        Me.ConfirmCheckBox.Location = New System.Drawing.Point(192, 216)
        Me.ConfirmCheckBox.Name = "CheckBox1"
        Me.ConfirmCheckBox.Size = New System.Drawing.Size(120, 24)
        Me.ConfirmCheckBox.TabIndex = 417
        Me.ConfirmCheckBox.Text = "Clear Box"
        '
        'ResetTimer
        '
        Me.ResetTimer.Interval = 500
        '
        'TimeClockForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(488, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.ConfirmCheckBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.StatusBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "TimeClockForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
