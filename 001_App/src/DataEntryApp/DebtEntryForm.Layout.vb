Imports App.Lookup
Imports Messages

Namespace DataEntryApp
Partial Public NotInheritable Class DebtEntryForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DebtEntryForm))
        Me.RadioButtonOne = New System.Windows.Forms.RadioButton
        Me.RadioButtonTwo = New System.Windows.Forms.RadioButton
        Me.ComboBoxFour = New System.Windows.Forms.ComboBox
        Me.ComboBoxThree = New System.Windows.Forms.ComboBox
        Me.CheckBoxOne = New System.Windows.Forms.CheckBox
        Me.ComboBoxOne = New System.Windows.Forms.ComboBox
        Me.ComboBoxTwo = New System.Windows.Forms.ComboBox
        Me.GroupBoxOne = New System.Windows.Forms.GroupBox
        Me.DateTimePickerOne = New System.Windows.Forms.DateTimePicker
        Me.ComboBoxSix = New System.Windows.Forms.ComboBox
        Me.CheckBoxFourteen = New System.Windows.Forms.CheckBox
        Me.OriginalCreditorBox = New System.Windows.Forms.TextBox
        Me.CheckBoxThirteen = New System.Windows.Forms.CheckBox
        Me.TypeOfDebtBox = New System.Windows.Forms.TextBox
        Me.CheckBoxTwelve = New System.Windows.Forms.CheckBox
        Me.CaptionLabel7 = New System.Windows.Forms.Label
        Me.CaptionLabel6 = New System.Windows.Forms.Label
        Me.CaptionLabel5 = New System.Windows.Forms.Label
        Me.CaptionLabel3 = New System.Windows.Forms.Label
        Me.ComboBoxFive = New System.Windows.Forms.ComboBox
        Me.CaptionLabel2 = New System.Windows.Forms.Label
        Me.SalesmanPercentageBox = New System.Windows.Forms.TextBox
        Me.CheckBoxEleven = New System.Windows.Forms.CheckBox
        Me.CheckBoxTen = New System.Windows.Forms.CheckBox
        Me.MakePayableToZipBox = New System.Windows.Forms.TextBox
        Me.MakePayableToStateBox = New System.Windows.Forms.TextBox
        Me.MakePayableToCityBox = New System.Windows.Forms.TextBox
        Me.MakePayableToAddressBox = New System.Windows.Forms.TextBox
        Me.MakePayableToNameBox = New System.Windows.Forms.TextBox
        Me.CheckBoxNine = New System.Windows.Forms.CheckBox
        Me.SoldDatePicker = New System.Windows.Forms.DateTimePicker
        Me.CheckBoxEight = New System.Windows.Forms.CheckBox
        Me.DatePlacedPicker = New System.Windows.Forms.DateTimePicker
        Me.CheckBoxSeven = New System.Windows.Forms.CheckBox
        Me.DateChargedOffPicker = New System.Windows.Forms.DateTimePicker
        Me.CheckBoxSix = New System.Windows.Forms.CheckBox
        Me.DateAccountOpenedPicker = New System.Windows.Forms.DateTimePicker
        Me.CheckBoxFive = New System.Windows.Forms.CheckBox
        Me.LabelOne = New System.Windows.Forms.Label
        Me.ContingencyAmountBox = New System.Windows.Forms.TextBox
        Me.CheckBoxFour = New System.Windows.Forms.CheckBox
        Me.LabelFour = New System.Windows.Forms.Label
        Me.InterestPercentageBox = New System.Windows.Forms.TextBox
        Me.CheckBoxThree = New System.Windows.Forms.CheckBox
        Me.CheckBoxTwo = New System.Windows.Forms.CheckBox
        Me.ImageButtonTwo = New VbPowerPack.ImageButton
        Me.ImageButtonOne = New VbPowerPack.ImageButton
        Me.FirstTimer = New System.Windows.Forms.Timer(Me._components)
        Me.SecondTimer = New System.Windows.Forms.Timer(Me._components)
        Me.GroupBoxOne.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButtonOne
        '
        Me.RadioButtonOne.Checked = True
        Me.RadioButtonOne.Location = New System.Drawing.Point(16, 24)
        Me.RadioButtonOne.Name = LookupTables2.GetText(393195759)
        Me.RadioButtonOne.Size = New System.Drawing.Size(480, 24)
        Me.RadioButtonOne.TabIndex = 40
        Me.RadioButtonOne.TabStop = True
        Me.RadioButtonOne.Text = Lexicon.GetString(393195753)
        '
        'RadioButtonTwo
        '
        Me.RadioButtonTwo.Location = New System.Drawing.Point(16, 72)
        Me.RadioButtonTwo.Name = LookupTables7.GetString(393197491)
        Me.RadioButtonTwo.Size = New System.Drawing.Size(432, 24)
        Me.RadioButtonTwo.TabIndex = 41
        Me.RadioButtonTwo.Text = StringTable.GetString(393195679)
        '
        'ComboBoxFour
        '
        Me.ComboBoxFour.Enabled = False
        Me.ComboBoxFour.Location = New System.Drawing.Point(408, 40)
        Me.ComboBoxFour.Name = StringTables.GetString(1577519176)
        Me.ComboBoxFour.Size = New System.Drawing.Size(232, 21)
        Me.ComboBoxFour.TabIndex = 43
        '
        'ComboBoxThree
        '
        Me.ComboBoxThree.Enabled = False
        Me.ComboBoxThree.Location = New System.Drawing.Point(408, 16)
        Me.ComboBoxThree.Name = LookupTables6.GetString(393196116)
        Me.ComboBoxThree.Size = New System.Drawing.Size(232, 21)
        Me.ComboBoxThree.TabIndex = 42
        '
        'CheckBoxOne
        '
        Me.CheckBoxOne.Location = New System.Drawing.Point(8, 32)
        Me.CheckBoxOne.Name = StringTables.GetString(1577520919)
        Me.CheckBoxOne.Size = New System.Drawing.Size(280, 24)
        Me.CheckBoxOne.TabIndex = 44
        Me.CheckBoxOne.Text = LookupTables2.GetText(393195758)
        '
        'ComboBoxOne
        '
        Me.ComboBoxOne.Enabled = False
        Me.ComboBoxOne.Location = New System.Drawing.Point(416, 104)
        Me.ComboBoxOne.Name = LookupTables3.GetString(393197129)
        Me.ComboBoxOne.Size = New System.Drawing.Size(232, 21)
        Me.ComboBoxOne.TabIndex = 46
        '
        'ComboBoxTwo
        '
        Me.ComboBoxTwo.Enabled = False
        Me.ComboBoxTwo.Location = New System.Drawing.Point(416, 128)
        Me.ComboBoxTwo.Name = LookupTables2.GetText(393195757)
        Me.ComboBoxTwo.Size = New System.Drawing.Size(232, 21)
        Me.ComboBoxTwo.TabIndex = 45
        '
        'GroupBoxOne
        '
        Me.GroupBoxOne.Controls.Add(Me.DateTimePickerOne)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxSix)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxFourteen)
        Me.GroupBoxOne.Controls.Add(Me.OriginalCreditorBox)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxThirteen)
        Me.GroupBoxOne.Controls.Add(Me.TypeOfDebtBox)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxTwelve)
        Me.GroupBoxOne.Controls.Add(Me.CaptionLabel7)
        Me.GroupBoxOne.Controls.Add(Me.CaptionLabel6)
        Me.GroupBoxOne.Controls.Add(Me.CaptionLabel5)
        Me.GroupBoxOne.Controls.Add(Me.CaptionLabel3)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxFive)
        Me.GroupBoxOne.Controls.Add(Me.CaptionLabel2)
        Me.GroupBoxOne.Controls.Add(Me.SalesmanPercentageBox)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxEleven)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxTen)
        Me.GroupBoxOne.Controls.Add(Me.MakePayableToZipBox)
        Me.GroupBoxOne.Controls.Add(Me.MakePayableToStateBox)
        Me.GroupBoxOne.Controls.Add(Me.MakePayableToCityBox)
        Me.GroupBoxOne.Controls.Add(Me.MakePayableToAddressBox)
        Me.GroupBoxOne.Controls.Add(Me.MakePayableToNameBox)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxNine)
        Me.GroupBoxOne.Controls.Add(Me.SoldDatePicker)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxEight)
        Me.GroupBoxOne.Controls.Add(Me.DatePlacedPicker)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxSeven)
        Me.GroupBoxOne.Controls.Add(Me.DateChargedOffPicker)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxSix)
        Me.GroupBoxOne.Controls.Add(Me.DateAccountOpenedPicker)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxFive)
        Me.GroupBoxOne.Controls.Add(Me.LabelOne)
        Me.GroupBoxOne.Controls.Add(Me.ContingencyAmountBox)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxFour)
        Me.GroupBoxOne.Controls.Add(Me.LabelFour)
        Me.GroupBoxOne.Controls.Add(Me.InterestPercentageBox)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxThree)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxTwo)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxOne)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxFour)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxThree)
        Me.GroupBoxOne.Location = New System.Drawing.Point(8, 168)
        Me.GroupBoxOne.Name = LookupTables2.GetText(393197386)
        Me.GroupBoxOne.Size = New System.Drawing.Size(648, 464)
        Me.GroupBoxOne.TabIndex = 47
        Me.GroupBoxOne.TabStop = False
        Me.GroupBoxOne.Text = LookupTables2.GetText(393195756)
        '
        'DateTimePickerOne
        '
        Me.DateTimePickerOne.CustomFormat = LookupTables7.GetString(393197288)
        Me.DateTimePickerOne.Enabled = False
        Me.DateTimePickerOne.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerOne.Location = New System.Drawing.Point(272, 432)
        Me.DateTimePickerOne.Name = StringTables.GetString(1577520179)
        Me.DateTimePickerOne.Size = New System.Drawing.Size(96, 20)
        Me.DateTimePickerOne.TabIndex = 225
        '
        'ComboBoxSix
        '
        Me.ComboBoxSix.Enabled = False
        Me.ComboBoxSix.Items.AddRange(New Object() {LookupTables7.GetString(393195684), LookupTables3.GetString(393195747)})
        Me.ComboBoxSix.Location = New System.Drawing.Point(184, 432)
        Me.ComboBoxSix.Name = StringTable.GetString(393195678)
        Me.ComboBoxSix.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxSix.TabIndex = 224
        '
        'CheckBoxFourteen
        '
        Me.CheckBoxFourteen.Location = New System.Drawing.Point(8, 424)
        Me.CheckBoxFourteen.Name = StringTable.GetString(393197348)
        Me.CheckBoxFourteen.Size = New System.Drawing.Size(184, 32)
        Me.CheckBoxFourteen.TabIndex = 223
        Me.CheckBoxFourteen.Text = LookupTables.GetString(393195752)
        '
        'OriginalCreditorBox
        '
        Me.OriginalCreditorBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OriginalCreditorBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.OriginalCreditorBox.Enabled = False
        Me.OriginalCreditorBox.Font = New System.Drawing.Font(StringTable.GetString(393197356), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OriginalCreditorBox.Location = New System.Drawing.Point(184, 328)
        Me.OriginalCreditorBox.Name = LookupTables.GetString(393196491)
        Me.OriginalCreditorBox.Size = New System.Drawing.Size(136, 22)
        Me.OriginalCreditorBox.TabIndex = 222
        Me.OriginalCreditorBox.Text = Lexicon.GetString(393197374)
        '
        'CheckBoxThirteen
        '
        Me.CheckBoxThirteen.Location = New System.Drawing.Point(8, 328)
        Me.CheckBoxThirteen.Name = LookupTables6.GetString(393195650)
        Me.CheckBoxThirteen.Size = New System.Drawing.Size(168, 24)
        Me.CheckBoxThirteen.TabIndex = 221
        Me.CheckBoxThirteen.Text = LookupTables7.GetString(393195675)
        '
        'TypeOfDebtBox
        '
        Me.TypeOfDebtBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TypeOfDebtBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TypeOfDebtBox.Enabled = False
        Me.TypeOfDebtBox.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeOfDebtBox.Location = New System.Drawing.Point(184, 296)
        Me.TypeOfDebtBox.Name = LookupTables7.GetString(393196795)
        Me.TypeOfDebtBox.Size = New System.Drawing.Size(136, 22)
        Me.TypeOfDebtBox.TabIndex = 220
        Me.TypeOfDebtBox.Text = LookupTables3.GetString(393197369)
        '
        'CheckBoxTwelve
        '
        Me.CheckBoxTwelve.Location = New System.Drawing.Point(8, 296)
        Me.CheckBoxTwelve.Name = StringTables.GetString(1577521126)
        Me.CheckBoxTwelve.Size = New System.Drawing.Size(184, 24)
        Me.CheckBoxTwelve.TabIndex = 219
        Me.CheckBoxTwelve.Text = LookupTables4.GetString(393199397)
        '
        'CaptionLabel7
        '
        Me.CaptionLabel7.Location = New System.Drawing.Point(328, 232)
        Me.CaptionLabel7.Name = LookupTables6.GetString(393197349)
        Me.CaptionLabel7.Size = New System.Drawing.Size(176, 24)
        Me.CaptionLabel7.TabIndex = 218
        Me.CaptionLabel7.Text = LookupTables7.GetString(393196787)
        Me.CaptionLabel7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CaptionLabel6
        '
        Me.CaptionLabel6.Location = New System.Drawing.Point(328, 200)
        Me.CaptionLabel6.Name = LookupTables4.GetString(393197282)
        Me.CaptionLabel6.Size = New System.Drawing.Size(176, 24)
        Me.CaptionLabel6.TabIndex = 217
        Me.CaptionLabel6.Text = StringTable.GetString(393196895)
        Me.CaptionLabel6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CaptionLabel5
        '
        Me.CaptionLabel5.Location = New System.Drawing.Point(328, 168)
        Me.CaptionLabel5.Name = LookupTables6.GetString(393197183)
        Me.CaptionLabel5.Size = New System.Drawing.Size(176, 24)
        Me.CaptionLabel5.TabIndex = 216
        Me.CaptionLabel5.Text = LookupTables7.GetString(393197239)
        Me.CaptionLabel5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CaptionLabel3
        '
        Me.CaptionLabel3.Location = New System.Drawing.Point(328, 136)
        Me.CaptionLabel3.Name = LookupTables4.GetString(393197149)
        Me.CaptionLabel3.Size = New System.Drawing.Size(176, 24)
        Me.CaptionLabel3.TabIndex = 215
        Me.CaptionLabel3.Text = StringTable.GetString(393196790)
        Me.CaptionLabel3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxFive
        '
        Me.ComboBoxFive.Enabled = False
        Me.ComboBoxFive.Location = New System.Drawing.Point(456, 264)
        Me.ComboBoxFive.Name = LookupTables2.GetText(393197495)
        Me.ComboBoxFive.Size = New System.Drawing.Size(184, 21)
        Me.ComboBoxFive.TabIndex = 214
        '
        'CaptionLabel2
        '
        Me.CaptionLabel2.Location = New System.Drawing.Point(560, 296)
        Me.CaptionLabel2.Name = Lexicon.GetString(393197324)
        Me.CaptionLabel2.Size = New System.Drawing.Size(16, 24)
        Me.CaptionLabel2.TabIndex = 212
        Me.CaptionLabel2.Text = LookupTables5.GetString(393195759)
        Me.CaptionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SalesmanPercentageBox
        '
        Me.SalesmanPercentageBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalesmanPercentageBox.Enabled = False
        Me.SalesmanPercentageBox.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesmanPercentageBox.Location = New System.Drawing.Point(512, 296)
        Me.SalesmanPercentageBox.Name = LookupTables4.GetString(393199396)
        Me.SalesmanPercentageBox.Size = New System.Drawing.Size(48, 22)
        Me.SalesmanPercentageBox.TabIndex = 211
        Me.SalesmanPercentageBox.Text = LookupTables6.GetString(393197354)
        '
        'CheckBoxEleven
        '
        Me.CheckBoxEleven.Location = New System.Drawing.Point(328, 296)
        Me.CheckBoxEleven.Name = LookupTables4.GetString(393197351)
        Me.CheckBoxEleven.Size = New System.Drawing.Size(184, 24)
        Me.CheckBoxEleven.TabIndex = 210
        Me.CheckBoxEleven.Text = StringTable.GetString(393195677)
        '
        'CheckBoxTen
        '
        Me.CheckBoxTen.Location = New System.Drawing.Point(328, 264)
        Me.CheckBoxTen.Name = LookupTables7.GetString(393197352)
        Me.CheckBoxTen.Size = New System.Drawing.Size(168, 24)
        Me.CheckBoxTen.TabIndex = 209
        Me.CheckBoxTen.Text = LookupTables3.GetString(393195746)
        '
        'MakePayableToZipBox
        '
        Me.MakePayableToZipBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MakePayableToZipBox.Enabled = False
        Me.MakePayableToZipBox.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakePayableToZipBox.Location = New System.Drawing.Point(512, 232)
        Me.MakePayableToZipBox.Name = LookupTables5.GetString(393197051)
        Me.MakePayableToZipBox.Size = New System.Drawing.Size(64, 22)
        Me.MakePayableToZipBox.TabIndex = 208
        Me.MakePayableToZipBox.Text = Lexicon.GetString(393197374)
        '
        'MakePayableToStateBox
        '
        Me.MakePayableToStateBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MakePayableToStateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MakePayableToStateBox.Enabled = False
        Me.MakePayableToStateBox.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakePayableToStateBox.Location = New System.Drawing.Point(512, 200)
        Me.MakePayableToStateBox.Name = Lexicon.GetString(393197169)
        Me.MakePayableToStateBox.Size = New System.Drawing.Size(64, 22)
        Me.MakePayableToStateBox.TabIndex = 207
        Me.MakePayableToStateBox.Text = LookupTables5.GetString(393197341)
        '
        'MakePayableToCityBox
        '
        Me.MakePayableToCityBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MakePayableToCityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MakePayableToCityBox.Enabled = False
        Me.MakePayableToCityBox.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakePayableToCityBox.Location = New System.Drawing.Point(512, 168)
        Me.MakePayableToCityBox.Name = LookupTables5.GetString(393195758)
        Me.MakePayableToCityBox.Size = New System.Drawing.Size(128, 22)
        Me.MakePayableToCityBox.TabIndex = 206
        Me.MakePayableToCityBox.Text = LookupTables2.GetText(393197357)
        '
        'MakePayableToAddressBox
        '
        Me.MakePayableToAddressBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MakePayableToAddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MakePayableToAddressBox.Enabled = False
        Me.MakePayableToAddressBox.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakePayableToAddressBox.Location = New System.Drawing.Point(512, 136)
        Me.MakePayableToAddressBox.Name = LookupTables2.GetText(393196983)
        Me.MakePayableToAddressBox.Size = New System.Drawing.Size(128, 22)
        Me.MakePayableToAddressBox.TabIndex = 205
        Me.MakePayableToAddressBox.Text = LookupTables6.GetString(393197354)
        '
        'MakePayableToNameBox
        '
        Me.MakePayableToNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MakePayableToNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MakePayableToNameBox.Enabled = False
        Me.MakePayableToNameBox.Font = New System.Drawing.Font(LookupTables2.GetText(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakePayableToNameBox.Location = New System.Drawing.Point(512, 104)
        Me.MakePayableToNameBox.Name = StringTables.GetString(1577520867)
        Me.MakePayableToNameBox.Size = New System.Drawing.Size(128, 22)
        Me.MakePayableToNameBox.TabIndex = 204
        Me.MakePayableToNameBox.Text = LookupTables4.GetString(393197363)
        '
        'CheckBoxNine
        '
        Me.CheckBoxNine.Location = New System.Drawing.Point(328, 104)
        Me.CheckBoxNine.Name = StringTables.GetString(1577519152)
        Me.CheckBoxNine.Size = New System.Drawing.Size(192, 24)
        Me.CheckBoxNine.TabIndex = 203
        Me.CheckBoxNine.Text = LookupTables4.GetString(393199387)
        '
        'SoldDatePicker
        '
        Me.SoldDatePicker.CustomFormat = LookupTables.GetString(393196816)
        Me.SoldDatePicker.Enabled = False
        Me.SoldDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SoldDatePicker.Location = New System.Drawing.Point(224, 264)
        Me.SoldDatePicker.Name = LookupTables6.GetString(393195649)
        Me.SoldDatePicker.Size = New System.Drawing.Size(96, 20)
        Me.SoldDatePicker.TabIndex = 202
        '
        'CheckBoxEight
        '
        Me.CheckBoxEight.Location = New System.Drawing.Point(8, 264)
        Me.CheckBoxEight.Name = LookupTables6.GetString(393195848)
        Me.CheckBoxEight.Size = New System.Drawing.Size(216, 24)
        Me.CheckBoxEight.TabIndex = 110
        Me.CheckBoxEight.Text = LookupTables4.GetString(393199386)
        '
        'DatePlacedPicker
        '
        Me.DatePlacedPicker.Enabled = False
        Me.DatePlacedPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePlacedPicker.Location = New System.Drawing.Point(224, 232)
        Me.DatePlacedPicker.Name = LookupTables5.GetString(393195757)
        Me.DatePlacedPicker.Size = New System.Drawing.Size(96, 20)
        Me.DatePlacedPicker.TabIndex = 109
        '
        'CheckBoxSeven
        '
        Me.CheckBoxSeven.Location = New System.Drawing.Point(8, 232)
        Me.CheckBoxSeven.Name = LookupTables.GetString(393197350)
        Me.CheckBoxSeven.Size = New System.Drawing.Size(200, 24)
        Me.CheckBoxSeven.TabIndex = 108
        Me.CheckBoxSeven.Text = LookupTables3.GetString(393195745)
        '
        'DateChargedOffPicker
        '
        Me.DateChargedOffPicker.Enabled = False
        Me.DateChargedOffPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateChargedOffPicker.Location = New System.Drawing.Point(224, 200)
        Me.DateChargedOffPicker.Name = LookupTables4.GetString(393199385)
        Me.DateChargedOffPicker.Size = New System.Drawing.Size(96, 20)
        Me.DateChargedOffPicker.TabIndex = 107
        '
        'CheckBoxSix
        '
        Me.CheckBoxSix.Location = New System.Drawing.Point(8, 200)
        Me.CheckBoxSix.Name = LookupTables2.GetText(393195961)
        Me.CheckBoxSix.Size = New System.Drawing.Size(200, 24)
        Me.CheckBoxSix.TabIndex = 106
        Me.CheckBoxSix.Text = StringTables.GetString(1577519153)
        '
        'DateAccountOpenedPicker
        '
        Me.DateAccountOpenedPicker.Enabled = False
        Me.DateAccountOpenedPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateAccountOpenedPicker.Location = New System.Drawing.Point(224, 168)
        Me.DateAccountOpenedPicker.Name = LookupTables3.GetString(393195744)
        Me.DateAccountOpenedPicker.Size = New System.Drawing.Size(96, 20)
        Me.DateAccountOpenedPicker.TabIndex = 105
        '
        'CheckBoxFive
        '
        Me.CheckBoxFive.Location = New System.Drawing.Point(8, 168)
        Me.CheckBoxFive.Name = StringTable.GetString(393196960)
        Me.CheckBoxFive.Size = New System.Drawing.Size(216, 24)
        Me.CheckBoxFive.TabIndex = 91
        Me.CheckBoxFive.Text = LookupTables7.GetString(393195674)
        '
        'LabelOne
        '
        Me.LabelOne.Location = New System.Drawing.Point(272, 136)
        Me.LabelOne.Name = StringTable.GetString(393197338)
        Me.LabelOne.Size = New System.Drawing.Size(16, 24)
        Me.LabelOne.TabIndex = 90
        Me.LabelOne.Text = LookupTables4.GetString(393197486)
        Me.LabelOne.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContingencyAmountBox
        '
        Me.ContingencyAmountBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContingencyAmountBox.Enabled = False
        Me.ContingencyAmountBox.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContingencyAmountBox.Location = New System.Drawing.Point(224, 136)
        Me.ContingencyAmountBox.Name = LookupTables3.GetString(393196793)
        Me.ContingencyAmountBox.Size = New System.Drawing.Size(48, 22)
        Me.ContingencyAmountBox.TabIndex = 89
        Me.ContingencyAmountBox.Text = LookupTables7.GetString(393197369)
        '
        'CheckBoxFour
        '
        Me.CheckBoxFour.Location = New System.Drawing.Point(8, 136)
        Me.CheckBoxFour.Name = Lexicon.GetString(393196003)
        Me.CheckBoxFour.Size = New System.Drawing.Size(216, 24)
        Me.CheckBoxFour.TabIndex = 88
        Me.CheckBoxFour.Text = LookupTables5.GetString(393195756)
        '
        'LabelFour
        '
        Me.LabelFour.Location = New System.Drawing.Point(272, 104)
        Me.LabelFour.Name = LookupTables3.GetString(393197491)
        Me.LabelFour.Size = New System.Drawing.Size(16, 24)
        Me.LabelFour.TabIndex = 87
        Me.LabelFour.Text = LookupTables7.GetString(393197454)
        Me.LabelFour.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InterestPercentageBox
        '
        Me.InterestPercentageBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InterestPercentageBox.Enabled = False
        Me.InterestPercentageBox.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterestPercentageBox.Location = New System.Drawing.Point(224, 104)
        Me.InterestPercentageBox.Name = LookupTables3.GetString(393196464)
        Me.InterestPercentageBox.Size = New System.Drawing.Size(48, 22)
        Me.InterestPercentageBox.TabIndex = 86
        Me.InterestPercentageBox.Text = LookupTables7.GetString(393197369)
        '
        'CheckBoxThree
        '
        Me.CheckBoxThree.Location = New System.Drawing.Point(8, 104)
        Me.CheckBoxThree.Name = LookupTables3.GetString(393197465)
        Me.CheckBoxThree.Size = New System.Drawing.Size(224, 24)
        Me.CheckBoxThree.TabIndex = 48
        Me.CheckBoxThree.Text = LookupTables.GetString(393195759)
        '
        'CheckBoxTwo
        '
        Me.CheckBoxTwo.Location = New System.Drawing.Point(8, 392)
        Me.CheckBoxTwo.Name = LookupTables2.GetText(393197535)
        Me.CheckBoxTwo.Size = New System.Drawing.Size(312, 24)
        Me.CheckBoxTwo.TabIndex = 47
        Me.CheckBoxTwo.Text = StringTables.GetString(1577519154)
        '
        'ImageButtonTwo
        '
        Me.ImageButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.ImageButtonTwo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButtonTwo.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButtonTwo.HoverImage = CType(resources.GetObject(LookupTables7.GetString(393197368)), System.Drawing.Image)
        Me.ImageButtonTwo.Location = New System.Drawing.Point(344, 648)
        Me.ImageButtonTwo.Name = StringTable.GetString(393197375)
        Me.ImageButtonTwo.NormalImage = CType(resources.GetObject(LookupTables6.GetString(393197360)), System.Drawing.Image)
        Me.ImageButtonTwo.PressedImage = CType(resources.GetObject(StringTables.GetString(1577521106)), System.Drawing.Image)
        Me.ImageButtonTwo.Size = New System.Drawing.Size(100, 32)
        Me.ImageButtonTwo.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButtonTwo.TabIndex = 63
        Me.ImageButtonTwo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButtonOne
        '
        Me.ImageButtonOne.BackColor = System.Drawing.Color.Transparent
        Me.ImageButtonOne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButtonOne.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButtonOne.HoverImage = CType(resources.GetObject(LookupTables2.GetText(393197384)), System.Drawing.Image)
        Me.ImageButtonOne.Location = New System.Drawing.Point(224, 648)
        Me.ImageButtonOne.Name = StringTables.GetString(1577521030)
        Me.ImageButtonOne.NormalImage = CType(resources.GetObject(LookupTables5.GetString(393197429)), System.Drawing.Image)
        Me.ImageButtonOne.PressedImage = CType(resources.GetObject(LookupTables.GetString(393197417)), System.Drawing.Image)
        Me.ImageButtonOne.Size = New System.Drawing.Size(100, 32)
        Me.ImageButtonOne.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButtonOne.TabIndex = 62
        Me.ImageButtonOne.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FirstTimer
        '
        Me.FirstTimer.Interval = 300
        '
        'SecondTimer
        '
        Me.SecondTimer.Interval = 300
        '
        'DebtEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(666, 688)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButtonTwo)
        Me.Controls.Add(Me.ImageButtonOne)
        Me.Controls.Add(Me.GroupBoxOne)
        Me.Controls.Add(Me.RadioButtonTwo)
        Me.Controls.Add(Me.RadioButtonOne)
        Me.Controls.Add(Me.ComboBoxTwo)
        Me.Controls.Add(Me.ComboBoxOne)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = LookupTables2.GetText(393195747)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables6.GetString(393195648)
        Me.GroupBoxOne.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
