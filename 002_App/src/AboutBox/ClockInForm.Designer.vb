Namespace AboutBox
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClockInForm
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
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ClockInForm))
        Me.CancelButton = New VbPowerPack.ImageButton()
        Me.SaveButton = New VbPowerPack.ImageButton()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.UseNowCheckBox = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("CancelButton.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(152, 136)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.NormalImage = CType(resources.GetObject("CancelButton.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("CancelButton.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CancelButton.TabIndex = 57
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("SaveButton.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(40, 136)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.NormalImage = CType(resources.GetObject("SaveButton.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("SaveButton.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.SaveButton.TabIndex = 56
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(0, 24)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(288, 16)
        Me.StatusLabel.TabIndex = 58
        Me.StatusLabel.Text = "Enter Date of Verfication"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DatePicker
        '
        Me.DatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicker.Location = New System.Drawing.Point(96, 56)
        Me.DatePicker.Name = "DatePicker"
        Me.DatePicker.Size = New System.Drawing.Size(96, 22)
        Me.DatePicker.TabIndex = 79
        '
        'UseNowCheckBox
        '
        Me.UseNowCheckBox.Location = New System.Drawing.Point(40, 88)
        Me.UseNowCheckBox.Name = "UseNowCheckBox"
        Me.UseNowCheckBox.Size = New System.Drawing.Size(216, 32)
        Me.UseNowCheckBox.TabIndex = 80
        Me.UseNowCheckBox.Text = "Enter Today's Date"
        '
        'PaymentRecordScrn
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(292, 176)
        Me.ControlBox = False
        Me.Controls.Add(Me.UseNowCheckBox)
        Me.Controls.Add(Me.DatePicker)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "PaymentRecordScrn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enter Date"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UseNowCheckBox As System.Windows.Forms.CheckBox
End Class
End Namespace
