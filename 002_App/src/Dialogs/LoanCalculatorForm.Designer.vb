Namespace Dialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoanCalculatorForm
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LoanCalculatorForm))
        Me.InputGroup = New System.Windows.Forms.GroupBox
        Me.WarningLabel = New System.Windows.Forms.Label
        Me.ExtraPaymentLabel = New System.Windows.Forms.Label
        Me.PrincipalSeparatorLabel = New System.Windows.Forms.Label
        Me.InterestRateBox = New System.Windows.Forms.TextBox
        Me.NumberOfPaymentsBox = New System.Windows.Forms.TextBox
        Me.TermLabel = New System.Windows.Forms.Label
        Me.PaymentFrequencyLabel = New System.Windows.Forms.Label
        Me.PrincipalBox = New System.Windows.Forms.TextBox
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.ValidationLabel = New System.Windows.Forms.Label
        Me.InterestRateLabel = New System.Windows.Forms.Label
        Me.PaymentFrequencyBox = New System.Windows.Forms.ComboBox
        Me.ScheduleNoteLabel = New System.Windows.Forms.Label
        Me.ResultsGroup = New System.Windows.Forms.GroupBox
        Me.ResultsSummaryLabel = New System.Windows.Forms.Label
        Me.MonthlyPaymentBox = New System.Windows.Forms.TextBox
        Me.PaymentCountLabel = New System.Windows.Forms.Label
        Me.YearsSeparatorLabel = New System.Windows.Forms.Label
        Me.LoanTermLabel = New System.Windows.Forms.Label
        Me.FirstPaymentBox = New System.Windows.Forms.TextBox
        Me.ResultsHeaderLabel = New System.Windows.Forms.Label
        Me.PeriodLabel = New System.Windows.Forms.Label
        Me.TotalPaymentLabel = New System.Windows.Forms.Label
        Me.CalculateButton = New System.Windows.Forms.Button
        Me.StartDateLabel = New System.Windows.Forms.Label
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
        Me.ResultDateLabel = New System.Windows.Forms.Label
        Me.OkButton = New VbPowerPack.ImageButton
        Me.InputGroup.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.ResultsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'InputGroup
        '
        Me.InputGroup.Controls.Add(Me.WarningLabel)
        Me.InputGroup.Controls.Add(Me.ExtraPaymentLabel)
        Me.InputGroup.Controls.Add(Me.PrincipalSeparatorLabel)
        Me.InputGroup.Controls.Add(Me.InterestRateBox)
        Me.InputGroup.Controls.Add(Me.NumberOfPaymentsBox)
        Me.InputGroup.Controls.Add(Me.TermLabel)
        Me.InputGroup.Controls.Add(Me.PaymentFrequencyLabel)
        Me.InputGroup.Controls.Add(Me.PrincipalBox)
        Me.InputGroup.Controls.Add(Me.DescriptionLabel)
        Me.InputGroup.Location = New System.Drawing.Point(8, 16)
        Me.InputGroup.Name = "InputGroup"
        Me.InputGroup.Size = New System.Drawing.Size(256, 176)
        Me.InputGroup.TabIndex = 0
        Me.InputGroup.TabStop = False
        Me.InputGroup.Text = "CUSTOMER  ENTRY"
        '
        'WarningLabel
        '
        Me.WarningLabel.ForeColor = System.Drawing.Color.Red
        Me.WarningLabel.Location = New System.Drawing.Point(24, 144)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(208, 24)
        Me.WarningLabel.TabIndex = 9
        Me.WarningLabel.Text = "IDENTIFIER"
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WarningLabel.Visible = False
        '
        'ExtraPaymentLabel
        '
        Me.ExtraPaymentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraPaymentLabel.ForeColor = System.Drawing.Color.Red
        Me.ExtraPaymentLabel.Location = New System.Drawing.Point(16, 120)
        Me.ExtraPaymentLabel.Name = "ExtraPaymentLabel"
        Me.ExtraPaymentLabel.Size = New System.Drawing.Size(232, 24)
        Me.ExtraPaymentLabel.TabIndex = 8
        Me.ExtraPaymentLabel.Text = "CUSTOMER NUMBER"
        Me.ExtraPaymentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExtraPaymentLabel.Visible = False
        '
        'PrincipalSeparatorLabel
        '
        Me.PrincipalSeparatorLabel.Location = New System.Drawing.Point(224, 64)
        Me.PrincipalSeparatorLabel.Name = "PrincipalSeparatorLabel"
        Me.PrincipalSeparatorLabel.Size = New System.Drawing.Size(16, 24)
        Me.PrincipalSeparatorLabel.TabIndex = 7
        Me.PrincipalSeparatorLabel.Text = "%"
        Me.PrincipalSeparatorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InterestRateBox
        '
        Me.InterestRateBox.Location = New System.Drawing.Point(128, 64)
        Me.InterestRateBox.Name = "InterestRateBox"
        Me.InterestRateBox.Size = New System.Drawing.Size(96, 20)
        Me.InterestRateBox.TabIndex = 6
        Me.InterestRateBox.Text = "TEXTBOX"
        Me.InterestRateBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumberOfPaymentsBox
        '
        Me.NumberOfPaymentsBox.Location = New System.Drawing.Point(128, 96)
        Me.NumberOfPaymentsBox.Name = "NumberOfPaymentsBox"
        Me.NumberOfPaymentsBox.Size = New System.Drawing.Size(96, 20)
        Me.NumberOfPaymentsBox.TabIndex = 5
        Me.NumberOfPaymentsBox.Text = "TEXTBOX"
        Me.NumberOfPaymentsBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TermLabel
        '
        Me.TermLabel.Location = New System.Drawing.Point(8, 88)
        Me.TermLabel.Name = "TermLabel"
        Me.TermLabel.Size = New System.Drawing.Size(120, 32)
        Me.TermLabel.TabIndex = 4
        Me.TermLabel.Text = "NUMBER OF PAYMENTS (MONTH)"
        Me.TermLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentFrequencyLabel
        '
        Me.PaymentFrequencyLabel.Location = New System.Drawing.Point(8, 64)
        Me.PaymentFrequencyLabel.Name = "PaymentFrequencyLabel"
        Me.PaymentFrequencyLabel.Size = New System.Drawing.Size(88, 24)
        Me.PaymentFrequencyLabel.TabIndex = 2
        Me.PaymentFrequencyLabel.Text = "PRINCIPAL:"
        Me.PaymentFrequencyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrincipalBox
        '
        Me.PrincipalBox.Location = New System.Drawing.Point(128, 32)
        Me.PrincipalBox.Name = "PrincipalBox"
        Me.PrincipalBox.Size = New System.Drawing.Size(96, 20)
        Me.PrincipalBox.TabIndex = 1
        Me.PrincipalBox.TabStop = False
        Me.PrincipalBox.Text = "NAME"
        Me.PrincipalBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Location = New System.Drawing.Point(8, 32)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(104, 24)
        Me.DescriptionLabel.TabIndex = 0
        Me.DescriptionLabel.Text = "CUSTOMER NAME:"
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.StatusLabel)
        Me.OptionsGroup.Controls.Add(Me.ValidationLabel)
        Me.OptionsGroup.Controls.Add(Me.InterestRateLabel)
        Me.OptionsGroup.Controls.Add(Me.PaymentFrequencyBox)
        Me.OptionsGroup.Controls.Add(Me.ScheduleNoteLabel)
        Me.OptionsGroup.Location = New System.Drawing.Point(272, 16)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(216, 176)
        Me.OptionsGroup.TabIndex = 1
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "PAYMENT INFO"
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(112, 144)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(96, 24)
        Me.StatusLabel.TabIndex = 5
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValidationLabel
        '
        Me.ValidationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidationLabel.Location = New System.Drawing.Point(16, 144)
        Me.ValidationLabel.Name = "ValidationLabel"
        Me.ValidationLabel.Size = New System.Drawing.Size(96, 24)
        Me.ValidationLabel.TabIndex = 4
        Me.ValidationLabel.Text = "TOTAL"
        Me.ValidationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ValidationLabel.Visible = False
        '
        'InterestRateLabel
        '
        Me.InterestRateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestRateLabel.Location = New System.Drawing.Point(16, 120)
        Me.InterestRateLabel.Name = "InterestRateLabel"
        Me.InterestRateLabel.Size = New System.Drawing.Size(96, 24)
        Me.InterestRateLabel.TabIndex = 2
        Me.InterestRateLabel.Text = "MONTHLY PAYMENT:"
        Me.InterestRateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentFrequencyBox
        '
        Me.PaymentFrequencyBox.Items.AddRange(New Object() {"PERCENTAGE", "AMOUNT"})
        Me.PaymentFrequencyBox.Location = New System.Drawing.Point(16, 64)
        Me.PaymentFrequencyBox.Name = "PaymentFrequencyBox"
        Me.PaymentFrequencyBox.Size = New System.Drawing.Size(184, 21)
        Me.PaymentFrequencyBox.TabIndex = 0
        '
        'ScheduleNoteLabel
        '
        Me.ScheduleNoteLabel.Location = New System.Drawing.Point(112, 120)
        Me.ScheduleNoteLabel.Name = "ScheduleNoteLabel"
        Me.ScheduleNoteLabel.Size = New System.Drawing.Size(96, 24)
        Me.ScheduleNoteLabel.TabIndex = 3
        Me.ScheduleNoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ResultsGroup
        '
        Me.ResultsGroup.Controls.Add(Me.ResultsSummaryLabel)
        Me.ResultsGroup.Controls.Add(Me.MonthlyPaymentBox)
        Me.ResultsGroup.Controls.Add(Me.PaymentCountLabel)
        Me.ResultsGroup.Controls.Add(Me.YearsSeparatorLabel)
        Me.ResultsGroup.Controls.Add(Me.LoanTermLabel)
        Me.ResultsGroup.Controls.Add(Me.FirstPaymentBox)
        Me.ResultsGroup.Controls.Add(Me.ResultsHeaderLabel)
        Me.ResultsGroup.Controls.Add(Me.PeriodLabel)
        Me.ResultsGroup.Controls.Add(Me.TotalPaymentLabel)
        Me.ResultsGroup.Location = New System.Drawing.Point(8, 192)
        Me.ResultsGroup.Name = "ResultsGroup"
        Me.ResultsGroup.Size = New System.Drawing.Size(480, 112)
        Me.ResultsGroup.TabIndex = 2
        Me.ResultsGroup.TabStop = False
        '
        'ResultsSummaryLabel
        '
        Me.ResultsSummaryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsSummaryLabel.Location = New System.Drawing.Point(184, 80)
        Me.ResultsSummaryLabel.Name = "ResultsSummaryLabel"
        Me.ResultsSummaryLabel.Size = New System.Drawing.Size(88, 24)
        Me.ResultsSummaryLabel.TabIndex = 14
        Me.ResultsSummaryLabel.Text = "TOTAL DUE:"
        Me.ResultsSummaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonthlyPaymentBox
        '
        Me.MonthlyPaymentBox.Location = New System.Drawing.Point(280, 48)
        Me.MonthlyPaymentBox.Name = "MonthlyPaymentBox"
        Me.MonthlyPaymentBox.ReadOnly = True
        Me.MonthlyPaymentBox.Size = New System.Drawing.Size(128, 20)
        Me.MonthlyPaymentBox.TabIndex = 11
        Me.MonthlyPaymentBox.Text = "TEXTBOX"
        Me.MonthlyPaymentBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PaymentCountLabel
        '
        Me.PaymentCountLabel.Location = New System.Drawing.Point(128, 48)
        Me.PaymentCountLabel.Name = "PaymentCountLabel"
        Me.PaymentCountLabel.Size = New System.Drawing.Size(88, 24)
        Me.PaymentCountLabel.TabIndex = 10
        Me.PaymentCountLabel.Text = "% RATE:"
        Me.PaymentCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YearsSeparatorLabel
        '
        Me.YearsSeparatorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearsSeparatorLabel.Location = New System.Drawing.Point(64, 48)
        Me.YearsSeparatorLabel.Name = "YearsSeparatorLabel"
        Me.YearsSeparatorLabel.Size = New System.Drawing.Size(24, 24)
        Me.YearsSeparatorLabel.TabIndex = 9
        Me.YearsSeparatorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LoanTermLabel
        '
        Me.LoanTermLabel.Location = New System.Drawing.Point(8, 48)
        Me.LoanTermLabel.Name = "LoanTermLabel"
        Me.LoanTermLabel.Size = New System.Drawing.Size(56, 24)
        Me.LoanTermLabel.TabIndex = 8
        Me.LoanTermLabel.Text = "AMOUNT:"
        Me.LoanTermLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FirstPaymentBox
        '
        Me.FirstPaymentBox.Location = New System.Drawing.Point(280, 24)
        Me.FirstPaymentBox.Name = "FirstPaymentBox"
        Me.FirstPaymentBox.Size = New System.Drawing.Size(128, 20)
        Me.FirstPaymentBox.TabIndex = 7
        Me.FirstPaymentBox.Text = "TEXTBOX"
        Me.FirstPaymentBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResultsHeaderLabel
        '
        Me.ResultsHeaderLabel.Location = New System.Drawing.Point(8, 24)
        Me.ResultsHeaderLabel.Name = "ResultsHeaderLabel"
        Me.ResultsHeaderLabel.Size = New System.Drawing.Size(168, 24)
        Me.ResultsHeaderLabel.TabIndex = 6
        Me.ResultsHeaderLabel.Text = "FIRST PAYMENT AMOUNT"
        Me.ResultsHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PeriodLabel
        '
        Me.PeriodLabel.Location = New System.Drawing.Point(88, 48)
        Me.PeriodLabel.Name = "PeriodLabel"
        Me.PeriodLabel.Size = New System.Drawing.Size(48, 24)
        Me.PeriodLabel.TabIndex = 9
        Me.PeriodLabel.Text = "INTEREST RATE"
        Me.PeriodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalPaymentLabel
        '
        Me.TotalPaymentLabel.Location = New System.Drawing.Point(272, 80)
        Me.TotalPaymentLabel.Name = "TotalPaymentLabel"
        Me.TotalPaymentLabel.Size = New System.Drawing.Size(136, 24)
        Me.TotalPaymentLabel.TabIndex = 4
        Me.TotalPaymentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CalculateButton
        '
        Me.CalculateButton.BackColor = System.Drawing.Color.Lime
        Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalculateButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalculateButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.Location = New System.Drawing.Point(136, 368)
        Me.CalculateButton.Name = "CalculateButton"
        Me.CalculateButton.Size = New System.Drawing.Size(104, 32)
        Me.CalculateButton.TabIndex = 181
        Me.CalculateButton.Text = "ROLL OUT"
        '
        'StartDateLabel
        '
        Me.StartDateLabel.Location = New System.Drawing.Point(16, 320)
        Me.StartDateLabel.Name = "StartDateLabel"
        Me.StartDateLabel.Size = New System.Drawing.Size(112, 24)
        Me.StartDateLabel.TabIndex = 184
        Me.StartDateLabel.Text = "FISRT PAYMENT:"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(136, 320)
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Size = New System.Drawing.Size(112, 22)
        Me.StartDatePicker.TabIndex = 185
        '
        'ResultDateLabel
        '
        Me.ResultDateLabel.Location = New System.Drawing.Point(264, 320)
        Me.ResultDateLabel.Name = "ResultDateLabel"
        Me.ResultDateLabel.Size = New System.Drawing.Size(216, 24)
        Me.ResultDateLabel.TabIndex = 186
        Me.ResultDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(256, 368)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.OkButton.TabIndex = 187
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LoanCalculatorForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(498, 408)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.ResultDateLabel)
        Me.Controls.Add(Me.StartDatePicker)
        Me.Controls.Add(Me.StartDateLabel)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.ResultsGroup)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.InputGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoanCalculatorForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LOAN CALCULATOR"
        Me.InputGroup.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        Me.ResultsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PaymentCountLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PaymentFrequencyLabel As System.Windows.Forms.Label
    Friend WithEvents InterestRateLabel As System.Windows.Forms.Label
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents TotalPaymentLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MonthlyPaymentBox As System.Windows.Forms.TextBox
    Friend WithEvents ValidationLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents TermLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
    Friend WithEvents ResultDateLabel As System.Windows.Forms.Label
    Friend WithEvents PrincipalBox As System.Windows.Forms.TextBox
    Friend WithEvents NumberOfPaymentsBox As System.Windows.Forms.TextBox
    Friend WithEvents PeriodLabel As System.Windows.Forms.Label
    Friend WithEvents ScheduleNoteLabel As System.Windows.Forms.Label
    Friend WithEvents FirstPaymentBox As System.Windows.Forms.TextBox
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LoanTermLabel As System.Windows.Forms.Label
    Friend WithEvents ExtraPaymentLabel As System.Windows.Forms.Label
    Friend WithEvents YearsSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents InterestRateBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultsSummaryLabel As System.Windows.Forms.Label
    Friend WithEvents PrincipalSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentFrequencyBox As System.Windows.Forms.ComboBox
End Class
End Namespace
