Namespace Payments
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettlementForm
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

    Friend WithEvents CurrencyLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents AmountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateCaptionLabel As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SettlementForm))
        Me.CurrencyLabel = New System.Windows.Forms.Label
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.AmountCaptionLabel = New System.Windows.Forms.Label
        Me.DatePicker = New System.Windows.Forms.DateTimePicker
        Me.DateCaptionLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CurrencyLabel
        '
        Me.CurrencyLabel.Location = New System.Drawing.Point(158, 32)
        Me.CurrencyLabel.Name = "CurrencyLabel"
        Me.CurrencyLabel.Size = New System.Drawing.Size(16, 24)
        Me.CurrencyLabel.TabIndex = 58
        Me.CurrencyLabel.Text = "$"
        Me.CurrencyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(174, 32)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(72, 20)
        Me.AmountTextBox.TabIndex = 57
        Me.AmountTextBox.Text = "0.00"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("CloseButton.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(160, 152)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.NormalImage = CType(resources.GetObject("CloseButton.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("CloseButton.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CloseButton.TabIndex = 56
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("SaveButton.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(40, 152)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.NormalImage = CType(resources.GetObject("SaveButton.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("SaveButton.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.SaveButton.TabIndex = 55
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'AmountCaptionLabel
        '
        Me.AmountCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountCaptionLabel.Location = New System.Drawing.Point(22, 24)
        Me.AmountCaptionLabel.Name = "AmountCaptionLabel"
        Me.AmountCaptionLabel.Size = New System.Drawing.Size(144, 32)
        Me.AmountCaptionLabel.TabIndex = 54
        Me.AmountCaptionLabel.Text = "AMOUNT TO PAY:"
        Me.AmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DatePicker
        '
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicker.Location = New System.Drawing.Point(174, 96)
        Me.DatePicker.Name = "DatePicker"
        Me.DatePicker.Size = New System.Drawing.Size(96, 20)
        Me.DatePicker.TabIndex = 53
        '
        'DateCaptionLabel
        '
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(22, 88)
        Me.DateCaptionLabel.Name = "DateCaptionLabel"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(144, 32)
        Me.DateCaptionLabel.TabIndex = 52
        Me.DateCaptionLabel.Text = "DATE:"
        Me.DateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SettlementForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 200)
        Me.ControlBox = False
        Me.Controls.Add(Me.CurrencyLabel)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.AmountCaptionLabel)
        Me.Controls.Add(Me.DatePicker)
        Me.Controls.Add(Me.DateCaptionLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SettlementForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IMPORT PAY"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
