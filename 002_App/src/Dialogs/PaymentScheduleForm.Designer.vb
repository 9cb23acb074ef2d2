Namespace Dialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class PaymentScheduleForm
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
    Friend WithEvents PaymentNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents LastAmountSignLabel As System.Windows.Forms.Label
    Friend WithEvents DetailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FirstAmountLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents FirstAmountSignLabel As System.Windows.Forms.Label
    Friend WithEvents FrequencyLabel As System.Windows.Forms.Label
    Friend WithEvents RecurringSignLabel As System.Windows.Forms.Label
    Friend WithEvents LastAmountLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AutoRenewCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PaymentNumberLabel As System.Windows.Forms.Label
    Friend WithEvents RecurringAmountLabel As System.Windows.Forms.Label
    Friend WithEvents FirstAmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastAmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RecurringAmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FrequencyComboBox As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentScheduleForm))
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.DetailsGroupBox = New System.Windows.Forms.GroupBox
        Me.FrequencyComboBox = New System.Windows.Forms.ComboBox
        Me.FrequencyLabel = New System.Windows.Forms.Label
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
        Me.StartDateLabel = New System.Windows.Forms.Label
        Me.LastAmountSignLabel = New System.Windows.Forms.Label
        Me.LastAmountTextBox = New System.Windows.Forms.TextBox
        Me.LastAmountLabel = New System.Windows.Forms.Label
        Me.RecurringSignLabel = New System.Windows.Forms.Label
        Me.RecurringAmountTextBox = New System.Windows.Forms.TextBox
        Me.RecurringAmountLabel = New System.Windows.Forms.Label
        Me.FirstAmountSignLabel = New System.Windows.Forms.Label
        Me.FirstAmountTextBox = New System.Windows.Forms.TextBox
        Me.FirstAmountLabel = New System.Windows.Forms.Label
        Me.PaymentNumberTextBox = New System.Windows.Forms.TextBox
        Me.PaymentNumberLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.AutoRenewCheckBox = New System.Windows.Forms.CheckBox
        Me.DetailsGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("CloseButton.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(159, 303)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.NormalImage = CType(resources.GetObject("CloseButton.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("CloseButton.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 409
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("SaveButton.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(47, 303)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.NormalImage = CType(resources.GetObject("SaveButton.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("SaveButton.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 408
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DetailsGroupBox
        '
        Me.DetailsGroupBox.Controls.Add(Me.FrequencyComboBox)
        Me.DetailsGroupBox.Controls.Add(Me.FrequencyLabel)
        Me.DetailsGroupBox.Controls.Add(Me.StartDatePicker)
        Me.DetailsGroupBox.Controls.Add(Me.StartDateLabel)
        Me.DetailsGroupBox.Controls.Add(Me.LastAmountSignLabel)
        Me.DetailsGroupBox.Controls.Add(Me.LastAmountTextBox)
        Me.DetailsGroupBox.Controls.Add(Me.LastAmountLabel)
        Me.DetailsGroupBox.Controls.Add(Me.RecurringSignLabel)
        Me.DetailsGroupBox.Controls.Add(Me.RecurringAmountTextBox)
        Me.DetailsGroupBox.Controls.Add(Me.RecurringAmountLabel)
        Me.DetailsGroupBox.Controls.Add(Me.FirstAmountSignLabel)
        Me.DetailsGroupBox.Controls.Add(Me.FirstAmountTextBox)
        Me.DetailsGroupBox.Controls.Add(Me.FirstAmountLabel)
        Me.DetailsGroupBox.Controls.Add(Me.PaymentNumberTextBox)
        Me.DetailsGroupBox.Controls.Add(Me.PaymentNumberLabel)
        Me.DetailsGroupBox.Location = New System.Drawing.Point(15, 32)
        Me.DetailsGroupBox.Name = "DetailsGroupBox"
        Me.DetailsGroupBox.Size = New System.Drawing.Size(272, 216)
        Me.DetailsGroupBox.TabIndex = 407
        Me.DetailsGroupBox.TabStop = False
        '
        'FrequencyComboBox
        '
        Me.FrequencyComboBox.Items.AddRange(New Object() {"", "", ""})
        Me.FrequencyComboBox.Location = New System.Drawing.Point(144, 40)
        Me.FrequencyComboBox.Name = "FrequencyComboBox"
        Me.FrequencyComboBox.Size = New System.Drawing.Size(112, 21)
        Me.FrequencyComboBox.TabIndex = 14
        '
        'FrequencyLabel
        '
        Me.FrequencyLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyLabel.Location = New System.Drawing.Point(56, 40)
        Me.FrequencyLabel.Name = "FrequencyLabel"
        Me.FrequencyLabel.Size = New System.Drawing.Size(72, 16)
        Me.FrequencyLabel.TabIndex = 13
        Me.FrequencyLabel.Text = ""
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.StartDatePicker.Location = New System.Drawing.Point(144, 8)
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Size = New System.Drawing.Size(112, 21)
        Me.StartDatePicker.TabIndex = 12
        '
        'StartDateLabel
        '
        Me.StartDateLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(16, 16)
        Me.StartDateLabel.Name = "StartDateLabel"
        Me.StartDateLabel.Size = New System.Drawing.Size(128, 16)
        Me.StartDateLabel.TabIndex = 11
        Me.StartDateLabel.Text = ""
        '
        'LastAmountSignLabel
        '
        Me.LastAmountSignLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastAmountSignLabel.Location = New System.Drawing.Point(176, 176)
        Me.LastAmountSignLabel.Name = "LastAmountSignLabel"
        Me.LastAmountSignLabel.Size = New System.Drawing.Size(16, 16)
        Me.LastAmountSignLabel.TabIndex = 10
        Me.LastAmountSignLabel.Text = ""
        '
        'LastAmountTextBox
        '
        Me.LastAmountTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastAmountTextBox.Location = New System.Drawing.Point(192, 176)
        Me.LastAmountTextBox.Name = "LastAmountTextBox"
        Me.LastAmountTextBox.Size = New System.Drawing.Size(56, 20)
        Me.LastAmountTextBox.TabIndex = 9
        Me.LastAmountTextBox.Text = ""
        '
        'LastAmountLabel
        '
        Me.LastAmountLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastAmountLabel.Location = New System.Drawing.Point(40, 176)
        Me.LastAmountLabel.Name = "LastAmountLabel"
        Me.LastAmountLabel.Size = New System.Drawing.Size(128, 16)
        Me.LastAmountLabel.TabIndex = 8
        Me.LastAmountLabel.Text = ""
        '
        'RecurringSignLabel
        '
        Me.RecurringSignLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecurringSignLabel.Location = New System.Drawing.Point(176, 144)
        Me.RecurringSignLabel.Name = "RecurringSignLabel"
        Me.RecurringSignLabel.Size = New System.Drawing.Size(16, 16)
        Me.RecurringSignLabel.TabIndex = 7
        Me.RecurringSignLabel.Text = ""
        '
        'RecurringAmountTextBox
        '
        Me.RecurringAmountTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecurringAmountTextBox.Location = New System.Drawing.Point(192, 144)
        Me.RecurringAmountTextBox.Name = "RecurringAmountTextBox"
        Me.RecurringAmountTextBox.Size = New System.Drawing.Size(56, 20)
        Me.RecurringAmountTextBox.TabIndex = 6
        Me.RecurringAmountTextBox.Text = ""
        '
        'RecurringAmountLabel
        '
        Me.RecurringAmountLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecurringAmountLabel.Location = New System.Drawing.Point(8, 144)
        Me.RecurringAmountLabel.Name = "RecurringAmountLabel"
        Me.RecurringAmountLabel.Size = New System.Drawing.Size(160, 16)
        Me.RecurringAmountLabel.TabIndex = 5
        Me.RecurringAmountLabel.Text = ""
        '
        'FirstAmountSignLabel
        '
        Me.FirstAmountSignLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstAmountSignLabel.Location = New System.Drawing.Point(176, 112)
        Me.FirstAmountSignLabel.Name = "FirstAmountSignLabel"
        Me.FirstAmountSignLabel.Size = New System.Drawing.Size(16, 16)
        Me.FirstAmountSignLabel.TabIndex = 4
        Me.FirstAmountSignLabel.Text = ""
        '
        'FirstAmountTextBox
        '
        Me.FirstAmountTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstAmountTextBox.Location = New System.Drawing.Point(192, 112)
        Me.FirstAmountTextBox.Name = "FirstAmountTextBox"
        Me.FirstAmountTextBox.Size = New System.Drawing.Size(56, 20)
        Me.FirstAmountTextBox.TabIndex = 3
        Me.FirstAmountTextBox.Text = ""
        '
        'FirstAmountLabel
        '
        Me.FirstAmountLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstAmountLabel.Location = New System.Drawing.Point(40, 112)
        Me.FirstAmountLabel.Name = "FirstAmountLabel"
        Me.FirstAmountLabel.Size = New System.Drawing.Size(128, 16)
        Me.FirstAmountLabel.TabIndex = 2
        Me.FirstAmountLabel.Text = ""
        '
        'PaymentNumberTextBox
        '
        Me.PaymentNumberTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentNumberTextBox.Location = New System.Drawing.Point(192, 80)
        Me.PaymentNumberTextBox.Name = "PaymentNumberTextBox"
        Me.PaymentNumberTextBox.Size = New System.Drawing.Size(32, 20)
        Me.PaymentNumberTextBox.TabIndex = 1
        Me.PaymentNumberTextBox.Text = ""
        '
        'PaymentNumberLabel
        '
        Me.PaymentNumberLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentNumberLabel.Location = New System.Drawing.Point(40, 80)
        Me.PaymentNumberLabel.Name = "PaymentNumberLabel"
        Me.PaymentNumberLabel.Size = New System.Drawing.Size(128, 16)
        Me.PaymentNumberLabel.TabIndex = 0
        Me.PaymentNumberLabel.Text = ""
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Black
        Me.TitleLabel.ForeColor = System.Drawing.Color.Yellow
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(304, 24)
        Me.TitleLabel.TabIndex = 410
        Me.TitleLabel.Text = ""
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoRenewCheckBox
        '
        Me.AutoRenewCheckBox.Location = New System.Drawing.Point(24, 264)
        Me.AutoRenewCheckBox.Name = "AutoRenewCheckBox"
        Me.AutoRenewCheckBox.Size = New System.Drawing.Size(264, 24)
        Me.AutoRenewCheckBox.TabIndex = 411
        Me.AutoRenewCheckBox.Text = ""
        '
        'PaymentScheduleForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(302, 342)
        Me.ControlBox = False
        Me.Controls.Add(Me.AutoRenewCheckBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.DetailsGroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "PaymentScheduleForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.DetailsGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
