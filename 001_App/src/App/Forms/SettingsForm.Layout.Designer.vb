Imports App.Lookup
Imports Messages

Namespace App.Forms
Partial Public NotInheritable Class SettingsForm
    Inherits System.Windows.Forms.Form
    Friend WithEvents CompanyNameBox As System.Windows.Forms.TextBox
    Friend WithEvents PostalCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents UserCountBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryBox As System.Windows.Forms.TextBox
    Friend WithEvents LegalRepBox As System.Windows.Forms.TextBox
    Friend WithEvents StartDateBox As System.Windows.Forms.TextBox
    Friend WithEvents EndDateBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1NameBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1DocBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2NameBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2DocBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxBox As System.Windows.Forms.TextBox
    Friend WithEvents LiabilitiesAreaBox As System.Windows.Forms.TextBox
    Friend WithEvents LawyerAreaBox As System.Windows.Forms.TextBox
    Friend WithEvents CoordinatorAreaBox As System.Windows.Forms.TextBox
    Friend WithEvents AdvisorBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesAdvisorBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalToPayBox As System.Windows.Forms.TextBox
    Friend WithEvents PortfolioTotalBox As System.Windows.Forms.TextBox
    Friend WithEvents PromisesPanel As System.Windows.Forms.Panel
    Friend WithEvents SendPromisesLettersBox As System.Windows.Forms.TextBox
    Friend WithEvents CoverPanel As System.Windows.Forms.Panel
    Friend WithEvents CharBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PromisesPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PromisesLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents ReminderPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ReminderPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PromisesLetterLabel As System.Windows.Forms.Label
    Friend WithEvents PromisesNoteLabel As System.Windows.Forms.Label
    Friend WithEvents PromisesDateLabel As System.Windows.Forms.Label
    Friend WithEvents PromisesAmountLabel As System.Windows.Forms.Label
    Friend WithEvents PromisesHeadingLabel As System.Windows.Forms.Label
    Friend WithEvents ReminderDaysLabel As System.Windows.Forms.Label
    Friend WithEvents ReminderTitleLabel As System.Windows.Forms.Label
    Friend WithEvents CharBox6 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox7 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox8 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox9 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox10 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox11 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox12 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox13 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox14 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox15 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox16 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox17 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox18 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox19 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox20 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox21 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox22 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox23 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox24 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox25 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox26 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox27 As System.Windows.Forms.TextBox
    Friend WithEvents CharBox28 As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SettingsForm))
        Me.BlendPanel1 = New VbPowerPack.BlendPanel
        Me.PromisesPanel = New System.Windows.Forms.Panel
        Me.BackupLocationBox = New System.Windows.Forms.TextBox
        Me.BackupBox = New System.Windows.Forms.TextBox
        Me.CalculateInterestDayOfWeekBox = New System.Windows.Forms.TextBox
        Me.CalculateInterestDayBox = New System.Windows.Forms.TextBox
        Me.CalculateInterestBox = New System.Windows.Forms.TextBox
        Me.PaymentReminderLetterNameBox = New System.Windows.Forms.TextBox
        Me.PaymentReminderDaysBox = New System.Windows.Forms.TextBox
        Me.PaymentReminderBox = New System.Windows.Forms.TextBox
        Me.PromisesLetterNameBox = New System.Windows.Forms.TextBox
        Me.SendPromisesLettersBox = New System.Windows.Forms.TextBox
        Me.PromisesBox = New System.Windows.Forms.TextBox
        Me.CodeBox = New System.Windows.Forms.TextBox
        Me.ValueBox = New System.Windows.Forms.TextBox
        Me.CoverPanel = New System.Windows.Forms.Panel
        Me.InputBox = New System.Windows.Forms.TextBox
        Me.CharBox5 = New System.Windows.Forms.TextBox
        Me.CharBox4 = New System.Windows.Forms.TextBox
        Me.CharBox3 = New System.Windows.Forms.TextBox
        Me.CharBox2 = New System.Windows.Forms.TextBox
        Me.CharBox1 = New System.Windows.Forms.TextBox
        Me.rateSecondBox2 = New System.Windows.Forms.TextBox
        Me.rateFirstBox2 = New System.Windows.Forms.TextBox
        Me.disburseLastBox2 = New System.Windows.Forms.TextBox
        Me.disburseSecondBox2 = New System.Windows.Forms.TextBox
        Me.disburseFirstBox2 = New System.Windows.Forms.TextBox
        Me.paymentDisbursementEnabledBox2 = New System.Windows.Forms.TextBox
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.FirstButton = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.CaptionLabel2 = New System.Windows.Forms.Label
        Me.WarningLabel = New System.Windows.Forms.Label
        Me.InfoLabel = New System.Windows.Forms.Label
        Me.ErrorLabel = New System.Windows.Forms.Label
        Me.NoteLabel2 = New System.Windows.Forms.Label
        Me.SubtitleLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.HeadingLabel = New System.Windows.Forms.Label
        Me.label72 = New System.Windows.Forms.Label
        Me.label62 = New System.Windows.Forms.Label
        Me.label52 = New System.Windows.Forms.Label
        Me.label44 = New System.Windows.Forms.Label
        Me.HintLabel = New System.Windows.Forms.Label
        Me.PromptLabel = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ActionButton = New System.Windows.Forms.Button
        Me.InterestLinkLabel = New System.Windows.Forms.LinkLabel
        Me.PromisesPictureBox = New System.Windows.Forms.PictureBox
        Me.PromisesLinkLabel = New System.Windows.Forms.LinkLabel
        Me.ReminderPictureBox = New System.Windows.Forms.PictureBox
        Me.ReminderPanel = New System.Windows.Forms.Panel
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.TipLabel = New System.Windows.Forms.Label
        Me.LegendLabel = New System.Windows.Forms.Label
        Me.CountLabel = New System.Windows.Forms.Label
        Me.ThirdButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.SecondButton = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.UnitLabel = New System.Windows.Forms.Label
        Me.ValueLabel = New System.Windows.Forms.Label
        Me.DetailLabel = New System.Windows.Forms.Label
        Me.SummaryLabel = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.ColumnLabel = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.FourthButton = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PromisesLetterLabel = New System.Windows.Forms.Label
        Me.BackupLabel = New System.Windows.Forms.Label
        Me.InterestDayLabel = New System.Windows.Forms.Label
        Me.PrimaryGroup = New System.Windows.Forms.GroupBox
        Me.PromisesNoteLabel = New System.Windows.Forms.Label
        Me.PromisesDateLabel = New System.Windows.Forms.Label
        Me.SecondaryGroup = New System.Windows.Forms.GroupBox
        Me.RowLabel = New System.Windows.Forms.Label
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.PromisesAmountLabel = New System.Windows.Forms.Label
        Me.PromisesHeadingLabel = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.InterestLabel = New System.Windows.Forms.Label
        Me.ReminderDaysLabel = New System.Windows.Forms.Label
        Me.ReminderTitleLabel = New System.Windows.Forms.Label
        Me.NameBox = New System.Windows.Forms.TextBox
        Me.CharBox6 = New System.Windows.Forms.TextBox
        Me.CharBox7 = New System.Windows.Forms.TextBox
        Me.CharBox8 = New System.Windows.Forms.TextBox
        Me.CharBox9 = New System.Windows.Forms.TextBox
        Me.CharBox10 = New System.Windows.Forms.TextBox
        Me.CharBox11 = New System.Windows.Forms.TextBox
        Me.CharBox12 = New System.Windows.Forms.TextBox
        Me.CharBox13 = New System.Windows.Forms.TextBox
        Me.CharBox14 = New System.Windows.Forms.TextBox
        Me.CharBox15 = New System.Windows.Forms.TextBox
        Me.CharBox16 = New System.Windows.Forms.TextBox
        Me.CharBox17 = New System.Windows.Forms.TextBox
        Me.CharBox18 = New System.Windows.Forms.TextBox
        Me.CharBox19 = New System.Windows.Forms.TextBox
        Me.CharBox20 = New System.Windows.Forms.TextBox
        Me.CharBox21 = New System.Windows.Forms.TextBox
        Me.CharBox22 = New System.Windows.Forms.TextBox
        Me.CharBox23 = New System.Windows.Forms.TextBox
        Me.CharBox24 = New System.Windows.Forms.TextBox
        Me.CharBox25 = New System.Windows.Forms.TextBox
        Me.CharBox26 = New System.Windows.Forms.TextBox
        Me.CharBox27 = New System.Windows.Forms.TextBox
        Me.CharBox28 = New System.Windows.Forms.TextBox
        Me.SearchBox = New System.Windows.Forms.TextBox
        Me.BlendPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.PrimaryGroup.SuspendLayout()
        Me.SecondaryGroup.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'BlendPanel1
        '
        Me.BlendPanel1.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SteelBlue, System.Drawing.SystemColors.Window)
        Me.BlendPanel1.Controls.Add(Me.PromisesPanel)
        Me.BlendPanel1.Controls.Add(Me.BackupLocationBox)
        Me.BlendPanel1.Controls.Add(Me.BackupBox)
        Me.BlendPanel1.Controls.Add(Me.CalculateInterestDayOfWeekBox)
        Me.BlendPanel1.Controls.Add(Me.CalculateInterestDayBox)
        Me.BlendPanel1.Controls.Add(Me.CalculateInterestBox)
        Me.BlendPanel1.Controls.Add(Me.PaymentReminderLetterNameBox)
        Me.BlendPanel1.Controls.Add(Me.PaymentReminderDaysBox)
        Me.BlendPanel1.Controls.Add(Me.PaymentReminderBox)
        Me.BlendPanel1.Controls.Add(Me.PromisesLetterNameBox)
        Me.BlendPanel1.Controls.Add(Me.SendPromisesLettersBox)
        Me.BlendPanel1.Controls.Add(Me.PromisesBox)
        Me.BlendPanel1.Controls.Add(Me.CodeBox)
        Me.BlendPanel1.Controls.Add(Me.ValueBox)
        Me.BlendPanel1.Controls.Add(Me.CoverPanel)
        Me.BlendPanel1.Controls.Add(Me.InputBox)
        Me.BlendPanel1.Controls.Add(Me.CharBox5)
        Me.BlendPanel1.Controls.Add(Me.CharBox4)
        Me.BlendPanel1.Controls.Add(Me.CharBox3)
        Me.BlendPanel1.Controls.Add(Me.CharBox2)
        Me.BlendPanel1.Controls.Add(Me.CharBox1)
        Me.BlendPanel1.Controls.Add(Me.rateSecondBox2)
        Me.BlendPanel1.Controls.Add(Me.rateFirstBox2)
        Me.BlendPanel1.Controls.Add(Me.disburseLastBox2)
        Me.BlendPanel1.Controls.Add(Me.disburseSecondBox2)
        Me.BlendPanel1.Controls.Add(Me.disburseFirstBox2)
        Me.BlendPanel1.Controls.Add(Me.paymentDisbursementEnabledBox2)
        Me.BlendPanel1.Controls.Add(Me.ImageButton1)
        Me.BlendPanel1.Controls.Add(Me.TabControl1)
        Me.BlendPanel1.Controls.Add(Me.NameBox)
        Me.BlendPanel1.Controls.Add(Me.CharBox6)
        Me.BlendPanel1.Controls.Add(Me.CharBox7)
        Me.BlendPanel1.Controls.Add(Me.CharBox8)
        Me.BlendPanel1.Controls.Add(Me.CharBox9)
        Me.BlendPanel1.Controls.Add(Me.CharBox10)
        Me.BlendPanel1.Controls.Add(Me.CharBox11)
        Me.BlendPanel1.Controls.Add(Me.CharBox12)
        Me.BlendPanel1.Controls.Add(Me.CharBox13)
        Me.BlendPanel1.Controls.Add(Me.CharBox14)
        Me.BlendPanel1.Controls.Add(Me.CharBox15)
        Me.BlendPanel1.Controls.Add(Me.CharBox16)
        Me.BlendPanel1.Controls.Add(Me.CharBox17)
        Me.BlendPanel1.Controls.Add(Me.CharBox18)
        Me.BlendPanel1.Controls.Add(Me.CharBox19)
        Me.BlendPanel1.Controls.Add(Me.CharBox20)
        Me.BlendPanel1.Controls.Add(Me.CharBox21)
        Me.BlendPanel1.Controls.Add(Me.CharBox22)
        Me.BlendPanel1.Controls.Add(Me.CharBox23)
        Me.BlendPanel1.Controls.Add(Me.CharBox24)
        Me.BlendPanel1.Controls.Add(Me.CharBox25)
        Me.BlendPanel1.Controls.Add(Me.CharBox26)
        Me.BlendPanel1.Controls.Add(Me.CharBox27)
        Me.BlendPanel1.Controls.Add(Me.CharBox28)
        Me.BlendPanel1.Controls.Add(Me.SearchBox)
        Me.BlendPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BlendPanel1.Name = StringTable.GetString(393197371)
        Me.BlendPanel1.Size = New System.Drawing.Size(856, 760)
        Me.BlendPanel1.TabIndex = 0
        '
        'PromisesPanel
        '
        Me.PromisesPanel.BackColor = System.Drawing.Color.Transparent
        Me.PromisesPanel.Location = New System.Drawing.Point(728, 88)
        Me.PromisesPanel.Name = LookupTables2.GetString(393197421)
        Me.PromisesPanel.Size = New System.Drawing.Size(104, 200)
        Me.PromisesPanel.TabIndex = 139
        '
        'BackupLocationBox
        '
        Me.BackupLocationBox.Location = New System.Drawing.Point(768, 256)
        Me.BackupLocationBox.Name = Lexicon.GetString(393197463)
        Me.BackupLocationBox.Size = New System.Drawing.Size(24, 20)
        Me.BackupLocationBox.TabIndex = 138
        Me.BackupLocationBox.Text = LookupTables5.GetString(393197341)
        '
        'BackupBox
        '
        Me.BackupBox.Location = New System.Drawing.Point(736, 256)
        Me.BackupBox.Name = Lexicon.GetString(393197462)
        Me.BackupBox.Size = New System.Drawing.Size(24, 20)
        Me.BackupBox.TabIndex = 137
        Me.BackupBox.Text = LookupTables5.GetString(393197341)
        '
        'CalculateInterestDayOfWeekBox
        '
        Me.CalculateInterestDayOfWeekBox.Location = New System.Drawing.Point(816, 224)
        Me.CalculateInterestDayOfWeekBox.Name = Lexicon.GetString(393197461)
        Me.CalculateInterestDayOfWeekBox.Size = New System.Drawing.Size(8, 20)
        Me.CalculateInterestDayOfWeekBox.TabIndex = 136
        Me.CalculateInterestDayOfWeekBox.Text = StringTable.GetString(393197363)
        '
        'CalculateInterestDayBox
        '
        Me.CalculateInterestDayBox.Location = New System.Drawing.Point(808, 224)
        Me.CalculateInterestDayBox.Name = LookupTables7.GetString(393197563)
        Me.CalculateInterestDayBox.Size = New System.Drawing.Size(8, 20)
        Me.CalculateInterestDayBox.TabIndex = 135
        Me.CalculateInterestDayBox.Text = LookupTables2.GetString(393197357)
        '
        'CalculateInterestBox
        '
        Me.CalculateInterestBox.Location = New System.Drawing.Point(800, 224)
        Me.CalculateInterestBox.Name = StringTables.GetString(1577520971)
        Me.CalculateInterestBox.Size = New System.Drawing.Size(8, 20)
        Me.CalculateInterestBox.TabIndex = 134
        Me.CalculateInterestBox.Text = LookupTables.GetString(393197369)
        '
        'PaymentReminderLetterNameBox
        '
        Me.PaymentReminderLetterNameBox.Location = New System.Drawing.Point(792, 224)
        Me.PaymentReminderLetterNameBox.Name = LookupTables3.GetString(393197462)
        Me.PaymentReminderLetterNameBox.Size = New System.Drawing.Size(8, 20)
        Me.PaymentReminderLetterNameBox.TabIndex = 133
        Me.PaymentReminderLetterNameBox.Text = LookupTables6.GetString(393197354)
        '
        'PaymentReminderDaysBox
        '
        Me.PaymentReminderDaysBox.Location = New System.Drawing.Point(784, 224)
        Me.PaymentReminderDaysBox.Name = LookupTables4.GetString(393197479)
        Me.PaymentReminderDaysBox.Size = New System.Drawing.Size(8, 20)
        Me.PaymentReminderDaysBox.TabIndex = 132
        Me.PaymentReminderDaysBox.Text = Lexicon.GetString(393197374)
        '
        'PaymentReminderBox
        '
        Me.PaymentReminderBox.Location = New System.Drawing.Point(776, 224)
        Me.PaymentReminderBox.Name = LookupTables5.GetString(393197491)
        Me.PaymentReminderBox.Size = New System.Drawing.Size(8, 20)
        Me.PaymentReminderBox.TabIndex = 131
        Me.PaymentReminderBox.Text = LookupTables7.GetString(393197369)
        '
        'PromisesLetterNameBox
        '
        Me.PromisesLetterNameBox.Location = New System.Drawing.Point(768, 224)
        Me.PromisesLetterNameBox.Name = StringTable.GetString(393197462)
        Me.PromisesLetterNameBox.Size = New System.Drawing.Size(8, 20)
        Me.PromisesLetterNameBox.TabIndex = 130
        Me.PromisesLetterNameBox.Text = StringTables.GetString(1577521140)
        '
        'SendPromisesLettersBox
        '
        Me.SendPromisesLettersBox.Location = New System.Drawing.Point(760, 224)
        Me.SendPromisesLettersBox.Name = LookupTables2.GetString(393197457)
        Me.SendPromisesLettersBox.Size = New System.Drawing.Size(8, 20)
        Me.SendPromisesLettersBox.TabIndex = 129
        Me.SendPromisesLettersBox.Text = LookupTables3.GetString(393197369)
        '
        'PromisesBox
        '
        Me.PromisesBox.Location = New System.Drawing.Point(752, 224)
        Me.PromisesBox.Name = LookupTables.GetString(393197471)
        Me.PromisesBox.Size = New System.Drawing.Size(8, 20)
        Me.PromisesBox.TabIndex = 128
        Me.PromisesBox.Text = LookupTables4.GetString(393197363)
        '
        'CodeBox
        '
        Me.CodeBox.Location = New System.Drawing.Point(744, 224)
        Me.CodeBox.Name = LookupTables6.GetString(393197494)
        Me.CodeBox.Size = New System.Drawing.Size(8, 20)
        Me.CodeBox.TabIndex = 127
        Me.CodeBox.Text = LookupTables.GetString(393197369)
        '
        'ValueBox
        '
        Me.ValueBox.Location = New System.Drawing.Point(736, 224)
        Me.ValueBox.Name = LookupTables3.GetString(393197461)
        Me.ValueBox.Size = New System.Drawing.Size(8, 20)
        Me.ValueBox.TabIndex = 126
        Me.ValueBox.Text = StringTables.GetString(1577521140)
        '
        'CoverPanel
        '
        Me.CoverPanel.BackColor = System.Drawing.Color.Transparent
        Me.CoverPanel.Location = New System.Drawing.Point(752, 296)
        Me.CoverPanel.Name = LookupTables7.GetString(393197483)
        Me.CoverPanel.Size = New System.Drawing.Size(72, 104)
        Me.CoverPanel.TabIndex = 47
        '
        'InputBox
        '
        Me.InputBox.Location = New System.Drawing.Point(760, 360)
        Me.InputBox.Name = Lexicon.GetString(393197460)
        Me.InputBox.Size = New System.Drawing.Size(8, 20)
        Me.InputBox.TabIndex = 48
        Me.InputBox.Text = LookupTables6.GetString(393197354)
        '
        'CharBox5
        '
        Me.CharBox5.Location = New System.Drawing.Point(808, 360)
        Me.CharBox5.Name = LookupTables4.GetString(393197478)
        Me.CharBox5.Size = New System.Drawing.Size(8, 20)
        Me.CharBox5.TabIndex = 46
        Me.CharBox5.Text = LookupTables3.GetString(393197369)
        '
        'CharBox4
        '
        Me.CharBox4.Location = New System.Drawing.Point(800, 360)
        Me.CharBox4.Name = LookupTables.GetString(393197470)
        Me.CharBox4.Size = New System.Drawing.Size(8, 20)
        Me.CharBox4.TabIndex = 45
        Me.CharBox4.Text = LookupTables2.GetString(393197357)
        '
        'CharBox3
        '
        Me.CharBox3.Location = New System.Drawing.Point(808, 328)
        Me.CharBox3.Name = StringTables.GetString(1577521012)
        Me.CharBox3.Size = New System.Drawing.Size(8, 20)
        Me.CharBox3.TabIndex = 44
        Me.CharBox3.Text = LookupTables7.GetString(393197369)
        '
        'CharBox2
        '
        Me.CharBox2.Location = New System.Drawing.Point(800, 328)
        Me.CharBox2.Name = StringTable.GetString(393197461)
        Me.CharBox2.Size = New System.Drawing.Size(8, 20)
        Me.CharBox2.TabIndex = 43
        Me.CharBox2.Text = LookupTables5.GetString(393197341)
        '
        'CharBox1
        '
        Me.CharBox1.Location = New System.Drawing.Point(808, 304)
        Me.CharBox1.Name = Lexicon.GetString(393197451)
        Me.CharBox1.Size = New System.Drawing.Size(8, 20)
        Me.CharBox1.TabIndex = 42
        Me.CharBox1.Text = LookupTables6.GetString(393197354)
        '
        'rateSecondBox2
        '
        Me.rateSecondBox2.Location = New System.Drawing.Point(800, 304)
        Me.rateSecondBox2.Name = LookupTables4.GetString(393197477)
        Me.rateSecondBox2.Size = New System.Drawing.Size(8, 20)
        Me.rateSecondBox2.TabIndex = 41
        Me.rateSecondBox2.Text = LookupTables3.GetString(393197369)
        '
        'rateFirstBox2
        '
        Me.rateFirstBox2.Location = New System.Drawing.Point(792, 304)
        Me.rateFirstBox2.Name = LookupTables.GetString(393197469)
        Me.rateFirstBox2.Size = New System.Drawing.Size(8, 20)
        Me.rateFirstBox2.TabIndex = 40
        Me.rateFirstBox2.Text = LookupTables2.GetString(393197357)
        '
        'disburseLastBox2
        '
        Me.disburseLastBox2.Location = New System.Drawing.Point(784, 304)
        Me.disburseLastBox2.Name = StringTables.GetString(1577521013)
        Me.disburseLastBox2.Size = New System.Drawing.Size(8, 20)
        Me.disburseLastBox2.TabIndex = 39
        Me.disburseLastBox2.Text = LookupTables7.GetString(393197369)
        '
        'disburseSecondBox2
        '
        Me.disburseSecondBox2.Location = New System.Drawing.Point(776, 304)
        Me.disburseSecondBox2.Name = StringTable.GetString(393197460)
        Me.disburseSecondBox2.Size = New System.Drawing.Size(8, 20)
        Me.disburseSecondBox2.TabIndex = 38
        Me.disburseSecondBox2.Text = LookupTables5.GetString(393197341)
        '
        'disburseFirstBox2
        '
        Me.disburseFirstBox2.Location = New System.Drawing.Point(768, 304)
        Me.disburseFirstBox2.Name = Lexicon.GetString(393197450)
        Me.disburseFirstBox2.Size = New System.Drawing.Size(8, 20)
        Me.disburseFirstBox2.TabIndex = 37
        Me.disburseFirstBox2.Text = LookupTables6.GetString(393197354)
        '
        'paymentDisbursementEnabledBox2
        '
        Me.paymentDisbursementEnabledBox2.Location = New System.Drawing.Point(760, 304)
        Me.paymentDisbursementEnabledBox2.Name = LookupTables4.GetString(393197476)
        Me.paymentDisbursementEnabledBox2.Size = New System.Drawing.Size(8, 20)
        Me.paymentDisbursementEnabledBox2.TabIndex = 36
        Me.paymentDisbursementEnabledBox2.Text = LookupTables3.GetString(393197369)
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(LookupTables.GetString(393197474)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(728, 24)
        Me.ImageButton1.Name = StringTable.GetString(393197382)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(LookupTables6.GetString(393197406)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(StringTables.GetString(1577521070)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 34
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(8, 32)
        Me.TabControl1.Name = StringTables.GetString(1577521014)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(704, 648)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.FirstButton)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = LookupTables2.GetString(393197456)
        Me.TabPage1.Size = New System.Drawing.Size(696, 622)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = Lexicon.GetString(393197449)
        '
        'FirstButton
        '
        Me.FirstButton.BackColor = System.Drawing.Color.White
        Me.FirstButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FirstButton.Font = New System.Drawing.Font(StringTable.GetString(393197356), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstButton.Location = New System.Drawing.Point(280, 496)
        Me.FirstButton.Name = LookupTables.GetString(393197468)
        Me.FirstButton.Size = New System.Drawing.Size(112, 48)
        Me.FirstButton.TabIndex = 36
        Me.FirstButton.Text = StringTable.GetString(393197451)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FooterLabel)
        Me.GroupBox1.Controls.Add(Me.CaptionLabel2)
        Me.GroupBox1.Controls.Add(Me.WarningLabel)
        Me.GroupBox1.Controls.Add(Me.InfoLabel)
        Me.GroupBox1.Controls.Add(Me.ErrorLabel)
        Me.GroupBox1.Controls.Add(Me.NoteLabel2)
        Me.GroupBox1.Controls.Add(Me.SubtitleLabel)
        Me.GroupBox1.Controls.Add(Me.TitleLabel)
        Me.GroupBox1.Controls.Add(Me.HeadingLabel)
        Me.GroupBox1.Controls.Add(Me.label72)
        Me.GroupBox1.Controls.Add(Me.label62)
        Me.GroupBox1.Controls.Add(Me.label52)
        Me.GroupBox1.Controls.Add(Me.label44)
        Me.GroupBox1.Controls.Add(Me.HintLabel)
        Me.GroupBox1.Controls.Add(Me.PromptLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(88, 80)
        Me.GroupBox1.Name = LookupTables2.GetString(393197386)
        Me.GroupBox1.Size = New System.Drawing.Size(496, 352)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'FooterLabel
        '
        Me.FooterLabel.Location = New System.Drawing.Point(328, 288)
        Me.FooterLabel.Name = LookupTables6.GetString(393197493)
        Me.FooterLabel.Size = New System.Drawing.Size(152, 24)
        Me.FooterLabel.TabIndex = 42
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CaptionLabel2
        '
        Me.CaptionLabel2.Location = New System.Drawing.Point(328, 256)
        Me.CaptionLabel2.Name = LookupTables3.GetString(393197460)
        Me.CaptionLabel2.Size = New System.Drawing.Size(152, 24)
        Me.CaptionLabel2.TabIndex = 41
        Me.CaptionLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WarningLabel
        '
        Me.WarningLabel.Location = New System.Drawing.Point(16, 288)
        Me.WarningLabel.Name = Lexicon.GetString(393197448)
        Me.WarningLabel.Size = New System.Drawing.Size(304, 24)
        Me.WarningLabel.TabIndex = 40
        '
        'InfoLabel
        '
        Me.InfoLabel.Location = New System.Drawing.Point(16, 256)
        Me.InfoLabel.Name = LookupTables6.GetString(393197492)
        Me.InfoLabel.Size = New System.Drawing.Size(304, 24)
        Me.InfoLabel.TabIndex = 39
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Location = New System.Drawing.Point(344, 128)
        Me.ErrorLabel.Name = LookupTables5.GetString(393197490)
        Me.ErrorLabel.Size = New System.Drawing.Size(40, 24)
        Me.ErrorLabel.TabIndex = 38
        Me.ErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NoteLabel2
        '
        Me.NoteLabel2.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel2.Location = New System.Drawing.Point(88, 176)
        Me.NoteLabel2.Name = LookupTables5.GetString(393197489)
        Me.NoteLabel2.Size = New System.Drawing.Size(168, 24)
        Me.NoteLabel2.TabIndex = 22
        Me.NoteLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.Location = New System.Drawing.Point(88, 128)
        Me.SubtitleLabel.Name = StringTables.GetString(1577521015)
        Me.SubtitleLabel.Size = New System.Drawing.Size(168, 24)
        Me.SubtitleLabel.TabIndex = 21
        Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(88, 80)
        Me.TitleLabel.Name = StringTables.GetString(1577521008)
        Me.TitleLabel.Size = New System.Drawing.Size(168, 24)
        Me.TitleLabel.TabIndex = 20
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HeadingLabel
        '
        Me.HeadingLabel.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadingLabel.Location = New System.Drawing.Point(16, 32)
        Me.HeadingLabel.Name = StringTables.GetString(1577521009)
        Me.HeadingLabel.Size = New System.Drawing.Size(288, 24)
        Me.HeadingLabel.TabIndex = 19
        Me.HeadingLabel.Text = LookupTables2.GetString(393197463)
        Me.HeadingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label72
        '
        Me.label72.BackColor = System.Drawing.SystemColors.Control
        Me.label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label72.Location = New System.Drawing.Point(272, 176)
        Me.label72.Name = LookupTables7.GetString(393197562)
        Me.label72.Size = New System.Drawing.Size(208, 24)
        Me.label72.TabIndex = 12
        Me.label72.Text = StringTable.GetString(393197450)
        Me.label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label62
        '
        Me.label62.Location = New System.Drawing.Point(384, 128)
        Me.label62.Name = LookupTables.GetString(393197459)
        Me.label62.Size = New System.Drawing.Size(16, 24)
        Me.label62.TabIndex = 11
        Me.label62.Text = StringTable.GetString(393197358)
        Me.label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label52
        '
        Me.label52.Location = New System.Drawing.Point(384, 80)
        Me.label52.Name = LookupTables7.GetString(393197561)
        Me.label52.Size = New System.Drawing.Size(16, 24)
        Me.label52.TabIndex = 9
        Me.label52.Text = LookupTables6.GetString(393197483)
        Me.label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label44
        '
        Me.label44.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label44.Location = New System.Drawing.Point(328, 32)
        Me.label44.Name = LookupTables5.GetString(393197488)
        Me.label44.Size = New System.Drawing.Size(96, 24)
        Me.label44.TabIndex = 7
        Me.label44.Text = LookupTables4.GetString(393197467)
        Me.label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HintLabel
        '
        Me.HintLabel.Location = New System.Drawing.Point(344, 80)
        Me.HintLabel.Name = LookupTables6.GetString(393197482)
        Me.HintLabel.Size = New System.Drawing.Size(40, 24)
        Me.HintLabel.TabIndex = 37
        Me.HintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PromptLabel
        '
        Me.PromptLabel.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel.Location = New System.Drawing.Point(304, 224)
        Me.PromptLabel.Name = StringTable.GetString(393197449)
        Me.PromptLabel.Size = New System.Drawing.Size(176, 24)
        Me.PromptLabel.TabIndex = 37
        Me.PromptLabel.Text = LookupTables7.GetString(393197560)
        Me.PromptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ActionButton)
        Me.TabPage2.Controls.Add(Me.InterestLinkLabel)
        Me.TabPage2.Controls.Add(Me.PromisesPictureBox)
        Me.TabPage2.Controls.Add(Me.PromisesLinkLabel)
        Me.TabPage2.Controls.Add(Me.ReminderPictureBox)
        Me.TabPage2.Controls.Add(Me.ReminderPanel)
        Me.TabPage2.Controls.Add(Me.StatusLabel)
        Me.TabPage2.Controls.Add(Me.TipLabel)
        Me.TabPage2.Controls.Add(Me.LegendLabel)
        Me.TabPage2.Controls.Add(Me.CountLabel)
        Me.TabPage2.Controls.Add(Me.ThirdButton)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = LookupTables4.GetString(393197466)
        Me.TabPage2.Size = New System.Drawing.Size(696, 622)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = LookupTables2.GetString(393197462)
        '
        'ActionButton
        '
        Me.ActionButton.BackColor = System.Drawing.Color.Gainsboro
        Me.ActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton.Location = New System.Drawing.Point(216, 488)
        Me.ActionButton.Name = LookupTables5.GetString(393197370)
        Me.ActionButton.Size = New System.Drawing.Size(240, 48)
        Me.ActionButton.TabIndex = 146
        Me.ActionButton.Text = LookupTables2.GetString(393197461)
        '
        'InterestLinkLabel
        '
        Me.InterestLinkLabel.Location = New System.Drawing.Point(208, 584)
        Me.InterestLinkLabel.Name = StringTables.GetString(1577521010)
        Me.InterestLinkLabel.Size = New System.Drawing.Size(256, 16)
        Me.InterestLinkLabel.TabIndex = 145
        Me.InterestLinkLabel.TabStop = True
        Me.InterestLinkLabel.Text = StringTables.GetString(1577521011)
        Me.InterestLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PromisesPictureBox
        '
        Me.PromisesPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PromisesPictureBox.Image = CType(resources.GetObject(Lexicon.GetString(393197455)), System.Drawing.Image)
        Me.PromisesPictureBox.Location = New System.Drawing.Point(176, 360)
        Me.PromisesPictureBox.Name = LookupTables5.GetString(393197495)
        Me.PromisesPictureBox.Size = New System.Drawing.Size(320, 88)
        Me.PromisesPictureBox.TabIndex = 144
        Me.PromisesPictureBox.TabStop = False
        '
        'PromisesLinkLabel
        '
        Me.PromisesLinkLabel.Location = New System.Drawing.Point(208, 304)
        Me.PromisesLinkLabel.Name = StringTable.GetString(393197448)
        Me.PromisesLinkLabel.Size = New System.Drawing.Size(256, 16)
        Me.PromisesLinkLabel.TabIndex = 143
        Me.PromisesLinkLabel.TabStop = True
        Me.PromisesLinkLabel.Text = StringTable.GetString(393197455)
        Me.PromisesLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReminderPictureBox
        '
        Me.ReminderPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReminderPictureBox.Image = CType(resources.GetObject(LookupTables4.GetString(393197465)), System.Drawing.Image)
        Me.ReminderPictureBox.Location = New System.Drawing.Point(224, 8)
        Me.ReminderPictureBox.Name = LookupTables3.GetString(393197451)
        Me.ReminderPictureBox.Size = New System.Drawing.Size(224, 64)
        Me.ReminderPictureBox.TabIndex = 142
        Me.ReminderPictureBox.TabStop = False
        '
        'ReminderPanel
        '
        Me.ReminderPanel.BackColor = System.Drawing.Color.Black
        Me.ReminderPanel.Location = New System.Drawing.Point(0, 344)
        Me.ReminderPanel.Name = StringTables.GetString(1577521020)
        Me.ReminderPanel.Size = New System.Drawing.Size(696, 8)
        Me.ReminderPanel.TabIndex = 141
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font(LookupTables5.GetString(393197494), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(56, 208)
        Me.StatusLabel.Name = Lexicon.GetString(393197454)
        Me.StatusLabel.Size = New System.Drawing.Size(576, 24)
        Me.StatusLabel.TabIndex = 137
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TipLabel
        '
        Me.TipLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipLabel.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipLabel.Location = New System.Drawing.Point(216, 136)
        Me.TipLabel.Name = LookupTables6.GetString(393197481)
        Me.TipLabel.Size = New System.Drawing.Size(240, 24)
        Me.TipLabel.TabIndex = 136
        Me.TipLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LegendLabel
        '
        Me.LegendLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LegendLabel.Font = New System.Drawing.Font(StringTable.GetString(393197356), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegendLabel.Location = New System.Drawing.Point(216, 96)
        Me.LegendLabel.Name = LookupTables7.GetString(393197567)
        Me.LegendLabel.Size = New System.Drawing.Size(240, 24)
        Me.LegendLabel.TabIndex = 135
        Me.LegendLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CountLabel
        '
        Me.CountLabel.Font = New System.Drawing.Font(Lexicon.GetString(393197453), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel.Location = New System.Drawing.Point(56, 176)
        Me.CountLabel.Name = LookupTables5.GetString(393197493)
        Me.CountLabel.Size = New System.Drawing.Size(576, 24)
        Me.CountLabel.TabIndex = 134
        Me.CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ThirdButton
        '
        Me.ThirdButton.BackColor = System.Drawing.Color.Yellow
        Me.ThirdButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ThirdButton.Font = New System.Drawing.Font(StringTable.GetString(393197356), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdButton.Location = New System.Drawing.Point(216, 240)
        Me.ThirdButton.Name = LookupTables.GetString(393197458)
        Me.ThirdButton.Size = New System.Drawing.Size(240, 48)
        Me.ThirdButton.TabIndex = 37
        Me.ThirdButton.Text = LookupTables3.GetString(393197450)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(160, 96)
        Me.Label1.Name = LookupTables7.GetString(393197566)
        Me.Label1.Size = New System.Drawing.Size(48, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = Lexicon.GetString(393197452)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(144, 136)
        Me.Label2.Name = StringTables.GetString(1577521094)
        Me.Label2.Size = New System.Drawing.Size(64, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = LookupTables7.GetString(393197565)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SecondButton)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = StringTable.GetString(393197454)
        Me.TabPage3.Size = New System.Drawing.Size(696, 622)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = LookupTables6.GetString(393197480)
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.White
        Me.SecondButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SecondButton.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondButton.Location = New System.Drawing.Point(280, 496)
        Me.SecondButton.Name = LookupTables2.GetString(393197460)
        Me.SecondButton.Size = New System.Drawing.Size(112, 48)
        Me.SecondButton.TabIndex = 37
        Me.SecondButton.Text = LookupTables5.GetString(393197492)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UnitLabel)
        Me.GroupBox2.Controls.Add(Me.ValueLabel)
        Me.GroupBox2.Controls.Add(Me.DetailLabel)
        Me.GroupBox2.Controls.Add(Me.SummaryLabel)
        Me.GroupBox2.Controls.Add(Me.TotalLabel)
        Me.GroupBox2.Controls.Add(Me.MessageLabel)
        Me.GroupBox2.Controls.Add(Me.ColumnLabel)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 88)
        Me.GroupBox2.Name = Lexicon.GetString(393197315)
        Me.GroupBox2.Size = New System.Drawing.Size(624, 320)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'UnitLabel
        '
        Me.UnitLabel.Font = New System.Drawing.Font(LookupTables7.GetString(393197564), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitLabel.Location = New System.Drawing.Point(16, 280)
        Me.UnitLabel.Name = StringTable.GetString(393197453)
        Me.UnitLabel.Size = New System.Drawing.Size(584, 24)
        Me.UnitLabel.TabIndex = 133
        Me.UnitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValueLabel
        '
        Me.ValueLabel.Font = New System.Drawing.Font(LookupTables5.GetString(393197483), 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.Location = New System.Drawing.Point(16, 232)
        Me.ValueLabel.Name = Lexicon.GetString(393197443)
        Me.ValueLabel.Size = New System.Drawing.Size(584, 24)
        Me.ValueLabel.TabIndex = 132
        Me.ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DetailLabel
        '
        Me.DetailLabel.Font = New System.Drawing.Font(LookupTables6.GetString(393197487), 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailLabel.Location = New System.Drawing.Point(16, 200)
        Me.DetailLabel.Name = LookupTables4.GetString(393197464)
        Me.DetailLabel.Size = New System.Drawing.Size(584, 24)
        Me.DetailLabel.TabIndex = 131
        Me.DetailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SummaryLabel
        '
        Me.SummaryLabel.Font = New System.Drawing.Font(LookupTables3.GetString(393197449), 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryLabel.Location = New System.Drawing.Point(16, 168)
        Me.SummaryLabel.Name = LookupTables.GetString(393197457)
        Me.SummaryLabel.Size = New System.Drawing.Size(584, 24)
        Me.SummaryLabel.TabIndex = 130
        Me.SummaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalLabel
        '
        Me.TotalLabel.Font = New System.Drawing.Font(LookupTables2.GetString(393197451), 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(16, 136)
        Me.TotalLabel.Name = StringTables.GetString(1577521097)
        Me.TotalLabel.Size = New System.Drawing.Size(584, 24)
        Me.TotalLabel.TabIndex = 129
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageLabel
        '
        Me.MessageLabel.Font = New System.Drawing.Font(LookupTables7.GetString(393197555), 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(16, 104)
        Me.MessageLabel.Name = LookupTables6.GetString(393197344)
        Me.MessageLabel.Size = New System.Drawing.Size(584, 24)
        Me.MessageLabel.TabIndex = 128
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColumnLabel
        '
        Me.ColumnLabel.Font = New System.Drawing.Font(LookupTables.GetString(393197456), 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnLabel.Location = New System.Drawing.Point(16, 72)
        Me.ColumnLabel.Name = StringTable.GetString(393197439)
        Me.ColumnLabel.Size = New System.Drawing.Size(584, 24)
        Me.ColumnLabel.TabIndex = 127
        Me.ColumnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(240, 32)
        Me.Label3.Name = LookupTables3.GetString(393197448)
        Me.Label3.Size = New System.Drawing.Size(136, 16)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = LookupTables.GetString(393197463)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.FourthButton)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.PrimaryGroup)
        Me.TabPage4.Controls.Add(Me.SecondaryGroup)
        Me.TabPage4.Controls.Add(Me.OptionsGroup)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = LookupTables5.GetString(393197482)
        Me.TabPage4.Size = New System.Drawing.Size(696, 622)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = LookupTables.GetString(393197462)
        '
        'FourthButton
        '
        Me.FourthButton.BackColor = System.Drawing.Color.White
        Me.FourthButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FourthButton.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthButton.Location = New System.Drawing.Point(304, 552)
        Me.FourthButton.Name = StringTable.GetString(393197452)
        Me.FourthButton.Size = New System.Drawing.Size(112, 48)
        Me.FourthButton.TabIndex = 37
        Me.FourthButton.Text = LookupTables4.GetString(393197471)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PromisesLetterLabel)
        Me.GroupBox3.Controls.Add(Me.BackupLabel)
        Me.GroupBox3.Controls.Add(Me.InterestDayLabel)
        Me.GroupBox3.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 304)
        Me.GroupBox3.Name = LookupTables.GetString(393197461)
        Me.GroupBox3.Size = New System.Drawing.Size(344, 208)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = LookupTables.GetString(393197460)
        '
        'PromisesLetterLabel
        '
        Me.PromisesLetterLabel.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromisesLetterLabel.Location = New System.Drawing.Point(8, 128)
        Me.PromisesLetterLabel.Name = LookupTables.GetString(393197451)
        Me.PromisesLetterLabel.Size = New System.Drawing.Size(328, 24)
        Me.PromisesLetterLabel.TabIndex = 6
        '
        'BackupLabel
        '
        Me.BackupLabel.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupLabel.Location = New System.Drawing.Point(8, 88)
        Me.BackupLabel.Name = LookupTables3.GetString(393197455)
        Me.BackupLabel.Size = New System.Drawing.Size(328, 24)
        Me.BackupLabel.TabIndex = 5
        '
        'InterestDayLabel
        '
        Me.InterestDayLabel.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestDayLabel.Location = New System.Drawing.Point(8, 48)
        Me.InterestDayLabel.Name = LookupTables.GetString(393197450)
        Me.InterestDayLabel.Size = New System.Drawing.Size(328, 24)
        Me.InterestDayLabel.TabIndex = 4
        '
        'PrimaryGroup
        '
        Me.PrimaryGroup.Controls.Add(Me.PromisesNoteLabel)
        Me.PrimaryGroup.Controls.Add(Me.PromisesDateLabel)
        Me.PrimaryGroup.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryGroup.Location = New System.Drawing.Point(368, 48)
        Me.PrimaryGroup.Name = LookupTables5.GetString(393197481)
        Me.PrimaryGroup.Size = New System.Drawing.Size(320, 160)
        Me.PrimaryGroup.TabIndex = 14
        Me.PrimaryGroup.TabStop = False
        Me.PrimaryGroup.Text = LookupTables5.GetString(393197480)
        '
        'PromisesNoteLabel
        '
        Me.PromisesNoteLabel.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromisesNoteLabel.Location = New System.Drawing.Point(8, 56)
        Me.PromisesNoteLabel.Name = LookupTables.GetString(393197380)
        Me.PromisesNoteLabel.Size = New System.Drawing.Size(304, 24)
        Me.PromisesNoteLabel.TabIndex = 8
        '
        'PromisesDateLabel
        '
        Me.PromisesDateLabel.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromisesDateLabel.Location = New System.Drawing.Point(8, 24)
        Me.PromisesDateLabel.Name = LookupTables3.GetString(393197480)
        Me.PromisesDateLabel.Size = New System.Drawing.Size(304, 24)
        Me.PromisesDateLabel.TabIndex = 7
        '
        'SecondaryGroup
        '
        Me.SecondaryGroup.Controls.Add(Me.RowLabel)
        Me.SecondaryGroup.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondaryGroup.Location = New System.Drawing.Point(8, 48)
        Me.SecondaryGroup.Name = StringTable.GetString(393197443)
        Me.SecondaryGroup.Size = New System.Drawing.Size(344, 64)
        Me.SecondaryGroup.TabIndex = 15
        Me.SecondaryGroup.TabStop = False
        Me.SecondaryGroup.Text = LookupTables6.GetString(393197485)
        '
        'RowLabel
        '
        Me.RowLabel.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowLabel.Location = New System.Drawing.Point(8, 24)
        Me.RowLabel.Name = StringTables.GetString(1577521133)
        Me.RowLabel.Size = New System.Drawing.Size(328, 24)
        Me.RowLabel.TabIndex = 0
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.PromisesAmountLabel)
        Me.OptionsGroup.Controls.Add(Me.PromisesHeadingLabel)
        Me.OptionsGroup.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroup.Location = New System.Drawing.Point(368, 224)
        Me.OptionsGroup.Name = StringTable.GetString(393197442)
        Me.OptionsGroup.Size = New System.Drawing.Size(320, 176)
        Me.OptionsGroup.TabIndex = 13
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = StringTable.GetString(393197441)
        '
        'PromisesAmountLabel
        '
        Me.PromisesAmountLabel.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromisesAmountLabel.Location = New System.Drawing.Point(8, 64)
        Me.PromisesAmountLabel.Name = LookupTables6.GetString(393197484)
        Me.PromisesAmountLabel.Size = New System.Drawing.Size(304, 24)
        Me.PromisesAmountLabel.TabIndex = 10
        '
        'PromisesHeadingLabel
        '
        Me.PromisesHeadingLabel.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromisesHeadingLabel.Location = New System.Drawing.Point(8, 32)
        Me.PromisesHeadingLabel.Name = LookupTables3.GetString(393197454)
        Me.PromisesHeadingLabel.Size = New System.Drawing.Size(304, 24)
        Me.PromisesHeadingLabel.TabIndex = 9
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.InterestLabel)
        Me.GroupBox4.Controls.Add(Me.ReminderDaysLabel)
        Me.GroupBox4.Controls.Add(Me.ReminderTitleLabel)
        Me.GroupBox4.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox4.Name = LookupTables.GetString(393197449)
        Me.GroupBox4.Size = New System.Drawing.Size(344, 152)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = LookupTables.GetString(393197448)
        '
        'InterestLabel
        '
        Me.InterestLabel.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestLabel.Location = New System.Drawing.Point(8, 104)
        Me.InterestLabel.Name = LookupTables7.GetString(393197459)
        Me.InterestLabel.Size = New System.Drawing.Size(328, 24)
        Me.InterestLabel.TabIndex = 3
        '
        'ReminderDaysLabel
        '
        Me.ReminderDaysLabel.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReminderDaysLabel.Location = New System.Drawing.Point(8, 72)
        Me.ReminderDaysLabel.Name = StringTable.GetString(393197440)
        Me.ReminderDaysLabel.Size = New System.Drawing.Size(328, 24)
        Me.ReminderDaysLabel.TabIndex = 2
        '
        'ReminderTitleLabel
        '
        Me.ReminderTitleLabel.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReminderTitleLabel.Location = New System.Drawing.Point(8, 40)
        Me.ReminderTitleLabel.Name = LookupTables7.GetString(393197554)
        Me.ReminderTitleLabel.Size = New System.Drawing.Size(328, 24)
        Me.ReminderTitleLabel.TabIndex = 1
        '
        'NameBox
        '
        Me.NameBox.Location = New System.Drawing.Point(736, 96)
        Me.NameBox.Name = LookupTables7.GetString(393197553)
        Me.NameBox.Size = New System.Drawing.Size(8, 20)
        Me.NameBox.TabIndex = 92
        Me.NameBox.Text = Lexicon.GetString(393197374)
        '
        'CharBox6
        '
        Me.CharBox6.Location = New System.Drawing.Point(744, 96)
        Me.CharBox6.Name = LookupTables.GetString(393197455)
        Me.CharBox6.Size = New System.Drawing.Size(8, 20)
        Me.CharBox6.TabIndex = 93
        Me.CharBox6.Text = LookupTables2.GetString(393197357)
        '
        'CharBox7
        '
        Me.CharBox7.Location = New System.Drawing.Point(752, 96)
        Me.CharBox7.Name = LookupTables5.GetString(393197487)
        Me.CharBox7.Size = New System.Drawing.Size(8, 20)
        Me.CharBox7.TabIndex = 94
        Me.CharBox7.Text = LookupTables4.GetString(393197363)
        '
        'CharBox8
        '
        Me.CharBox8.Location = New System.Drawing.Point(760, 96)
        Me.CharBox8.Name = StringTables.GetString(1577521022)
        Me.CharBox8.Size = New System.Drawing.Size(8, 20)
        Me.CharBox8.TabIndex = 95
        Me.CharBox8.Text = LookupTables7.GetString(393197369)
        '
        'CharBox9
        '
        Me.CharBox9.Location = New System.Drawing.Point(768, 96)
        Me.CharBox9.Name = LookupTables6.GetString(393197475)
        Me.CharBox9.Size = New System.Drawing.Size(8, 20)
        Me.CharBox9.TabIndex = 96
        Me.CharBox9.Text = LookupTables.GetString(393197369)
        '
        'CharBox10
        '
        Me.CharBox10.Location = New System.Drawing.Point(776, 96)
        Me.CharBox10.Name = StringTable.GetString(393197447)
        Me.CharBox10.Size = New System.Drawing.Size(8, 20)
        Me.CharBox10.TabIndex = 97
        Me.CharBox10.Text = LookupTables5.GetString(393197341)
        '
        'CharBox11
        '
        Me.CharBox11.Location = New System.Drawing.Point(736, 128)
        Me.CharBox11.Name = Lexicon.GetString(393197442)
        Me.CharBox11.ReadOnly = True
        Me.CharBox11.Size = New System.Drawing.Size(8, 20)
        Me.CharBox11.TabIndex = 102
        Me.CharBox11.Text = LookupTables2.GetString(393197357)
        '
        'CharBox12
        '
        Me.CharBox12.Location = New System.Drawing.Point(744, 128)
        Me.CharBox12.Name = StringTables.GetString(1577521023)
        Me.CharBox12.ReadOnly = True
        Me.CharBox12.Size = New System.Drawing.Size(8, 20)
        Me.CharBox12.TabIndex = 111
        Me.CharBox12.Text = LookupTables6.GetString(393197354)
        '
        'CharBox13
        '
        Me.CharBox13.Location = New System.Drawing.Point(752, 128)
        Me.CharBox13.Name = LookupTables4.GetString(393197470)
        Me.CharBox13.ReadOnly = True
        Me.CharBox13.Size = New System.Drawing.Size(8, 20)
        Me.CharBox13.TabIndex = 112
        Me.CharBox13.Text = LookupTables7.GetString(393197369)
        '
        'CharBox14
        '
        Me.CharBox14.Location = New System.Drawing.Point(760, 128)
        Me.CharBox14.Name = StringTable.GetString(393197446)
        Me.CharBox14.ReadOnly = True
        Me.CharBox14.Size = New System.Drawing.Size(8, 20)
        Me.CharBox14.TabIndex = 113
        Me.CharBox14.Text = LookupTables3.GetString(393197369)
        '
        'CharBox15
        '
        Me.CharBox15.Location = New System.Drawing.Point(768, 128)
        Me.CharBox15.Name = LookupTables.GetString(393197496)
        Me.CharBox15.ReadOnly = True
        Me.CharBox15.Size = New System.Drawing.Size(8, 20)
        Me.CharBox15.TabIndex = 114
        Me.CharBox15.Text = LookupTables5.GetString(393197341)
        '
        'CharBox16
        '
        Me.CharBox16.Location = New System.Drawing.Point(776, 128)
        Me.CharBox16.Name = Lexicon.GetString(393197441)
        Me.CharBox16.ReadOnly = True
        Me.CharBox16.Size = New System.Drawing.Size(8, 20)
        Me.CharBox16.TabIndex = 115
        Me.CharBox16.Text = LookupTables2.GetString(393197357)
        '
        'CharBox17
        '
        Me.CharBox17.Location = New System.Drawing.Point(736, 160)
        Me.CharBox17.Name = StringTables.GetString(1577521016)
        Me.CharBox17.ReadOnly = True
        Me.CharBox17.Size = New System.Drawing.Size(8, 20)
        Me.CharBox17.TabIndex = 104
        Me.CharBox17.Text = LookupTables6.GetString(393197354)
        '
        'CharBox18
        '
        Me.CharBox18.Location = New System.Drawing.Point(744, 160)
        Me.CharBox18.Name = LookupTables4.GetString(393197469)
        Me.CharBox18.ReadOnly = True
        Me.CharBox18.Size = New System.Drawing.Size(8, 20)
        Me.CharBox18.TabIndex = 116
        Me.CharBox18.Text = LookupTables7.GetString(393197369)
        '
        'CharBox19
        '
        Me.CharBox19.Location = New System.Drawing.Point(752, 160)
        Me.CharBox19.Name = StringTable.GetString(393197445)
        Me.CharBox19.ReadOnly = True
        Me.CharBox19.Size = New System.Drawing.Size(8, 20)
        Me.CharBox19.TabIndex = 117
        Me.CharBox19.Text = LookupTables3.GetString(393197369)
        '
        'CharBox20
        '
        Me.CharBox20.Location = New System.Drawing.Point(760, 160)
        Me.CharBox20.Name = LookupTables.GetString(393197497)
        Me.CharBox20.ReadOnly = True
        Me.CharBox20.Size = New System.Drawing.Size(8, 20)
        Me.CharBox20.TabIndex = 118
        Me.CharBox20.Text = LookupTables5.GetString(393197341)
        '
        'CharBox21
        '
        Me.CharBox21.Location = New System.Drawing.Point(768, 160)
        Me.CharBox21.Name = Lexicon.GetString(393197440)
        Me.CharBox21.ReadOnly = True
        Me.CharBox21.Size = New System.Drawing.Size(8, 20)
        Me.CharBox21.TabIndex = 119
        Me.CharBox21.Text = LookupTables2.GetString(393197357)
        '
        'CharBox22
        '
        Me.CharBox22.Location = New System.Drawing.Point(776, 160)
        Me.CharBox22.Name = StringTables.GetString(1577521017)
        Me.CharBox22.ReadOnly = True
        Me.CharBox22.Size = New System.Drawing.Size(8, 20)
        Me.CharBox22.TabIndex = 120
        Me.CharBox22.Text = LookupTables6.GetString(393197354)
        '
        'CharBox23
        '
        Me.CharBox23.Location = New System.Drawing.Point(736, 192)
        Me.CharBox23.Name = LookupTables4.GetString(393197468)
        Me.CharBox23.ReadOnly = True
        Me.CharBox23.Size = New System.Drawing.Size(8, 20)
        Me.CharBox23.TabIndex = 105
        Me.CharBox23.Text = LookupTables7.GetString(393197369)
        '
        'CharBox24
        '
        Me.CharBox24.Location = New System.Drawing.Point(744, 192)
        Me.CharBox24.Name = StringTable.GetString(393197444)
        Me.CharBox24.ReadOnly = True
        Me.CharBox24.Size = New System.Drawing.Size(8, 20)
        Me.CharBox24.TabIndex = 121
        Me.CharBox24.Text = LookupTables3.GetString(393197369)
        '
        'CharBox25
        '
        Me.CharBox25.Location = New System.Drawing.Point(752, 192)
        Me.CharBox25.Name = LookupTables.GetString(393197454)
        Me.CharBox25.ReadOnly = True
        Me.CharBox25.Size = New System.Drawing.Size(8, 20)
        Me.CharBox25.TabIndex = 122
        Me.CharBox25.Text = LookupTables5.GetString(393197341)
        '
        'CharBox26
        '
        Me.CharBox26.Location = New System.Drawing.Point(760, 192)
        Me.CharBox26.Name = Lexicon.GetString(393197447)
        Me.CharBox26.ReadOnly = True
        Me.CharBox26.Size = New System.Drawing.Size(8, 20)
        Me.CharBox26.TabIndex = 123
        Me.CharBox26.Text = LookupTables2.GetString(393197357)
        '
        'CharBox27
        '
        Me.CharBox27.Location = New System.Drawing.Point(768, 192)
        Me.CharBox27.Name = StringTables.GetString(1577521018)
        Me.CharBox27.ReadOnly = True
        Me.CharBox27.Size = New System.Drawing.Size(8, 20)
        Me.CharBox27.TabIndex = 124
        Me.CharBox27.Text = LookupTables6.GetString(393197354)
        '
        'CharBox28
        '
        Me.CharBox28.Location = New System.Drawing.Point(776, 192)
        Me.CharBox28.Name = LookupTables4.GetString(393197459)
        Me.CharBox28.ReadOnly = True
        Me.CharBox28.Size = New System.Drawing.Size(8, 20)
        Me.CharBox28.TabIndex = 125
        Me.CharBox28.Text = LookupTables7.GetString(393197369)
        '
        'SearchBox
        '
        Me.SearchBox.Location = New System.Drawing.Point(816, 96)
        Me.SearchBox.Name = LookupTables6.GetString(393197474)
        Me.SearchBox.Size = New System.Drawing.Size(8, 20)
        Me.SearchBox.TabIndex = 37
        Me.SearchBox.Text = LookupTables.GetString(393197369)
        '
        'SettingsForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(180, 28)
        Me.Name = LookupTables4.GetString(393197458)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BlendPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.PrimaryGroup.ResumeLayout(False)
        Me.SecondaryGroup.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.CompanyNameBox = New System.Windows.Forms.TextBox()
        Me.PostalCodeBox = New System.Windows.Forms.TextBox()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.ContactBox = New System.Windows.Forms.TextBox()
        Me.EmailBox = New System.Windows.Forms.TextBox()
        Me.UserCountBox = New System.Windows.Forms.TextBox()
        Me.CategoryBox = New System.Windows.Forms.TextBox()
        Me.LegalRepBox = New System.Windows.Forms.TextBox()
        Me.StartDateBox = New System.Windows.Forms.TextBox()
        Me.EndDateBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor1NameBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor1DocBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor1PhoneBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor1AddressBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2NameBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2DocBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2PhoneBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2AddressBox = New System.Windows.Forms.TextBox()
        Me.TaxBox = New System.Windows.Forms.TextBox()
        Me.LiabilitiesAreaBox = New System.Windows.Forms.TextBox()
        Me.LawyerAreaBox = New System.Windows.Forms.TextBox()
        Me.CoordinatorAreaBox = New System.Windows.Forms.TextBox()
        Me.AdvisorBox = New System.Windows.Forms.TextBox()
        Me.SalesAdvisorBox = New System.Windows.Forms.TextBox()
        Me.TotalToPayBox = New System.Windows.Forms.TextBox()
        Me.PortfolioTotalBox = New System.Windows.Forms.TextBox()
        Me.CompanyNameBox.Name = "CompanyNameBox"
        Me.CompanyNameBox.Location = New System.Drawing.Point(10, 560)
        Me.CompanyNameBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CompanyNameBox)
        Me.PostalCodeBox.Name = "PostalCodeBox"
        Me.PostalCodeBox.Location = New System.Drawing.Point(180, 560)
        Me.PostalCodeBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.PostalCodeBox)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Location = New System.Drawing.Point(350, 560)
        Me.PhoneBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.PhoneBox)
        Me.ContactBox.Name = "ContactBox"
        Me.ContactBox.Location = New System.Drawing.Point(520, 560)
        Me.ContactBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.ContactBox)
        Me.EmailBox.Name = "EmailBox"
        Me.EmailBox.Location = New System.Drawing.Point(10, 586)
        Me.EmailBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.EmailBox)
        Me.UserCountBox.Name = "UserCountBox"
        Me.UserCountBox.Location = New System.Drawing.Point(180, 586)
        Me.UserCountBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.UserCountBox)
        Me.CategoryBox.Name = "CategoryBox"
        Me.CategoryBox.Location = New System.Drawing.Point(350, 586)
        Me.CategoryBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CategoryBox)
        Me.LegalRepBox.Name = "LegalRepBox"
        Me.LegalRepBox.Location = New System.Drawing.Point(520, 586)
        Me.LegalRepBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.LegalRepBox)
        Me.StartDateBox.Name = "StartDateBox"
        Me.StartDateBox.Location = New System.Drawing.Point(10, 612)
        Me.StartDateBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.StartDateBox)
        Me.EndDateBox.Name = "EndDateBox"
        Me.EndDateBox.Location = New System.Drawing.Point(180, 612)
        Me.EndDateBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.EndDateBox)
        Me.CoDebtor1NameBox.Name = "CoDebtor1NameBox"
        Me.CoDebtor1NameBox.Location = New System.Drawing.Point(350, 612)
        Me.CoDebtor1NameBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CoDebtor1NameBox)
        Me.CoDebtor1DocBox.Name = "CoDebtor1DocBox"
        Me.CoDebtor1DocBox.Location = New System.Drawing.Point(520, 612)
        Me.CoDebtor1DocBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CoDebtor1DocBox)
        Me.CoDebtor1PhoneBox.Name = "CoDebtor1PhoneBox"
        Me.CoDebtor1PhoneBox.Location = New System.Drawing.Point(10, 638)
        Me.CoDebtor1PhoneBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CoDebtor1PhoneBox)
        Me.CoDebtor1AddressBox.Name = "CoDebtor1AddressBox"
        Me.CoDebtor1AddressBox.Location = New System.Drawing.Point(180, 638)
        Me.CoDebtor1AddressBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CoDebtor1AddressBox)
        Me.CoDebtor2NameBox.Name = "CoDebtor2NameBox"
        Me.CoDebtor2NameBox.Location = New System.Drawing.Point(350, 638)
        Me.CoDebtor2NameBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CoDebtor2NameBox)
        Me.CoDebtor2DocBox.Name = "CoDebtor2DocBox"
        Me.CoDebtor2DocBox.Location = New System.Drawing.Point(520, 638)
        Me.CoDebtor2DocBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CoDebtor2DocBox)
        Me.CoDebtor2PhoneBox.Name = "CoDebtor2PhoneBox"
        Me.CoDebtor2PhoneBox.Location = New System.Drawing.Point(10, 664)
        Me.CoDebtor2PhoneBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CoDebtor2PhoneBox)
        Me.CoDebtor2AddressBox.Name = "CoDebtor2AddressBox"
        Me.CoDebtor2AddressBox.Location = New System.Drawing.Point(180, 664)
        Me.CoDebtor2AddressBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CoDebtor2AddressBox)
        Me.TaxBox.Name = "TaxBox"
        Me.TaxBox.Location = New System.Drawing.Point(350, 664)
        Me.TaxBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.TaxBox)
        Me.LiabilitiesAreaBox.Name = "LiabilitiesAreaBox"
        Me.LiabilitiesAreaBox.Location = New System.Drawing.Point(520, 664)
        Me.LiabilitiesAreaBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.LiabilitiesAreaBox)
        Me.LawyerAreaBox.Name = "LawyerAreaBox"
        Me.LawyerAreaBox.Location = New System.Drawing.Point(10, 690)
        Me.LawyerAreaBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.LawyerAreaBox)
        Me.CoordinatorAreaBox.Name = "CoordinatorAreaBox"
        Me.CoordinatorAreaBox.Location = New System.Drawing.Point(180, 690)
        Me.CoordinatorAreaBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.CoordinatorAreaBox)
        Me.AdvisorBox.Name = "AdvisorBox"
        Me.AdvisorBox.Location = New System.Drawing.Point(350, 690)
        Me.AdvisorBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.AdvisorBox)
        Me.SalesAdvisorBox.Name = "SalesAdvisorBox"
        Me.SalesAdvisorBox.Location = New System.Drawing.Point(520, 690)
        Me.SalesAdvisorBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.SalesAdvisorBox)
        Me.TotalToPayBox.Name = "TotalToPayBox"
        Me.TotalToPayBox.Location = New System.Drawing.Point(10, 716)
        Me.TotalToPayBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.TotalToPayBox)
        Me.PortfolioTotalBox.Name = "PortfolioTotalBox"
        Me.PortfolioTotalBox.Location = New System.Drawing.Point(180, 716)
        Me.PortfolioTotalBox.Size = New System.Drawing.Size(140, 20)
        Me.TabPage1.Controls.Add(Me.PortfolioTotalBox)
        Me.TabPage1.AutoScroll = True
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
