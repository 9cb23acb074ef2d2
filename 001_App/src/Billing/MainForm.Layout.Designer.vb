Imports App.Lookup
Imports Messages

Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RecordPanel = New System.Windows.Forms.Panel
        Me.TransactionTypeBox = New System.Windows.Forms.TextBox
        Me.StatusIndicatorBox = New System.Windows.Forms.TextBox
        Me.StatusIndicatorLabel = New System.Windows.Forms.Label
        Me.StatusBox = New System.Windows.Forms.TextBox
        Me.PhoneBox2 = New System.Windows.Forms.TextBox
        Me.PayerEmailBox = New System.Windows.Forms.TextBox
        Me.InsurerPhoneBox = New System.Windows.Forms.TextBox
        Me.EntryBox = New System.Windows.Forms.TextBox
        Me.DetailBox = New System.Windows.Forms.TextBox
        Me.TypeIdBox = New System.Windows.Forms.TextBox
        Me.TransferToBox = New System.Windows.Forms.TextBox
        Me.SystemIdBox = New System.Windows.Forms.TextBox
        Me.SpouseBox = New System.Windows.Forms.TextBox
        Me.SecurityTokenBox = New System.Windows.Forms.TextBox
        Me.SaveStatusLabel = New System.Windows.Forms.Label
        Me.PublicCaseBox = New System.Windows.Forms.TextBox
        Me.PromptBox = New System.Windows.Forms.TextBox
        Me.PhclidBox = New System.Windows.Forms.TextBox
        Me.PacketTypeBox = New System.Windows.Forms.TextBox
        Me.OrderLinkBox = New System.Windows.Forms.TextBox
        Me.OrderCategoryBox = New System.Windows.Forms.TextBox
        Me.OptionBox = New System.Windows.Forms.TextBox
        Me.NameBox2 = New System.Windows.Forms.TextBox
        Me.ModifiedByBox = New System.Windows.Forms.TextBox
        Me.ModeTextBox = New System.Windows.Forms.TextBox
        Me.MiddleInitialBox = New System.Windows.Forms.TextBox
        Me.LeadRepBox = New System.Windows.Forms.TextBox
        Me.InqStatusBox = New System.Windows.Forms.TextBox
        Me.InfoTextBox3 = New System.Windows.Forms.TextBox
        Me.InfoTextBox2 = New System.Windows.Forms.TextBox
        Me.InfoTextBox1 = New System.Windows.Forms.TextBox
        Me.FirstComFromBox = New System.Windows.Forms.TextBox
        Me.FaxBox = New System.Windows.Forms.TextBox
        Me.ExtraBox = New System.Windows.Forms.TextBox
        Me.EntryTypeBox = New System.Windows.Forms.TextBox
        Me.EmployerBox = New System.Windows.Forms.TextBox
        Me.EmployeeIdBox = New System.Windows.Forms.TextBox
        Me.DeceasedIdBox = New System.Windows.Forms.TextBox
        Me.DateClosedBox = New System.Windows.Forms.TextBox
        Me.CustomerLastNameBox = New System.Windows.Forms.TextBox
        Me.CustomerIdBox = New System.Windows.Forms.TextBox
        Me.CustomerFirstNameBox = New System.Windows.Forms.TextBox
        Me.CustomerEmailBox = New System.Windows.Forms.TextBox
        Me.CreatedByBox = New System.Windows.Forms.TextBox
        Me.ClosedBox = New System.Windows.Forms.TextBox
        Me.CellPhoneBox = New System.Windows.Forms.TextBox
        Me.CaseLinkBox = New System.Windows.Forms.TextBox
        Me.CaseFromBox = New System.Windows.Forms.TextBox
        Me.CaseCreatedByBox = New System.Windows.Forms.TextBox
        Me.AmtBox = New System.Windows.Forms.TextBox
        Me._components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
        Me.StatusLabel2 = New System.Windows.Forms.Label
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker
        Me.SubmitButton2 = New System.Windows.Forms.Button
        Me.ResultsGrid = New System.Windows.Forms.DataGrid
        Me.DetailsPanel = New System.Windows.Forms.Panel
        Me.SubmitButton3 = New System.Windows.Forms.Button
        Me.lbUnitByPropertyConfirmVacancyDate = New System.Windows.Forms.Label
        Me.HintLabel = New System.Windows.Forms.Label
        Me.UnitLabel = New System.Windows.Forms.Label
        Me.ValueLabel = New System.Windows.Forms.Label
        Me.TotalLabel2 = New System.Windows.Forms.Label
        Me.SummaryLabel = New System.Windows.Forms.Label
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.CountLabel = New System.Windows.Forms.Label
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.ErrorLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.NameLabel = New System.Windows.Forms.Label
        Me.ResetButton2 = New System.Windows.Forms.Button
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.HistoryGrid = New System.Windows.Forms.DataGrid
        Me.SearchTextBox = New System.Windows.Forms.TextBox
        Me.CodeTextBox = New System.Windows.Forms.TextBox
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.HelpButton = New System.Windows.Forms.Button
        Me.PrintButton = New System.Windows.Forms.Button
        Me.SubjectTextBox = New System.Windows.Forms.TextBox
        Me.SearchBox = New System.Windows.Forms.TextBox
        Me.TitleBox = New System.Windows.Forms.TextBox
        Me.NoteBox = New System.Windows.Forms.TextBox
        Me.PathBox = New System.Windows.Forms.TextBox
        Me.UserBox = New System.Windows.Forms.TextBox
        Me.EmailBox3 = New System.Windows.Forms.TextBox
        Me.PasswordBox = New System.Windows.Forms.TextBox
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.CityBox3 = New System.Windows.Forms.TextBox
        Me.CountryBox = New System.Windows.Forms.TextBox
        Me.ZipBox = New System.Windows.Forms.TextBox
        Me.StreetBox = New System.Windows.Forms.TextBox
        Me.RegionBox = New System.Windows.Forms.TextBox
        Me.CompanyBox = New System.Windows.Forms.TextBox
        Me.WebsiteBox = New System.Windows.Forms.TextBox
        Me.SaveButton2 = New System.Windows.Forms.Button
        Me.CancelButton2 = New System.Windows.Forms.Button
        Me.ResetButton = New System.Windows.Forms.Button
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.SubmitButton = New System.Windows.Forms.Button
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.FilterBox = New System.Windows.Forms.TextBox
        Me.AmountBox2 = New System.Windows.Forms.TextBox
        Me.QuantityBox = New System.Windows.Forms.TextBox
        Me.DiscountBox2 = New System.Windows.Forms.TextBox
        Me.TotalBox = New System.Windows.Forms.TextBox
        Me.TaxBox = New System.Windows.Forms.TextBox
        Me.ShippingBox = New System.Windows.Forms.TextBox
        Me.CommentBox = New System.Windows.Forms.TextBox
        Me.ReferenceBox = New System.Windows.Forms.TextBox
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.StatusLabel4 = New System.Windows.Forms.Label
        Me.HelpButton2 = New VbPowerPack.ImageButton
        Me.ApplyButton = New System.Windows.Forms.Button
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.Button68 = New System.Windows.Forms.Button
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.NameTextBox2 = New System.Windows.Forms.TextBox
        Me.EmailTextBox2 = New System.Windows.Forms.TextBox
        Me.PhoneTextBox2 = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.CancelButton3 = New System.Windows.Forms.Button
        Me.CommentTextBox = New System.Windows.Forms.TextBox
        Me.NotesTextBox2 = New System.Windows.Forms.TextBox
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.SubjectTextBox2 = New System.Windows.Forms.TextBox
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.QuantityTextBox = New System.Windows.Forms.TextBox
        Me.CodeTextBox2 = New System.Windows.Forms.TextBox
        Me.UnitTextBox = New System.Windows.Forms.TextBox
        Me.HeaderPanel2 = New System.Windows.Forms.Panel
        Me.FooterPanel2 = New System.Windows.Forms.Panel
        Me.MenuBar = New System.Windows.Forms.MainMenu
        Me.FileMenuItem = New System.Windows.Forms.MenuItem
        Me.OpenMenuItem = New System.Windows.Forms.MenuItem
        Me.SaveMenuItem2 = New System.Windows.Forms.MenuItem
        Me.EditMenuItem = New System.Windows.Forms.MenuItem
        Me.ExitMenuItem2 = New System.Windows.Forms.MenuItem
        Me.ClearMenuItem = New System.Windows.Forms.MenuItem
        Me.SettingsMenuItem = New System.Windows.Forms.MenuItem
        Me.HelpMenuItem2 = New System.Windows.Forms.MenuItem
        Me.ViewMenuItem = New System.Windows.Forms.MenuItem
        Me.ToolsMenuItem = New System.Windows.Forms.MenuItem
        Me.AboutMenuItem = New System.Windows.Forms.MenuItem
        Me.ExitMenuItem = New System.Windows.Forms.MenuItem
        Me.SaveMenuItem = New System.Windows.Forms.MenuItem
        Me.PrintMenuItem = New System.Windows.Forms.MenuItem
        Me.HelpMenuItem = New System.Windows.Forms.MenuItem
        Me.ExportMenuItem = New System.Windows.Forms.MenuItem
        Me.ReportMenuItem = New System.Windows.Forms.MenuItem
        Me.SearchTextBox2 = New System.Windows.Forms.TextBox
        Me.FilterTextBox = New System.Windows.Forms.TextBox
        Me.StatusPanel = New System.Windows.Forms.Panel
        Me.ContentPanel2 = New System.Windows.Forms.Panel
        Me.PostPaymentLetterBox = New System.Windows.Forms.TextBox
        Me.ReversePaymentLetterBox = New System.Windows.Forms.TextBox
        Me.PostPaymentLetterNameBox = New System.Windows.Forms.TextBox
        Me.ReversePaymentLetterNameBox = New System.Windows.Forms.TextBox
        Me.OptionsPanel = New System.Windows.Forms.Panel
        Me.AttorneyLettersBox = New System.Windows.Forms.TextBox
        Me.AmountPanel = New System.Windows.Forms.Panel
        Me.DetailsPanel2 = New System.Windows.Forms.Panel
        Me.PaymentAmountPositiveBox = New System.Windows.Forms.TextBox
        Me.SummaryPanel = New System.Windows.Forms.Panel
        Me.CreditCardEnabledBox = New System.Windows.Forms.TextBox
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.PrimaryPhoneBox = New System.Windows.Forms.TextBox
        Me.BirthDateBox = New System.Windows.Forms.TextBox
        Me.FooterPanel = New System.Windows.Forms.Panel
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.NavigationPanel = New System.Windows.Forms.Panel
        Me.StatusLabel3 = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.ReverseBox = New System.Windows.Forms.TextBox
        Me.SidePanel = New System.Windows.Forms.Panel
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailsPanel.SuspendLayout()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(760, 80)
        Me.RadioButton1.Name = LookupTables4.GetString(393197439)
        Me.RadioButton1.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton1.TabIndex = 20
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = Lexicon.GetString(393197260)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(848, 80)
        Me.DateTimePicker1.Name = LookupTables2.GetText(393197259)
        Me.DateTimePicker1.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker1.TabIndex = 21
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(760, 112)
        Me.RadioButton2.Name = Lexicon.GetString(393197412)
        Me.RadioButton2.Size = New System.Drawing.Size(88, 24)
        Me.RadioButton2.TabIndex = 22
        Me.RadioButton2.Text = LookupTables.GetString(393197259)
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(848, 112)
        Me.StartDatePicker.Name = LookupTables5.GetString(393197250)
        Me.StartDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.StartDatePicker.TabIndex = 23
        '
        'StatusLabel2
        '
        Me.StatusLabel2.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.Location = New System.Drawing.Point(776, 136)
        Me.StatusLabel2.Name = LookupTables5.GetString(393197554)
        Me.StatusLabel2.Size = New System.Drawing.Size(40, 24)
        Me.StatusLabel2.TabIndex = 24
        Me.StatusLabel2.Text = LookupTables3.GetString(393197269)
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Font = New System.Drawing.Font(LookupTables2.GetText(393197321), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDatePicker.Location = New System.Drawing.Point(848, 136)
        Me.EndDatePicker.Name = LookupTables2.GetText(393197258)
        Me.EndDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.EndDatePicker.TabIndex = 25
        '
        'SubmitButton2
        '
        Me.SubmitButton2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubmitButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SubmitButton2.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitButton2.Location = New System.Drawing.Point(960, 96)
        Me.SubmitButton2.Name = StringTables.GetString(1577520987)
        Me.SubmitButton2.Size = New System.Drawing.Size(48, 32)
        Me.SubmitButton2.TabIndex = 26
        Me.SubmitButton2.Text = Lexicon.GetString(393197251)
        '
        'ResultsGrid
        '
        Me.ResultsGrid.AllowSorting = False
        Me.ResultsGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ResultsGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultsGrid.CaptionBackColor = System.Drawing.Color.Black
        Me.ResultsGrid.CaptionFont = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.ResultsGrid.CaptionText = LookupTables3.GetString(393197195)
        Me.ResultsGrid.DataMember = LookupTables2.GetText(393197357)
        Me.ResultsGrid.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultsGrid.Location = New System.Drawing.Point(0, 0)
        Me.ResultsGrid.Name = LookupTables5.GetString(393197192)
        Me.ResultsGrid.ReadOnly = True
        Me.ResultsGrid.Size = New System.Drawing.Size(720, 328)
        Me.ResultsGrid.TabIndex = 27
        '
        'DetailsPanel
        '
        Me.DetailsPanel.BackColor = System.Drawing.Color.White
        Me.DetailsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailsPanel.Controls.Add(Me.SubmitButton3)
        Me.DetailsPanel.Controls.Add(Me.lbUnitByPropertyConfirmVacancyDate)
        Me.DetailsPanel.Controls.Add(Me.HintLabel)
        Me.DetailsPanel.Controls.Add(Me.UnitLabel)
        Me.DetailsPanel.Controls.Add(Me.ValueLabel)
        Me.DetailsPanel.Controls.Add(Me.TotalLabel2)
        Me.DetailsPanel.Controls.Add(Me.SummaryLabel)
        Me.DetailsPanel.Controls.Add(Me.DateLabel)
        Me.DetailsPanel.Controls.Add(Me.DescriptionLabel)
        Me.DetailsPanel.Controls.Add(Me.CountLabel)
        Me.DetailsPanel.Controls.Add(Me.FooterLabel)
        Me.DetailsPanel.Controls.Add(Me.HeaderLabel)
        Me.DetailsPanel.Controls.Add(Me.ErrorLabel)
        Me.DetailsPanel.Controls.Add(Me.TitleLabel)
        Me.DetailsPanel.Controls.Add(Me.NameLabel)
        Me.DetailsPanel.Location = New System.Drawing.Point(728, 328)
        Me.DetailsPanel.Name = LookupTables.GetString(393197427)
        Me.DetailsPanel.Size = New System.Drawing.Size(280, 336)
        Me.DetailsPanel.TabIndex = 28
        '
        'SubmitButton3
        '
        Me.SubmitButton3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SubmitButton3.Location = New System.Drawing.Point(8, 128)
        Me.SubmitButton3.Name = LookupTables3.GetString(393197268)
        Me.SubmitButton3.Size = New System.Drawing.Size(264, 24)
        Me.SubmitButton3.TabIndex = 16
        Me.SubmitButton3.Text = LookupTables.GetString(393197138)
        '
        'lbUnitByPropertyConfirmVacancyDate
        '
        Me.lbUnitByPropertyConfirmVacancyDate.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUnitByPropertyConfirmVacancyDate.ForeColor = System.Drawing.Color.Red
        Me.lbUnitByPropertyConfirmVacancyDate.Location = New System.Drawing.Point(7, 224)
        Me.lbUnitByPropertyConfirmVacancyDate.Name = StringTables.GetString(1577520600)
        Me.lbUnitByPropertyConfirmVacancyDate.Size = New System.Drawing.Size(264, 32)
        Me.lbUnitByPropertyConfirmVacancyDate.TabIndex = 15
        Me.lbUnitByPropertyConfirmVacancyDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HintLabel
        '
        Me.HintLabel.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel.ForeColor = System.Drawing.Color.Red
        Me.HintLabel.Location = New System.Drawing.Point(8, 304)
        Me.HintLabel.Name = LookupTables4.GetString(393197261)
        Me.HintLabel.Size = New System.Drawing.Size(264, 24)
        Me.HintLabel.TabIndex = 14
        Me.HintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnitLabel
        '
        Me.UnitLabel.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitLabel.ForeColor = System.Drawing.Color.Blue
        Me.UnitLabel.Location = New System.Drawing.Point(112, 264)
        Me.UnitLabel.Name = LookupTables5.GetString(393197249)
        Me.UnitLabel.Size = New System.Drawing.Size(152, 24)
        Me.UnitLabel.TabIndex = 13
        '
        'ValueLabel
        '
        Me.ValueLabel.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.Location = New System.Drawing.Point(0, 264)
        Me.ValueLabel.Name = StringTable.GetString(393197128)
        Me.ValueLabel.Size = New System.Drawing.Size(104, 24)
        Me.ValueLabel.TabIndex = 12
        Me.ValueLabel.Text = LookupTables4.GetString(393197260)
        '
        'TotalLabel2
        '
        Me.TotalLabel2.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel2.ForeColor = System.Drawing.Color.Blue
        Me.TotalLabel2.Location = New System.Drawing.Point(112, 96)
        Me.TotalLabel2.Name = Lexicon.GetString(393197140)
        Me.TotalLabel2.Size = New System.Drawing.Size(152, 24)
        Me.TotalLabel2.TabIndex = 9
        '
        'SummaryLabel
        '
        Me.SummaryLabel.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryLabel.Location = New System.Drawing.Point(8, 96)
        Me.SummaryLabel.Name = LookupTables4.GetString(393197500)
        Me.SummaryLabel.Size = New System.Drawing.Size(120, 24)
        Me.SummaryLabel.TabIndex = 8
        Me.SummaryLabel.Text = LookupTables3.GetString(393197259)
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.ForeColor = System.Drawing.Color.Blue
        Me.DateLabel.Location = New System.Drawing.Point(112, 168)
        Me.DateLabel.Name = StringTable.GetString(393197270)
        Me.DateLabel.Size = New System.Drawing.Size(152, 24)
        Me.DateLabel.TabIndex = 7
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(8, 168)
        Me.DescriptionLabel.Name = LookupTables.GetString(393197258)
        Me.DescriptionLabel.Size = New System.Drawing.Size(96, 24)
        Me.DescriptionLabel.TabIndex = 6
        Me.DescriptionLabel.Text = LookupTables2.GetText(393197257)
        '
        'CountLabel
        '
        Me.CountLabel.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel.ForeColor = System.Drawing.Color.Blue
        Me.CountLabel.Location = New System.Drawing.Point(112, 200)
        Me.CountLabel.Name = Lexicon.GetString(393197086)
        Me.CountLabel.Size = New System.Drawing.Size(152, 24)
        Me.CountLabel.TabIndex = 5
        '
        'FooterLabel
        '
        Me.FooterLabel.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.Location = New System.Drawing.Point(8, 200)
        Me.FooterLabel.Name = StringTables.GetString(1577520913)
        Me.FooterLabel.Size = New System.Drawing.Size(96, 24)
        Me.FooterLabel.TabIndex = 4
        Me.FooterLabel.Text = LookupTables7.GetString(393197254)
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Blue
        Me.HeaderLabel.Location = New System.Drawing.Point(112, 64)
        Me.HeaderLabel.Name = LookupTables2.GetText(393197377)
        Me.HeaderLabel.Size = New System.Drawing.Size(152, 24)
        Me.HeaderLabel.TabIndex = 3
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.Location = New System.Drawing.Point(8, 64)
        Me.ErrorLabel.Name = StringTables.GetString(1577521086)
        Me.ErrorLabel.Size = New System.Drawing.Size(72, 24)
        Me.ErrorLabel.TabIndex = 2
        Me.ErrorLabel.Text = LookupTables7.GetString(393197289)
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(112, 32)
        Me.TitleLabel.Name = LookupTables2.GetText(393197256)
        Me.TitleLabel.Size = New System.Drawing.Size(152, 24)
        Me.TitleLabel.TabIndex = 1
        '
        'NameLabel
        '
        Me.NameLabel.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(8, 32)
        Me.NameLabel.Name = StringTables.GetString(1577521110)
        Me.NameLabel.Size = New System.Drawing.Size(80, 24)
        Me.NameLabel.TabIndex = 0
        Me.NameLabel.Text = LookupTables7.GetString(393197253)
        '
        'ResetButton2
        '
        Me.ResetButton2.BackColor = System.Drawing.Color.Chartreuse
        Me.ResetButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ResetButton2.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton2.Location = New System.Drawing.Point(728, 200)
        Me.ResetButton2.Name = LookupTables6.GetString(393197236)
        Me.ResetButton2.Size = New System.Drawing.Size(136, 32)
        Me.ResetButton2.TabIndex = 174
        Me.ResetButton2.Text = LookupTables7.GetString(393197252)
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(720, 16)
        Me.NameTextBox.Name = LookupTables6.GetString(393197262)
        Me.NameTextBox.Size = New System.Drawing.Size(32, 20)
        Me.NameTextBox.TabIndex = 177
        Me.NameTextBox.Text = LookupTables4.GetString(393197363)
        '
        'HistoryGrid
        '
        Me.HistoryGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.HistoryGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HistoryGrid.CaptionBackColor = System.Drawing.Color.Black
        Me.HistoryGrid.CaptionFont = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryGrid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.HistoryGrid.CaptionText = LookupTables6.GetString(393197261)
        Me.HistoryGrid.DataMember = LookupTables3.GetString(393197369)
        Me.HistoryGrid.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.HistoryGrid.Location = New System.Drawing.Point(0, 384)
        Me.HistoryGrid.Name = LookupTables2.GetText(393197185)
        Me.HistoryGrid.ReadOnly = True
        Me.HistoryGrid.Size = New System.Drawing.Size(720, 280)
        Me.HistoryGrid.TabIndex = 178
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Location = New System.Drawing.Point(736, 48)
        Me.SearchTextBox.Name = LookupTables.GetString(393197257)
        Me.SearchTextBox.Size = New System.Drawing.Size(8, 20)
        Me.SearchTextBox.TabIndex = 180
        Me.SearchTextBox.Text = LookupTables4.GetString(393197363)
        '
        'CodeTextBox
        '
        Me.CodeTextBox.Location = New System.Drawing.Point(752, 16)
        Me.CodeTextBox.Name = StringTables.GetString(1577520601)
        Me.CodeTextBox.Size = New System.Drawing.Size(8, 20)
        Me.CodeTextBox.TabIndex = 181
        Me.CodeTextBox.Text = LookupTables.GetString(393197369)
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(744, 48)
        Me.AmountTextBox.Name = StringTable.GetString(393197269)
        Me.AmountTextBox.Size = New System.Drawing.Size(8, 20)
        Me.AmountTextBox.TabIndex = 182
        Me.AmountTextBox.Text = StringTables.GetString(1577521140)
        '
        'NotesTextBox
        '
        Me.NotesTextBox.Location = New System.Drawing.Point(768, 16)
        Me.NotesTextBox.Name = Lexicon.GetString(393197460)
        Me.NotesTextBox.Size = New System.Drawing.Size(32, 20)
        Me.NotesTextBox.TabIndex = 183
        Me.NotesTextBox.Text = LookupTables5.GetString(393197341)
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(768, 48)
        Me.EmailTextBox.Name = LookupTables3.GetString(393197194)
        Me.EmailTextBox.Size = New System.Drawing.Size(8, 20)
        Me.EmailTextBox.TabIndex = 184
        Me.EmailTextBox.Text = LookupTables6.GetString(393197354)
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Location = New System.Drawing.Point(760, 16)
        Me.PhoneTextBox.Name = LookupTables2.GetText(393197263)
        Me.PhoneTextBox.Size = New System.Drawing.Size(8, 20)
        Me.PhoneTextBox.TabIndex = 185
        Me.PhoneTextBox.Text = LookupTables3.GetString(393197369)
        '
        'SaveButton
        '
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(872, 280)
        Me.SaveButton.Name = LookupTables2.GetText(393197262)
        Me.SaveButton.Size = New System.Drawing.Size(48, 32)
        Me.SaveButton.TabIndex = 186
        Me.SaveButton.Text = StringTables.GetString(1577520602)
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Yellow
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(928, 280)
        Me.CancelButton.Name = Lexicon.GetString(393197480)
        Me.CancelButton.Size = New System.Drawing.Size(80, 32)
        Me.CancelButton.TabIndex = 187
        Me.CancelButton.Text = LookupTables5.GetString(393197248)
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Red
        Me.HelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpButton.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Location = New System.Drawing.Point(152, 336)
        Me.HelpButton.Name = LookupTables3.GetString(393197258)
        Me.HelpButton.Size = New System.Drawing.Size(120, 40)
        Me.HelpButton.TabIndex = 221
        Me.HelpButton.Text = LookupTables.GetString(393197256)
        '
        'PrintButton
        '
        Me.PrintButton.BackColor = System.Drawing.Color.LimeGreen
        Me.PrintButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintButton.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Location = New System.Drawing.Point(16, 336)
        Me.PrintButton.Name = LookupTables6.GetString(393197411)
        Me.PrintButton.Size = New System.Drawing.Size(128, 40)
        Me.PrintButton.TabIndex = 220
        Me.PrintButton.Text = LookupTables7.GetString(393196859)
        '
        'SubjectTextBox
        '
        Me.SubjectTextBox.Location = New System.Drawing.Point(864, 688)
        Me.SubjectTextBox.Name = StringTable.GetString(393197268)
        Me.SubjectTextBox.Size = New System.Drawing.Size(8, 20)
        Me.SubjectTextBox.TabIndex = 222
        Me.SubjectTextBox.Text = StringTables.GetString(1577521140)
        '
        'SearchBox
        '
        Me.SearchBox.Location = New System.Drawing.Point(888, 688)
        Me.SearchBox.Name = LookupTables2.GetText(393197261)
        Me.SearchBox.Size = New System.Drawing.Size(8, 20)
        Me.SearchBox.TabIndex = 223
        Me.SearchBox.Text = LookupTables3.GetString(393197369)
        '
        'TitleBox
        '
        Me.TitleBox.Location = New System.Drawing.Point(896, 688)
        Me.TitleBox.Name = LookupTables.GetString(393197263)
        Me.TitleBox.Size = New System.Drawing.Size(8, 20)
        Me.TitleBox.TabIndex = 224
        Me.TitleBox.Text = LookupTables4.GetString(393197363)
        '
        'NoteBox
        '
        Me.NoteBox.Location = New System.Drawing.Point(904, 688)
        Me.NoteBox.Name = LookupTables6.GetString(393197260)
        Me.NoteBox.Size = New System.Drawing.Size(8, 20)
        Me.NoteBox.TabIndex = 225
        Me.NoteBox.Text = LookupTables5.GetString(393197341)
        '
        'PathBox
        '
        Me.PathBox.Location = New System.Drawing.Point(912, 688)
        Me.PathBox.Name = Lexicon.GetString(393197168)
        Me.PathBox.Size = New System.Drawing.Size(8, 20)
        Me.PathBox.TabIndex = 226
        Me.PathBox.Text = StringTable.GetString(393197363)
        '
        'UserBox
        '
        Me.UserBox.Location = New System.Drawing.Point(920, 688)
        Me.UserBox.Name = LookupTables7.GetString(393196858)
        Me.UserBox.Size = New System.Drawing.Size(8, 20)
        Me.UserBox.TabIndex = 227
        Me.UserBox.Text = LookupTables2.GetText(393197357)
        '
        'EmailBox3
        '
        Me.EmailBox3.Location = New System.Drawing.Point(928, 688)
        Me.EmailBox3.Name = StringTables.GetString(1577520603)
        Me.EmailBox3.Size = New System.Drawing.Size(8, 20)
        Me.EmailBox3.TabIndex = 228
        Me.EmailBox3.Text = LookupTables.GetString(393197369)
        '
        'PasswordBox
        '
        Me.PasswordBox.Location = New System.Drawing.Point(936, 688)
        Me.PasswordBox.Name = LookupTables3.GetString(393197257)
        Me.PasswordBox.Size = New System.Drawing.Size(8, 20)
        Me.PasswordBox.TabIndex = 229
        Me.PasswordBox.Text = LookupTables6.GetString(393197354)
        '
        'PhoneBox
        '
        Me.PhoneBox.Location = New System.Drawing.Point(944, 688)
        Me.PhoneBox.Name = LookupTables4.GetString(393197251)
        Me.PhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.PhoneBox.TabIndex = 230
        Me.PhoneBox.Text = Lexicon.GetString(393197374)
        '
        'CityBox3
        '
        Me.CityBox3.Location = New System.Drawing.Point(952, 688)
        Me.CityBox3.Name = LookupTables5.GetString(393197255)
        Me.CityBox3.Size = New System.Drawing.Size(8, 20)
        Me.CityBox3.TabIndex = 231
        Me.CityBox3.Text = LookupTables7.GetString(393197369)
        '
        'CountryBox
        '
        Me.CountryBox.Location = New System.Drawing.Point(960, 688)
        Me.CountryBox.Name = StringTable.GetString(393197259)
        Me.CountryBox.Size = New System.Drawing.Size(8, 20)
        Me.CountryBox.TabIndex = 232
        Me.CountryBox.Text = StringTables.GetString(1577521140)
        '
        'ZipBox
        '
        Me.ZipBox.Location = New System.Drawing.Point(968, 688)
        Me.ZipBox.Name = LookupTables2.GetText(393197260)
        Me.ZipBox.Size = New System.Drawing.Size(8, 20)
        Me.ZipBox.TabIndex = 233
        Me.ZipBox.Text = LookupTables3.GetString(393197369)
        '
        'StreetBox
        '
        Me.StreetBox.Location = New System.Drawing.Point(976, 688)
        Me.StreetBox.Name = LookupTables.GetString(393197262)
        Me.StreetBox.Size = New System.Drawing.Size(8, 20)
        Me.StreetBox.TabIndex = 235
        Me.StreetBox.Text = LookupTables4.GetString(393197363)
        '
        'RegionBox
        '
        Me.RegionBox.Location = New System.Drawing.Point(984, 688)
        Me.RegionBox.Name = LookupTables6.GetString(393197251)
        Me.RegionBox.Size = New System.Drawing.Size(8, 20)
        Me.RegionBox.TabIndex = 236
        Me.RegionBox.Text = LookupTables5.GetString(393197341)
        '
        'CompanyBox
        '
        Me.CompanyBox.Location = New System.Drawing.Point(992, 688)
        Me.CompanyBox.Name = Lexicon.GetString(393197250)
        Me.CompanyBox.Size = New System.Drawing.Size(8, 20)
        Me.CompanyBox.TabIndex = 238
        Me.CompanyBox.Text = StringTable.GetString(393197363)
        '
        'WebsiteBox
        '
        Me.WebsiteBox.Location = New System.Drawing.Point(1000, 688)
        Me.WebsiteBox.Name = LookupTables7.GetString(393196857)
        Me.WebsiteBox.Size = New System.Drawing.Size(8, 20)
        Me.WebsiteBox.TabIndex = 239
        Me.WebsiteBox.Text = LookupTables2.GetText(393197357)
        '
        'SaveButton2
        '
        Me.SaveButton2.BackColor = System.Drawing.Color.Red
        Me.SaveButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton2.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton2.ForeColor = System.Drawing.Color.White
        Me.SaveButton2.Location = New System.Drawing.Point(872, 200)
        Me.SaveButton2.Name = LookupTables6.GetString(393197250)
        Me.SaveButton2.Size = New System.Drawing.Size(136, 32)
        Me.SaveButton2.TabIndex = 240
        Me.SaveButton2.Text = LookupTables7.GetString(393196856)
        '
        'CancelButton2
        '
        Me.CancelButton2.BackColor = System.Drawing.Color.Fuchsia
        Me.CancelButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton2.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton2.ForeColor = System.Drawing.Color.White
        Me.CancelButton2.Location = New System.Drawing.Point(872, 240)
        Me.CancelButton2.Name = LookupTables3.GetString(393197256)
        Me.CancelButton2.Size = New System.Drawing.Size(136, 32)
        Me.CancelButton2.TabIndex = 241
        Me.CancelButton2.Text = LookupTables5.GetString(393197460)
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.AliceBlue
        Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ResetButton.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Location = New System.Drawing.Point(728, 240)
        Me.ResetButton.Name = LookupTables3.GetString(393197355)
        Me.ResetButton.Size = New System.Drawing.Size(136, 32)
        Me.ResetButton.TabIndex = 242
        Me.ResetButton.Text = LookupTables5.GetString(393197254)
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 2000
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SubmitButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SubmitButton.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitButton.Location = New System.Drawing.Point(656, 336)
        Me.SubmitButton.Name = LookupTables2.GetText(393197251)
        Me.SubmitButton.Size = New System.Drawing.Size(64, 40)
        Me.SubmitButton.TabIndex = 244
        Me.SubmitButton.Text = StringTables.GetString(1577520580)
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Red
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrowseButton.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(728, 280)
        Me.BrowseButton.Name = Lexicon.GetString(393197249)
        Me.BrowseButton.Size = New System.Drawing.Size(136, 32)
        Me.BrowseButton.TabIndex = 246
        Me.BrowseButton.Text = StringTables.GetString(1577520581)
        '
        'FilterBox
        '
        Me.FilterBox.Location = New System.Drawing.Point(848, 688)
        Me.FilterBox.Name = LookupTables2.GetText(393197250)
        Me.FilterBox.Size = New System.Drawing.Size(8, 20)
        Me.FilterBox.TabIndex = 247
        Me.FilterBox.Text = LookupTables3.GetString(393197369)
        '
        'AmountBox2
        '
        Me.AmountBox2.Location = New System.Drawing.Point(552, 688)
        Me.AmountBox2.Name = LookupTables.GetString(393197261)
        Me.AmountBox2.Size = New System.Drawing.Size(8, 20)
        Me.AmountBox2.TabIndex = 249
        Me.AmountBox2.Text = LookupTables4.GetString(393197363)
        '
        'QuantityBox
        '
        Me.QuantityBox.Location = New System.Drawing.Point(560, 688)
        Me.QuantityBox.Name = LookupTables6.GetString(393197249)
        Me.QuantityBox.Size = New System.Drawing.Size(8, 20)
        Me.QuantityBox.TabIndex = 250
        Me.QuantityBox.Text = LookupTables5.GetString(393197341)
        '
        'DiscountBox2
        '
        Me.DiscountBox2.Location = New System.Drawing.Point(568, 688)
        Me.DiscountBox2.Name = Lexicon.GetString(393197248)
        Me.DiscountBox2.Size = New System.Drawing.Size(8, 20)
        Me.DiscountBox2.TabIndex = 251
        Me.DiscountBox2.Text = StringTable.GetString(393197363)
        '
        'TotalBox
        '
        Me.TotalBox.Location = New System.Drawing.Point(576, 688)
        Me.TotalBox.Name = LookupTables7.GetString(393196863)
        Me.TotalBox.Size = New System.Drawing.Size(8, 20)
        Me.TotalBox.TabIndex = 252
        Me.TotalBox.Text = LookupTables2.GetText(393197357)
        '
        'TaxBox
        '
        Me.TaxBox.Location = New System.Drawing.Point(584, 688)
        Me.TaxBox.Name = StringTables.GetString(1577520582)
        Me.TaxBox.Size = New System.Drawing.Size(8, 20)
        Me.TaxBox.TabIndex = 253
        Me.TaxBox.Text = LookupTables.GetString(393197369)
        '
        'ShippingBox
        '
        Me.ShippingBox.Location = New System.Drawing.Point(592, 688)
        Me.ShippingBox.Name = LookupTables3.GetString(393197263)
        Me.ShippingBox.Size = New System.Drawing.Size(8, 20)
        Me.ShippingBox.TabIndex = 254
        Me.ShippingBox.Text = LookupTables6.GetString(393197354)
        '
        'CommentBox
        '
        Me.CommentBox.Location = New System.Drawing.Point(600, 688)
        Me.CommentBox.Name = LookupTables4.GetString(393197250)
        Me.CommentBox.Size = New System.Drawing.Size(8, 20)
        Me.CommentBox.TabIndex = 255
        Me.CommentBox.Text = Lexicon.GetString(393197374)
        '
        'ReferenceBox
        '
        Me.ReferenceBox.Location = New System.Drawing.Point(608, 688)
        Me.ReferenceBox.Name = LookupTables5.GetString(393197253)
        Me.ReferenceBox.Size = New System.Drawing.Size(8, 20)
        Me.ReferenceBox.TabIndex = 256
        Me.ReferenceBox.Text = LookupTables7.GetString(393197369)
        '
        'ContentPanel
        '
        Me.ContentPanel.Location = New System.Drawing.Point(712, 680)
        Me.ContentPanel.Name = StringTable.GetString(393197392)
        Me.ContentPanel.Size = New System.Drawing.Size(112, 48)
        Me.ContentPanel.TabIndex = 257
        '
        'StatusLabel4
        '
        Me.StatusLabel4.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel4.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel4.Location = New System.Drawing.Point(288, 352)
        Me.StatusLabel4.Name = LookupTables2.GetText(393197249)
        Me.StatusLabel4.Size = New System.Drawing.Size(144, 16)
        Me.StatusLabel4.TabIndex = 260
        Me.StatusLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpButton2
        '
        Me.HelpButton2.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.HelpButton2.HoverImage = CType(resources.GetObject(LookupTables2.GetText(393197384)), System.Drawing.Image)
        Me.HelpButton2.Location = New System.Drawing.Point(912, 0)
        Me.HelpButton2.Name = StringTable.GetString(393197382)
        Me.HelpButton2.NormalImage = CType(resources.GetObject(LookupTables6.GetString(393197406)), System.Drawing.Image)
        Me.HelpButton2.PressedImage = CType(resources.GetObject(StringTables.GetString(1577521070)), System.Drawing.Image)
        Me.HelpButton2.Size = New System.Drawing.Size(100, 32)
        Me.HelpButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.HelpButton2.TabIndex = 261
        Me.HelpButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ApplyButton
        '
        Me.ApplyButton.BackColor = System.Drawing.Color.Yellow
        Me.ApplyButton.Enabled = False
        Me.ApplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ApplyButton.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyButton.Location = New System.Drawing.Point(512, 336)
        Me.ApplyButton.Name = LookupTables7.GetString(393197370)
        Me.ApplyButton.Size = New System.Drawing.Size(56, 40)
        Me.ApplyButton.TabIndex = 262
        Me.ApplyButton.Text = StringTable.GetString(393197258)
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(808, 24)
        Me.TextBox37.Name = LookupTables4.GetString(393197249)
        Me.TextBox37.Size = New System.Drawing.Size(8, 20)
        Me.TextBox37.TabIndex = 263
        Me.TextBox37.Text = Lexicon.GetString(393197374)
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(752, 168)
        Me.TextBox38.Name = LookupTables5.GetString(393197252)
        Me.TextBox38.Size = New System.Drawing.Size(8, 20)
        Me.TextBox38.TabIndex = 266
        Me.TextBox38.Text = LookupTables7.GetString(393197369)
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(760, 168)
        Me.TextBox39.Name = StringTable.GetString(393197257)
        Me.TextBox39.Size = New System.Drawing.Size(8, 20)
        Me.TextBox39.TabIndex = 267
        Me.TextBox39.Text = StringTables.GetString(1577521140)
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(768, 168)
        Me.TextBox40.Name = LookupTables2.GetText(393197248)
        Me.TextBox40.Size = New System.Drawing.Size(8, 20)
        Me.TextBox40.TabIndex = 268
        Me.TextBox40.Text = LookupTables3.GetString(393197369)
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(776, 168)
        Me.TextBox41.Name = LookupTables.GetString(393197260)
        Me.TextBox41.Size = New System.Drawing.Size(8, 20)
        Me.TextBox41.TabIndex = 269
        Me.TextBox41.Text = LookupTables4.GetString(393197363)
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(784, 168)
        Me.TextBox42.Name = LookupTables6.GetString(393197248)
        Me.TextBox42.Size = New System.Drawing.Size(8, 20)
        Me.TextBox42.TabIndex = 270
        Me.TextBox42.Text = LookupTables5.GetString(393197341)
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(792, 168)
        Me.TextBox43.Name = Lexicon.GetString(393197255)
        Me.TextBox43.Size = New System.Drawing.Size(8, 20)
        Me.TextBox43.TabIndex = 271
        Me.TextBox43.Text = StringTable.GetString(393197363)
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(800, 168)
        Me.TextBox44.Name = LookupTables7.GetString(393196862)
        Me.TextBox44.Size = New System.Drawing.Size(8, 20)
        Me.TextBox44.TabIndex = 272
        Me.TextBox44.Text = LookupTables2.GetText(393197357)
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(808, 168)
        Me.TextBox45.Name = StringTables.GetString(1577520583)
        Me.TextBox45.Size = New System.Drawing.Size(8, 20)
        Me.TextBox45.TabIndex = 273
        Me.TextBox45.Text = LookupTables.GetString(393197369)
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(816, 168)
        Me.TextBox46.Name = LookupTables3.GetString(393197262)
        Me.TextBox46.Size = New System.Drawing.Size(8, 20)
        Me.TextBox46.TabIndex = 274
        Me.TextBox46.Text = LookupTables6.GetString(393197354)
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(824, 168)
        Me.TextBox47.Name = LookupTables4.GetString(393197248)
        Me.TextBox47.Size = New System.Drawing.Size(8, 20)
        Me.TextBox47.TabIndex = 275
        Me.TextBox47.Text = Lexicon.GetString(393197374)
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(832, 168)
        Me.TextBox48.Name = LookupTables5.GetString(393196859)
        Me.TextBox48.Size = New System.Drawing.Size(8, 20)
        Me.TextBox48.TabIndex = 276
        Me.TextBox48.Text = LookupTables7.GetString(393197369)
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(840, 168)
        Me.TextBox49.Name = StringTable.GetString(393197182)
        Me.TextBox49.Size = New System.Drawing.Size(8, 20)
        Me.TextBox49.TabIndex = 277
        Me.TextBox49.Text = StringTables.GetString(1577521140)
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(848, 168)
        Me.TextBox50.Name = LookupTables2.GetText(393197255)
        Me.TextBox50.Size = New System.Drawing.Size(8, 20)
        Me.TextBox50.TabIndex = 278
        Me.TextBox50.Text = LookupTables3.GetString(393197369)
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(856, 168)
        Me.TextBox51.Name = LookupTables.GetString(393197251)
        Me.TextBox51.Size = New System.Drawing.Size(8, 20)
        Me.TextBox51.TabIndex = 279
        Me.TextBox51.Text = LookupTables4.GetString(393197363)
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(864, 168)
        Me.TextBox52.Name = LookupTables6.GetString(393197255)
        Me.TextBox52.Size = New System.Drawing.Size(8, 20)
        Me.TextBox52.TabIndex = 280
        Me.TextBox52.Text = LookupTables5.GetString(393197341)
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(872, 168)
        Me.TextBox53.Name = Lexicon.GetString(393197254)
        Me.TextBox53.Size = New System.Drawing.Size(8, 20)
        Me.TextBox53.TabIndex = 281
        Me.TextBox53.Text = StringTable.GetString(393197363)
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(880, 168)
        Me.TextBox54.Name = LookupTables7.GetString(393196861)
        Me.TextBox54.Size = New System.Drawing.Size(8, 20)
        Me.TextBox54.TabIndex = 282
        Me.TextBox54.Text = LookupTables2.GetText(393197357)
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(888, 168)
        Me.TextBox55.Name = StringTables.GetString(1577520809)
        Me.TextBox55.Size = New System.Drawing.Size(8, 20)
        Me.TextBox55.TabIndex = 283
        Me.TextBox55.Text = LookupTables.GetString(393197369)
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(896, 168)
        Me.TextBox56.Name = LookupTables3.GetString(393197261)
        Me.TextBox56.Size = New System.Drawing.Size(8, 20)
        Me.TextBox56.TabIndex = 284
        Me.TextBox56.Text = LookupTables6.GetString(393197354)
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(904, 168)
        Me.TextBox57.Name = LookupTables4.GetString(393197255)
        Me.TextBox57.Size = New System.Drawing.Size(8, 20)
        Me.TextBox57.TabIndex = 285
        Me.TextBox57.Text = Lexicon.GetString(393197374)
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(912, 168)
        Me.TextBox58.Name = LookupTables5.GetString(393196858)
        Me.TextBox58.Size = New System.Drawing.Size(8, 20)
        Me.TextBox58.TabIndex = 286
        Me.TextBox58.Text = LookupTables7.GetString(393197369)
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(920, 168)
        Me.TextBox59.Name = StringTable.GetString(393197256)
        Me.TextBox59.Size = New System.Drawing.Size(8, 20)
        Me.TextBox59.TabIndex = 287
        Me.TextBox59.Text = StringTables.GetString(1577521140)
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(928, 168)
        Me.TextBox60.Name = LookupTables2.GetText(393197254)
        Me.TextBox60.Size = New System.Drawing.Size(8, 20)
        Me.TextBox60.TabIndex = 288
        Me.TextBox60.Text = LookupTables3.GetString(393197369)
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(936, 168)
        Me.TextBox61.Name = LookupTables.GetString(393197250)
        Me.TextBox61.Size = New System.Drawing.Size(8, 20)
        Me.TextBox61.TabIndex = 289
        Me.TextBox61.Text = LookupTables4.GetString(393197363)
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(944, 168)
        Me.TextBox62.Name = LookupTables6.GetString(393197254)
        Me.TextBox62.Size = New System.Drawing.Size(8, 20)
        Me.TextBox62.TabIndex = 290
        Me.TextBox62.Text = LookupTables5.GetString(393197341)
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(952, 168)
        Me.TextBox63.Name = Lexicon.GetString(393197253)
        Me.TextBox63.Size = New System.Drawing.Size(8, 20)
        Me.TextBox63.TabIndex = 291
        Me.TextBox63.Text = StringTable.GetString(393197363)
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(960, 168)
        Me.TextBox64.Name = LookupTables7.GetString(393196860)
        Me.TextBox64.Size = New System.Drawing.Size(8, 20)
        Me.TextBox64.TabIndex = 292
        Me.TextBox64.Text = LookupTables2.GetText(393197357)
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(968, 168)
        Me.TextBox65.Name = StringTables.GetString(1577520576)
        Me.TextBox65.Size = New System.Drawing.Size(8, 20)
        Me.TextBox65.TabIndex = 293
        Me.TextBox65.Text = LookupTables.GetString(393197369)
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(976, 168)
        Me.TextBox66.Name = LookupTables3.GetString(393197260)
        Me.TextBox66.Size = New System.Drawing.Size(8, 20)
        Me.TextBox66.TabIndex = 294
        Me.TextBox66.Text = LookupTables6.GetString(393197354)
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(760, 48)
        Me.TextBox67.Name = LookupTables2.GetText(393197253)
        Me.TextBox67.Size = New System.Drawing.Size(8, 20)
        Me.TextBox67.TabIndex = 296
        Me.TextBox67.Text = LookupTables3.GetString(393197369)
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.White
        Me.Button68.Enabled = False
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button68.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.Location = New System.Drawing.Point(576, 336)
        Me.Button68.Name = LookupTables6.GetString(393197253)
        Me.Button68.Size = New System.Drawing.Size(72, 40)
        Me.Button68.TabIndex = 298
        Me.Button68.Text = LookupTables4.GetString(393197254)
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(816, 24)
        Me.TextBox69.Name = StringTables.GetString(1577520577)
        Me.TextBox69.Size = New System.Drawing.Size(8, 20)
        Me.TextBox69.TabIndex = 299
        Me.TextBox69.Text = LookupTables.GetString(393197369)
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(824, 24)
        Me.TextBox70.Name = StringTable.GetString(393197263)
        Me.TextBox70.Size = New System.Drawing.Size(8, 20)
        Me.TextBox70.TabIndex = 300
        Me.TextBox70.Text = StringTables.GetString(1577521140)
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(832, 24)
        Me.TextBox71.Name = Lexicon.GetString(393197252)
        Me.TextBox71.Size = New System.Drawing.Size(8, 20)
        Me.TextBox71.TabIndex = 301
        Me.TextBox71.Text = StringTable.GetString(393197363)
        '
        'NameTextBox2
        '
        Me.NameTextBox2.Location = New System.Drawing.Point(864, 48)
        Me.NameTextBox2.Name = LookupTables4.GetString(393197253)
        Me.NameTextBox2.Size = New System.Drawing.Size(8, 20)
        Me.NameTextBox2.TabIndex = 308
        Me.NameTextBox2.Text = Lexicon.GetString(393197374)
        '
        'EmailTextBox2
        '
        Me.EmailTextBox2.Location = New System.Drawing.Point(872, 48)
        Me.EmailTextBox2.Name = LookupTables.GetString(393197249)
        Me.EmailTextBox2.Size = New System.Drawing.Size(8, 20)
        Me.EmailTextBox2.TabIndex = 309
        Me.EmailTextBox2.Text = LookupTables4.GetString(393197363)
        '
        'PhoneTextBox2
        '
        Me.PhoneTextBox2.Location = New System.Drawing.Point(880, 48)
        Me.PhoneTextBox2.Name = StringTables.GetString(1577520578)
        Me.PhoneTextBox2.Size = New System.Drawing.Size(8, 20)
        Me.PhoneTextBox2.TabIndex = 310
        Me.PhoneTextBox2.Text = LookupTables.GetString(393197369)
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(888, 48)
        Me.AddressTextBox.Name = StringTable.GetString(393197262)
        Me.AddressTextBox.Size = New System.Drawing.Size(8, 20)
        Me.AddressTextBox.TabIndex = 311
        Me.AddressTextBox.Text = StringTables.GetString(1577521140)
        '
        'CityTextBox
        '
        Me.CityTextBox.Location = New System.Drawing.Point(896, 48)
        Me.CityTextBox.Name = Lexicon.GetString(393196859)
        Me.CityTextBox.Size = New System.Drawing.Size(8, 20)
        Me.CityTextBox.TabIndex = 312
        Me.CityTextBox.Text = StringTable.GetString(393197363)
        '
        'ZipTextBox
        '
        Me.ZipTextBox.Location = New System.Drawing.Point(904, 48)
        Me.ZipTextBox.Name = LookupTables4.GetString(393197252)
        Me.ZipTextBox.Size = New System.Drawing.Size(8, 20)
        Me.ZipTextBox.TabIndex = 313
        Me.ZipTextBox.Text = Lexicon.GetString(393197374)
        '
        'CancelButton3
        '
        Me.CancelButton3.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton3.Font = New System.Drawing.Font(StringTable.GetString(393197366), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton3.Location = New System.Drawing.Point(440, 336)
        Me.CancelButton3.Name = LookupTables.GetString(393197248)
        Me.CancelButton3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelButton3.Size = New System.Drawing.Size(64, 40)
        Me.CancelButton3.TabIndex = 316
        Me.CancelButton3.Text = LookupTables7.GetString(393196851)
        '
        'CommentTextBox
        '
        Me.CommentTextBox.Location = New System.Drawing.Point(920, 48)
        Me.CommentTextBox.Name = LookupTables6.GetString(393197284)
        Me.CommentTextBox.Size = New System.Drawing.Size(8, 20)
        Me.CommentTextBox.TabIndex = 317
        Me.CommentTextBox.Text = LookupTables5.GetString(393197341)
        '
        'NotesTextBox2
        '
        Me.NotesTextBox2.Location = New System.Drawing.Point(928, 48)
        Me.NotesTextBox2.Name = LookupTables3.GetString(393197251)
        Me.NotesTextBox2.Size = New System.Drawing.Size(8, 20)
        Me.NotesTextBox2.TabIndex = 318
        Me.NotesTextBox2.Text = LookupTables6.GetString(393197354)
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Location = New System.Drawing.Point(936, 48)
        Me.TitleTextBox.Name = LookupTables2.GetText(393197252)
        Me.TitleTextBox.Size = New System.Drawing.Size(8, 20)
        Me.TitleTextBox.TabIndex = 319
        Me.TitleTextBox.Text = LookupTables3.GetString(393197369)
        '
        'SubjectTextBox2
        '
        Me.SubjectTextBox2.Location = New System.Drawing.Point(944, 48)
        Me.SubjectTextBox2.Name = LookupTables7.GetString(393196850)
        Me.SubjectTextBox2.Size = New System.Drawing.Size(8, 20)
        Me.SubjectTextBox2.TabIndex = 320
        Me.SubjectTextBox2.Text = LookupTables2.GetText(393197357)
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(952, 48)
        Me.PriceTextBox.Name = LookupTables5.GetString(393196857)
        Me.PriceTextBox.Size = New System.Drawing.Size(8, 20)
        Me.PriceTextBox.TabIndex = 321
        Me.PriceTextBox.Text = LookupTables7.GetString(393197369)
        '
        'QuantityTextBox
        '
        Me.QuantityTextBox.Location = New System.Drawing.Point(960, 48)
        Me.QuantityTextBox.Name = LookupTables6.GetString(393197252)
        Me.QuantityTextBox.Size = New System.Drawing.Size(8, 20)
        Me.QuantityTextBox.TabIndex = 322
        Me.QuantityTextBox.Text = LookupTables5.GetString(393197341)
        '
        'CodeTextBox2
        '
        Me.CodeTextBox2.Location = New System.Drawing.Point(968, 48)
        Me.CodeTextBox2.Name = LookupTables3.GetString(393197250)
        Me.CodeTextBox2.Size = New System.Drawing.Size(8, 20)
        Me.CodeTextBox2.TabIndex = 323
        Me.CodeTextBox2.Text = LookupTables6.GetString(393197354)
        '
        'UnitTextBox
        '
        Me.UnitTextBox.Location = New System.Drawing.Point(976, 48)
        Me.UnitTextBox.Name = LookupTables2.GetText(393196859)
        Me.UnitTextBox.Size = New System.Drawing.Size(8, 20)
        Me.UnitTextBox.TabIndex = 324
        Me.UnitTextBox.Text = LookupTables3.GetString(393197369)
        '
        'HeaderPanel2
        '
        Me.HeaderPanel2.Location = New System.Drawing.Point(864, 8)
        Me.HeaderPanel2.Name = StringTables.GetString(1577521020)
        Me.HeaderPanel2.Size = New System.Drawing.Size(48, 32)
        Me.HeaderPanel2.TabIndex = 325
        '
        'FooterPanel2
        '
        Me.FooterPanel2.Location = New System.Drawing.Point(736, 160)
        Me.FooterPanel2.Name = LookupTables.GetString(393197255)
        Me.FooterPanel2.Size = New System.Drawing.Size(256, 32)
        Me.FooterPanel2.TabIndex = 327
        '
        'MenuBar
        '
        Me.MenuBar.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FileMenuItem, Me.EditMenuItem, Me.HelpMenuItem2, Me.ToolsMenuItem, Me.ExitMenuItem, Me.PrintMenuItem})
        '
        'FileMenuItem
        '
        Me.FileMenuItem.Enabled = False
        Me.FileMenuItem.Index = 0
        Me.FileMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.OpenMenuItem, Me.SaveMenuItem2})
        Me.FileMenuItem.Text = StringTable.GetString(393197261)
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.Enabled = False
        Me.OpenMenuItem.Index = 0
        Me.OpenMenuItem.Text = StringTable.GetString(393197260)
        '
        'SaveMenuItem2
        '
        Me.SaveMenuItem2.Enabled = False
        Me.SaveMenuItem2.Index = 1
        Me.SaveMenuItem2.Text = StringTable.GetString(393197251)
        '
        'EditMenuItem
        '
        Me.EditMenuItem.Enabled = False
        Me.EditMenuItem.Index = 1
        Me.EditMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ExitMenuItem2, Me.ClearMenuItem, Me.SettingsMenuItem})
        Me.EditMenuItem.Text = LookupTables5.GetString(393196856)
        '
        'ExitMenuItem2
        '
        Me.ExitMenuItem2.Enabled = False
        Me.ExitMenuItem2.Index = 0
        Me.ExitMenuItem2.Text = LookupTables5.GetString(393196863)
        '
        'ClearMenuItem
        '
        Me.ClearMenuItem.Enabled = False
        Me.ClearMenuItem.Index = 1
        Me.ClearMenuItem.Text = LookupTables5.GetString(393196862)
        '
        'SettingsMenuItem
        '
        Me.SettingsMenuItem.Enabled = False
        Me.SettingsMenuItem.Index = 2
        Me.SettingsMenuItem.Text = LookupTables5.GetString(393196861)
        '
        'HelpMenuItem2
        '
        Me.HelpMenuItem2.Enabled = False
        Me.HelpMenuItem2.Index = 2
        Me.HelpMenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ViewMenuItem})
        Me.HelpMenuItem2.Text = StringTables.GetString(1577520579)
        '
        'ViewMenuItem
        '
        Me.ViewMenuItem.Enabled = False
        Me.ViewMenuItem.Index = 0
        Me.ViewMenuItem.Text = StringTables.GetString(1577520588)
        '
        'ToolsMenuItem
        '
        Me.ToolsMenuItem.Enabled = False
        Me.ToolsMenuItem.Index = 3
        Me.ToolsMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.AboutMenuItem})
        Me.ToolsMenuItem.Text = LookupTables6.GetString(393196859)
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Index = 0
        Me.AboutMenuItem.Text = LookupTables7.GetString(393196849)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Enabled = False
        Me.ExitMenuItem.Index = 4
        Me.ExitMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SaveMenuItem})
        Me.ExitMenuItem.Text = LookupTables.GetString(393197254)
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.Enabled = False
        Me.SaveMenuItem.Index = 0
        Me.SaveMenuItem.Text = LookupTables.GetString(393197253)
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.Enabled = False
        Me.PrintMenuItem.Index = 5
        Me.PrintMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.HelpMenuItem, Me.ExportMenuItem, Me.ReportMenuItem})
        Me.PrintMenuItem.Text = LookupTables2.GetText(393196858)
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Enabled = False
        Me.HelpMenuItem.Index = 0
        Me.HelpMenuItem.Text = LookupTables2.GetText(393196857)
        '
        'ExportMenuItem
        '
        Me.ExportMenuItem.Enabled = False
        Me.ExportMenuItem.Index = 1
        Me.ExportMenuItem.Text = LookupTables2.GetText(393196856)
        '
        'ReportMenuItem
        '
        Me.ReportMenuItem.Enabled = False
        Me.ReportMenuItem.Index = 2
        Me.ReportMenuItem.Text = LookupTables2.GetText(393196863)
        '
        'SearchTextBox2
        '
        Me.SearchTextBox2.Location = New System.Drawing.Point(840, 24)
        Me.SearchTextBox2.Name = LookupTables5.GetString(393196860)
        Me.SearchTextBox2.Size = New System.Drawing.Size(8, 20)
        Me.SearchTextBox2.TabIndex = 328
        Me.SearchTextBox2.Text = LookupTables7.GetString(393197369)
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Location = New System.Drawing.Point(848, 24)
        Me.FilterTextBox.Name = LookupTables6.GetString(393196858)
        Me.FilterTextBox.Size = New System.Drawing.Size(8, 20)
        Me.FilterTextBox.TabIndex = 329
        Me.FilterTextBox.Text = LookupTables5.GetString(393197341)
        '
        'StatusPanel
        '
        Me.StatusPanel.Location = New System.Drawing.Point(800, 16)
        Me.StatusPanel.Name = LookupTables3.GetString(393197353)
        Me.StatusPanel.Size = New System.Drawing.Size(64, 32)
        Me.StatusPanel.TabIndex = 330
        '
        'ContentPanel2
        '
        Me.ContentPanel2.Location = New System.Drawing.Point(840, 680)
        Me.ContentPanel2.Name = LookupTables6.GetString(393196857)
        Me.ContentPanel2.Size = New System.Drawing.Size(176, 40)
        Me.ContentPanel2.TabIndex = 331
        '
        'PostPaymentLetterBox
        '
        Me.PostPaymentLetterBox.Location = New System.Drawing.Point(168, 680)
        Me.PostPaymentLetterBox.Name = StringTables.GetString(1577520589)
        Me.PostPaymentLetterBox.Size = New System.Drawing.Size(8, 20)
        Me.PostPaymentLetterBox.TabIndex = 332
        Me.PostPaymentLetterBox.Text = LookupTables.GetString(393197369)
        '
        'ReversePaymentLetterBox
        '
        Me.ReversePaymentLetterBox.Location = New System.Drawing.Point(176, 680)
        Me.ReversePaymentLetterBox.Name = LookupTables3.GetString(393197249)
        Me.ReversePaymentLetterBox.Size = New System.Drawing.Size(8, 20)
        Me.ReversePaymentLetterBox.TabIndex = 333
        Me.ReversePaymentLetterBox.Text = LookupTables6.GetString(393197354)
        '
        'PostPaymentLetterNameBox
        '
        Me.PostPaymentLetterNameBox.Location = New System.Drawing.Point(184, 680)
        Me.PostPaymentLetterNameBox.Name = LookupTables4.GetString(393196859)
        Me.PostPaymentLetterNameBox.Size = New System.Drawing.Size(8, 20)
        Me.PostPaymentLetterNameBox.TabIndex = 334
        Me.PostPaymentLetterNameBox.Text = Lexicon.GetString(393197374)
        '
        'ReversePaymentLetterNameBox
        '
        Me.ReversePaymentLetterNameBox.Location = New System.Drawing.Point(192, 680)
        Me.ReversePaymentLetterNameBox.Name = LookupTables5.GetString(393196851)
        Me.ReversePaymentLetterNameBox.Size = New System.Drawing.Size(8, 20)
        Me.ReversePaymentLetterNameBox.TabIndex = 335
        Me.ReversePaymentLetterNameBox.Text = LookupTables7.GetString(393197369)
        '
        'OptionsPanel
        '
        Me.OptionsPanel.Location = New System.Drawing.Point(160, 672)
        Me.OptionsPanel.Name = StringTable.GetString(393197250)
        Me.OptionsPanel.Size = New System.Drawing.Size(64, 32)
        Me.OptionsPanel.TabIndex = 336
        '
        'AttorneyLettersBox
        '
        Me.AttorneyLettersBox.Location = New System.Drawing.Point(536, 688)
        Me.AttorneyLettersBox.Name = StringTables.GetString(1577520590)
        Me.AttorneyLettersBox.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyLettersBox.TabIndex = 337
        Me.AttorneyLettersBox.Text = LookupTables.GetString(393197369)
        '
        'AmountPanel
        '
        Me.AmountPanel.Location = New System.Drawing.Point(528, 680)
        Me.AmountPanel.Name = LookupTables3.GetString(393197248)
        Me.AmountPanel.Size = New System.Drawing.Size(112, 32)
        Me.AmountPanel.TabIndex = 338
        '
        'DetailsPanel2
        '
        Me.DetailsPanel2.Location = New System.Drawing.Point(728, 48)
        Me.DetailsPanel2.Name = StringTables.GetString(1577520591)
        Me.DetailsPanel2.Size = New System.Drawing.Size(280, 24)
        Me.DetailsPanel2.TabIndex = 339
        '
        'PaymentAmountPositiveBox
        '
        Me.PaymentAmountPositiveBox.Location = New System.Drawing.Point(728, 104)
        Me.PaymentAmountPositiveBox.Name = LookupTables.GetString(393197236)
        Me.PaymentAmountPositiveBox.Size = New System.Drawing.Size(8, 20)
        Me.PaymentAmountPositiveBox.TabIndex = 340
        Me.PaymentAmountPositiveBox.Text = LookupTables4.GetString(393197363)
        '
        'SummaryPanel
        '
        Me.SummaryPanel.Location = New System.Drawing.Point(728, 96)
        Me.SummaryPanel.Name = StringTables.GetString(1577520584)
        Me.SummaryPanel.Size = New System.Drawing.Size(16, 32)
        Me.SummaryPanel.TabIndex = 341
        '
        'CreditCardEnabledBox
        '
        Me.CreditCardEnabledBox.Location = New System.Drawing.Point(240, 680)
        Me.CreditCardEnabledBox.Name = LookupTables.GetString(393197252)
        Me.CreditCardEnabledBox.Size = New System.Drawing.Size(48, 20)
        Me.CreditCardEnabledBox.TabIndex = 343
        Me.CreditCardEnabledBox.Text = LookupTables3.GetString(393197369)
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Location = New System.Drawing.Point(232, 672)
        Me.HeaderPanel.Name = LookupTables.GetString(393196859)
        Me.HeaderPanel.Size = New System.Drawing.Size(80, 40)
        Me.HeaderPanel.TabIndex = 344
        '
        'PrimaryPhoneBox
        '
        Me.PrimaryPhoneBox.Location = New System.Drawing.Point(328, 672)
        Me.PrimaryPhoneBox.Name = LookupTables4.GetString(393196858)
        Me.PrimaryPhoneBox.Size = New System.Drawing.Size(32, 20)
        Me.PrimaryPhoneBox.TabIndex = 345
        Me.PrimaryPhoneBox.Text = LookupTables6.GetString(393197354)
        '
        'BirthDateBox
        '
        Me.BirthDateBox.Location = New System.Drawing.Point(368, 672)
        Me.BirthDateBox.Name = LookupTables4.GetString(393196857)
        Me.BirthDateBox.Size = New System.Drawing.Size(40, 20)
        Me.BirthDateBox.TabIndex = 346
        Me.BirthDateBox.Text = LookupTables6.GetString(393197354)
        '
        'FooterPanel
        '
        Me.FooterPanel.Location = New System.Drawing.Point(320, 672)
        Me.FooterPanel.Name = LookupTables4.GetString(393196856)
        Me.FooterPanel.Size = New System.Drawing.Size(120, 40)
        Me.FooterPanel.TabIndex = 347
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Location = New System.Drawing.Point(720, 8)
        Me.ButtonPanel.Name = LookupTables4.GetString(393196863)
        Me.ButtonPanel.Size = New System.Drawing.Size(88, 40)
        Me.ButtonPanel.TabIndex = 349
        '
        'NavigationPanel
        '
        Me.NavigationPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NavigationPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NavigationPanel.Controls.Add(Me.StatusLabel3)
        Me.NavigationPanel.Controls.Add(Me.TotalLabel)
        Me.NavigationPanel.Location = New System.Drawing.Point(0, 24)
        Me.NavigationPanel.Name = LookupTables5.GetString(393196850)
        Me.NavigationPanel.Size = New System.Drawing.Size(224, 304)
        Me.NavigationPanel.TabIndex = 350
        Me.NavigationPanel.Visible = False
        '
        'StatusLabel3
        '
        Me.StatusLabel3.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel3.ForeColor = System.Drawing.Color.Black
        Me.StatusLabel3.Location = New System.Drawing.Point(-8, 144)
        Me.StatusLabel3.Name = LookupTables7.GetString(393197459)
        Me.StatusLabel3.Size = New System.Drawing.Size(232, 24)
        Me.StatusLabel3.TabIndex = 1
        Me.StatusLabel3.Text = LookupTables2.GetText(393196862)
        Me.StatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalLabel
        '
        Me.TotalLabel.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalLabel.Location = New System.Drawing.Point(8, 112)
        Me.TotalLabel.Name = LookupTables7.GetString(393196848)
        Me.TotalLabel.Size = New System.Drawing.Size(216, 24)
        Me.TotalLabel.TabIndex = 0
        Me.TotalLabel.Text = LookupTables2.GetText(393196861)
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReverseBox
        '
        Me.ReverseBox.Location = New System.Drawing.Point(16, 680)
        Me.ReverseBox.Name = StringTables.GetString(1577520585)
        Me.ReverseBox.Size = New System.Drawing.Size(8, 20)
        Me.ReverseBox.TabIndex = 351
        Me.ReverseBox.Text = LookupTables.GetString(393197369)
        '
        'SidePanel
        '
        Me.SidePanel.Location = New System.Drawing.Point(8, 672)
        Me.SidePanel.Name = LookupTables2.GetText(393196860)
        Me.SidePanel.Size = New System.Drawing.Size(32, 32)
        Me.SidePanel.TabIndex = 352
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 727)
        Me.ControlBox = False
        Me.Controls.Add(Me.SidePanel)
        Me.Controls.Add(Me.ReverseBox)
        Me.Controls.Add(Me.NavigationPanel)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.OptionsPanel)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.AmountPanel)
        Me.Controls.Add(Me.ContentPanel2)
        Me.Controls.Add(Me.FooterPanel2)
        Me.Controls.Add(Me.SummaryPanel)
        Me.Controls.Add(Me.DetailsPanel2)
        Me.Controls.Add(Me.StatusPanel)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.BirthDateBox)
        Me.Controls.Add(Me.PrimaryPhoneBox)
        Me.Controls.Add(Me.CreditCardEnabledBox)
        Me.Controls.Add(Me.PaymentAmountPositiveBox)
        Me.Controls.Add(Me.AttorneyLettersBox)
        Me.Controls.Add(Me.ReversePaymentLetterNameBox)
        Me.Controls.Add(Me.PostPaymentLetterNameBox)
        Me.Controls.Add(Me.ReversePaymentLetterBox)
        Me.Controls.Add(Me.PostPaymentLetterBox)
        Me.Controls.Add(Me.FilterTextBox)
        Me.Controls.Add(Me.SearchTextBox2)
        Me.Controls.Add(Me.UnitTextBox)
        Me.Controls.Add(Me.CodeTextBox2)
        Me.Controls.Add(Me.QuantityTextBox)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.SubjectTextBox2)
        Me.Controls.Add(Me.TitleTextBox)
        Me.Controls.Add(Me.NotesTextBox2)
        Me.Controls.Add(Me.CommentTextBox)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.PhoneTextBox2)
        Me.Controls.Add(Me.EmailTextBox2)
        Me.Controls.Add(Me.NameTextBox2)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.ReferenceBox)
        Me.Controls.Add(Me.CommentBox)
        Me.Controls.Add(Me.ShippingBox)
        Me.Controls.Add(Me.TaxBox)
        Me.Controls.Add(Me.TotalBox)
        Me.Controls.Add(Me.DiscountBox2)
        Me.Controls.Add(Me.QuantityBox)
        Me.Controls.Add(Me.AmountBox2)
        Me.Controls.Add(Me.FilterBox)
        Me.Controls.Add(Me.WebsiteBox)
        Me.Controls.Add(Me.CompanyBox)
        Me.Controls.Add(Me.RegionBox)
        Me.Controls.Add(Me.StreetBox)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.CountryBox)
        Me.Controls.Add(Me.CityBox3)
        Me.Controls.Add(Me.PhoneBox)
        Me.Controls.Add(Me.PasswordBox)
        Me.Controls.Add(Me.EmailBox3)
        Me.Controls.Add(Me.UserBox)
        Me.Controls.Add(Me.PathBox)
        Me.Controls.Add(Me.NoteBox)
        Me.Controls.Add(Me.TitleBox)
        Me.Controls.Add(Me.SearchBox)
        Me.Controls.Add(Me.SubjectTextBox)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.AmountTextBox)
        Me.Controls.Add(Me.CodeTextBox)
        Me.Controls.Add(Me.SearchTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.HeaderPanel2)
        Me.Controls.Add(Me.CancelButton3)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.ApplyButton)
        Me.Controls.Add(Me.HelpButton2)
        Me.Controls.Add(Me.StatusLabel4)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.CancelButton2)
        Me.Controls.Add(Me.SaveButton2)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.HistoryGrid)
        Me.Controls.Add(Me.ResetButton2)
        Me.Controls.Add(Me.DetailsPanel)
        Me.Controls.Add(Me.ResultsGrid)
        Me.Controls.Add(Me.SubmitButton2)
        Me.Controls.Add(Me.EndDatePicker)
        Me.Controls.Add(Me.StatusLabel2)
        Me.Controls.Add(Me.StartDatePicker)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.DateTimePicker1)
        '
        'TransactionTypeBox
        '
        Me.TransactionTypeBox.Location = New System.Drawing.Point(8, 8)
        Me.TransactionTypeBox.Name = "TransactionTypeBox"
        Me.TransactionTypeBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.TransactionTypeBox)
        '
        'StatusIndicatorBox
        '
        Me.StatusIndicatorBox.Location = New System.Drawing.Point(173, 8)
        Me.StatusIndicatorBox.Name = "StatusIndicatorBox"
        Me.StatusIndicatorBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.StatusIndicatorBox)
        '
        'StatusIndicatorLabel
        '
        Me.StatusIndicatorLabel.Location = New System.Drawing.Point(338, 8)
        Me.StatusIndicatorLabel.Name = "StatusIndicatorLabel"
        Me.StatusIndicatorLabel.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.StatusIndicatorLabel)
        '
        'StatusBox
        '
        Me.StatusBox.Location = New System.Drawing.Point(503, 8)
        Me.StatusBox.Name = "StatusBox"
        Me.StatusBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.StatusBox)
        '
        'PhoneBox2
        '
        Me.PhoneBox2.Location = New System.Drawing.Point(668, 8)
        Me.PhoneBox2.Name = "PhoneBox2"
        Me.PhoneBox2.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.PhoneBox2)
        '
        'PayerEmailBox
        '
        Me.PayerEmailBox.Location = New System.Drawing.Point(833, 8)
        Me.PayerEmailBox.Name = "PayerEmailBox"
        Me.PayerEmailBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.PayerEmailBox)
        '
        'InsurerPhoneBox
        '
        Me.InsurerPhoneBox.Location = New System.Drawing.Point(8, 36)
        Me.InsurerPhoneBox.Name = "InsurerPhoneBox"
        Me.InsurerPhoneBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.InsurerPhoneBox)
        '
        'EntryBox
        '
        Me.EntryBox.Location = New System.Drawing.Point(173, 36)
        Me.EntryBox.Name = "EntryBox"
        Me.EntryBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.EntryBox)
        '
        'DetailBox
        '
        Me.DetailBox.Location = New System.Drawing.Point(338, 36)
        Me.DetailBox.Name = "DetailBox"
        Me.DetailBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.DetailBox)
        '
        'TypeIdBox
        '
        Me.TypeIdBox.Location = New System.Drawing.Point(503, 36)
        Me.TypeIdBox.Name = "TypeIdBox"
        Me.TypeIdBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.TypeIdBox)
        '
        'TransferToBox
        '
        Me.TransferToBox.Location = New System.Drawing.Point(668, 36)
        Me.TransferToBox.Name = "TransferToBox"
        Me.TransferToBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.TransferToBox)
        '
        'SystemIdBox
        '
        Me.SystemIdBox.Location = New System.Drawing.Point(833, 36)
        Me.SystemIdBox.Name = "SystemIdBox"
        Me.SystemIdBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.SystemIdBox)
        '
        'SpouseBox
        '
        Me.SpouseBox.Location = New System.Drawing.Point(8, 64)
        Me.SpouseBox.Name = "SpouseBox"
        Me.SpouseBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.SpouseBox)
        '
        'SecurityTokenBox
        '
        Me.SecurityTokenBox.Location = New System.Drawing.Point(173, 64)
        Me.SecurityTokenBox.Name = "SecurityTokenBox"
        Me.SecurityTokenBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.SecurityTokenBox)
        '
        'SaveStatusLabel
        '
        Me.SaveStatusLabel.Location = New System.Drawing.Point(338, 64)
        Me.SaveStatusLabel.Name = "SaveStatusLabel"
        Me.SaveStatusLabel.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.SaveStatusLabel)
        '
        'PublicCaseBox
        '
        Me.PublicCaseBox.Location = New System.Drawing.Point(503, 64)
        Me.PublicCaseBox.Name = "PublicCaseBox"
        Me.PublicCaseBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.PublicCaseBox)
        '
        'PromptBox
        '
        Me.PromptBox.Location = New System.Drawing.Point(668, 64)
        Me.PromptBox.Name = "PromptBox"
        Me.PromptBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.PromptBox)
        '
        'PhclidBox
        '
        Me.PhclidBox.Location = New System.Drawing.Point(833, 64)
        Me.PhclidBox.Name = "PhclidBox"
        Me.PhclidBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.PhclidBox)
        '
        'PacketTypeBox
        '
        Me.PacketTypeBox.Location = New System.Drawing.Point(8, 92)
        Me.PacketTypeBox.Name = "PacketTypeBox"
        Me.PacketTypeBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.PacketTypeBox)
        '
        'OrderLinkBox
        '
        Me.OrderLinkBox.Location = New System.Drawing.Point(173, 92)
        Me.OrderLinkBox.Name = "OrderLinkBox"
        Me.OrderLinkBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.OrderLinkBox)
        '
        'OrderCategoryBox
        '
        Me.OrderCategoryBox.Location = New System.Drawing.Point(338, 92)
        Me.OrderCategoryBox.Name = "OrderCategoryBox"
        Me.OrderCategoryBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.OrderCategoryBox)
        '
        'OptionBox
        '
        Me.OptionBox.Location = New System.Drawing.Point(503, 92)
        Me.OptionBox.Name = "OptionBox"
        Me.OptionBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.OptionBox)
        '
        'NameBox2
        '
        Me.NameBox2.Location = New System.Drawing.Point(668, 92)
        Me.NameBox2.Name = "NameBox2"
        Me.NameBox2.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.NameBox2)
        '
        'ModifiedByBox
        '
        Me.ModifiedByBox.Location = New System.Drawing.Point(833, 92)
        Me.ModifiedByBox.Name = "ModifiedByBox"
        Me.ModifiedByBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.ModifiedByBox)
        '
        'ModeTextBox
        '
        Me.ModeTextBox.Location = New System.Drawing.Point(8, 120)
        Me.ModeTextBox.Name = "ModeTextBox"
        Me.ModeTextBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.ModeTextBox)
        '
        'MiddleInitialBox
        '
        Me.MiddleInitialBox.Location = New System.Drawing.Point(173, 120)
        Me.MiddleInitialBox.Name = "MiddleInitialBox"
        Me.MiddleInitialBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.MiddleInitialBox)
        '
        'LeadRepBox
        '
        Me.LeadRepBox.Location = New System.Drawing.Point(338, 120)
        Me.LeadRepBox.Name = "LeadRepBox"
        Me.LeadRepBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.LeadRepBox)
        '
        'InqStatusBox
        '
        Me.InqStatusBox.Location = New System.Drawing.Point(503, 120)
        Me.InqStatusBox.Name = "InqStatusBox"
        Me.InqStatusBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.InqStatusBox)
        '
        'InfoTextBox3
        '
        Me.InfoTextBox3.Location = New System.Drawing.Point(668, 120)
        Me.InfoTextBox3.Name = "InfoTextBox3"
        Me.InfoTextBox3.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.InfoTextBox3)
        '
        'InfoTextBox2
        '
        Me.InfoTextBox2.Location = New System.Drawing.Point(833, 120)
        Me.InfoTextBox2.Name = "InfoTextBox2"
        Me.InfoTextBox2.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.InfoTextBox2)
        '
        'InfoTextBox1
        '
        Me.InfoTextBox1.Location = New System.Drawing.Point(8, 148)
        Me.InfoTextBox1.Name = "InfoTextBox1"
        Me.InfoTextBox1.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.InfoTextBox1)
        '
        'FirstComFromBox
        '
        Me.FirstComFromBox.Location = New System.Drawing.Point(173, 148)
        Me.FirstComFromBox.Name = "FirstComFromBox"
        Me.FirstComFromBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.FirstComFromBox)
        '
        'FaxBox
        '
        Me.FaxBox.Location = New System.Drawing.Point(338, 148)
        Me.FaxBox.Name = "FaxBox"
        Me.FaxBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.FaxBox)
        '
        'ExtraBox
        '
        Me.ExtraBox.Location = New System.Drawing.Point(503, 148)
        Me.ExtraBox.Name = "ExtraBox"
        Me.ExtraBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.ExtraBox)
        '
        'EntryTypeBox
        '
        Me.EntryTypeBox.Location = New System.Drawing.Point(668, 148)
        Me.EntryTypeBox.Name = "EntryTypeBox"
        Me.EntryTypeBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.EntryTypeBox)
        '
        'EmployerBox
        '
        Me.EmployerBox.Location = New System.Drawing.Point(833, 148)
        Me.EmployerBox.Name = "EmployerBox"
        Me.EmployerBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.EmployerBox)
        '
        'EmployeeIdBox
        '
        Me.EmployeeIdBox.Location = New System.Drawing.Point(8, 176)
        Me.EmployeeIdBox.Name = "EmployeeIdBox"
        Me.EmployeeIdBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.EmployeeIdBox)
        '
        'DeceasedIdBox
        '
        Me.DeceasedIdBox.Location = New System.Drawing.Point(173, 176)
        Me.DeceasedIdBox.Name = "DeceasedIdBox"
        Me.DeceasedIdBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.DeceasedIdBox)
        '
        'DateClosedBox
        '
        Me.DateClosedBox.Location = New System.Drawing.Point(338, 176)
        Me.DateClosedBox.Name = "DateClosedBox"
        Me.DateClosedBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.DateClosedBox)
        '
        'CustomerLastNameBox
        '
        Me.CustomerLastNameBox.Location = New System.Drawing.Point(503, 176)
        Me.CustomerLastNameBox.Name = "CustomerLastNameBox"
        Me.CustomerLastNameBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.CustomerLastNameBox)
        '
        'CustomerIdBox
        '
        Me.CustomerIdBox.Location = New System.Drawing.Point(668, 176)
        Me.CustomerIdBox.Name = "CustomerIdBox"
        Me.CustomerIdBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.CustomerIdBox)
        '
        'CustomerFirstNameBox
        '
        Me.CustomerFirstNameBox.Location = New System.Drawing.Point(833, 176)
        Me.CustomerFirstNameBox.Name = "CustomerFirstNameBox"
        Me.CustomerFirstNameBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.CustomerFirstNameBox)
        '
        'CustomerEmailBox
        '
        Me.CustomerEmailBox.Location = New System.Drawing.Point(8, 204)
        Me.CustomerEmailBox.Name = "CustomerEmailBox"
        Me.CustomerEmailBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.CustomerEmailBox)
        '
        'CreatedByBox
        '
        Me.CreatedByBox.Location = New System.Drawing.Point(173, 204)
        Me.CreatedByBox.Name = "CreatedByBox"
        Me.CreatedByBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.CreatedByBox)
        '
        'ClosedBox
        '
        Me.ClosedBox.Location = New System.Drawing.Point(338, 204)
        Me.ClosedBox.Name = "ClosedBox"
        Me.ClosedBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.ClosedBox)
        '
        'CellPhoneBox
        '
        Me.CellPhoneBox.Location = New System.Drawing.Point(503, 204)
        Me.CellPhoneBox.Name = "CellPhoneBox"
        Me.CellPhoneBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.CellPhoneBox)
        '
        'CaseLinkBox
        '
        Me.CaseLinkBox.Location = New System.Drawing.Point(668, 204)
        Me.CaseLinkBox.Name = "CaseLinkBox"
        Me.CaseLinkBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.CaseLinkBox)
        '
        'CaseFromBox
        '
        Me.CaseFromBox.Location = New System.Drawing.Point(833, 204)
        Me.CaseFromBox.Name = "CaseFromBox"
        Me.CaseFromBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.CaseFromBox)
        '
        'CaseCreatedByBox
        '
        Me.CaseCreatedByBox.Location = New System.Drawing.Point(8, 232)
        Me.CaseCreatedByBox.Name = "CaseCreatedByBox"
        Me.CaseCreatedByBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.CaseCreatedByBox)
        '
        'AmtBox
        '
        Me.AmtBox.Location = New System.Drawing.Point(173, 232)
        Me.AmtBox.Name = "AmtBox"
        Me.AmtBox.Size = New System.Drawing.Size(157, 22)
        Me.RecordPanel.Controls.Add(Me.AmtBox)
        '
        'RecordPanel
        '
        Me.RecordPanel.Name = "RecordPanel"
        Me.RecordPanel.AutoScroll = True
        Me.RecordPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RecordPanel.Size = New System.Drawing.Size(1000, 120)
        Me.Controls.Add(Me.RecordPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.Menu = Me.MenuBar
        Me.Name = LookupTables6.GetString(393196856)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = LookupTables7.GetString(393196855)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailsPanel.ResumeLayout(False)
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
