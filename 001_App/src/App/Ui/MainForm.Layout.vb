Imports App.Lookup
Imports Messages

Namespace App.Ui
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.FilterTextBox2 = New System.Windows.Forms.TextBox
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.FilterGroup = New System.Windows.Forms.GroupBox
        Me.BankPhoneBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.BankZipBox = New System.Windows.Forms.TextBox
        Me.ValueLabel = New System.Windows.Forms.Label
        Me.BankStateBox = New System.Windows.Forms.TextBox
        Me.UnitLabel = New System.Windows.Forms.Label
        Me.BankCityBox = New System.Windows.Forms.TextBox
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.BankAddressBox = New System.Windows.Forms.TextBox
        Me.HintLabel = New System.Windows.Forms.Label
        Me.BankNameBox = New System.Windows.Forms.TextBox
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.OptionsGroup2 = New System.Windows.Forms.GroupBox
        Me.OptionAllRadio = New System.Windows.Forms.RadioButton
        Me.SearchTextBox2 = New System.Windows.Forms.TextBox
        Me.OptionPagesRadio = New System.Windows.Forms.RadioButton
        Me.OptionSelectedRadio = New System.Windows.Forms.RadioButton
        Me.OptionNoneRadio = New System.Windows.Forms.RadioButton
        Me.OptionDefaultRadio = New System.Windows.Forms.RadioButton
        Me.SettingsGroup = New System.Windows.Forms.GroupBox
        Me.CheckZipBox = New System.Windows.Forms.TextBox
        Me.StatusLabel2 = New System.Windows.Forms.Label
        Me.CheckStateBox = New System.Windows.Forms.TextBox
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.CheckCityBox = New System.Windows.Forms.TextBox
        Me.PathLabel = New System.Windows.Forms.Label
        Me.CheckAddressBox = New System.Windows.Forms.TextBox
        Me.CountLabel2 = New System.Windows.Forms.Label
        Me.SaveButton2 = New System.Windows.Forms.Button
        Me.CheckNameBox = New System.Windows.Forms.TextBox
        Me.ErrorLabel2 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.HeaderLabel2 = New System.Windows.Forms.Label
        Me.CodeTextBox = New System.Windows.Forms.TextBox
        Me.SubtitleLabel = New System.Windows.Forms.Label
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.FooterLabel2 = New System.Windows.Forms.Label
        Me.CountryTextBox = New System.Windows.Forms.TextBox
        Me.NoteLabel2 = New System.Windows.Forms.Label
        Me.StartDatePicker2 = New System.Windows.Forms.DateTimePicker
        Me.TimeLabel = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SortGroup = New System.Windows.Forms.GroupBox
        Me.OptionFixedRadio = New System.Windows.Forms.RadioButton
        Me.FilterTextBox = New System.Windows.Forms.TextBox
        Me.OptionCustomRadio = New System.Windows.Forms.RadioButton
        Me.OptionLatestRadio = New System.Windows.Forms.RadioButton
        Me.OptionOldestRadio = New System.Windows.Forms.RadioButton
        Me.OptionMixedRadio = New System.Windows.Forms.RadioButton
        Me.DisplayGroup = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.CardExpirationYearBox = New System.Windows.Forms.TextBox
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.CardExpirationMonthBox = New System.Windows.Forms.TextBox
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.PriceLabel = New System.Windows.Forms.Label
        Me.ActionButton = New System.Windows.Forms.Button
        Me.SearchTextBox = New System.Windows.Forms.TextBox
        Me.CaptionLabel2 = New System.Windows.Forms.Label
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.CardZipCodeBox = New System.Windows.Forms.TextBox
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.CardAddressBox = New System.Windows.Forms.TextBox
        Me.HintLabel2 = New System.Windows.Forms.Label
        Me.ThreeDigitNumberBox = New System.Windows.Forms.TextBox
        Me.ErrorLabel = New System.Windows.Forms.Label
        Me.CardNameBox = New System.Windows.Forms.TextBox
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
        Me.CardNumberBox = New System.Windows.Forms.TextBox
        Me.TotalLabel2 = New System.Windows.Forms.Label
        Me.CategoryCombo = New System.Windows.Forms.ComboBox
        Me.SummaryLabel = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.DetailsGroup = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.SaveButton = New System.Windows.Forms.Button
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker
        Me.DateLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.CountLabel = New System.Windows.Forms.Label
        Me.OtherNameBox = New System.Windows.Forms.TextBox
        Me.ResultLabel = New System.Windows.Forms.Label
        Me.OtherAmountBox = New System.Windows.Forms.TextBox
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.YesOption = New System.Windows.Forms.RadioButton
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.NoOption = New System.Windows.Forms.RadioButton
        Me.MaleOption = New System.Windows.Forms.RadioButton
        Me.FemaleOption = New System.Windows.Forms.RadioButton
        Me.OtherOption = New System.Windows.Forms.RadioButton
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.CardTypeBox = New System.Windows.Forms.TextBox
        Me.PaymentAmountPositiveBox = New System.Windows.Forms.TextBox
        Me.PayorNameBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.FilterGroup.SuspendLayout()
        Me.OptionsGroup2.SuspendLayout()
        Me.SettingsGroup.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SortGroup.SuspendLayout()
        Me.DisplayGroup.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.DetailsGroup.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton22)
        Me.GroupBox1.Controls.Add(Me.PhoneTextBox)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Font = New System.Drawing.Font(StringTable.GetString(393197366), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox1.Name = LookupTables5.GetString(393197363)
        Me.GroupBox1.Size = New System.Drawing.Size(384, 144)
        Me.GroupBox1.TabIndex = 121
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = LookupTables5.GetString(393197243)
        '
        'RadioButton22
        '
        Me.RadioButton22.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton22.Location = New System.Drawing.Point(184, 56)
        Me.RadioButton22.Name = LookupTables4.GetString(393197120)
        Me.RadioButton22.Size = New System.Drawing.Size(184, 24)
        Me.RadioButton22.TabIndex = 7
        Me.RadioButton22.Text = Lexicon.GetString(393197239)
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneTextBox.Enabled = False
        Me.PhoneTextBox.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneTextBox.Location = New System.Drawing.Point(248, 104)
        Me.PhoneTextBox.Name = LookupTables5.GetString(393197242)
        Me.PhoneTextBox.Size = New System.Drawing.Size(128, 23)
        Me.PhoneTextBox.TabIndex = 6
        Me.PhoneTextBox.Text = LookupTables7.GetString(393197369)
        '
        'RadioButton6
        '
        Me.RadioButton6.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(184, 104)
        Me.RadioButton6.Name = Lexicon.GetString(393197385)
        Me.RadioButton6.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.Text = LookupTables6.GetString(393197064)
        '
        'RadioButton5
        '
        Me.RadioButton5.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(184, 80)
        Me.RadioButton5.Name = LookupTables.GetString(393197136)
        Me.RadioButton5.Size = New System.Drawing.Size(160, 24)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = LookupTables4.GetString(393197127)
        '
        'RadioButton4
        '
        Me.RadioButton4.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(16, 104)
        Me.RadioButton4.Name = StringTable.GetString(393197346)
        Me.RadioButton4.Size = New System.Drawing.Size(176, 24)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = StringTables.GetString(1577520814)
        '
        'RadioButton3
        '
        Me.RadioButton3.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(16, 80)
        Me.RadioButton3.Name = LookupTables4.GetString(393197332)
        Me.RadioButton3.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = Lexicon.GetString(393197238)
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton2.Name = StringTables.GetString(1577520815)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = LookupTables4.GetString(393197126)
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(16, 32)
        Me.RadioButton1.Name = LookupTables4.GetString(393197439)
        Me.RadioButton1.Size = New System.Drawing.Size(176, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = LookupTables.GetString(393197234)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 168)
        Me.TabControl1.Name = LookupTables7.GetString(393197233)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(648, 584)
        Me.TabControl1.TabIndex = 122
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.FilterGroup)
        Me.TabPage1.Controls.Add(Me.OptionsGroup2)
        Me.TabPage1.Controls.Add(Me.SettingsGroup)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = LookupTables6.GetString(393197138)
        Me.TabPage1.Size = New System.Drawing.Size(640, 558)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = StringTables.GetString(1577520808)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font(StringTable.GetString(393197356), 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 224)
        Me.Label6.Name = LookupTables7.GetString(393197232)
        Me.Label6.Size = New System.Drawing.Size(328, 16)
        Me.Label6.TabIndex = 172
        '
        'FilterGroup
        '
        Me.FilterGroup.Controls.Add(Me.BankPhoneBox)
        Me.FilterGroup.Controls.Add(Me.NameLabel)
        Me.FilterGroup.Controls.Add(Me.BankZipBox)
        Me.FilterGroup.Controls.Add(Me.ValueLabel)
        Me.FilterGroup.Controls.Add(Me.BankStateBox)
        Me.FilterGroup.Controls.Add(Me.UnitLabel)
        Me.FilterGroup.Controls.Add(Me.BankCityBox)
        Me.FilterGroup.Controls.Add(Me.CaptionLabel)
        Me.FilterGroup.Controls.Add(Me.BankAddressBox)
        Me.FilterGroup.Controls.Add(Me.HintLabel)
        Me.FilterGroup.Controls.Add(Me.BankNameBox)
        Me.FilterGroup.Controls.Add(Me.DescriptionLabel)
        Me.FilterGroup.Location = New System.Drawing.Point(360, 216)
        Me.FilterGroup.Name = Lexicon.GetString(393197496)
        Me.FilterGroup.Size = New System.Drawing.Size(272, 216)
        Me.FilterGroup.TabIndex = 171
        Me.FilterGroup.TabStop = False
        '
        'BankPhoneBox
        '
        Me.BankPhoneBox.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankPhoneBox.Location = New System.Drawing.Point(104, 176)
        Me.BankPhoneBox.Name = StringTables.GetString(1577520809)
        Me.BankPhoneBox.Size = New System.Drawing.Size(104, 23)
        Me.BankPhoneBox.TabIndex = 344
        Me.BankPhoneBox.Text = LookupTables2.GetText(393197357)
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.LightGray
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(8, 176)
        Me.NameLabel.Name = LookupTables6.GetString(393197137)
        Me.NameLabel.Size = New System.Drawing.Size(96, 24)
        Me.NameLabel.TabIndex = 23
        Me.NameLabel.Text = LookupTables2.GetText(393197137)
        '
        'BankZipBox
        '
        Me.BankZipBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BankZipBox.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankZipBox.Location = New System.Drawing.Point(104, 144)
        Me.BankZipBox.Name = LookupTables4.GetString(393197125)
        Me.BankZipBox.Size = New System.Drawing.Size(72, 23)
        Me.BankZipBox.TabIndex = 22
        Me.BankZipBox.Text = StringTables.GetString(1577521140)
        '
        'ValueLabel
        '
        Me.ValueLabel.BackColor = System.Drawing.Color.LightGray
        Me.ValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.Location = New System.Drawing.Point(8, 144)
        Me.ValueLabel.Name = LookupTables4.GetString(393197124)
        Me.ValueLabel.Size = New System.Drawing.Size(96, 24)
        Me.ValueLabel.TabIndex = 21
        Me.ValueLabel.Text = StringTables.GetString(1577520810)
        '
        'BankStateBox
        '
        Me.BankStateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BankStateBox.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankStateBox.Location = New System.Drawing.Point(104, 112)
        Me.BankStateBox.Name = StringTables.GetString(1577520811)
        Me.BankStateBox.Size = New System.Drawing.Size(72, 23)
        Me.BankStateBox.TabIndex = 20
        Me.BankStateBox.Text = Lexicon.GetString(393197374)
        '
        'UnitLabel
        '
        Me.UnitLabel.BackColor = System.Drawing.Color.LightGray
        Me.UnitLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitLabel.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitLabel.Location = New System.Drawing.Point(8, 112)
        Me.UnitLabel.Name = LookupTables5.GetString(393197489)
        Me.UnitLabel.Size = New System.Drawing.Size(96, 24)
        Me.UnitLabel.TabIndex = 19
        Me.UnitLabel.Text = LookupTables3.GetString(393197121)
        '
        'BankCityBox
        '
        Me.BankCityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BankCityBox.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankCityBox.Location = New System.Drawing.Point(104, 80)
        Me.BankCityBox.Name = LookupTables3.GetString(393197120)
        Me.BankCityBox.Size = New System.Drawing.Size(152, 23)
        Me.BankCityBox.TabIndex = 18
        Me.BankCityBox.Text = LookupTables.GetString(393197369)
        '
        'CaptionLabel
        '
        Me.CaptionLabel.BackColor = System.Drawing.Color.LightGray
        Me.CaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CaptionLabel.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(8, 80)
        Me.CaptionLabel.Name = LookupTables3.GetString(393197127)
        Me.CaptionLabel.Size = New System.Drawing.Size(96, 24)
        Me.CaptionLabel.TabIndex = 17
        Me.CaptionLabel.Text = LookupTables7.GetString(393197239)
        '
        'BankAddressBox
        '
        Me.BankAddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BankAddressBox.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankAddressBox.Location = New System.Drawing.Point(104, 48)
        Me.BankAddressBox.Name = LookupTables7.GetString(393197238)
        Me.BankAddressBox.Size = New System.Drawing.Size(152, 23)
        Me.BankAddressBox.TabIndex = 16
        Me.BankAddressBox.Text = StringTable.GetString(393197363)
        '
        'HintLabel
        '
        Me.HintLabel.BackColor = System.Drawing.Color.LightGray
        Me.HintLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HintLabel.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel.Location = New System.Drawing.Point(8, 48)
        Me.HintLabel.Name = LookupTables7.GetString(393197237)
        Me.HintLabel.Size = New System.Drawing.Size(96, 24)
        Me.HintLabel.TabIndex = 15
        Me.HintLabel.Text = LookupTables6.GetString(393197136)
        '
        'BankNameBox
        '
        Me.BankNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BankNameBox.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankNameBox.Location = New System.Drawing.Point(104, 16)
        Me.BankNameBox.Name = LookupTables6.GetString(393197445)
        Me.BankNameBox.Size = New System.Drawing.Size(152, 23)
        Me.BankNameBox.TabIndex = 13
        Me.BankNameBox.Text = LookupTables4.GetString(393197363)
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.LightGray
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(8, 16)
        Me.DescriptionLabel.Name = LookupTables6.GetString(393197492)
        Me.DescriptionLabel.Size = New System.Drawing.Size(96, 24)
        Me.DescriptionLabel.TabIndex = 12
        Me.DescriptionLabel.Text = LookupTables2.GetText(393197136)
        '
        'OptionsGroup2
        '
        Me.OptionsGroup2.Controls.Add(Me.OptionAllRadio)
        Me.OptionsGroup2.Controls.Add(Me.SearchTextBox2)
        Me.OptionsGroup2.Controls.Add(Me.OptionPagesRadio)
        Me.OptionsGroup2.Controls.Add(Me.OptionSelectedRadio)
        Me.OptionsGroup2.Controls.Add(Me.OptionNoneRadio)
        Me.OptionsGroup2.Controls.Add(Me.OptionDefaultRadio)
        Me.OptionsGroup2.Location = New System.Drawing.Point(360, 8)
        Me.OptionsGroup2.Name = LookupTables4.GetString(393197348)
        Me.OptionsGroup2.Size = New System.Drawing.Size(272, 208)
        Me.OptionsGroup2.TabIndex = 170
        Me.OptionsGroup2.TabStop = False
        '
        'OptionAllRadio
        '
        Me.OptionAllRadio.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionAllRadio.Location = New System.Drawing.Point(40, 112)
        Me.OptionAllRadio.Name = LookupTables6.GetString(393197143)
        Me.OptionAllRadio.Size = New System.Drawing.Size(120, 24)
        Me.OptionAllRadio.TabIndex = 77
        Me.OptionAllRadio.Text = LookupTables2.GetText(393197143)
        '
        'SearchTextBox2
        '
        Me.SearchTextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SearchTextBox2.Enabled = False
        Me.SearchTextBox2.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox2.Location = New System.Drawing.Point(96, 136)
        Me.SearchTextBox2.Name = StringTables.GetString(1577520724)
        Me.SearchTextBox2.Size = New System.Drawing.Size(112, 23)
        Me.SearchTextBox2.TabIndex = 76
        Me.SearchTextBox2.Text = Lexicon.GetString(393197374)
        '
        'OptionPagesRadio
        '
        Me.OptionPagesRadio.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionPagesRadio.Location = New System.Drawing.Point(40, 136)
        Me.OptionPagesRadio.Name = LookupTables6.GetString(393197142)
        Me.OptionPagesRadio.Size = New System.Drawing.Size(64, 24)
        Me.OptionPagesRadio.TabIndex = 75
        Me.OptionPagesRadio.Text = LookupTables2.GetText(393197142)
        '
        'OptionSelectedRadio
        '
        Me.OptionSelectedRadio.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionSelectedRadio.Location = New System.Drawing.Point(40, 88)
        Me.OptionSelectedRadio.Name = LookupTables6.GetString(393197141)
        Me.OptionSelectedRadio.Size = New System.Drawing.Size(152, 24)
        Me.OptionSelectedRadio.TabIndex = 73
        Me.OptionSelectedRadio.Text = LookupTables4.GetString(393197150)
        '
        'OptionNoneRadio
        '
        Me.OptionNoneRadio.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionNoneRadio.Location = New System.Drawing.Point(40, 64)
        Me.OptionNoneRadio.Name = StringTable.GetString(393197235)
        Me.OptionNoneRadio.Size = New System.Drawing.Size(128, 24)
        Me.OptionNoneRadio.TabIndex = 72
        Me.OptionNoneRadio.Text = LookupTables7.GetString(393197236)
        '
        'OptionDefaultRadio
        '
        Me.OptionDefaultRadio.Checked = True
        Me.OptionDefaultRadio.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionDefaultRadio.Location = New System.Drawing.Point(40, 40)
        Me.OptionDefaultRadio.Name = LookupTables7.GetString(393197227)
        Me.OptionDefaultRadio.Size = New System.Drawing.Size(128, 24)
        Me.OptionDefaultRadio.TabIndex = 71
        Me.OptionDefaultRadio.TabStop = True
        Me.OptionDefaultRadio.Text = LookupTables4.GetString(393197170)
        '
        'SettingsGroup
        '
        Me.SettingsGroup.Controls.Add(Me.CheckZipBox)
        Me.SettingsGroup.Controls.Add(Me.StatusLabel2)
        Me.SettingsGroup.Controls.Add(Me.CheckStateBox)
        Me.SettingsGroup.Controls.Add(Me.MessageLabel)
        Me.SettingsGroup.Controls.Add(Me.CheckCityBox)
        Me.SettingsGroup.Controls.Add(Me.PathLabel)
        Me.SettingsGroup.Controls.Add(Me.CheckAddressBox)
        Me.SettingsGroup.Controls.Add(Me.CountLabel2)
        Me.SettingsGroup.Controls.Add(Me.SaveButton2)
        Me.SettingsGroup.Controls.Add(Me.CheckNameBox)
        Me.SettingsGroup.Controls.Add(Me.ErrorLabel2)
        Me.SettingsGroup.Location = New System.Drawing.Point(16, 240)
        Me.SettingsGroup.Name = Lexicon.GetString(393197237)
        Me.SettingsGroup.Size = New System.Drawing.Size(328, 192)
        Me.SettingsGroup.TabIndex = 168
        Me.SettingsGroup.TabStop = False
        '
        'CheckZipBox
        '
        Me.CheckZipBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CheckZipBox.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckZipBox.Location = New System.Drawing.Point(120, 144)
        Me.CheckZipBox.Name = Lexicon.GetString(393197236)
        Me.CheckZipBox.Size = New System.Drawing.Size(64, 23)
        Me.CheckZipBox.TabIndex = 22
        Me.CheckZipBox.Text = LookupTables.GetString(393197369)
        '
        'StatusLabel2
        '
        Me.StatusLabel2.BackColor = System.Drawing.Color.LightGray
        Me.StatusLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel2.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.Location = New System.Drawing.Point(8, 144)
        Me.StatusLabel2.Name = Lexicon.GetString(393197377)
        Me.StatusLabel2.Size = New System.Drawing.Size(112, 24)
        Me.StatusLabel2.TabIndex = 21
        Me.StatusLabel2.Text = LookupTables.GetString(393197233)
        '
        'CheckStateBox
        '
        Me.CheckStateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CheckStateBox.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckStateBox.Location = New System.Drawing.Point(120, 112)
        Me.CheckStateBox.Name = LookupTables.GetString(393197232)
        Me.CheckStateBox.Size = New System.Drawing.Size(64, 23)
        Me.CheckStateBox.TabIndex = 20
        Me.CheckStateBox.Text = StringTable.GetString(393197363)
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.LightGray
        Me.MessageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessageLabel.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(8, 112)
        Me.MessageLabel.Name = LookupTables7.GetString(393197226)
        Me.MessageLabel.Size = New System.Drawing.Size(112, 24)
        Me.MessageLabel.TabIndex = 19
        Me.MessageLabel.Text = LookupTables6.GetString(393197140)
        '
        'CheckCityBox
        '
        Me.CheckCityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CheckCityBox.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCityBox.Location = New System.Drawing.Point(120, 80)
        Me.CheckCityBox.Name = LookupTables6.GetString(393197131)
        Me.CheckCityBox.Size = New System.Drawing.Size(128, 23)
        Me.CheckCityBox.TabIndex = 18
        Me.CheckCityBox.Text = LookupTables4.GetString(393197363)
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.Color.LightGray
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(8, 80)
        Me.PathLabel.Name = LookupTables6.GetString(393197344)
        Me.PathLabel.Size = New System.Drawing.Size(112, 24)
        Me.PathLabel.TabIndex = 17
        Me.PathLabel.Text = LookupTables2.GetText(393197141)
        '
        'CheckAddressBox
        '
        Me.CheckAddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CheckAddressBox.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckAddressBox.Location = New System.Drawing.Point(120, 48)
        Me.CheckAddressBox.Name = LookupTables2.GetText(393197140)
        Me.CheckAddressBox.Size = New System.Drawing.Size(128, 23)
        Me.CheckAddressBox.TabIndex = 16
        Me.CheckAddressBox.Text = StringTables.GetString(1577521140)
        '
        'CountLabel2
        '
        Me.CountLabel2.BackColor = System.Drawing.Color.LightGray
        Me.CountLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountLabel2.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel2.Location = New System.Drawing.Point(8, 48)
        Me.CountLabel2.Name = LookupTables2.GetText(393197131)
        Me.CountLabel2.Size = New System.Drawing.Size(112, 24)
        Me.CountLabel2.TabIndex = 15
        Me.CountLabel2.Text = LookupTables5.GetString(393197241)
        '
        'SaveButton2
        '
        Me.SaveButton2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SaveButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton2.Location = New System.Drawing.Point(256, 16)
        Me.SaveButton2.Name = LookupTables5.GetString(393197428)
        Me.SaveButton2.Size = New System.Drawing.Size(56, 24)
        Me.SaveButton2.TabIndex = 14
        Me.SaveButton2.Text = LookupTables3.GetString(393197126)
        '
        'CheckNameBox
        '
        Me.CheckNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CheckNameBox.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckNameBox.Location = New System.Drawing.Point(120, 16)
        Me.CheckNameBox.Name = LookupTables3.GetString(393197125)
        Me.CheckNameBox.Size = New System.Drawing.Size(128, 23)
        Me.CheckNameBox.TabIndex = 13
        Me.CheckNameBox.Text = LookupTables.GetString(393197369)
        '
        'ErrorLabel2
        '
        Me.ErrorLabel2.BackColor = System.Drawing.Color.LightGray
        Me.ErrorLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorLabel2.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel2.Location = New System.Drawing.Point(8, 16)
        Me.ErrorLabel2.Name = LookupTables3.GetString(393197455)
        Me.ErrorLabel2.Size = New System.Drawing.Size(112, 24)
        Me.ErrorLabel2.TabIndex = 12
        Me.ErrorLabel2.Text = LookupTables7.GetString(393197225)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ZipTextBox)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.HeaderLabel2)
        Me.GroupBox7.Controls.Add(Me.CodeTextBox)
        Me.GroupBox7.Controls.Add(Me.SubtitleLabel)
        Me.GroupBox7.Controls.Add(Me.NotesTextBox)
        Me.GroupBox7.Controls.Add(Me.FooterLabel2)
        Me.GroupBox7.Controls.Add(Me.CountryTextBox)
        Me.GroupBox7.Controls.Add(Me.NoteLabel2)
        Me.GroupBox7.Controls.Add(Me.StartDatePicker2)
        Me.GroupBox7.Controls.Add(Me.TimeLabel)
        Me.GroupBox7.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox7.Name = LookupTables7.GetString(393197224)
        Me.GroupBox7.Size = New System.Drawing.Size(328, 208)
        Me.GroupBox7.TabIndex = 167
        Me.GroupBox7.TabStop = False
        '
        'ZipTextBox
        '
        Me.ZipTextBox.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTextBox.Location = New System.Drawing.Point(120, 176)
        Me.ZipTextBox.Name = LookupTables3.GetString(393197124)
        Me.ZipTextBox.Size = New System.Drawing.Size(112, 23)
        Me.ZipTextBox.TabIndex = 20
        Me.ZipTextBox.Text = LookupTables7.GetString(393197369)
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(104, 176)
        Me.Label20.Name = Lexicon.GetString(393197227)
        Me.Label20.Size = New System.Drawing.Size(16, 24)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = LookupTables.GetString(393197314)
        '
        'HeaderLabel2
        '
        Me.HeaderLabel2.BackColor = System.Drawing.Color.Lime
        Me.HeaderLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderLabel2.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel2.Location = New System.Drawing.Point(8, 176)
        Me.HeaderLabel2.Name = Lexicon.GetString(393197226)
        Me.HeaderLabel2.Size = New System.Drawing.Size(88, 24)
        Me.HeaderLabel2.TabIndex = 18
        Me.HeaderLabel2.Text = LookupTables.GetString(393197140)
        '
        'CodeTextBox
        '
        Me.CodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeTextBox.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeTextBox.Location = New System.Drawing.Point(176, 136)
        Me.CodeTextBox.MaxLength = 9
        Me.CodeTextBox.Name = LookupTables6.GetString(393197130)
        Me.CodeTextBox.Size = New System.Drawing.Size(120, 23)
        Me.CodeTextBox.TabIndex = 13
        Me.CodeTextBox.Text = LookupTables2.GetText(393197357)
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.BackColor = System.Drawing.Color.LightGray
        Me.SubtitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubtitleLabel.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.Location = New System.Drawing.Point(8, 136)
        Me.SubtitleLabel.Name = LookupTables6.GetString(393197129)
        Me.SubtitleLabel.Size = New System.Drawing.Size(168, 24)
        Me.SubtitleLabel.TabIndex = 12
        Me.SubtitleLabel.Text = LookupTables4.GetString(393197243)
        '
        'NotesTextBox
        '
        Me.NotesTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NotesTextBox.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTextBox.Location = New System.Drawing.Point(128, 104)
        Me.NotesTextBox.Name = LookupTables7.GetString(393197231)
        Me.NotesTextBox.Size = New System.Drawing.Size(168, 23)
        Me.NotesTextBox.TabIndex = 11
        Me.NotesTextBox.Text = StringTable.GetString(393197363)
        '
        'FooterLabel2
        '
        Me.FooterLabel2.BackColor = System.Drawing.Color.LightGray
        Me.FooterLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FooterLabel2.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel2.Location = New System.Drawing.Point(8, 104)
        Me.FooterLabel2.Name = LookupTables7.GetString(393197469)
        Me.FooterLabel2.Size = New System.Drawing.Size(120, 24)
        Me.FooterLabel2.TabIndex = 10
        Me.FooterLabel2.Text = LookupTables6.GetString(393197128)
        '
        'CountryTextBox
        '
        Me.CountryTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CountryTextBox.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryTextBox.Location = New System.Drawing.Point(128, 72)
        Me.CountryTextBox.Name = StringTable.GetString(393197234)
        Me.CountryTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CountryTextBox.TabIndex = 9
        Me.CountryTextBox.Text = LookupTables4.GetString(393197363)
        '
        'NoteLabel2
        '
        Me.NoteLabel2.BackColor = System.Drawing.Color.LightGray
        Me.NoteLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabel2.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel2.Location = New System.Drawing.Point(8, 72)
        Me.NoteLabel2.Name = LookupTables6.GetString(393197484)
        Me.NoteLabel2.Size = New System.Drawing.Size(120, 24)
        Me.NoteLabel2.TabIndex = 8
        Me.NoteLabel2.Text = LookupTables.GetString(393197239)
        '
        'StartDatePicker2
        '
        Me.StartDatePicker2.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker2.Location = New System.Drawing.Point(136, 24)
        Me.StartDatePicker2.Name = LookupTables5.GetString(393197069)
        Me.StartDatePicker2.Size = New System.Drawing.Size(112, 23)
        Me.StartDatePicker2.TabIndex = 7
        '
        'TimeLabel
        '
        Me.TimeLabel.BackColor = System.Drawing.Color.Yellow
        Me.TimeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLabel.Location = New System.Drawing.Point(8, 24)
        Me.TimeLabel.Name = LookupTables5.GetString(393197240)
        Me.TimeLabel.Size = New System.Drawing.Size(128, 24)
        Me.TimeLabel.TabIndex = 6
        Me.TimeLabel.Text = LookupTables7.GetString(393197230)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SortGroup)
        Me.TabPage2.Controls.Add(Me.DisplayGroup)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = LookupTables6.GetString(393197135)
        Me.TabPage2.Size = New System.Drawing.Size(640, 558)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = StringTables.GetString(1577520725)
        '
        'SortGroup
        '
        Me.SortGroup.Controls.Add(Me.OptionFixedRadio)
        Me.SortGroup.Controls.Add(Me.FilterTextBox)
        Me.SortGroup.Controls.Add(Me.OptionCustomRadio)
        Me.SortGroup.Controls.Add(Me.OptionLatestRadio)
        Me.SortGroup.Controls.Add(Me.OptionOldestRadio)
        Me.SortGroup.Controls.Add(Me.OptionMixedRadio)
        Me.SortGroup.Location = New System.Drawing.Point(408, 8)
        Me.SortGroup.Name = LookupTables6.GetString(393197134)
        Me.SortGroup.Size = New System.Drawing.Size(208, 208)
        Me.SortGroup.TabIndex = 76
        Me.SortGroup.TabStop = False
        '
        'OptionFixedRadio
        '
        Me.OptionFixedRadio.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionFixedRadio.Location = New System.Drawing.Point(16, 120)
        Me.OptionFixedRadio.Name = LookupTables2.GetText(393197130)
        Me.OptionFixedRadio.Size = New System.Drawing.Size(120, 24)
        Me.OptionFixedRadio.TabIndex = 77
        Me.OptionFixedRadio.Text = LookupTables5.GetString(393197152)
        '
        'FilterTextBox
        '
        Me.FilterTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FilterTextBox.Enabled = False
        Me.FilterTextBox.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterTextBox.Location = New System.Drawing.Point(80, 144)
        Me.FilterTextBox.Name = Lexicon.GetString(393197171)
        Me.FilterTextBox.Size = New System.Drawing.Size(104, 23)
        Me.FilterTextBox.TabIndex = 76
        Me.FilterTextBox.Text = LookupTables.GetString(393197369)
        '
        'OptionCustomRadio
        '
        Me.OptionCustomRadio.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCustomRadio.Location = New System.Drawing.Point(16, 144)
        Me.OptionCustomRadio.Name = LookupTables2.GetText(393197326)
        Me.OptionCustomRadio.Size = New System.Drawing.Size(64, 24)
        Me.OptionCustomRadio.TabIndex = 75
        Me.OptionCustomRadio.Text = LookupTables5.GetString(393197247)
        '
        'OptionLatestRadio
        '
        Me.OptionLatestRadio.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionLatestRadio.Location = New System.Drawing.Point(16, 96)
        Me.OptionLatestRadio.Name = LookupTables2.GetText(393197129)
        Me.OptionLatestRadio.Size = New System.Drawing.Size(136, 24)
        Me.OptionLatestRadio.TabIndex = 73
        Me.OptionLatestRadio.Text = StringTables.GetString(1577520726)
        '
        'OptionOldestRadio
        '
        Me.OptionOldestRadio.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionOldestRadio.Location = New System.Drawing.Point(16, 72)
        Me.OptionOldestRadio.Name = LookupTables4.GetString(393197242)
        Me.OptionOldestRadio.Size = New System.Drawing.Size(128, 24)
        Me.OptionOldestRadio.TabIndex = 72
        Me.OptionOldestRadio.Text = LookupTables6.GetString(393197133)
        '
        'OptionMixedRadio
        '
        Me.OptionMixedRadio.Checked = True
        Me.OptionMixedRadio.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionMixedRadio.Location = New System.Drawing.Point(16, 48)
        Me.OptionMixedRadio.Name = LookupTables6.GetString(393197132)
        Me.OptionMixedRadio.Size = New System.Drawing.Size(128, 24)
        Me.OptionMixedRadio.TabIndex = 71
        Me.OptionMixedRadio.TabStop = True
        Me.OptionMixedRadio.Text = StringTables.GetString(1577520727)
        '
        'DisplayGroup
        '
        Me.DisplayGroup.Controls.Add(Me.Label7)
        Me.DisplayGroup.Controls.Add(Me.CardExpirationYearBox)
        Me.DisplayGroup.Controls.Add(Me.TotalLabel)
        Me.DisplayGroup.Controls.Add(Me.CardExpirationMonthBox)
        Me.DisplayGroup.Controls.Add(Me.AmountLabel)
        Me.DisplayGroup.Controls.Add(Me.PriceLabel)
        Me.DisplayGroup.Controls.Add(Me.ActionButton)
        Me.DisplayGroup.Controls.Add(Me.SearchTextBox)
        Me.DisplayGroup.Controls.Add(Me.CaptionLabel2)
        Me.DisplayGroup.Controls.Add(Me.HeaderLabel)
        Me.DisplayGroup.Controls.Add(Me.FooterLabel)
        Me.DisplayGroup.Controls.Add(Me.CardZipCodeBox)
        Me.DisplayGroup.Controls.Add(Me.NoteLabel)
        Me.DisplayGroup.Controls.Add(Me.CardAddressBox)
        Me.DisplayGroup.Controls.Add(Me.HintLabel2)
        Me.DisplayGroup.Controls.Add(Me.ThreeDigitNumberBox)
        Me.DisplayGroup.Controls.Add(Me.ErrorLabel)
        Me.DisplayGroup.Controls.Add(Me.CardNameBox)
        Me.DisplayGroup.Controls.Add(Me.StartDatePicker)
        Me.DisplayGroup.Controls.Add(Me.CardNumberBox)
        Me.DisplayGroup.Controls.Add(Me.TotalLabel2)
        Me.DisplayGroup.Controls.Add(Me.CategoryCombo)
        Me.DisplayGroup.Controls.Add(Me.SummaryLabel)
        Me.DisplayGroup.Location = New System.Drawing.Point(16, 8)
        Me.DisplayGroup.Name = LookupTables.GetString(393197461)
        Me.DisplayGroup.Size = New System.Drawing.Size(360, 416)
        Me.DisplayGroup.TabIndex = 75
        Me.DisplayGroup.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 368)
        Me.Label7.Name = LookupTables4.GetString(393197175)
        Me.Label7.Size = New System.Drawing.Size(336, 24)
        Me.Label7.TabIndex = 28
        '
        'CardExpirationYearBox
        '
        Me.CardExpirationYearBox.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardExpirationYearBox.Location = New System.Drawing.Point(168, 288)
        Me.CardExpirationYearBox.MaxLength = 4
        Me.CardExpirationYearBox.Name = LookupTables6.GetString(393197123)
        Me.CardExpirationYearBox.Size = New System.Drawing.Size(48, 23)
        Me.CardExpirationYearBox.TabIndex = 27
        Me.CardExpirationYearBox.Text = LookupTables2.GetText(393197357)
        '
        'TotalLabel
        '
        Me.TotalLabel.Location = New System.Drawing.Point(144, 312)
        Me.TotalLabel.Name = StringTables.GetString(1577520720)
        Me.TotalLabel.Size = New System.Drawing.Size(80, 16)
        Me.TotalLabel.TabIndex = 26
        Me.TotalLabel.Text = Lexicon.GetString(393197225)
        '
        'CardExpirationMonthBox
        '
        Me.CardExpirationMonthBox.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardExpirationMonthBox.Location = New System.Drawing.Point(136, 288)
        Me.CardExpirationMonthBox.MaxLength = 2
        Me.CardExpirationMonthBox.Name = LookupTables4.GetString(393197241)
        Me.CardExpirationMonthBox.Size = New System.Drawing.Size(32, 23)
        Me.CardExpirationMonthBox.TabIndex = 25
        Me.CardExpirationMonthBox.Text = StringTables.GetString(1577521140)
        '
        'AmountLabel
        '
        Me.AmountLabel.BackColor = System.Drawing.Color.LightGray
        Me.AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountLabel.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(8, 88)
        Me.AmountLabel.Name = LookupTables2.GetText(393197438)
        Me.AmountLabel.Size = New System.Drawing.Size(104, 24)
        Me.AmountLabel.TabIndex = 20
        Me.AmountLabel.Text = LookupTables5.GetString(393197246)
        '
        'PriceLabel
        '
        Me.PriceLabel.BackColor = System.Drawing.Color.Yellow
        Me.PriceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PriceLabel.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceLabel.Location = New System.Drawing.Point(8, 24)
        Me.PriceLabel.Name = Lexicon.GetString(393197399)
        Me.PriceLabel.Size = New System.Drawing.Size(128, 24)
        Me.PriceLabel.TabIndex = 19
        Me.PriceLabel.Text = LookupTables5.GetString(393197245)
        '
        'ActionButton
        '
        Me.ActionButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton.Location = New System.Drawing.Point(288, 128)
        Me.ActionButton.Name = StringTables.GetString(1577520721)
        Me.ActionButton.Size = New System.Drawing.Size(56, 24)
        Me.ActionButton.TabIndex = 18
        Me.ActionButton.Text = Lexicon.GetString(393197224)
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.Location = New System.Drawing.Point(112, 336)
        Me.SearchTextBox.Name = LookupTables6.GetString(393197122)
        Me.SearchTextBox.Size = New System.Drawing.Size(128, 23)
        Me.SearchTextBox.TabIndex = 17
        Me.SearchTextBox.Text = LookupTables4.GetString(393197363)
        '
        'CaptionLabel2
        '
        Me.CaptionLabel2.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel2.Location = New System.Drawing.Point(96, 336)
        Me.CaptionLabel2.Name = LookupTables3.GetString(393197491)
        Me.CaptionLabel2.Size = New System.Drawing.Size(16, 24)
        Me.CaptionLabel2.TabIndex = 16
        Me.CaptionLabel2.Text = LookupTables7.GetString(393197411)
        '
        'HeaderLabel
        '
        Me.HeaderLabel.BackColor = System.Drawing.Color.Lime
        Me.HeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderLabel.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(8, 336)
        Me.HeaderLabel.Name = LookupTables3.GetString(393197243)
        Me.HeaderLabel.Size = New System.Drawing.Size(88, 24)
        Me.HeaderLabel.TabIndex = 15
        Me.HeaderLabel.Text = LookupTables7.GetString(393197174)
        '
        'FooterLabel
        '
        Me.FooterLabel.BackColor = System.Drawing.Color.LightGray
        Me.FooterLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FooterLabel.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.Location = New System.Drawing.Point(8, 288)
        Me.FooterLabel.Name = LookupTables3.GetString(393197083)
        Me.FooterLabel.Size = New System.Drawing.Size(128, 24)
        Me.FooterLabel.TabIndex = 13
        Me.FooterLabel.Text = LookupTables.GetString(393197238)
        '
        'CardZipCodeBox
        '
        Me.CardZipCodeBox.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardZipCodeBox.Location = New System.Drawing.Point(152, 256)
        Me.CardZipCodeBox.Name = LookupTables4.GetString(393197240)
        Me.CardZipCodeBox.Size = New System.Drawing.Size(72, 23)
        Me.CardZipCodeBox.TabIndex = 12
        Me.CardZipCodeBox.Text = StringTables.GetString(1577521140)
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.Color.LightGray
        Me.NoteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabel.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(8, 256)
        Me.NoteLabel.Name = LookupTables4.GetString(393197247)
        Me.NoteLabel.Size = New System.Drawing.Size(144, 24)
        Me.NoteLabel.TabIndex = 11
        Me.NoteLabel.Text = LookupTables6.GetString(393197176)
        '
        'CardAddressBox
        '
        Me.CardAddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CardAddressBox.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardAddressBox.Location = New System.Drawing.Point(152, 224)
        Me.CardAddressBox.Name = LookupTables3.GetString(393197242)
        Me.CardAddressBox.Size = New System.Drawing.Size(192, 23)
        Me.CardAddressBox.TabIndex = 10
        Me.CardAddressBox.Text = LookupTables.GetString(393197369)
        '
        'HintLabel2
        '
        Me.HintLabel2.BackColor = System.Drawing.Color.LightGray
        Me.HintLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HintLabel2.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel2.Location = New System.Drawing.Point(8, 224)
        Me.HintLabel2.Name = Lexicon.GetString(393197347)
        Me.HintLabel2.Size = New System.Drawing.Size(144, 24)
        Me.HintLabel2.TabIndex = 9
        Me.HintLabel2.Text = LookupTables5.GetString(393197244)
        '
        'ThreeDigitNumberBox
        '
        Me.ThreeDigitNumberBox.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreeDigitNumberBox.Location = New System.Drawing.Point(112, 192)
        Me.ThreeDigitNumberBox.MaxLength = 4
        Me.ThreeDigitNumberBox.Name = StringTables.GetString(1577520722)
        Me.ThreeDigitNumberBox.Size = New System.Drawing.Size(32, 23)
        Me.ThreeDigitNumberBox.TabIndex = 8
        Me.ThreeDigitNumberBox.Text = LookupTables7.GetString(393197369)
        '
        'ErrorLabel
        '
        Me.ErrorLabel.BackColor = System.Drawing.Color.LightGray
        Me.ErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorLabel.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.Location = New System.Drawing.Point(8, 192)
        Me.ErrorLabel.Name = LookupTables3.GetString(393197241)
        Me.ErrorLabel.Size = New System.Drawing.Size(104, 24)
        Me.ErrorLabel.TabIndex = 7
        Me.ErrorLabel.Text = StringTables.GetString(1577520723)
        '
        'CardNameBox
        '
        Me.CardNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CardNameBox.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardNameBox.Location = New System.Drawing.Point(112, 160)
        Me.CardNameBox.Name = LookupTables6.GetString(393197121)
        Me.CardNameBox.Size = New System.Drawing.Size(232, 23)
        Me.CardNameBox.TabIndex = 6
        Me.CardNameBox.Text = LookupTables5.GetString(393197341)
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(136, 24)
        Me.StartDatePicker.Name = StringTables.GetString(1577520925)
        Me.StartDatePicker.Size = New System.Drawing.Size(112, 23)
        Me.StartDatePicker.TabIndex = 5
        '
        'CardNumberBox
        '
        Me.CardNumberBox.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardNumberBox.Location = New System.Drawing.Point(112, 128)
        Me.CardNumberBox.Name = StringTable.GetString(393197233)
        Me.CardNumberBox.Size = New System.Drawing.Size(176, 23)
        Me.CardNumberBox.TabIndex = 3
        Me.CardNumberBox.Text = StringTables.GetString(1577521140)
        '
        'TotalLabel2
        '
        Me.TotalLabel2.BackColor = System.Drawing.Color.LightGray
        Me.TotalLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel2.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel2.Location = New System.Drawing.Point(8, 128)
        Me.TotalLabel2.Name = LookupTables4.GetString(393197246)
        Me.TotalLabel2.Size = New System.Drawing.Size(104, 24)
        Me.TotalLabel2.TabIndex = 2
        Me.TotalLabel2.Text = LookupTables3.GetString(393197167)
        '
        'CategoryCombo
        '
        Me.CategoryCombo.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryCombo.Location = New System.Drawing.Point(112, 88)
        Me.CategoryCombo.Name = LookupTables5.GetString(393197235)
        Me.CategoryCombo.Size = New System.Drawing.Size(232, 23)
        Me.CategoryCombo.TabIndex = 1
        Me.CategoryCombo.TabStop = False
        '
        'SummaryLabel
        '
        Me.SummaryLabel.BackColor = System.Drawing.Color.LightGray
        Me.SummaryLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryLabel.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryLabel.Location = New System.Drawing.Point(8, 160)
        Me.SummaryLabel.Name = LookupTables2.GetText(393197128)
        Me.SummaryLabel.Size = New System.Drawing.Size(104, 24)
        Me.SummaryLabel.TabIndex = 1
        Me.SummaryLabel.Text = StringTable.GetString(393197159)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DetailsGroup)
        Me.TabPage3.Controls.Add(Me.OptionsGroup)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = LookupTables4.GetString(393197466)
        Me.TabPage3.Size = New System.Drawing.Size(640, 558)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = LookupTables2.GetText(393197142)
        '
        'DetailsGroup
        '
        Me.DetailsGroup.Controls.Add(Me.Label10)
        Me.DetailsGroup.Controls.Add(Me.SaveButton)
        Me.DetailsGroup.Controls.Add(Me.EndDatePicker)
        Me.DetailsGroup.Controls.Add(Me.DateLabel)
        Me.DetailsGroup.Controls.Add(Me.StatusLabel)
        Me.DetailsGroup.Controls.Add(Me.CountLabel)
        Me.DetailsGroup.Controls.Add(Me.OtherNameBox)
        Me.DetailsGroup.Controls.Add(Me.ResultLabel)
        Me.DetailsGroup.Controls.Add(Me.OtherAmountBox)
        Me.DetailsGroup.Location = New System.Drawing.Point(16, 8)
        Me.DetailsGroup.Name = LookupTables7.GetString(393197229)
        Me.DetailsGroup.Size = New System.Drawing.Size(352, 208)
        Me.DetailsGroup.TabIndex = 80
        Me.DetailsGroup.TabStop = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 168)
        Me.Label10.Name = LookupTables2.GetText(393197368)
        Me.Label10.Size = New System.Drawing.Size(328, 16)
        Me.Label10.TabIndex = 173
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton.Location = New System.Drawing.Point(240, 80)
        Me.SaveButton.Name = LookupTables5.GetString(393197234)
        Me.SaveButton.Size = New System.Drawing.Size(56, 24)
        Me.SaveButton.TabIndex = 78
        Me.SaveButton.Text = LookupTables3.GetString(393197126)
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDatePicker.Location = New System.Drawing.Point(136, 24)
        Me.EndDatePicker.Name = Lexicon.GetString(393197231)
        Me.EndDatePicker.Size = New System.Drawing.Size(112, 23)
        Me.EndDatePicker.TabIndex = 9
        '
        'DateLabel
        '
        Me.DateLabel.BackColor = System.Drawing.Color.Yellow
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(8, 24)
        Me.DateLabel.Name = LookupTables6.GetString(393197120)
        Me.DateLabel.Size = New System.Drawing.Size(128, 24)
        Me.DateLabel.TabIndex = 8
        Me.DateLabel.Text = LookupTables5.GetString(393197245)
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(104, 136)
        Me.StatusLabel.Name = LookupTables4.GetString(393197245)
        Me.StatusLabel.Size = New System.Drawing.Size(16, 24)
        Me.StatusLabel.TabIndex = 22
        Me.StatusLabel.Text = StringTables.GetString(1577520732)
        '
        'CountLabel
        '
        Me.CountLabel.BackColor = System.Drawing.Color.Lime
        Me.CountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountLabel.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel.Location = New System.Drawing.Point(8, 136)
        Me.CountLabel.Name = LookupTables4.GetString(393197244)
        Me.CountLabel.Size = New System.Drawing.Size(88, 24)
        Me.CountLabel.TabIndex = 21
        Me.CountLabel.Text = StringTables.GetString(1577520733)
        '
        'OtherNameBox
        '
        Me.OtherNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.OtherNameBox.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherNameBox.Location = New System.Drawing.Point(96, 80)
        Me.OtherNameBox.Name = StringTables.GetString(1577520734)
        Me.OtherNameBox.Size = New System.Drawing.Size(144, 23)
        Me.OtherNameBox.TabIndex = 77
        Me.OtherNameBox.Text = LookupTables2.GetText(393197357)
        '
        'ResultLabel
        '
        Me.ResultLabel.BackColor = System.Drawing.Color.LightGray
        Me.ResultLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultLabel.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel.Location = New System.Drawing.Point(8, 80)
        Me.ResultLabel.Name = StringTables.GetString(1577520858)
        Me.ResultLabel.Size = New System.Drawing.Size(88, 24)
        Me.ResultLabel.TabIndex = 76
        Me.ResultLabel.Text = Lexicon.GetString(393197071)
        '
        'OtherAmountBox
        '
        Me.OtherAmountBox.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherAmountBox.Location = New System.Drawing.Point(120, 136)
        Me.OtherAmountBox.Name = LookupTables6.GetString(393197127)
        Me.OtherAmountBox.Size = New System.Drawing.Size(112, 23)
        Me.OtherAmountBox.TabIndex = 23
        Me.OtherAmountBox.Text = LookupTables2.GetText(393197357)
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.YesOption)
        Me.OptionsGroup.Controls.Add(Me.NameTextBox)
        Me.OptionsGroup.Controls.Add(Me.NoOption)
        Me.OptionsGroup.Controls.Add(Me.MaleOption)
        Me.OptionsGroup.Controls.Add(Me.FemaleOption)
        Me.OptionsGroup.Controls.Add(Me.OtherOption)
        Me.OptionsGroup.Location = New System.Drawing.Point(408, 8)
        Me.OptionsGroup.Name = LookupTables4.GetString(393197235)
        Me.OptionsGroup.Size = New System.Drawing.Size(200, 208)
        Me.OptionsGroup.TabIndex = 79
        Me.OptionsGroup.TabStop = False
        '
        'YesOption
        '
        Me.YesOption.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YesOption.Location = New System.Drawing.Point(8, 104)
        Me.YesOption.Name = LookupTables3.GetString(393197240)
        Me.YesOption.Size = New System.Drawing.Size(120, 24)
        Me.YesOption.TabIndex = 77
        Me.YesOption.Text = LookupTables7.GetString(393197228)
        '
        'NameTextBox
        '
        Me.NameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NameTextBox.Enabled = False
        Me.NameTextBox.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox.Location = New System.Drawing.Point(72, 128)
        Me.NameTextBox.Name = StringTable.GetString(393197232)
        Me.NameTextBox.Size = New System.Drawing.Size(104, 23)
        Me.NameTextBox.TabIndex = 76
        Me.NameTextBox.Text = LookupTables4.GetString(393197363)
        '
        'NoOption
        '
        Me.NoOption.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoOption.Location = New System.Drawing.Point(8, 128)
        Me.NoOption.Name = LookupTables4.GetString(393197234)
        Me.NoOption.Size = New System.Drawing.Size(64, 24)
        Me.NoOption.TabIndex = 75
        Me.NoOption.Text = StringTables.GetString(1577520735)
        '
        'MaleOption
        '
        Me.MaleOption.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaleOption.Location = New System.Drawing.Point(8, 80)
        Me.MaleOption.Name = LookupTables5.GetString(393197233)
        Me.MaleOption.Size = New System.Drawing.Size(144, 24)
        Me.MaleOption.TabIndex = 73
        Me.MaleOption.Text = Lexicon.GetString(393197230)
        '
        'FemaleOption
        '
        Me.FemaleOption.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FemaleOption.Location = New System.Drawing.Point(8, 56)
        Me.FemaleOption.Name = LookupTables3.GetString(393197247)
        Me.FemaleOption.Size = New System.Drawing.Size(128, 24)
        Me.FemaleOption.TabIndex = 72
        Me.FemaleOption.Text = LookupTables.GetString(393197237)
        '
        'OtherOption
        '
        Me.OtherOption.Checked = True
        Me.OtherOption.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherOption.Location = New System.Drawing.Point(8, 32)
        Me.OtherOption.Name = LookupTables6.GetString(393197126)
        Me.OtherOption.Size = New System.Drawing.Size(128, 24)
        Me.OtherOption.TabIndex = 71
        Me.OtherOption.TabStop = True
        Me.OtherOption.Text = StringTables.GetString(1577520727)
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(416, 24)
        Me.EmailTextBox.Name = Lexicon.GetString(393197229)
        Me.EmailTextBox.Size = New System.Drawing.Size(8, 20)
        Me.EmailTextBox.TabIndex = 123
        Me.EmailTextBox.Text = LookupTables6.GetString(393197354)
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(424, 24)
        Me.AddressTextBox.Name = LookupTables2.GetText(393197135)
        Me.AddressTextBox.Size = New System.Drawing.Size(8, 20)
        Me.AddressTextBox.TabIndex = 124
        Me.AddressTextBox.Text = StringTable.GetString(393197363)
        '
        'CityTextBox
        '
        Me.CityTextBox.Location = New System.Drawing.Point(440, 24)
        Me.CityTextBox.Name = LookupTables4.GetString(393197233)
        Me.CityTextBox.Size = New System.Drawing.Size(8, 20)
        Me.CityTextBox.TabIndex = 125
        Me.CityTextBox.Text = LookupTables3.GetString(393197369)
        '
        'CardTypeBox
        '
        Me.CardTypeBox.Location = New System.Drawing.Point(408, 64)
        Me.CardTypeBox.Name = LookupTables7.GetString(393197219)
        Me.CardTypeBox.Size = New System.Drawing.Size(8, 20)
        Me.CardTypeBox.TabIndex = 126
        Me.CardTypeBox.Text = Lexicon.GetString(393197374)
        '
        'PaymentAmountPositiveBox
        '
        Me.PaymentAmountPositiveBox.Location = New System.Drawing.Point(416, 64)
        Me.PaymentAmountPositiveBox.Name = LookupTables.GetString(393197236)
        Me.PaymentAmountPositiveBox.Size = New System.Drawing.Size(8, 20)
        Me.PaymentAmountPositiveBox.TabIndex = 127
        Me.PaymentAmountPositiveBox.Text = LookupTables2.GetText(393197357)
        '
        'PayorNameBox
        '
        Me.PayorNameBox.Location = New System.Drawing.Point(456, 24)
        Me.PayorNameBox.Name = LookupTables5.GetString(393197232)
        Me.PayorNameBox.Size = New System.Drawing.Size(8, 20)
        Me.PayorNameBox.TabIndex = 128
        Me.PayorNameBox.Text = LookupTables7.GetString(393197369)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(400, 16)
        Me.Panel1.Name = LookupTables6.GetString(393197125)
        Me.Panel1.Size = New System.Drawing.Size(80, 80)
        Me.Panel1.TabIndex = 129
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(400, 128)
        Me.Label11.Name = LookupTables5.GetString(393197239)
        Me.Label11.Size = New System.Drawing.Size(232, 32)
        Me.Label11.TabIndex = 130
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(LookupTables6.GetString(393197407)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(528, 72)
        Me.ImageButton2.Name = LookupTables2.GetText(393197480)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(Lexicon.GetString(393197490)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(LookupTables3.GetString(393197485)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 222
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(LookupTables5.GetString(393197432)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(528, 16)
        Me.ImageButton1.Name = LookupTables3.GetString(393197469)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(StringTable.GetString(393197459)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(LookupTables6.GetString(393197497)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 221
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(650, 648)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PayorNameBox)
        Me.Controls.Add(Me.PaymentAmountPositiveBox)
        Me.Controls.Add(Me.CardTypeBox)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        '
        'FilterTextBox2
        '
        Me.FilterTextBox2.Location = New System.Drawing.Point(8, 8)
        Me.FilterTextBox2.Name = "FilterTextBox2"
        Me.FilterTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.Controls.Add(Me.FilterTextBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = StringTables.GetString(1577520728)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables4.GetString(393197232)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.FilterGroup.ResumeLayout(False)
        Me.OptionsGroup2.ResumeLayout(False)
        Me.SettingsGroup.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.SortGroup.ResumeLayout(False)
        Me.DisplayGroup.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.DetailsGroup.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
