Namespace AddressLookup
Partial Class PaymentEntryForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentEntryForm))
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.PaymentGroup = New System.Windows.Forms.GroupBox
        Me.FrequencyBox = New System.Windows.Forms.ComboBox
        Me.FrequencyLabel = New System.Windows.Forms.Label
        Me.PaymentDatePicker = New System.Windows.Forms.DateTimePicker
        Me.PaymentDateLabel = New System.Windows.Forms.Label
        Me.LastAmountPrefixLabel = New System.Windows.Forms.Label
        Me.LastAmountBox = New System.Windows.Forms.TextBox
        Me.LastAmountLabel = New System.Windows.Forms.Label
        Me.RecurringPrefixLabel = New System.Windows.Forms.Label
        Me.RecurringAmountBox = New System.Windows.Forms.TextBox
        Me.RecurringAmountLabel = New System.Windows.Forms.Label
        Me.FirstPrefixLabel = New System.Windows.Forms.Label
        Me.FirstAmountBox = New System.Windows.Forms.TextBox
        Me.FirstAmountLabel = New System.Windows.Forms.Label
        Me.PaymentNumberBox = New System.Windows.Forms.TextBox
        Me.PaymentNumberLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.RecurringCheckBox = New System.Windows.Forms.CheckBox
        Me.NoteBox = New System.Windows.Forms.TextBox
        Me.NoteCheckBox = New System.Windows.Forms.CheckBox
        Me.PaymentGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageButton2
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(184, 400)
        Me.CancelButton.Name = "ImageButton2"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.CancelButton.TabIndex = 412
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(64, 400)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.SaveButton.TabIndex = 411
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupBox1
        '
        Me.PaymentGroup.Controls.Add(Me.FrequencyBox)
        Me.PaymentGroup.Controls.Add(Me.FrequencyLabel)
        Me.PaymentGroup.Controls.Add(Me.PaymentDatePicker)
        Me.PaymentGroup.Controls.Add(Me.PaymentDateLabel)
        Me.PaymentGroup.Controls.Add(Me.LastAmountPrefixLabel)
        Me.PaymentGroup.Controls.Add(Me.LastAmountBox)
        Me.PaymentGroup.Controls.Add(Me.LastAmountLabel)
        Me.PaymentGroup.Controls.Add(Me.RecurringPrefixLabel)
        Me.PaymentGroup.Controls.Add(Me.RecurringAmountBox)
        Me.PaymentGroup.Controls.Add(Me.RecurringAmountLabel)
        Me.PaymentGroup.Controls.Add(Me.FirstPrefixLabel)
        Me.PaymentGroup.Controls.Add(Me.FirstAmountBox)
        Me.PaymentGroup.Controls.Add(Me.FirstAmountLabel)
        Me.PaymentGroup.Controls.Add(Me.PaymentNumberBox)
        Me.PaymentGroup.Controls.Add(Me.PaymentNumberLabel)
        Me.PaymentGroup.Location = New System.Drawing.Point(8, 24)
        Me.PaymentGroup.Name = "GroupBox1"
        Me.PaymentGroup.Size = New System.Drawing.Size(325, 216)
        Me.PaymentGroup.TabIndex = 410
        Me.PaymentGroup.TabStop = False
        '
        'ComboBox1
        '
        Me.FrequencyBox.Items.AddRange(New Object() {"Manual", "Auto", "Recurring"})
        Me.FrequencyBox.Location = New System.Drawing.Point(144, 40)
        Me.FrequencyBox.Name = "ComboBox1"
        Me.FrequencyBox.Size = New System.Drawing.Size(112, 21)
        Me.FrequencyBox.TabIndex = 14
        '
        'Label10
        '
        Me.FrequencyLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyLabel.Location = New System.Drawing.Point(56, 40)
        Me.FrequencyLabel.Name = "Label10"
        Me.FrequencyLabel.Size = New System.Drawing.Size(72, 16)
        Me.FrequencyLabel.TabIndex = 13
        Me.FrequencyLabel.Text = "Status :"
        '
        'DateTimePicker1
        '
        Me.PaymentDatePicker.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PaymentDatePicker.Location = New System.Drawing.Point(144, 8)
        Me.PaymentDatePicker.Name = "DateTimePicker1"
        Me.PaymentDatePicker.Size = New System.Drawing.Size(112, 21)
        Me.PaymentDatePicker.TabIndex = 12
        '
        'Label9
        '
        Me.PaymentDateLabel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentDateLabel.Location = New System.Drawing.Point(16, 16)
        Me.PaymentDateLabel.Name = "Label9"
        Me.PaymentDateLabel.Size = New System.Drawing.Size(128, 16)
        Me.PaymentDateLabel.TabIndex = 11
        Me.PaymentDateLabel.Text = "Payment date :"
        '
        'Label7
        '
        Me.LastAmountPrefixLabel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastAmountPrefixLabel.Location = New System.Drawing.Point(176, 176)
        Me.LastAmountPrefixLabel.Name = "Label7"
        Me.LastAmountPrefixLabel.Size = New System.Drawing.Size(16, 16)
        Me.LastAmountPrefixLabel.TabIndex = 10
        Me.LastAmountPrefixLabel.Text = "$"
        '
        'LASTAMOUNTBOX
        '
        Me.LastAmountBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastAmountBox.Location = New System.Drawing.Point(192, 176)
        Me.LastAmountBox.Name = "LASTAMOUNTBOX"
        Me.LastAmountBox.Size = New System.Drawing.Size(56, 20)
        Me.LastAmountBox.TabIndex = 9
        Me.LastAmountBox.Text = "0.00"
        '
        'Label8
        '
        Me.LastAmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastAmountLabel.Location = New System.Drawing.Point(40, 176)
        Me.LastAmountLabel.Name = "Label8"
        Me.LastAmountLabel.Size = New System.Drawing.Size(128, 16)
        Me.LastAmountLabel.TabIndex = 8
        Me.LastAmountLabel.Text = "RECURRING AMOUNT:"
        '
        'Label5
        '
        Me.RecurringPrefixLabel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecurringPrefixLabel.Location = New System.Drawing.Point(176, 144)
        Me.RecurringPrefixLabel.Name = "Label5"
        Me.RecurringPrefixLabel.Size = New System.Drawing.Size(16, 16)
        Me.RecurringPrefixLabel.TabIndex = 7
        Me.RecurringPrefixLabel.Text = "$"
        '
        'RECURRINGAMOUNTBOX
        '
        Me.RecurringAmountBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecurringAmountBox.Location = New System.Drawing.Point(192, 144)
        Me.RecurringAmountBox.Name = "RECURRINGAMOUNTBOX"
        Me.RecurringAmountBox.Size = New System.Drawing.Size(56, 20)
        Me.RecurringAmountBox.TabIndex = 6
        Me.RecurringAmountBox.Text = ""
        '
        'Label6
        '
        Me.RecurringAmountLabel.Font = New System.Drawing.Font("arial Black", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecurringAmountLabel.Location = New System.Drawing.Point(8, 144)
        Me.RecurringAmountLabel.Name = "Label6"
        Me.RecurringAmountLabel.Size = New System.Drawing.Size(160, 16)
        Me.RecurringAmountLabel.TabIndex = 5
        Me.RecurringAmountLabel.Text = "FIRST DRAFT AMOUNT:"
        '
        'Label4
        '
        Me.FirstPrefixLabel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstPrefixLabel.Location = New System.Drawing.Point(176, 112)
        Me.FirstPrefixLabel.Name = "Label4"
        Me.FirstPrefixLabel.Size = New System.Drawing.Size(16, 16)
        Me.FirstPrefixLabel.TabIndex = 4
        Me.FirstPrefixLabel.Text = "#"
        '
        'FIRSTAMOUNTBOX
        '
        Me.FirstAmountBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstAmountBox.Location = New System.Drawing.Point(192, 112)
        Me.FirstAmountBox.Name = "FIRSTAMOUNTBOX"
        Me.FirstAmountBox.Size = New System.Drawing.Size(56, 20)
        Me.FirstAmountBox.TabIndex = 3
        Me.FirstAmountBox.Text = ""
        '
        'Label3
        '
        Me.FirstAmountLabel.Font = New System.Drawing.Font("Gulim", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstAmountLabel.Location = New System.Drawing.Point(40, 112)
        Me.FirstAmountLabel.Name = "Label3"
        Me.FirstAmountLabel.Size = New System.Drawing.Size(128, 16)
        Me.FirstAmountLabel.TabIndex = 2
        Me.FirstAmountLabel.Text = "Number of payments:"
        '
        'PAYMENTNUMBERBOX
        '
        Me.PaymentNumberBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentNumberBox.Location = New System.Drawing.Point(192, 80)
        Me.PaymentNumberBox.Name = "PAYMENTNUMBERBOX"
        Me.PaymentNumberBox.Size = New System.Drawing.Size(32, 20)
        Me.PaymentNumberBox.TabIndex = 1
        Me.PaymentNumberBox.Text = "25"
        '
        'Label2
        '
        Me.PaymentNumberLabel.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentNumberLabel.Location = New System.Drawing.Point(40, 80)
        Me.PaymentNumberLabel.Name = "Label2"
        Me.PaymentNumberLabel.Size = New System.Drawing.Size(128, 16)
        Me.PaymentNumberLabel.TabIndex = 0
        Me.PaymentNumberLabel.Text = "Due day of the month :"
        '
        'Label1
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Black
        Me.TitleLabel.ForeColor = System.Drawing.Color.Yellow
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(352, 24)
        Me.TitleLabel.TabIndex = 413
        Me.TitleLabel.Text = "RECURRING PAYMENT INFO:"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.RecurringCheckBox.Checked = True
        Me.RecurringCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RecurringCheckBox.Location = New System.Drawing.Point(80, 248)
        Me.RecurringCheckBox.Name = "CheckBox1"
        Me.RecurringCheckBox.Size = New System.Drawing.Size(208, 24)
        Me.RecurringCheckBox.TabIndex = 414
        Me.RecurringCheckBox.Text = "Calculate # of payments"
        '
        'NOTEBOX
        '
        Me.NoteBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteBox.Enabled = False
        Me.NoteBox.Location = New System.Drawing.Point(16, 304)
        Me.NoteBox.Multiline = True
        Me.NoteBox.Name = "NOTEBOX"
        Me.NoteBox.Size = New System.Drawing.Size(312, 72)
        Me.NoteBox.TabIndex = 415
        Me.NoteBox.Text = ""
        '
        'CheckBox2
        '
        Me.NoteCheckBox.Location = New System.Drawing.Point(80, 272)
        Me.NoteCheckBox.Name = "CheckBox2"
        Me.NoteCheckBox.Size = New System.Drawing.Size(208, 24)
        Me.NoteCheckBox.TabIndex = 416
        Me.NoteCheckBox.Text = "Add additional comments"
        '
        '_Label2_1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(342, 446)
        Me.ControlBox = False
        Me.Controls.Add(Me.NoteCheckBox)
        Me.Controls.Add(Me.NoteBox)
        Me.Controls.Add(Me.RecurringCheckBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.PaymentGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "_Label2_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PaymentGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents LastAmountPrefixLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents LastAmountLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentDateLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FirstAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents FrequencyBox As System.Windows.Forms.ComboBox
    Friend WithEvents FrequencyLabel As System.Windows.Forms.Label
    Friend WithEvents FirstPrefixLabel As System.Windows.Forms.Label
    Friend WithEvents RecurringCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PaymentGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NoteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RecurringAmountLabel As System.Windows.Forms.Label
    Friend WithEvents LastAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstAmountLabel As System.Windows.Forms.Label
    Friend WithEvents RecurringPrefixLabel As System.Windows.Forms.Label
    Friend WithEvents RecurringAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentNumberLabel As System.Windows.Forms.Label
End Class
End Namespace
