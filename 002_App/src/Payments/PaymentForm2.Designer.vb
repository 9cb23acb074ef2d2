Namespace Payments
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentForm2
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
    Friend WithEvents PaymentAmountLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentAmountSuffixLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents FirstPaymentAmountSuffixLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents FirstPaymentAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstPaymentLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents PaymentDatePicker As System.Windows.Forms.DateTimePicker

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentForm2))
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.PaymentNumberBox = New System.Windows.Forms.TextBox
        Me.PaymentAmountLabel = New System.Windows.Forms.Label
        Me.PaymentAmountBox = New System.Windows.Forms.TextBox
        Me.DateLabel = New System.Windows.Forms.Label
        Me.PaymentDatePicker = New System.Windows.Forms.DateTimePicker
        Me.PaymentAmountSuffixLabel = New System.Windows.Forms.Label
        Me.FirstPaymentAmountSuffixLabel = New System.Windows.Forms.Label
        Me.FirstPaymentAmountBox = New System.Windows.Forms.TextBox
        Me.FirstPaymentLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(160, 176)
        Me.CancelButton.Name = "ImageButton2"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.ZoomToFit
        Me.CancelButton.TabIndex = 38
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(40, 176)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.ZoomToFit
        Me.SaveButton.TabIndex = 37
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(24, 16)
        Me.TitleLabel.Name = "Label2"
        Me.TitleLabel.Size = New System.Drawing.Size(144, 32)
        Me.TitleLabel.TabIndex = 39
        Me.TitleLabel.Text = "Monthly Payment Amount:"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentNumberBox
        '
        Me.PaymentNumberBox.Location = New System.Drawing.Point(192, 24)
        Me.PaymentNumberBox.Name = "PAYMENTAMOUNTBOX"
        Me.PaymentNumberBox.Size = New System.Drawing.Size(32, 20)
        Me.PaymentNumberBox.TabIndex = 40
        Me.PaymentNumberBox.Text = "0"
        '
        'PaymentAmountLabel
        '
        Me.PaymentAmountLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentAmountLabel.Location = New System.Drawing.Point(24, 48)
        Me.PaymentAmountLabel.Name = "Label3"
        Me.PaymentAmountLabel.Size = New System.Drawing.Size(160, 32)
        Me.PaymentAmountLabel.TabIndex = 41
        Me.PaymentAmountLabel.Text = "First Payment Amount:"
        Me.PaymentAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentAmountBox
        '
        Me.PaymentAmountBox.Location = New System.Drawing.Point(192, 56)
        Me.PaymentAmountBox.Name = "FIRSTPAYMENTAMOUNTBOX"
        Me.PaymentAmountBox.Size = New System.Drawing.Size(72, 20)
        Me.PaymentAmountBox.TabIndex = 42
        Me.PaymentAmountBox.Text = "0"
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(24, 112)
        Me.DateLabel.Name = "Label4"
        Me.DateLabel.Size = New System.Drawing.Size(160, 32)
        Me.DateLabel.TabIndex = 43
        Me.DateLabel.Text = "First Payment Date"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentDatePicker
        '
        Me.PaymentDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PaymentDatePicker.Location = New System.Drawing.Point(192, 120)
        Me.PaymentDatePicker.Name = "DateTimePicker1"
        Me.PaymentDatePicker.Size = New System.Drawing.Size(96, 20)
        Me.PaymentDatePicker.TabIndex = 44
        '
        'PaymentAmountSuffixLabel
        '
        Me.PaymentAmountSuffixLabel.Location = New System.Drawing.Point(176, 56)
        Me.PaymentAmountSuffixLabel.Name = "Label6"
        Me.PaymentAmountSuffixLabel.Size = New System.Drawing.Size(16, 24)
        Me.PaymentAmountSuffixLabel.TabIndex = 45
        Me.PaymentAmountSuffixLabel.Text = "$"
        Me.PaymentAmountSuffixLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FirstPaymentAmountSuffixLabel
        '
        Me.FirstPaymentAmountSuffixLabel.Location = New System.Drawing.Point(176, 88)
        Me.FirstPaymentAmountSuffixLabel.Name = "Label5"
        Me.FirstPaymentAmountSuffixLabel.Size = New System.Drawing.Size(16, 24)
        Me.FirstPaymentAmountSuffixLabel.TabIndex = 48
        Me.FirstPaymentAmountSuffixLabel.Text = "$"
        Me.FirstPaymentAmountSuffixLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FirstPaymentAmountBox
        '
        Me.FirstPaymentAmountBox.Location = New System.Drawing.Point(192, 88)
        Me.FirstPaymentAmountBox.Name = "PAYMENTNUMBERBOX"
        Me.FirstPaymentAmountBox.Size = New System.Drawing.Size(72, 20)
        Me.FirstPaymentAmountBox.TabIndex = 47
        Me.FirstPaymentAmountBox.Text = "0"
        '
        'FirstPaymentLabel
        '
        Me.FirstPaymentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstPaymentLabel.Location = New System.Drawing.Point(24, 80)
        Me.FirstPaymentLabel.Name = "Label1"
        Me.FirstPaymentLabel.Size = New System.Drawing.Size(160, 32)
        Me.FirstPaymentLabel.TabIndex = 46
        Me.FirstPaymentLabel.Text = "Payment Number"
        Me.FirstPaymentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(306, 216)
        Me.ControlBox = False
        Me.Controls.Add(Me.FirstPaymentAmountSuffixLabel)
        Me.Controls.Add(Me.FirstPaymentAmountBox)
        Me.Controls.Add(Me.FirstPaymentLabel)
        Me.Controls.Add(Me.PaymentAmountSuffixLabel)
        Me.Controls.Add(Me.PaymentDatePicker)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.PaymentAmountBox)
        Me.Controls.Add(Me.PaymentAmountLabel)
        Me.Controls.Add(Me.PaymentNumberBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "PaymentForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Insert Payout Amounts Per Month"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
