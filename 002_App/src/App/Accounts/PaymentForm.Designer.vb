Namespace App.Accounts
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentForm))
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox
        Me.DatePicker = New System.Windows.Forms.DateTimePicker
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.PromptLabel = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.ClockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.InvoiceLabel = New System.Windows.Forms.Label
        Me.CardLabel = New System.Windows.Forms.Label
        Me.TimeLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("OK.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(168, 144)
        Me.CloseButton.Name = "OK"
        Me.CloseButton.NormalImage = CType(resources.GetObject("OK.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("OK.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 38
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(48, 144)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 37
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceTextBox.Location = New System.Drawing.Point(104, 40)
        Me.ReferenceTextBox.Name = "TEXTBOX"
        Me.ReferenceTextBox.Size = New System.Drawing.Size(208, 20)
        Me.ReferenceTextBox.TabIndex = 39
        Me.ReferenceTextBox.Text = "Tb__"
        Me.ReferenceTextBox.Visible = False
        '
        'DatePicker
        '
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicker.Location = New System.Drawing.Point(104, 88)
        Me.DatePicker.Name = "DateTimePicker1"
        Me.DatePicker.Size = New System.Drawing.Size(96, 20)
        Me.DatePicker.TabIndex = 40
        Me.DatePicker.Visible = False
        '
        'AmountTextBox
        '
        Me.AmountTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountTextBox.Location = New System.Drawing.Point(104, 64)
        Me.AmountTextBox.Name = "MONEYBOX"
        Me.AmountTextBox.Size = New System.Drawing.Size(96, 20)
        Me.AmountTextBox.TabIndex = 41
        Me.AmountTextBox.Text = "dollar__"
        Me.AmountTextBox.Visible = False
        '
        'PromptLabel
        '
        Me.PromptLabel.Location = New System.Drawing.Point(96, 64)
        Me.PromptLabel.Name = "Label1"
        Me.PromptLabel.Size = New System.Drawing.Size(8, 24)
        Me.PromptLabel.TabIndex = 42
        Me.PromptLabel.Text = ":"
        Me.PromptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PromptLabel.Visible = False
        '
        'TotalLabel
        '
        Me.TotalLabel.Location = New System.Drawing.Point(0, 16)
        Me.TotalLabel.Name = "Label6"
        Me.TotalLabel.Size = New System.Drawing.Size(88, 24)
        Me.TotalLabel.TabIndex = 43
        Me.TotalLabel.Text = "کد معامله"
        '
        'AmountLabel
        '
        Me.AmountLabel.ForeColor = System.Drawing.Color.Blue
        Me.AmountLabel.Location = New System.Drawing.Point(96, 16)
        Me.AmountLabel.Name = "Label5"
        Me.AmountLabel.Size = New System.Drawing.Size(224, 16)
        Me.AmountLabel.TabIndex = 44
        '
        'ClockTimer
        '
        Me.ClockTimer.Interval = 500
        '
        'InvoiceLabel
        '
        Me.InvoiceLabel.Location = New System.Drawing.Point(24, 40)
        Me.InvoiceLabel.Name = "Label3"
        Me.InvoiceLabel.Size = New System.Drawing.Size(64, 24)
        Me.InvoiceLabel.TabIndex = 45
        Me.InvoiceLabel.Text = "شماره فاکتور"
        Me.InvoiceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InvoiceLabel.Visible = False
        '
        'CardLabel
        '
        Me.CardLabel.Location = New System.Drawing.Point(24, 64)
        Me.CardLabel.Name = "Label4"
        Me.CardLabel.Size = New System.Drawing.Size(64, 24)
        Me.CardLabel.TabIndex = 46
        Me.CardLabel.Text = "مقدار"
        Me.CardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CardLabel.Visible = False
        '
        'TimeLabel
        '
        Me.TimeLabel.Location = New System.Drawing.Point(24, 88)
        Me.TimeLabel.Name = "Label2"
        Me.TimeLabel.Size = New System.Drawing.Size(64, 24)
        Me.TimeLabel.TabIndex = 47
        Me.TimeLabel.Text = "تاریخ "
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TimeLabel.Visible = False
        '
        'PaymentForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(320, 184)
        Me.ControlBox = False
        Me.Controls.Add(Me.TimeLabel)
        Me.Controls.Add(Me.CardLabel)
        Me.Controls.Add(Me.InvoiceLabel)
        Me.Controls.Add(Me.AmountLabel)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.PromptLabel)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(Me.DatePicker)
        Me.Controls.Add(Me.ReferenceTextBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "db"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "نمایش نوع معامله"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
    Friend WithEvents InvoiceLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents CardLabel As System.Windows.Forms.Label
End Class
End Namespace
