' Builds the layout of the MainForm window. InitializeComponent creates every control and then
' suspends layout on each container and calls BeginInit on the grids. It sets each control's
' properties and places the controls on the MAIN, SETTLEMENTS, FUTURE and records tabs. It then
' ends with EndInit and ResumeLayout(False) for the same containers. The timers are built with the
' form's component container. None of them is enabled here, so none ticks until other code starts
' it.
Namespace App.Dialogs
    Partial Public NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Read-only grid on the MAIN tab at (8, 56).
        ''' </summary>
        Friend WithEvents dgrAccounting As System.Windows.Forms.DataGrid
        ''' <summary>
        ''' Also read-only. Its font is set apart from dgrAccounting's.
        ''' </summary>
        Friend WithEvents dgrCosts As System.Windows.Forms.DataGrid
        Friend WithEvents btn_recurring_templates As System.Windows.Forms.Button
        Friend WithEvents saveFileDialog1 As System.Windows.Forms.SaveFileDialog
        Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
        ''' <summary>
        ''' Interval is 5000 ms. It stays stopped until started elsewhere.
        ''' </summary>
        Friend WithEvents TimerProgressBar As System.Windows.Forms.Timer
        Friend WithEvents btnSaveAccounting As System.Windows.Forms.Button
        Friend WithEvents btnSaveCosts As System.Windows.Forms.Button
        Friend WithEvents btnAddToAR As System.Windows.Forms.Button
        ''' <summary>
        ''' Created here but given no properties, so it opens with default settings.
        ''' </summary>
        Friend WithEvents cldTracs As System.Windows.Forms.OpenFileDialog
        Friend WithEvents lblChanges As System.Windows.Forms.Label
        ''' <summary>
        ''' Interval is 4000 ms, the same as timerFlash.
        ''' </summary>
        Friend WithEvents timerLabels As System.Windows.Forms.Timer
        ''' <summary>
        ''' Starts disabled, like btnCarryOver. Other code must enable both.
        ''' </summary>
        Friend WithEvents btnCreateFuelInvoices As System.Windows.Forms.Button
        Friend WithEvents btnCarryOver As System.Windows.Forms.Button
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents Button1 As System.Windows.Forms.Button
        ''' <summary>
        ''' The six txtDB/…2 boxes are each 8 pixels wide and sit side by side at y 568 on the MAIN
        ''' tab.
        ''' </summary>
        Friend WithEvents txtDBcosts As System.Windows.Forms.TextBox
        Friend WithEvents txtDBAR As System.Windows.Forms.TextBox
        Friend WithEvents txtDBLoads As System.Windows.Forms.TextBox
        Friend WithEvents txtcosts2 As System.Windows.Forms.TextBox
        Friend WithEvents txtAR2 As System.Windows.Forms.TextBox
        Friend WithEvents txtLoads2 As System.Windows.Forms.TextBox
        Friend WithEvents btnCarryOverDriverPay As System.Windows.Forms.Button
        ''' <summary>
        ''' Holds one top item, MenuItem1, whose five children are indexed 0–4.
        ''' </summary>
        Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
        Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
        Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
        ''' <summary>
        ''' Last child of MenuItem1 at index 4, labelled Back.
        ''' </summary>
        Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
        Friend WithEvents txtLoadsx As System.Windows.Forms.TextBox
        Friend WithEvents txtARx As System.Windows.Forms.TextBox
        Friend WithEvents txtCostsx As System.Windows.Forms.TextBox
        Friend WithEvents timerFlash As System.Windows.Forms.Timer
        Friend WithEvents Label30 As System.Windows.Forms.Label
        ''' <summary>
        ''' Hidden at start. It holds InfoLabel in a 15.75-point font.
        ''' </summary>
        Friend WithEvents ContentPanel3 As System.Windows.Forms.Panel
        ''' <summary>
        ''' Hidden and empty at start, like btnAR and btnLoads.
        ''' </summary>
        Friend WithEvents StatusLink As System.Windows.Forms.LinkLabel
        Friend WithEvents btnAR As System.Windows.Forms.Button
        Friend WithEvents btnLoads As System.Windows.Forms.Button
        Friend WithEvents Panel9 As System.Windows.Forms.Panel
        Friend WithEvents txtInsideDriverUnit As System.Windows.Forms.TextBox
        Friend WithEvents Label11 As System.Windows.Forms.Label
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents rdbExistingTopsAccount As System.Windows.Forms.RadioButton
        Friend WithEvents Label12 As System.Windows.Forms.Label
        ''' <summary>
        ''' Checked at start. Because it shares GroupBox1 with rdbExistingTopsAccount, checking one
        ''' unchecks the other.
        ''' </summary>
        Friend WithEvents rdbNewTopsAccount As System.Windows.Forms.RadioButton
        Friend WithEvents ResetButton2 As System.Windows.Forms.Button
        ''' <summary>
        ''' Hidden at start, so all its children, including GroupBox11, stay out of view until it is
        ''' shown.
        ''' </summary>
        Friend WithEvents FooterPanel2 As System.Windows.Forms.Panel
        ''' <summary>
        ''' ComboBox11, ComboBox4 and ComboBox10 start disabled.
        ''' </summary>
        Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
        Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
        Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
        Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
        Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
        Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
        ''' <summary>
        ''' Belongs to GroupBox11, where RadioButton3 is checked at start.
        ''' </summary>
        Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
        ''' <summary>
        ''' Sits directly in FooterPanel2, so it forms one exclusive set with RadioButton6,
        ''' PrimaryRadio, DetailRadio, ShowActiveRadio and ShowAllRadio. ShowAllRadio starts
        ''' checked.
        ''' </summary>
        Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
        Friend WithEvents Label22 As System.Windows.Forms.Label
        Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
        Friend WithEvents Label25 As System.Windows.Forms.Label
        Friend WithEvents Label20 As System.Windows.Forms.Label
        Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
        Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
        Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
        Friend WithEvents PrimaryRadio As System.Windows.Forms.RadioButton
        Friend WithEvents OptionsGroup2 As System.Windows.Forms.GroupBox
        ''' <summary>
        ''' Read-only and skipped by Tab navigation.
        ''' </summary>
        Friend WithEvents ResultsGrid2 As System.Windows.Forms.DataGrid
        Friend WithEvents TitleLabel2 As System.Windows.Forms.Label
        Friend WithEvents CancelButton2 As System.Windows.Forms.Button
        ''' <summary>
        ''' DialogResult is OK, so clicking it closes the form when the form is shown modally. The
        ''' form has no control box. The button's three images load from the form's resources.
        ''' </summary>
        Friend WithEvents ibClose As VbPowerPack.ImageButton
        ''' <summary>
        ''' Interval is 600 ms. timerLabel5, timerLabel6 and RefreshTimer3 each use 500 ms.
        ''' </summary>
        Friend WithEvents Timer3 As System.Windows.Forms.Timer
        Friend WithEvents timerLabel5 As System.Windows.Forms.Timer
        Friend WithEvents timerLabel6 As System.Windows.Forms.Timer
        Friend WithEvents RefreshTimer3 As System.Windows.Forms.Timer

#Region " Windows Form Designer generated code "

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me._components = New System.ComponentModel.Container
            Me.RecordsTab = New System.Windows.Forms.TabPage
            Me.SummaryRadio = New System.Windows.Forms.RadioButton
            Me.InputBox38 = New System.Windows.Forms.TextBox
            Me.FilterTextBox = New System.Windows.Forms.TextBox
            Me.CodesGrid = New System.Windows.Forms.DataGrid
            Me.GroupsGrid = New System.Windows.Forms.DataGrid
            Me.RecordsGrid = New System.Windows.Forms.DataGrid
            Me.RecordGrid = New System.Windows.Forms.DataGrid
            Me.TypeCombo = New System.Windows.Forms.ComboBox
            Me.OptionCombo = New System.Windows.Forms.ComboBox
            Me.TableCombo = New System.Windows.Forms.ComboBox
            Me.ColumnCombo = New System.Windows.Forms.ComboBox
            Me.CmbSiteOpt = New System.Windows.Forms.ComboBox
            Me.cmbPaysRng2 = New System.Windows.Forms.ComboBox
            Me.BranchComboBox = New System.Windows.Forms.ComboBox
            Me.UserComboBox = New System.Windows.Forms.ComboBox
            Me.CodeBox = New System.Windows.Forms.TextBox
            Me.CodeDescriptionBox = New System.Windows.Forms.TextBox
            Me.RecordBox1 = New System.Windows.Forms.TextBox
            Me.RecordBox2 = New System.Windows.Forms.TextBox
            Me.RecordBox3 = New System.Windows.Forms.TextBox
            Me.RecordBox4 = New System.Windows.Forms.TextBox
            Me.EntityNameBox = New System.Windows.Forms.TextBox
            Me.DateBox = New System.Windows.Forms.TextBox
            Me.ExportTypeBox = New System.Windows.Forms.TextBox
            Me.FirstNameBox = New System.Windows.Forms.TextBox
            Me.LastNameBox = New System.Windows.Forms.TextBox
            Me.EmployeeNumberBox = New System.Windows.Forms.TextBox
            Me.TransTypeBox = New System.Windows.Forms.TextBox
            Me.txtDailyYear = New System.Windows.Forms.TextBox
            Me.txtDailyStore = New System.Windows.Forms.TextBox
            Me.txtPaysValue2 = New System.Windows.Forms.TextBox
            Me.chkAdvanced = New System.Windows.Forms.CheckBox
            Me.ChkAllSite = New System.Windows.Forms.CheckBox
            Me.chkSeserav = New System.Windows.Forms.CheckBox
            Me.chkDateRng1 = New System.Windows.Forms.CheckBox
            Me.chkLoanType = New System.Windows.Forms.CheckBox
            Me.ChkDateName = New System.Windows.Forms.CheckBox
            Me.ChkMonthGen = New System.Windows.Forms.CheckBox
            Me.ChkWeekGen = New System.Windows.Forms.CheckBox
            Me.ChkYearGen = New System.Windows.Forms.CheckBox
            Me.HideFooterCheckBox = New System.Windows.Forms.CheckBox
            Me.rdbseserAll = New System.Windows.Forms.RadioButton
            Me.SearchButton = New System.Windows.Forms.Button
            Me.EditButton = New System.Windows.Forms.Button
            Me.ExportButton = New System.Windows.Forms.Button
            Me.RecordCountLabel = New System.Windows.Forms.Label
            Me.lblLoanType = New System.Windows.Forms.Label
            Me.lb00359load = New System.Windows.Forms.Label
            Me.pnPaidAmt = New System.Windows.Forms.Panel
            Me.pnTotalPays = New System.Windows.Forms.Panel
            Me.ExportProgressBar = New System.Windows.Forms.ProgressBar
            Me.RecordProgressBar = New System.Windows.Forms.ProgressBar
            Me.ExportFileDialog = New System.Windows.Forms.SaveFileDialog
            Me.saveExcel = New System.Windows.Forms.SaveFileDialog
            Me.AutoSearchTimer = New System.Windows.Forms.Timer(Me._components)
            Me.CsvExportTimer = New System.Windows.Forms.Timer(Me._components)
            Me.ExcelExportTimer = New System.Windows.Forms.Timer(Me._components)
            Me.UsersTimer = New System.Windows.Forms.Timer(Me._components)
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
            Me.dgrAccounting = New System.Windows.Forms.DataGrid
            Me.dgrCosts = New System.Windows.Forms.DataGrid
            Me.btn_recurring_templates = New System.Windows.Forms.Button
            Me.saveFileDialog1 = New System.Windows.Forms.SaveFileDialog
            Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me._components)
            Me.TimerProgressBar = New System.Windows.Forms.Timer(Me._components)
            Me.btnSaveAccounting = New System.Windows.Forms.Button
            Me.btnSaveCosts = New System.Windows.Forms.Button
            Me.btnAddToAR = New System.Windows.Forms.Button
            Me.cldTracs = New System.Windows.Forms.OpenFileDialog
            Me.lblChanges = New System.Windows.Forms.Label
            Me.timerLabels = New System.Windows.Forms.Timer(Me._components)
            Me.btnCreateFuelInvoices = New System.Windows.Forms.Button
            Me.btnCarryOver = New System.Windows.Forms.Button
            Me.Label8 = New System.Windows.Forms.Label
            Me.Button1 = New System.Windows.Forms.Button
            Me.txtDBcosts = New System.Windows.Forms.TextBox
            Me.txtDBAR = New System.Windows.Forms.TextBox
            Me.txtDBLoads = New System.Windows.Forms.TextBox
            Me.txtcosts2 = New System.Windows.Forms.TextBox
            Me.txtAR2 = New System.Windows.Forms.TextBox
            Me.txtLoads2 = New System.Windows.Forms.TextBox
            Me.btnCarryOverDriverPay = New System.Windows.Forms.Button
            Me.MainMenu1 = New System.Windows.Forms.MainMenu
            Me.MenuItem1 = New System.Windows.Forms.MenuItem
            Me.MenuItem2 = New System.Windows.Forms.MenuItem
            Me.OpenMenuItem = New System.Windows.Forms.MenuItem
            Me.SaveMenuItem = New System.Windows.Forms.MenuItem
            Me.ExitMenuItem = New System.Windows.Forms.MenuItem
            Me.MenuItem3 = New System.Windows.Forms.MenuItem
            Me.txtLoadsx = New System.Windows.Forms.TextBox
            Me.txtARx = New System.Windows.Forms.TextBox
            Me.txtCostsx = New System.Windows.Forms.TextBox
            Me.timerFlash = New System.Windows.Forms.Timer(Me._components)
            Me.SaveButton = New System.Windows.Forms.Button
            Me.MainTabs = New System.Windows.Forms.TabControl
            Me.FirstTab = New System.Windows.Forms.TabPage
            Me.Button22 = New System.Windows.Forms.Button
            Me.ContentPanel = New System.Windows.Forms.Panel
            Me.SidePanel = New System.Windows.Forms.Panel
            Me.NameTextBox = New System.Windows.Forms.TextBox
            Me.ResetButton = New System.Windows.Forms.Button
            Me.CancelButton = New System.Windows.Forms.Button
            Me.FooterPanel = New System.Windows.Forms.Panel
            Me.TitleLabel = New System.Windows.Forms.Label
            Me.HeaderPanel = New System.Windows.Forms.Panel
            Me.StatusLabel = New System.Windows.Forms.Label
            Me.SettingsTab = New System.Windows.Forms.TabPage
            Me.Panel12 = New System.Windows.Forms.Panel
            Me.DIALERJOINTLASTNAMEBOX = New System.Windows.Forms.TextBox
            Me.DIALERJOINTFIRSTNAMEBOX = New System.Windows.Forms.TextBox
            Me.DIALERCODEBTOR2FULLNAMEBOX = New System.Windows.Forms.TextBox
            Me.DIALERCODEBTOR1FULLNAMEBOX = New System.Windows.Forms.TextBox
            Me.Button23 = New System.Windows.Forms.Button
            Me.SearchTextBox = New System.Windows.Forms.TextBox
            Me.ReportTextBox = New System.Windows.Forms.TextBox
            Me.Label30 = New System.Windows.Forms.Label
            Me.HelpLink = New System.Windows.Forms.LinkLabel
            Me.Panel11 = New System.Windows.Forms.Panel
            Me.Panel10 = New System.Windows.Forms.Panel
            Me.ThemeBox = New System.Windows.Forms.TextBox
            Me.ColorBox = New System.Windows.Forms.TextBox
            Me.TimeoutBox = New System.Windows.Forms.TextBox
            Me.RetryBox = New System.Windows.Forms.TextBox
            Me.AliasBox = New System.Windows.Forms.TextBox
            Me.InputBox01 = New System.Windows.Forms.TextBox
            Me.InputBox02 = New System.Windows.Forms.TextBox
            Me.InputBox03 = New System.Windows.Forms.TextBox
            Me.InputBox04 = New System.Windows.Forms.TextBox
            Me.InputBox05 = New System.Windows.Forms.TextBox
            Me.InputBox06 = New System.Windows.Forms.TextBox
            Me.InputBox07 = New System.Windows.Forms.TextBox
            Me.InputBox08 = New System.Windows.Forms.TextBox
            Me.InputBox09 = New System.Windows.Forms.TextBox
            Me.InputBox10 = New System.Windows.Forms.TextBox
            Me.InputBox11 = New System.Windows.Forms.TextBox
            Me.InputBox12 = New System.Windows.Forms.TextBox
            Me.InputBox13 = New System.Windows.Forms.TextBox
            Me.InputBox14 = New System.Windows.Forms.TextBox
            Me.InputBox15 = New System.Windows.Forms.TextBox
            Me.InputBox16 = New System.Windows.Forms.TextBox
            Me.InputBox17 = New System.Windows.Forms.TextBox
            Me.InputBox18 = New System.Windows.Forms.TextBox
            Me.InputBox19 = New System.Windows.Forms.TextBox
            Me.InputBox20 = New System.Windows.Forms.TextBox
            Me.InputBox21 = New System.Windows.Forms.TextBox
            Me.InputBox22 = New System.Windows.Forms.TextBox
            Me.InputBox23 = New System.Windows.Forms.TextBox
            Me.InputBox24 = New System.Windows.Forms.TextBox
            Me.InputBox25 = New System.Windows.Forms.TextBox
            Me.InputBox26 = New System.Windows.Forms.TextBox
            Me.InputBox27 = New System.Windows.Forms.TextBox
            Me.InputBox28 = New System.Windows.Forms.TextBox
            Me.InputBox29 = New System.Windows.Forms.TextBox
            Me.InputBox30 = New System.Windows.Forms.TextBox
            Me.InputBox31 = New System.Windows.Forms.TextBox
            Me.InputBox32 = New System.Windows.Forms.TextBox
            Me.InputBox33 = New System.Windows.Forms.TextBox
            Me.InputBox34 = New System.Windows.Forms.TextBox
            Me.InputBox35 = New System.Windows.Forms.TextBox
            Me.InputBox36 = New System.Windows.Forms.TextBox
            Me.InputBox37 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX18 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX17 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX16 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX15 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX14 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX13 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX12 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX11 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX10 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX9 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX8 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX7 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX6 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX5 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX4 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX3 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX2 = New System.Windows.Forms.TextBox
            Me.CUSTOMBOX1 = New System.Windows.Forms.TextBox
            Me.RegionBox = New System.Windows.Forms.TextBox
            Me.ExtraBox = New System.Windows.Forms.TextBox
            Me.MaskBox = New System.Windows.Forms.TextBox
            Me.RootBox = New System.Windows.Forms.TextBox
            Me.HostBox = New System.Windows.Forms.TextBox
            Me.ValueBox = New System.Windows.Forms.TextBox
            Me.QueryBox = New System.Windows.Forms.TextBox
            Me.TokenBox = New System.Windows.Forms.TextBox
            Me.KeyBox = New System.Windows.Forms.TextBox
            Me.LabelBox = New System.Windows.Forms.TextBox
            Me.ModeBox = New System.Windows.Forms.TextBox
            Me.ScopeBox = New System.Windows.Forms.TextBox
            Me.SearchBox2 = New System.Windows.Forms.TextBox
            Me.LimitBox = New System.Windows.Forms.TextBox
            Me.TagBox = New System.Windows.Forms.TextBox
            Me.NoteBox = New System.Windows.Forms.TextBox
            Me.FilterBox2 = New System.Windows.Forms.TextBox
            Me.PathBox = New System.Windows.Forms.TextBox
            Me.DomainBox = New System.Windows.Forms.TextBox
            Me.PortBox = New System.Windows.Forms.TextBox
            Me.PasswordBox = New System.Windows.Forms.TextBox
            Me.UserBox = New System.Windows.Forms.TextBox
            Me.ServerBox = New System.Windows.Forms.TextBox
            Me.ContentPanel3 = New System.Windows.Forms.Panel
            Me.InfoLabel = New System.Windows.Forms.Label
            Me.NameBox = New System.Windows.Forms.TextBox
            Me.SubmitButton = New System.Windows.Forms.Button
            Me.StatusLink = New System.Windows.Forms.LinkLabel
            Me.btnAR = New System.Windows.Forms.Button
            Me.btnLoads = New System.Windows.Forms.Button
            Me.Panel9 = New System.Windows.Forms.Panel
            Me.txtInsideDriverUnit = New System.Windows.Forms.TextBox
            Me.Label11 = New System.Windows.Forms.Label
            Me.GroupBox1 = New System.Windows.Forms.GroupBox
            Me.rdbExistingTopsAccount = New System.Windows.Forms.RadioButton
            Me.Label12 = New System.Windows.Forms.Label
            Me.rdbNewTopsAccount = New System.Windows.Forms.RadioButton
            Me.HelpButton = New System.Windows.Forms.Button
            Me.BackupProgress = New System.Windows.Forms.ProgressBar
            Me.ResetButton2 = New System.Windows.Forms.Button
            Me.ApplyButton = New System.Windows.Forms.Button
            Me.FooterPanel2 = New System.Windows.Forms.Panel
            Me.ComboBox11 = New System.Windows.Forms.ComboBox
            Me.CheckBox3 = New System.Windows.Forms.CheckBox
            Me.GroupBox11 = New System.Windows.Forms.GroupBox
            Me.RadioButton1 = New System.Windows.Forms.RadioButton
            Me.RadioButton2 = New System.Windows.Forms.RadioButton
            Me.RadioButton3 = New System.Windows.Forms.RadioButton
            Me.RadioButton4 = New System.Windows.Forms.RadioButton
            Me.RadioButton5 = New System.Windows.Forms.RadioButton
            Me.Label22 = New System.Windows.Forms.Label
            Me.TextBox1 = New System.Windows.Forms.TextBox
            Me.TextBox7 = New System.Windows.Forms.TextBox
            Me.Label25 = New System.Windows.Forms.Label
            Me.Label20 = New System.Windows.Forms.Label
            Me.RadioButton6 = New System.Windows.Forms.RadioButton
            Me.ComboBox4 = New System.Windows.Forms.ComboBox
            Me.ComboBox10 = New System.Windows.Forms.ComboBox
            Me.PrimaryRadio = New System.Windows.Forms.RadioButton
            Me.GroupCombo = New System.Windows.Forms.ComboBox
            Me.DetailRadio = New System.Windows.Forms.RadioButton
            Me.FooterLabel = New System.Windows.Forms.Label
            Me.DateLabel = New System.Windows.Forms.Label
            Me.SortCombo = New System.Windows.Forms.ComboBox
            Me.NotesBox = New System.Windows.Forms.TextBox
            Me.CountLabel = New System.Windows.Forms.Label
            Me.SearchBox = New System.Windows.Forms.TextBox
            Me.HintLabel = New System.Windows.Forms.Label
            Me.ShowActiveRadio = New System.Windows.Forms.RadioButton
            Me.ShowAllRadio = New System.Windows.Forms.RadioButton
            Me.OptionsGroup2 = New System.Windows.Forms.GroupBox
            Me.FilterCombo = New System.Windows.Forms.ComboBox
            Me.PrefixMatchRadio = New System.Windows.Forms.RadioButton
            Me.ExactMatchRadio = New System.Windows.Forms.RadioButton
            Me.ErrorLabel = New System.Windows.Forms.Label
            Me.ResultsGrid2 = New System.Windows.Forms.DataGrid
            Me.Button21 = New System.Windows.Forms.Button
            Me.SecondTab = New System.Windows.Forms.TabPage
            Me.TitleLabel2 = New System.Windows.Forms.Label
            Me.LoadProgress = New System.Windows.Forms.ProgressBar
            Me.ContentPanel2 = New System.Windows.Forms.Panel
            Me.StatusLabel2 = New System.Windows.Forms.Label
            Me.ResultsGrid = New System.Windows.Forms.DataGrid
            Me.OptionsGroup = New System.Windows.Forms.GroupBox
            Me.CancelButton2 = New System.Windows.Forms.Button
            Me.SubmitButton2 = New System.Windows.Forms.Button
            Me.ToolbarPanel = New System.Windows.Forms.Panel
            Me.ClearButton = New System.Windows.Forms.Button
            Me.EnableCheckBox = New System.Windows.Forms.CheckBox
            Me.VisibleCheckBox = New System.Windows.Forms.CheckBox
            Me.FilterComboBox = New System.Windows.Forms.ComboBox
            Me.SortComboBox = New System.Windows.Forms.ComboBox
            Me.CategoryComboBox = New System.Windows.Forms.ComboBox
            Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
            Me.DescriptionLabel = New System.Windows.Forms.Label
            Me.EndDatePicker = New System.Windows.Forms.DateTimePicker
            Me.OptionOneRadio = New System.Windows.Forms.RadioButton
            Me.DueDatePicker = New System.Windows.Forms.DateTimePicker
            Me.OptionTwoRadio = New System.Windows.Forms.RadioButton
            Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
            Me.AutoSaveTimer = New System.Windows.Forms.Timer(Me._components)
            Me.RefreshTimer2 = New System.Windows.Forms.Timer(Me._components)
            Me.PollTimer = New System.Windows.Forms.Timer(Me._components)
            Me.ibClose = New VbPowerPack.ImageButton
            Me.Timer3 = New System.Windows.Forms.Timer(Me._components)
            Me.timerLabel5 = New System.Windows.Forms.Timer(Me._components)
            Me.timerLabel6 = New System.Windows.Forms.Timer(Me._components)
            Me.RefreshTimer3 = New System.Windows.Forms.Timer(Me._components)
            Me.PollTimer2 = New System.Windows.Forms.Timer(Me._components)
            Me.Timer13 = New System.Windows.Forms.Timer(Me._components)
            CType(Me.dgrAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgrCosts, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.MainTabs.SuspendLayout()
            Me.FirstTab.SuspendLayout()
            Me.FooterPanel.SuspendLayout()
            Me.HeaderPanel.SuspendLayout()
            Me.SettingsTab.SuspendLayout()
            Me.ContentPanel3.SuspendLayout()
            Me.GroupBox1.SuspendLayout()
            Me.FooterPanel2.SuspendLayout()
            Me.GroupBox11.SuspendLayout()
            Me.OptionsGroup2.SuspendLayout()
            CType(Me.ResultsGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SecondTab.SuspendLayout()
            Me.ContentPanel2.SuspendLayout()
            CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.OptionsGroup.SuspendLayout()
            Me.ToolbarPanel.SuspendLayout()
            Me.SuspendLayout()
            '
            'dgrAccounting
            '
            Me.dgrAccounting.BackgroundColor = System.Drawing.SystemColors.Control
            Me.dgrAccounting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.dgrAccounting.CaptionVisible = False
            Me.dgrAccounting.DataMember = ""
            Me.dgrAccounting.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.dgrAccounting.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.dgrAccounting.Location = New System.Drawing.Point(8, 56)
            Me.dgrAccounting.Name = "dgrAccounting"
            Me.dgrAccounting.ReadOnly = True
            Me.dgrAccounting.Size = New System.Drawing.Size(488, 384)
            Me.dgrAccounting.TabIndex = 43
            '
            'dgrCosts
            '
            Me.dgrCosts.BackgroundColor = System.Drawing.SystemColors.Control
            Me.dgrCosts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.dgrCosts.CaptionVisible = False
            Me.dgrCosts.DataMember = ""
            Me.dgrCosts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.dgrCosts.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.dgrCosts.Location = New System.Drawing.Point(512, 160)
            Me.dgrCosts.Name = "dgrCosts"
            Me.dgrCosts.ReadOnly = True
            Me.dgrCosts.Size = New System.Drawing.Size(496, 392)
            Me.dgrCosts.TabIndex = 45
            '
            'btn_recurring_templates
            '
            Me.btn_recurring_templates.BackColor = System.Drawing.Color.WhiteSmoke
            Me.btn_recurring_templates.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btn_recurring_templates.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.btn_recurring_templates.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btn_recurring_templates.Location = New System.Drawing.Point(8, 448)
            Me.btn_recurring_templates.Name = "btn_recurring_templates"
            Me.btn_recurring_templates.Size = New System.Drawing.Size(96, 32)
            Me.btn_recurring_templates.TabIndex = 47
            Me.btn_recurring_templates.Text = "Open"
            '
            'ProgressBar1
            '
            Me.ProgressBar1.Location = New System.Drawing.Point(512, 112)
            Me.ProgressBar1.Name = "ProgressBar1"
            Me.ProgressBar1.Size = New System.Drawing.Size(496, 16)
            Me.ProgressBar1.TabIndex = 50
            '
            'TimerProgressBar
            '
            Me.TimerProgressBar.Interval = 5000
            '
            'btnSaveAccounting
            '
            Me.btnSaveAccounting.BackColor = System.Drawing.Color.Yellow
            Me.btnSaveAccounting.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnSaveAccounting.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.btnSaveAccounting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnSaveAccounting.Location = New System.Drawing.Point(112, 448)
            Me.btnSaveAccounting.Name = "btnSaveAccounting"
            Me.btnSaveAccounting.Size = New System.Drawing.Size(96, 32)
            Me.btnSaveAccounting.TabIndex = 68
            Me.btnSaveAccounting.Text = "Save"
            '
            'btnSaveCosts
            '
            Me.btnSaveCosts.BackColor = System.Drawing.Color.LightSteelBlue
            Me.btnSaveCosts.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnSaveCosts.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.btnSaveCosts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnSaveCosts.Location = New System.Drawing.Point(296, 448)
            Me.btnSaveCosts.Name = "btnSaveCosts"
            Me.btnSaveCosts.Size = New System.Drawing.Size(96, 32)
            Me.btnSaveCosts.TabIndex = 69
            Me.btnSaveCosts.Text = "Save"
            '
            'btnAddToAR
            '
            Me.btnAddToAR.BackColor = System.Drawing.Color.Fuchsia
            Me.btnAddToAR.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnAddToAR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.btnAddToAR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnAddToAR.ForeColor = System.Drawing.Color.White
            Me.btnAddToAR.Location = New System.Drawing.Point(648, 32)
            Me.btnAddToAR.Name = "btnAddToAR"
            Me.btnAddToAR.Size = New System.Drawing.Size(112, 32)
            Me.btnAddToAR.TabIndex = 70
            Me.btnAddToAR.Text = "Open"
            '
            'lblChanges
            '
            Me.lblChanges.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lblChanges.ForeColor = System.Drawing.Color.Blue
            Me.lblChanges.Location = New System.Drawing.Point(520, 80)
            Me.lblChanges.Name = "lblChanges"
            Me.lblChanges.Size = New System.Drawing.Size(488, 24)
            Me.lblChanges.TabIndex = 72
            Me.lblChanges.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'timerLabels
            '
            Me.timerLabels.Interval = 4000
            '
            'btnCreateFuelInvoices
            '
            Me.btnCreateFuelInvoices.BackColor = System.Drawing.Color.White
            Me.btnCreateFuelInvoices.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnCreateFuelInvoices.Enabled = False
            Me.btnCreateFuelInvoices.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.btnCreateFuelInvoices.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnCreateFuelInvoices.Location = New System.Drawing.Point(808, 576)
            Me.btnCreateFuelInvoices.Name = "btnCreateFuelInvoices"
            Me.btnCreateFuelInvoices.Size = New System.Drawing.Size(128, 24)
            Me.btnCreateFuelInvoices.TabIndex = 77
            Me.btnCreateFuelInvoices.Text = "AR Invoices"
            '
            'btnCarryOver
            '
            Me.btnCarryOver.BackColor = System.Drawing.Color.Red
            Me.btnCarryOver.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnCarryOver.Enabled = False
            Me.btnCarryOver.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.btnCarryOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnCarryOver.Location = New System.Drawing.Point(808, 608)
            Me.btnCarryOver.Name = "btnCarryOver"
            Me.btnCarryOver.Size = New System.Drawing.Size(128, 24)
            Me.btnCarryOver.TabIndex = 78
            Me.btnCarryOver.Text = "Carry Over"
            '
            'Label8
            '
            Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label8.Location = New System.Drawing.Point(544, 568)
            Me.Label8.Name = "Label8"
            Me.Label8.Size = New System.Drawing.Size(264, 24)
            Me.Label8.TabIndex = 79
            Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Button1
            '
            Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button1.Location = New System.Drawing.Point(552, 600)
            Me.Button1.Name = "Button1"
            Me.Button1.Size = New System.Drawing.Size(232, 23)
            Me.Button1.TabIndex = 80
            Me.Button1.Text = "Add to Loads Invoice"
            '
            'txtDBcosts
            '
            Me.txtDBcosts.Location = New System.Drawing.Point(944, 568)
            Me.txtDBcosts.Name = "txtDBcosts"
            Me.txtDBcosts.Size = New System.Drawing.Size(8, 20)
            Me.txtDBcosts.TabIndex = 81
            Me.txtDBcosts.Text = ""
            '
            'txtDBAR
            '
            Me.txtDBAR.Location = New System.Drawing.Point(952, 568)
            Me.txtDBAR.Name = "txtDBAR"
            Me.txtDBAR.Size = New System.Drawing.Size(8, 20)
            Me.txtDBAR.TabIndex = 82
            Me.txtDBAR.Text = ""
            '
            'txtDBLoads
            '
            Me.txtDBLoads.Location = New System.Drawing.Point(984, 568)
            Me.txtDBLoads.Name = "txtDBLoads"
            Me.txtDBLoads.Size = New System.Drawing.Size(8, 20)
            Me.txtDBLoads.TabIndex = 83
            Me.txtDBLoads.Text = ""
            '
            'txtcosts2
            '
            Me.txtcosts2.Location = New System.Drawing.Point(976, 568)
            Me.txtcosts2.Name = "txtcosts2"
            Me.txtcosts2.Size = New System.Drawing.Size(8, 20)
            Me.txtcosts2.TabIndex = 84
            Me.txtcosts2.Text = ""
            '
            'txtAR2
            '
            Me.txtAR2.Location = New System.Drawing.Point(968, 568)
            Me.txtAR2.Name = "txtAR2"
            Me.txtAR2.Size = New System.Drawing.Size(8, 20)
            Me.txtAR2.TabIndex = 85
            Me.txtAR2.Text = ""
            '
            'txtLoads2
            '
            Me.txtLoads2.Location = New System.Drawing.Point(960, 568)
            Me.txtLoads2.Name = "txtLoads2"
            Me.txtLoads2.Size = New System.Drawing.Size(8, 20)
            Me.txtLoads2.TabIndex = 86
            Me.txtLoads2.Text = ""
            '
            'btnCarryOverDriverPay
            '
            Me.btnCarryOverDriverPay.BackColor = System.Drawing.Color.Orange
            Me.btnCarryOverDriverPay.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnCarryOverDriverPay.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.btnCarryOverDriverPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnCarryOverDriverPay.Location = New System.Drawing.Point(400, 448)
            Me.btnCarryOverDriverPay.Name = "btnCarryOverDriverPay"
            Me.btnCarryOverDriverPay.Size = New System.Drawing.Size(96, 32)
            Me.btnCarryOverDriverPay.TabIndex = 91
            Me.btnCarryOverDriverPay.Text = "AP Invoices"
            '
            'MainMenu1
            '
            Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
            '
            'MenuItem1
            '
            Me.MenuItem1.Index = 0
            Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.OpenMenuItem, Me.SaveMenuItem, Me.ExitMenuItem, Me.MenuItem3})
            Me.MenuItem1.Text = "Edit Accounting Tablets"
            '
            'MenuItem2
            '
            Me.MenuItem2.Index = 0
            Me.MenuItem2.Text = "Recurring Templates"
            '
            'OpenMenuItem
            '
            Me.OpenMenuItem.Index = 1
            Me.OpenMenuItem.Text = "Existing Settlement"
            '
            'SaveMenuItem
            '
            Me.SaveMenuItem.Index = 2
            Me.SaveMenuItem.Text = "Recurring Templates (out)"
            '
            'ExitMenuItem
            '
            Me.ExitMenuItem.Index = 3
            Me.ExitMenuItem.Text = "User Permissions"
            '
            'MenuItem3
            '
            Me.MenuItem3.Index = 4
            Me.MenuItem3.Text = "Back"
            '
            'txtLoadsx
            '
            Me.txtLoadsx.Location = New System.Drawing.Point(8, 536)
            Me.txtLoadsx.Name = "txtLoadsx"
            Me.txtLoadsx.Size = New System.Drawing.Size(32, 20)
            Me.txtLoadsx.TabIndex = 92
            Me.txtLoadsx.Text = ""
            '
            'txtARx
            '
            Me.txtARx.Location = New System.Drawing.Point(128, 528)
            Me.txtARx.Name = "txtARx"
            Me.txtARx.Size = New System.Drawing.Size(32, 20)
            Me.txtARx.TabIndex = 93
            Me.txtARx.Text = ""
            '
            'txtCostsx
            '
            Me.txtCostsx.Location = New System.Drawing.Point(64, 536)
            Me.txtCostsx.Name = "txtCostsx"
            Me.txtCostsx.Size = New System.Drawing.Size(40, 20)
            Me.txtCostsx.TabIndex = 94
            Me.txtCostsx.Text = ""
            '
            'timerFlash
            '
            Me.timerFlash.Interval = 4000
            '
            'SaveButton
            '
            Me.SaveButton.BackColor = System.Drawing.Color.WhiteSmoke
            Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.SaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.SaveButton.Location = New System.Drawing.Point(520, 32)
            Me.SaveButton.Name = "SaveButton"
            Me.SaveButton.Size = New System.Drawing.Size(112, 32)
            Me.SaveButton.TabIndex = 95
            Me.SaveButton.Text = "Create"
            '
            'MainTabs
            '
            Me.MainTabs.Controls.Add(Me.FirstTab)
            Me.MainTabs.Controls.Add(Me.SettingsTab)
            Me.MainTabs.Controls.Add(Me.SecondTab)
            Me.MainTabs.Location = New System.Drawing.Point(0, 16)
            Me.MainTabs.Name = "MainTabs"
            Me.MainTabs.SelectedIndex = 0
            Me.MainTabs.Size = New System.Drawing.Size(1024, 712)
            Me.MainTabs.TabIndex = 96
            '
            'FirstTab
            '
            Me.FirstTab.Controls.Add(Me.Button22)
            Me.FirstTab.Controls.Add(Me.ContentPanel)
            Me.FirstTab.Controls.Add(Me.SidePanel)
            Me.FirstTab.Controls.Add(Me.NameTextBox)
            Me.FirstTab.Controls.Add(Me.ResetButton)
            Me.FirstTab.Controls.Add(Me.CancelButton)
            Me.FirstTab.Controls.Add(Me.FooterPanel)
            Me.FirstTab.Controls.Add(Me.HeaderPanel)
            Me.FirstTab.Controls.Add(Me.dgrAccounting)
            Me.FirstTab.Controls.Add(Me.SaveButton)
            Me.FirstTab.Controls.Add(Me.lblChanges)
            Me.FirstTab.Controls.Add(Me.ProgressBar1)
            Me.FirstTab.Controls.Add(Me.dgrCosts)
            Me.FirstTab.Controls.Add(Me.btnCarryOverDriverPay)
            Me.FirstTab.Controls.Add(Me.btnSaveAccounting)
            Me.FirstTab.Controls.Add(Me.btn_recurring_templates)
            Me.FirstTab.Controls.Add(Me.btnSaveCosts)
            Me.FirstTab.Controls.Add(Me.btnAddToAR)
            Me.FirstTab.Controls.Add(Me.txtLoadsx)
            Me.FirstTab.Controls.Add(Me.txtCostsx)
            Me.FirstTab.Controls.Add(Me.txtARx)
            Me.FirstTab.Controls.Add(Me.Label8)
            Me.FirstTab.Controls.Add(Me.Button1)
            Me.FirstTab.Controls.Add(Me.btnCreateFuelInvoices)
            Me.FirstTab.Controls.Add(Me.btnCarryOver)
            Me.FirstTab.Controls.Add(Me.txtAR2)
            Me.FirstTab.Controls.Add(Me.txtDBAR)
            Me.FirstTab.Controls.Add(Me.txtDBLoads)
            Me.FirstTab.Controls.Add(Me.txtcosts2)
            Me.FirstTab.Controls.Add(Me.txtLoads2)
            Me.FirstTab.Controls.Add(Me.txtDBcosts)
            Me.FirstTab.Location = New System.Drawing.Point(4, 22)
            Me.FirstTab.Name = "FirstTab"
            Me.FirstTab.Size = New System.Drawing.Size(1016, 686)
            Me.FirstTab.TabIndex = 0
            Me.FirstTab.Text = "MAIN"
            '
            'Button22
            '
            Me.Button22.BackColor = System.Drawing.Color.Lime
            Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button22.Location = New System.Drawing.Point(216, 448)
            Me.Button22.Name = "Button22"
            Me.Button22.Size = New System.Drawing.Size(72, 32)
            Me.Button22.TabIndex = 103
            Me.Button22.Text = "Delete"
            '
            'ContentPanel
            '
            Me.ContentPanel.Location = New System.Drawing.Point(8, 504)
            Me.ContentPanel.Name = "ContentPanel"
            Me.ContentPanel.Size = New System.Drawing.Size(168, 112)
            Me.ContentPanel.TabIndex = 102
            '
            'SidePanel
            '
            Me.SidePanel.Location = New System.Drawing.Point(944, 560)
            Me.SidePanel.Name = "SidePanel"
            Me.SidePanel.Size = New System.Drawing.Size(56, 32)
            Me.SidePanel.TabIndex = 101
            '
            'NameTextBox
            '
            Me.NameTextBox.Location = New System.Drawing.Point(24, 576)
            Me.NameTextBox.Name = "NameTextBox"
            Me.NameTextBox.Size = New System.Drawing.Size(32, 20)
            Me.NameTextBox.TabIndex = 100
            Me.NameTextBox.Text = ""
            '
            'ResetButton
            '
            Me.ResetButton.BackColor = System.Drawing.Color.Red
            Me.ResetButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ResetButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ResetButton.Location = New System.Drawing.Point(896, 32)
            Me.ResetButton.Name = "ResetButton"
            Me.ResetButton.Size = New System.Drawing.Size(104, 32)
            Me.ResetButton.TabIndex = 99
            Me.ResetButton.Text = "Invoice"
            '
            'CancelButton
            '
            Me.CancelButton.BackColor = System.Drawing.Color.Tomato
            Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.CancelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CancelButton.Location = New System.Drawing.Point(776, 32)
            Me.CancelButton.Name = "CancelButton"
            Me.CancelButton.Size = New System.Drawing.Size(104, 32)
            Me.CancelButton.TabIndex = 98
            Me.CancelButton.Text = "Delete"
            '
            'FooterPanel
            '
            Me.FooterPanel.BackColor = System.Drawing.Color.Black
            Me.FooterPanel.Controls.Add(Me.TitleLabel)
            Me.FooterPanel.Location = New System.Drawing.Point(512, 136)
            Me.FooterPanel.Name = "FooterPanel"
            Me.FooterPanel.Size = New System.Drawing.Size(496, 24)
            Me.FooterPanel.TabIndex = 97
            '
            'TitleLabel
            '
            Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
            Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TitleLabel.ForeColor = System.Drawing.Color.Yellow
            Me.TitleLabel.Location = New System.Drawing.Point(8, 8)
            Me.TitleLabel.Name = "TitleLabel"
            Me.TitleLabel.Size = New System.Drawing.Size(472, 16)
            Me.TitleLabel.TabIndex = 28
            Me.TitleLabel.Text = ""
            Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'HeaderPanel
            '
            Me.HeaderPanel.BackColor = System.Drawing.Color.Black
            Me.HeaderPanel.Controls.Add(Me.StatusLabel)
            Me.HeaderPanel.Location = New System.Drawing.Point(8, 32)
            Me.HeaderPanel.Name = "HeaderPanel"
            Me.HeaderPanel.Size = New System.Drawing.Size(488, 24)
            Me.HeaderPanel.TabIndex = 96
            '
            'StatusLabel
            '
            Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
            Me.StatusLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.StatusLabel.ForeColor = System.Drawing.Color.Yellow
            Me.StatusLabel.Location = New System.Drawing.Point(8, 8)
            Me.StatusLabel.Name = "StatusLabel"
            Me.StatusLabel.Size = New System.Drawing.Size(472, 16)
            Me.StatusLabel.TabIndex = 28
            Me.StatusLabel.Text = ""
            Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'SettingsTab
            '
            Me.SettingsTab.Controls.Add(Me.StatusLink)
            Me.SettingsTab.Controls.Add(Me.Panel12)
            Me.SettingsTab.Controls.Add(Me.DIALERJOINTLASTNAMEBOX)
            Me.SettingsTab.Controls.Add(Me.DIALERJOINTFIRSTNAMEBOX)
            Me.SettingsTab.Controls.Add(Me.DIALERCODEBTOR2FULLNAMEBOX)
            Me.SettingsTab.Controls.Add(Me.DIALERCODEBTOR1FULLNAMEBOX)
            Me.SettingsTab.Controls.Add(Me.Button23)
            Me.SettingsTab.Controls.Add(Me.SearchTextBox)
            Me.SettingsTab.Controls.Add(Me.ReportTextBox)
            Me.SettingsTab.Controls.Add(Me.Label30)
            Me.SettingsTab.Controls.Add(Me.HelpLink)
            Me.SettingsTab.Controls.Add(Me.Panel11)
            Me.SettingsTab.Controls.Add(Me.Panel10)
            Me.SettingsTab.Controls.Add(Me.ThemeBox)
            Me.SettingsTab.Controls.Add(Me.ColorBox)
            Me.SettingsTab.Controls.Add(Me.TimeoutBox)
            Me.SettingsTab.Controls.Add(Me.RetryBox)
            Me.SettingsTab.Controls.Add(Me.AliasBox)
            Me.SettingsTab.Controls.Add(Me.InputBox01)
            Me.SettingsTab.Controls.Add(Me.InputBox02)
            Me.SettingsTab.Controls.Add(Me.InputBox03)
            Me.SettingsTab.Controls.Add(Me.InputBox04)
            Me.SettingsTab.Controls.Add(Me.InputBox05)
            Me.SettingsTab.Controls.Add(Me.InputBox06)
            Me.SettingsTab.Controls.Add(Me.InputBox07)
            Me.SettingsTab.Controls.Add(Me.InputBox08)
            Me.SettingsTab.Controls.Add(Me.InputBox09)
            Me.SettingsTab.Controls.Add(Me.InputBox10)
            Me.SettingsTab.Controls.Add(Me.InputBox11)
            Me.SettingsTab.Controls.Add(Me.InputBox12)
            Me.SettingsTab.Controls.Add(Me.InputBox13)
            Me.SettingsTab.Controls.Add(Me.InputBox14)
            Me.SettingsTab.Controls.Add(Me.InputBox15)
            Me.SettingsTab.Controls.Add(Me.InputBox16)
            Me.SettingsTab.Controls.Add(Me.InputBox17)
            Me.SettingsTab.Controls.Add(Me.InputBox18)
            Me.SettingsTab.Controls.Add(Me.InputBox19)
            Me.SettingsTab.Controls.Add(Me.InputBox20)
            Me.SettingsTab.Controls.Add(Me.InputBox21)
            Me.SettingsTab.Controls.Add(Me.InputBox22)
            Me.SettingsTab.Controls.Add(Me.InputBox23)
            Me.SettingsTab.Controls.Add(Me.InputBox24)
            Me.SettingsTab.Controls.Add(Me.InputBox25)
            Me.SettingsTab.Controls.Add(Me.InputBox26)
            Me.SettingsTab.Controls.Add(Me.InputBox27)
            Me.SettingsTab.Controls.Add(Me.InputBox28)
            Me.SettingsTab.Controls.Add(Me.InputBox29)
            Me.SettingsTab.Controls.Add(Me.InputBox30)
            Me.SettingsTab.Controls.Add(Me.InputBox31)
            Me.SettingsTab.Controls.Add(Me.InputBox32)
            Me.SettingsTab.Controls.Add(Me.InputBox33)
            Me.SettingsTab.Controls.Add(Me.InputBox34)
            Me.SettingsTab.Controls.Add(Me.InputBox35)
            Me.SettingsTab.Controls.Add(Me.InputBox36)
            Me.SettingsTab.Controls.Add(Me.InputBox37)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX18)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX17)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX16)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX15)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX14)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX13)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX12)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX11)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX10)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX9)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX8)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX7)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX6)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX5)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX4)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX3)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX2)
            Me.SettingsTab.Controls.Add(Me.CUSTOMBOX1)
            Me.SettingsTab.Controls.Add(Me.RegionBox)
            Me.SettingsTab.Controls.Add(Me.ExtraBox)
            Me.SettingsTab.Controls.Add(Me.MaskBox)
            Me.SettingsTab.Controls.Add(Me.RootBox)
            Me.SettingsTab.Controls.Add(Me.HostBox)
            Me.SettingsTab.Controls.Add(Me.ValueBox)
            Me.SettingsTab.Controls.Add(Me.QueryBox)
            Me.SettingsTab.Controls.Add(Me.TokenBox)
            Me.SettingsTab.Controls.Add(Me.KeyBox)
            Me.SettingsTab.Controls.Add(Me.LabelBox)
            Me.SettingsTab.Controls.Add(Me.ModeBox)
            Me.SettingsTab.Controls.Add(Me.ScopeBox)
            Me.SettingsTab.Controls.Add(Me.SearchBox2)
            Me.SettingsTab.Controls.Add(Me.LimitBox)
            Me.SettingsTab.Controls.Add(Me.TagBox)
            Me.SettingsTab.Controls.Add(Me.NoteBox)
            Me.SettingsTab.Controls.Add(Me.FilterBox2)
            Me.SettingsTab.Controls.Add(Me.PathBox)
            Me.SettingsTab.Controls.Add(Me.DomainBox)
            Me.SettingsTab.Controls.Add(Me.PortBox)
            Me.SettingsTab.Controls.Add(Me.PasswordBox)
            Me.SettingsTab.Controls.Add(Me.UserBox)
            Me.SettingsTab.Controls.Add(Me.ServerBox)
            Me.SettingsTab.Controls.Add(Me.ContentPanel3)
            Me.SettingsTab.Controls.Add(Me.NameBox)
            Me.SettingsTab.Controls.Add(Me.SubmitButton)
            Me.SettingsTab.Controls.Add(Me.btnAR)
            Me.SettingsTab.Controls.Add(Me.btnLoads)
            Me.SettingsTab.Controls.Add(Me.Panel9)
            Me.SettingsTab.Controls.Add(Me.txtInsideDriverUnit)
            Me.SettingsTab.Controls.Add(Me.Label11)
            Me.SettingsTab.Controls.Add(Me.GroupBox1)
            Me.SettingsTab.Controls.Add(Me.HelpButton)
            Me.SettingsTab.Controls.Add(Me.BackupProgress)
            Me.SettingsTab.Controls.Add(Me.ResetButton2)
            Me.SettingsTab.Controls.Add(Me.ApplyButton)
            Me.SettingsTab.Controls.Add(Me.FooterPanel2)
            Me.SettingsTab.Controls.Add(Me.OptionsGroup2)
            Me.SettingsTab.Controls.Add(Me.ErrorLabel)
            Me.SettingsTab.Controls.Add(Me.ResultsGrid2)
            Me.SettingsTab.Controls.Add(Me.Button21)
            Me.SettingsTab.Location = New System.Drawing.Point(4, 22)
            Me.SettingsTab.Name = "SettingsTab"
            Me.SettingsTab.Size = New System.Drawing.Size(1016, 686)
            Me.SettingsTab.TabIndex = 2
            Me.SettingsTab.Text = "SETTLEMENTS"
            '
            'Panel12
            '
            Me.Panel12.Location = New System.Drawing.Point(8, 520)
            Me.Panel12.Name = "Panel12"
            Me.Panel12.Size = New System.Drawing.Size(120, 32)
            Me.Panel12.TabIndex = 209
            '
            'DIALERJOINTLASTNAMEBOX
            '
            Me.DIALERJOINTLASTNAMEBOX.Location = New System.Drawing.Point(88, 528)
            Me.DIALERJOINTLASTNAMEBOX.Name = "DIALERJOINTLASTNAMEBOX"
            Me.DIALERJOINTLASTNAMEBOX.Size = New System.Drawing.Size(32, 20)
            Me.DIALERJOINTLASTNAMEBOX.TabIndex = 208
            Me.DIALERJOINTLASTNAMEBOX.Text = ""
            '
            'DIALERJOINTFIRSTNAMEBOX
            '
            Me.DIALERJOINTFIRSTNAMEBOX.Location = New System.Drawing.Point(72, 528)
            Me.DIALERJOINTFIRSTNAMEBOX.Name = "DIALERJOINTFIRSTNAMEBOX"
            Me.DIALERJOINTFIRSTNAMEBOX.Size = New System.Drawing.Size(8, 20)
            Me.DIALERJOINTFIRSTNAMEBOX.TabIndex = 207
            Me.DIALERJOINTFIRSTNAMEBOX.Text = ""
            '
            'DIALERCODEBTOR2FULLNAMEBOX
            '
            Me.DIALERCODEBTOR2FULLNAMEBOX.Location = New System.Drawing.Point(64, 528)
            Me.DIALERCODEBTOR2FULLNAMEBOX.Name = "DIALERCODEBTOR2FULLNAMEBOX"
            Me.DIALERCODEBTOR2FULLNAMEBOX.Size = New System.Drawing.Size(8, 20)
            Me.DIALERCODEBTOR2FULLNAMEBOX.TabIndex = 206
            Me.DIALERCODEBTOR2FULLNAMEBOX.Text = ""
            '
            'DIALERCODEBTOR1FULLNAMEBOX
            '
            Me.DIALERCODEBTOR1FULLNAMEBOX.Location = New System.Drawing.Point(56, 528)
            Me.DIALERCODEBTOR1FULLNAMEBOX.Name = "DIALERCODEBTOR1FULLNAMEBOX"
            Me.DIALERCODEBTOR1FULLNAMEBOX.Size = New System.Drawing.Size(8, 20)
            Me.DIALERCODEBTOR1FULLNAMEBOX.TabIndex = 205
            Me.DIALERCODEBTOR1FULLNAMEBOX.Text = ""
            '
            'Button23
            '
            Me.Button23.BackColor = System.Drawing.Color.White
            Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button23.Location = New System.Drawing.Point(208, 504)
            Me.Button23.Name = "Button23"
            Me.Button23.Size = New System.Drawing.Size(184, 32)
            Me.Button23.TabIndex = 204
            Me.Button23.Text = "Button2"
            '
            'SearchTextBox, ReportTextBox: the account App.Grids.DataGridForm hands back
            '
            Me.SearchTextBox.Location = New System.Drawing.Point(400, 512)
            Me.SearchTextBox.Name = "SearchTextBox"
            Me.SearchTextBox.Size = New System.Drawing.Size(8, 20)
            Me.ReportTextBox.Location = New System.Drawing.Point(408, 512)
            Me.ReportTextBox.Name = "ReportTextBox"
            Me.ReportTextBox.Size = New System.Drawing.Size(8, 20)
            '
            'Label30
            '
            Me.Label30.Location = New System.Drawing.Point(120, 552)
            Me.Label30.Name = "Label30"
            Me.Label30.Size = New System.Drawing.Size(368, 24)
            Me.Label30.TabIndex = 106
            Me.Label30.Text = "Max amount of settlements for all drivers combined below:"
            Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'HelpLink
            '
            Me.HelpLink.Location = New System.Drawing.Point(168, 592)
            Me.HelpLink.Name = "HelpLink"
            Me.HelpLink.Size = New System.Drawing.Size(280, 24)
            Me.HelpLink.TabIndex = 113
            Me.HelpLink.TabStop = True
            Me.HelpLink.Text = "Click To View"
            Me.HelpLink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Panel11
            '
            Me.Panel11.Location = New System.Drawing.Point(144, 616)
            Me.Panel11.Name = "Panel11"
            Me.Panel11.Size = New System.Drawing.Size(432, 64)
            Me.Panel11.TabIndex = 201
            '
            'Panel10
            '
            Me.Panel10.Location = New System.Drawing.Point(8, 560)
            Me.Panel10.Name = "Panel10"
            Me.Panel10.Size = New System.Drawing.Size(136, 112)
            Me.Panel10.TabIndex = 200
            '
            'ThemeBox
            '
            Me.ThemeBox.Location = New System.Drawing.Point(544, 624)
            Me.ThemeBox.Name = "ThemeBox"
            Me.ThemeBox.Size = New System.Drawing.Size(8, 20)
            Me.ThemeBox.TabIndex = 199
            Me.ThemeBox.Text = ""
            '
            'ColorBox
            '
            Me.ColorBox.Location = New System.Drawing.Point(536, 624)
            Me.ColorBox.Name = "ColorBox"
            Me.ColorBox.Size = New System.Drawing.Size(8, 20)
            Me.ColorBox.TabIndex = 198
            Me.ColorBox.Text = ""
            '
            'TimeoutBox
            '
            Me.TimeoutBox.Location = New System.Drawing.Point(528, 624)
            Me.TimeoutBox.Name = "TimeoutBox"
            Me.TimeoutBox.Size = New System.Drawing.Size(8, 20)
            Me.TimeoutBox.TabIndex = 197
            Me.TimeoutBox.Text = ""
            '
            'RetryBox
            '
            Me.RetryBox.Location = New System.Drawing.Point(520, 624)
            Me.RetryBox.Name = "RetryBox"
            Me.RetryBox.Size = New System.Drawing.Size(8, 20)
            Me.RetryBox.TabIndex = 196
            Me.RetryBox.Text = ""
            '
            'AliasBox
            '
            Me.AliasBox.Location = New System.Drawing.Point(512, 624)
            Me.AliasBox.Name = "AliasBox"
            Me.AliasBox.Size = New System.Drawing.Size(8, 20)
            Me.AliasBox.TabIndex = 195
            Me.AliasBox.Text = ""
            '
            'InputBox01
            '
            Me.InputBox01.Location = New System.Drawing.Point(504, 624)
            Me.InputBox01.Name = "InputBox01"
            Me.InputBox01.Size = New System.Drawing.Size(8, 20)
            Me.InputBox01.TabIndex = 194
            Me.InputBox01.Text = ""
            '
            'InputBox02
            '
            Me.InputBox02.Location = New System.Drawing.Point(496, 624)
            Me.InputBox02.Name = "InputBox02"
            Me.InputBox02.Size = New System.Drawing.Size(8, 20)
            Me.InputBox02.TabIndex = 193
            Me.InputBox02.Text = ""
            '
            'InputBox03
            '
            Me.InputBox03.Location = New System.Drawing.Point(488, 624)
            Me.InputBox03.Name = "InputBox03"
            Me.InputBox03.Size = New System.Drawing.Size(8, 20)
            Me.InputBox03.TabIndex = 192
            Me.InputBox03.Text = ""
            '
            'InputBox04
            '
            Me.InputBox04.Location = New System.Drawing.Point(480, 624)
            Me.InputBox04.Name = "InputBox04"
            Me.InputBox04.Size = New System.Drawing.Size(8, 20)
            Me.InputBox04.TabIndex = 191
            Me.InputBox04.Text = ""
            '
            'InputBox05
            '
            Me.InputBox05.Location = New System.Drawing.Point(472, 624)
            Me.InputBox05.Name = "InputBox05"
            Me.InputBox05.Size = New System.Drawing.Size(8, 20)
            Me.InputBox05.TabIndex = 190
            Me.InputBox05.Text = ""
            '
            'InputBox06
            '
            Me.InputBox06.Location = New System.Drawing.Point(480, 648)
            Me.InputBox06.Name = "InputBox06"
            Me.InputBox06.Size = New System.Drawing.Size(8, 20)
            Me.InputBox06.TabIndex = 189
            Me.InputBox06.Text = ""
            '
            'InputBox07
            '
            Me.InputBox07.Location = New System.Drawing.Point(472, 648)
            Me.InputBox07.Name = "InputBox07"
            Me.InputBox07.Size = New System.Drawing.Size(8, 20)
            Me.InputBox07.TabIndex = 188
            Me.InputBox07.Text = ""
            '
            'InputBox08
            '
            Me.InputBox08.Location = New System.Drawing.Point(464, 648)
            Me.InputBox08.Name = "InputBox08"
            Me.InputBox08.Size = New System.Drawing.Size(8, 20)
            Me.InputBox08.TabIndex = 187
            Me.InputBox08.Text = ""
            '
            'InputBox09
            '
            Me.InputBox09.Location = New System.Drawing.Point(456, 648)
            Me.InputBox09.Name = "InputBox09"
            Me.InputBox09.Size = New System.Drawing.Size(8, 20)
            Me.InputBox09.TabIndex = 186
            Me.InputBox09.Text = ""
            '
            'InputBox10
            '
            Me.InputBox10.Location = New System.Drawing.Point(448, 648)
            Me.InputBox10.Name = "InputBox10"
            Me.InputBox10.Size = New System.Drawing.Size(8, 20)
            Me.InputBox10.TabIndex = 185
            Me.InputBox10.Text = ""
            '
            'InputBox11
            '
            Me.InputBox11.Location = New System.Drawing.Point(440, 648)
            Me.InputBox11.Name = "InputBox11"
            Me.InputBox11.Size = New System.Drawing.Size(8, 20)
            Me.InputBox11.TabIndex = 184
            Me.InputBox11.Text = ""
            '
            'InputBox12
            '
            Me.InputBox12.Location = New System.Drawing.Point(432, 648)
            Me.InputBox12.Name = "InputBox12"
            Me.InputBox12.Size = New System.Drawing.Size(8, 20)
            Me.InputBox12.TabIndex = 183
            Me.InputBox12.Text = ""
            '
            'InputBox13
            '
            Me.InputBox13.Location = New System.Drawing.Point(424, 648)
            Me.InputBox13.Name = "InputBox13"
            Me.InputBox13.Size = New System.Drawing.Size(8, 20)
            Me.InputBox13.TabIndex = 182
            Me.InputBox13.Text = ""
            '
            'InputBox14
            '
            Me.InputBox14.Location = New System.Drawing.Point(416, 648)
            Me.InputBox14.Name = "InputBox14"
            Me.InputBox14.Size = New System.Drawing.Size(8, 20)
            Me.InputBox14.TabIndex = 181
            Me.InputBox14.Text = ""
            '
            'InputBox15
            '
            Me.InputBox15.Location = New System.Drawing.Point(408, 648)
            Me.InputBox15.Name = "InputBox15"
            Me.InputBox15.Size = New System.Drawing.Size(8, 20)
            Me.InputBox15.TabIndex = 180
            Me.InputBox15.Text = ""
            '
            'InputBox16
            '
            Me.InputBox16.Location = New System.Drawing.Point(392, 648)
            Me.InputBox16.Name = "InputBox16"
            Me.InputBox16.Size = New System.Drawing.Size(8, 20)
            Me.InputBox16.TabIndex = 179
            Me.InputBox16.Text = ""
            '
            'InputBox17
            '
            Me.InputBox17.Location = New System.Drawing.Point(384, 648)
            Me.InputBox17.Name = "InputBox17"
            Me.InputBox17.Size = New System.Drawing.Size(8, 20)
            Me.InputBox17.TabIndex = 178
            Me.InputBox17.Text = ""
            '
            'InputBox18
            '
            Me.InputBox18.Location = New System.Drawing.Point(376, 648)
            Me.InputBox18.Name = "InputBox18"
            Me.InputBox18.Size = New System.Drawing.Size(8, 20)
            Me.InputBox18.TabIndex = 177
            Me.InputBox18.Text = ""
            '
            'InputBox19
            '
            Me.InputBox19.Location = New System.Drawing.Point(368, 648)
            Me.InputBox19.Name = "InputBox19"
            Me.InputBox19.Size = New System.Drawing.Size(8, 20)
            Me.InputBox19.TabIndex = 176
            Me.InputBox19.Text = ""
            '
            'InputBox20
            '
            Me.InputBox20.Location = New System.Drawing.Point(360, 648)
            Me.InputBox20.Name = "InputBox20"
            Me.InputBox20.Size = New System.Drawing.Size(8, 20)
            Me.InputBox20.TabIndex = 175
            Me.InputBox20.Text = ""
            '
            'InputBox21
            '
            Me.InputBox21.Location = New System.Drawing.Point(352, 648)
            Me.InputBox21.Name = "InputBox21"
            Me.InputBox21.Size = New System.Drawing.Size(8, 20)
            Me.InputBox21.TabIndex = 174
            Me.InputBox21.Text = ""
            '
            'InputBox22
            '
            Me.InputBox22.Location = New System.Drawing.Point(344, 648)
            Me.InputBox22.Name = "InputBox22"
            Me.InputBox22.Size = New System.Drawing.Size(8, 20)
            Me.InputBox22.TabIndex = 173
            Me.InputBox22.Text = ""
            '
            'InputBox23
            '
            Me.InputBox23.Location = New System.Drawing.Point(336, 648)
            Me.InputBox23.Name = "InputBox23"
            Me.InputBox23.Size = New System.Drawing.Size(8, 20)
            Me.InputBox23.TabIndex = 172
            Me.InputBox23.Text = ""
            '
            'InputBox24
            '
            Me.InputBox24.Location = New System.Drawing.Point(328, 648)
            Me.InputBox24.Name = "InputBox24"
            Me.InputBox24.Size = New System.Drawing.Size(8, 20)
            Me.InputBox24.TabIndex = 171
            Me.InputBox24.Text = ""
            '
            'InputBox25
            '
            Me.InputBox25.Location = New System.Drawing.Point(320, 648)
            Me.InputBox25.Name = "InputBox25"
            Me.InputBox25.Size = New System.Drawing.Size(8, 20)
            Me.InputBox25.TabIndex = 170
            Me.InputBox25.Text = ""
            '
            'InputBox26
            '
            Me.InputBox26.Location = New System.Drawing.Point(304, 648)
            Me.InputBox26.Name = "InputBox26"
            Me.InputBox26.Size = New System.Drawing.Size(8, 20)
            Me.InputBox26.TabIndex = 169
            Me.InputBox26.Text = ""
            '
            'InputBox27
            '
            Me.InputBox27.Location = New System.Drawing.Point(296, 648)
            Me.InputBox27.Name = "InputBox27"
            Me.InputBox27.Size = New System.Drawing.Size(8, 20)
            Me.InputBox27.TabIndex = 168
            Me.InputBox27.Text = ""
            '
            'InputBox28
            '
            Me.InputBox28.Location = New System.Drawing.Point(288, 648)
            Me.InputBox28.Name = "InputBox28"
            Me.InputBox28.Size = New System.Drawing.Size(8, 20)
            Me.InputBox28.TabIndex = 167
            Me.InputBox28.Text = ""
            '
            'InputBox29
            '
            Me.InputBox29.Location = New System.Drawing.Point(280, 648)
            Me.InputBox29.Name = "InputBox29"
            Me.InputBox29.Size = New System.Drawing.Size(8, 20)
            Me.InputBox29.TabIndex = 166
            Me.InputBox29.Text = ""
            '
            'InputBox30
            '
            Me.InputBox30.Location = New System.Drawing.Point(272, 648)
            Me.InputBox30.Name = "InputBox30"
            Me.InputBox30.Size = New System.Drawing.Size(8, 20)
            Me.InputBox30.TabIndex = 165
            Me.InputBox30.Text = ""
            '
            'InputBox31
            '
            Me.InputBox31.Location = New System.Drawing.Point(264, 648)
            Me.InputBox31.Name = "InputBox31"
            Me.InputBox31.Size = New System.Drawing.Size(8, 20)
            Me.InputBox31.TabIndex = 164
            Me.InputBox31.Text = ""
            '
            'InputBox32
            '
            Me.InputBox32.Location = New System.Drawing.Point(256, 648)
            Me.InputBox32.Name = "InputBox32"
            Me.InputBox32.Size = New System.Drawing.Size(8, 20)
            Me.InputBox32.TabIndex = 163
            Me.InputBox32.Text = ""
            '
            'InputBox33
            '
            Me.InputBox33.Location = New System.Drawing.Point(248, 648)
            Me.InputBox33.Name = "InputBox33"
            Me.InputBox33.Size = New System.Drawing.Size(8, 20)
            Me.InputBox33.TabIndex = 162
            Me.InputBox33.Text = ""
            '
            'InputBox34
            '
            Me.InputBox34.Location = New System.Drawing.Point(240, 648)
            Me.InputBox34.Name = "InputBox34"
            Me.InputBox34.Size = New System.Drawing.Size(8, 20)
            Me.InputBox34.TabIndex = 161
            Me.InputBox34.Text = ""
            '
            'InputBox35
            '
            Me.InputBox35.Location = New System.Drawing.Point(232, 648)
            Me.InputBox35.Name = "InputBox35"
            Me.InputBox35.Size = New System.Drawing.Size(8, 20)
            Me.InputBox35.TabIndex = 160
            Me.InputBox35.Text = ""
            '
            'InputBox36
            '
            Me.InputBox36.Location = New System.Drawing.Point(216, 648)
            Me.InputBox36.Name = "InputBox36"
            Me.InputBox36.Size = New System.Drawing.Size(8, 20)
            Me.InputBox36.TabIndex = 159
            Me.InputBox36.Text = ""
            '
            'InputBox37
            '
            Me.InputBox37.Location = New System.Drawing.Point(208, 648)
            Me.InputBox37.Name = "InputBox37"
            Me.InputBox37.Size = New System.Drawing.Size(8, 20)
            Me.InputBox37.TabIndex = 158
            Me.InputBox37.Text = ""
            '
            'CUSTOMBOX18
            '
            Me.CUSTOMBOX18.Location = New System.Drawing.Point(200, 648)
            Me.CUSTOMBOX18.Name = "CUSTOMBOX18"
            Me.CUSTOMBOX18.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX18.TabIndex = 157
            Me.CUSTOMBOX18.Text = ""
            '
            'CUSTOMBOX17
            '
            Me.CUSTOMBOX17.Location = New System.Drawing.Point(192, 648)
            Me.CUSTOMBOX17.Name = "CUSTOMBOX17"
            Me.CUSTOMBOX17.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX17.TabIndex = 156
            Me.CUSTOMBOX17.Text = ""
            '
            'CUSTOMBOX16
            '
            Me.CUSTOMBOX16.Location = New System.Drawing.Point(184, 648)
            Me.CUSTOMBOX16.Name = "CUSTOMBOX16"
            Me.CUSTOMBOX16.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX16.TabIndex = 155
            Me.CUSTOMBOX16.Text = ""
            '
            'CUSTOMBOX15
            '
            Me.CUSTOMBOX15.Location = New System.Drawing.Point(176, 648)
            Me.CUSTOMBOX15.Name = "CUSTOMBOX15"
            Me.CUSTOMBOX15.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX15.TabIndex = 154
            Me.CUSTOMBOX15.Text = ""
            '
            'CUSTOMBOX14
            '
            Me.CUSTOMBOX14.Location = New System.Drawing.Point(168, 648)
            Me.CUSTOMBOX14.Name = "CUSTOMBOX14"
            Me.CUSTOMBOX14.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX14.TabIndex = 153
            Me.CUSTOMBOX14.Text = ""
            '
            'CUSTOMBOX13
            '
            Me.CUSTOMBOX13.Location = New System.Drawing.Point(160, 648)
            Me.CUSTOMBOX13.Name = "CUSTOMBOX13"
            Me.CUSTOMBOX13.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX13.TabIndex = 152
            Me.CUSTOMBOX13.Text = ""
            '
            'CUSTOMBOX12
            '
            Me.CUSTOMBOX12.Location = New System.Drawing.Point(152, 648)
            Me.CUSTOMBOX12.Name = "CUSTOMBOX12"
            Me.CUSTOMBOX12.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX12.TabIndex = 151
            Me.CUSTOMBOX12.Text = ""
            '
            'CUSTOMBOX11
            '
            Me.CUSTOMBOX11.Location = New System.Drawing.Point(144, 648)
            Me.CUSTOMBOX11.Name = "CUSTOMBOX11"
            Me.CUSTOMBOX11.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX11.TabIndex = 150
            Me.CUSTOMBOX11.Text = ""
            '
            'CUSTOMBOX10
            '
            Me.CUSTOMBOX10.Location = New System.Drawing.Point(128, 648)
            Me.CUSTOMBOX10.Name = "CUSTOMBOX10"
            Me.CUSTOMBOX10.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX10.TabIndex = 149
            Me.CUSTOMBOX10.Text = ""
            '
            'CUSTOMBOX9
            '
            Me.CUSTOMBOX9.Location = New System.Drawing.Point(120, 648)
            Me.CUSTOMBOX9.Name = "CUSTOMBOX9"
            Me.CUSTOMBOX9.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX9.TabIndex = 148
            Me.CUSTOMBOX9.Text = ""
            '
            'CUSTOMBOX8
            '
            Me.CUSTOMBOX8.Location = New System.Drawing.Point(112, 648)
            Me.CUSTOMBOX8.Name = "CUSTOMBOX8"
            Me.CUSTOMBOX8.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX8.TabIndex = 147
            Me.CUSTOMBOX8.Text = ""
            '
            'CUSTOMBOX7
            '
            Me.CUSTOMBOX7.Location = New System.Drawing.Point(104, 648)
            Me.CUSTOMBOX7.Name = "CUSTOMBOX7"
            Me.CUSTOMBOX7.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX7.TabIndex = 146
            Me.CUSTOMBOX7.Text = ""
            '
            'CUSTOMBOX6
            '
            Me.CUSTOMBOX6.Location = New System.Drawing.Point(96, 648)
            Me.CUSTOMBOX6.Name = "CUSTOMBOX6"
            Me.CUSTOMBOX6.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX6.TabIndex = 145
            Me.CUSTOMBOX6.Text = ""
            '
            'CUSTOMBOX5
            '
            Me.CUSTOMBOX5.Location = New System.Drawing.Point(88, 648)
            Me.CUSTOMBOX5.Name = "CUSTOMBOX5"
            Me.CUSTOMBOX5.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX5.TabIndex = 144
            Me.CUSTOMBOX5.Text = ""
            '
            'CUSTOMBOX4
            '
            Me.CUSTOMBOX4.Location = New System.Drawing.Point(80, 648)
            Me.CUSTOMBOX4.Name = "CUSTOMBOX4"
            Me.CUSTOMBOX4.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX4.TabIndex = 143
            Me.CUSTOMBOX4.Text = ""
            '
            'CUSTOMBOX3
            '
            Me.CUSTOMBOX3.Location = New System.Drawing.Point(72, 648)
            Me.CUSTOMBOX3.Name = "CUSTOMBOX3"
            Me.CUSTOMBOX3.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX3.TabIndex = 142
            Me.CUSTOMBOX3.Text = ""
            '
            'CUSTOMBOX2
            '
            Me.CUSTOMBOX2.Location = New System.Drawing.Point(64, 648)
            Me.CUSTOMBOX2.Name = "CUSTOMBOX2"
            Me.CUSTOMBOX2.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX2.TabIndex = 141
            Me.CUSTOMBOX2.Text = ""
            '
            'CUSTOMBOX1
            '
            Me.CUSTOMBOX1.Location = New System.Drawing.Point(56, 648)
            Me.CUSTOMBOX1.Name = "CUSTOMBOX1"
            Me.CUSTOMBOX1.Size = New System.Drawing.Size(8, 20)
            Me.CUSTOMBOX1.TabIndex = 140
            Me.CUSTOMBOX1.Text = ""
            '
            'RegionBox
            '
            Me.RegionBox.Location = New System.Drawing.Point(8, 616)
            Me.RegionBox.Name = "RegionBox"
            Me.RegionBox.Size = New System.Drawing.Size(8, 20)
            Me.RegionBox.TabIndex = 139
            Me.RegionBox.Text = ""
            '
            'ExtraBox
            '
            Me.ExtraBox.Location = New System.Drawing.Point(104, 592)
            Me.ExtraBox.Name = "ExtraBox"
            Me.ExtraBox.Size = New System.Drawing.Size(8, 20)
            Me.ExtraBox.TabIndex = 138
            Me.ExtraBox.Text = ""
            '
            'MaskBox
            '
            Me.MaskBox.Location = New System.Drawing.Point(96, 592)
            Me.MaskBox.Name = "MaskBox"
            Me.MaskBox.Size = New System.Drawing.Size(8, 20)
            Me.MaskBox.TabIndex = 137
            Me.MaskBox.Text = ""
            '
            'RootBox
            '
            Me.RootBox.Location = New System.Drawing.Point(80, 592)
            Me.RootBox.Name = "RootBox"
            Me.RootBox.Size = New System.Drawing.Size(8, 20)
            Me.RootBox.TabIndex = 136
            Me.RootBox.Text = ""
            '
            'HostBox
            '
            Me.HostBox.Location = New System.Drawing.Point(72, 592)
            Me.HostBox.Name = "HostBox"
            Me.HostBox.Size = New System.Drawing.Size(8, 20)
            Me.HostBox.TabIndex = 135
            Me.HostBox.Text = ""
            '
            'ValueBox
            '
            Me.ValueBox.Location = New System.Drawing.Point(104, 568)
            Me.ValueBox.Name = "ValueBox"
            Me.ValueBox.Size = New System.Drawing.Size(8, 20)
            Me.ValueBox.TabIndex = 134
            Me.ValueBox.Text = ""
            '
            'QueryBox
            '
            Me.QueryBox.Location = New System.Drawing.Point(96, 568)
            Me.QueryBox.Name = "QueryBox"
            Me.QueryBox.Size = New System.Drawing.Size(8, 20)
            Me.QueryBox.TabIndex = 133
            Me.QueryBox.Text = ""
            '
            'TokenBox
            '
            Me.TokenBox.Location = New System.Drawing.Point(88, 568)
            Me.TokenBox.Name = "TokenBox"
            Me.TokenBox.Size = New System.Drawing.Size(8, 20)
            Me.TokenBox.TabIndex = 132
            Me.TokenBox.Text = ""
            '
            'KeyBox
            '
            Me.KeyBox.Location = New System.Drawing.Point(80, 568)
            Me.KeyBox.Name = "KeyBox"
            Me.KeyBox.Size = New System.Drawing.Size(8, 20)
            Me.KeyBox.TabIndex = 131
            Me.KeyBox.Text = ""
            '
            'LabelBox
            '
            Me.LabelBox.Location = New System.Drawing.Point(72, 568)
            Me.LabelBox.Name = "LabelBox"
            Me.LabelBox.Size = New System.Drawing.Size(8, 20)
            Me.LabelBox.TabIndex = 130
            Me.LabelBox.Text = ""
            '
            'ModeBox
            '
            Me.ModeBox.Location = New System.Drawing.Point(48, 592)
            Me.ModeBox.Name = "ModeBox"
            Me.ModeBox.Size = New System.Drawing.Size(8, 20)
            Me.ModeBox.TabIndex = 129
            Me.ModeBox.Text = ""
            '
            'ScopeBox
            '
            Me.ScopeBox.Location = New System.Drawing.Point(40, 592)
            Me.ScopeBox.Name = "ScopeBox"
            Me.ScopeBox.Size = New System.Drawing.Size(8, 20)
            Me.ScopeBox.TabIndex = 128
            Me.ScopeBox.Text = ""
            '
            'SearchBox2
            '
            Me.SearchBox2.Location = New System.Drawing.Point(32, 592)
            Me.SearchBox2.Name = "SearchBox2"
            Me.SearchBox2.Size = New System.Drawing.Size(8, 20)
            Me.SearchBox2.TabIndex = 127
            Me.SearchBox2.Text = ""
            '
            'LimitBox
            '
            Me.LimitBox.Location = New System.Drawing.Point(24, 592)
            Me.LimitBox.Name = "LimitBox"
            Me.LimitBox.Size = New System.Drawing.Size(8, 20)
            Me.LimitBox.TabIndex = 126
            Me.LimitBox.Text = ""
            '
            'TagBox
            '
            Me.TagBox.Location = New System.Drawing.Point(16, 592)
            Me.TagBox.Name = "TagBox"
            Me.TagBox.Size = New System.Drawing.Size(8, 20)
            Me.TagBox.TabIndex = 125
            Me.TagBox.Text = ""
            '
            'NoteBox
            '
            Me.NoteBox.Location = New System.Drawing.Point(8, 592)
            Me.NoteBox.Name = "NoteBox"
            Me.NoteBox.Size = New System.Drawing.Size(8, 20)
            Me.NoteBox.TabIndex = 124
            Me.NoteBox.Text = ""
            '
            'FilterBox2
            '
            Me.FilterBox2.Location = New System.Drawing.Point(56, 568)
            Me.FilterBox2.Name = "FilterBox2"
            Me.FilterBox2.Size = New System.Drawing.Size(8, 20)
            Me.FilterBox2.TabIndex = 123
            Me.FilterBox2.Text = ""
            '
            'PathBox
            '
            Me.PathBox.Location = New System.Drawing.Point(48, 568)
            Me.PathBox.Name = "PathBox"
            Me.PathBox.Size = New System.Drawing.Size(8, 20)
            Me.PathBox.TabIndex = 122
            Me.PathBox.Text = ""
            '
            'DomainBox
            '
            Me.DomainBox.Location = New System.Drawing.Point(40, 568)
            Me.DomainBox.Name = "DomainBox"
            Me.DomainBox.Size = New System.Drawing.Size(8, 20)
            Me.DomainBox.TabIndex = 121
            Me.DomainBox.Text = ""
            '
            'PortBox
            '
            Me.PortBox.Location = New System.Drawing.Point(32, 568)
            Me.PortBox.Name = "PortBox"
            Me.PortBox.Size = New System.Drawing.Size(8, 20)
            Me.PortBox.TabIndex = 120
            Me.PortBox.Text = ""
            '
            'PasswordBox
            '
            Me.PasswordBox.Location = New System.Drawing.Point(24, 568)
            Me.PasswordBox.Name = "PasswordBox"
            Me.PasswordBox.Size = New System.Drawing.Size(8, 20)
            Me.PasswordBox.TabIndex = 119
            Me.PasswordBox.Text = ""
            '
            'UserBox
            '
            Me.UserBox.Location = New System.Drawing.Point(16, 568)
            Me.UserBox.Name = "UserBox"
            Me.UserBox.Size = New System.Drawing.Size(8, 20)
            Me.UserBox.TabIndex = 118
            Me.UserBox.Text = ""
            '
            'ServerBox
            '
            Me.ServerBox.Location = New System.Drawing.Point(8, 568)
            Me.ServerBox.Name = "ServerBox"
            Me.ServerBox.Size = New System.Drawing.Size(8, 20)
            Me.ServerBox.TabIndex = 117
            Me.ServerBox.Text = ""
            '
            'ContentPanel3
            '
            Me.ContentPanel3.BackColor = System.Drawing.Color.SteelBlue
            Me.ContentPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.ContentPanel3.Controls.Add(Me.InfoLabel)
            Me.ContentPanel3.Location = New System.Drawing.Point(24, 224)
            Me.ContentPanel3.Name = "ContentPanel3"
            Me.ContentPanel3.Size = New System.Drawing.Size(552, 64)
            Me.ContentPanel3.TabIndex = 116
            Me.ContentPanel3.Visible = False
            '
            'InfoLabel
            '
            Me.InfoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.InfoLabel.ForeColor = System.Drawing.Color.White
            Me.InfoLabel.Location = New System.Drawing.Point(8, 16)
            Me.InfoLabel.Name = "InfoLabel"
            Me.InfoLabel.Size = New System.Drawing.Size(536, 32)
            Me.InfoLabel.TabIndex = 0
            Me.InfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'NameBox
            '
            Me.NameBox.Location = New System.Drawing.Point(16, 528)
            Me.NameBox.Name = "NameBox"
            Me.NameBox.Size = New System.Drawing.Size(32, 20)
            Me.NameBox.TabIndex = 115
            Me.NameBox.Text = ""
            '
            'SubmitButton
            '
            Me.SubmitButton.BackColor = System.Drawing.Color.SteelBlue
            Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.SubmitButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.SubmitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.SubmitButton.ForeColor = System.Drawing.Color.White
            Me.SubmitButton.Location = New System.Drawing.Point(616, 112)
            Me.SubmitButton.Name = "SubmitButton"
            Me.SubmitButton.Size = New System.Drawing.Size(200, 24)
            Me.SubmitButton.TabIndex = 114
            Me.SubmitButton.Text = ""
            '
            'StatusLink
            '
            Me.StatusLink.Location = New System.Drawing.Point(160, 624)
            Me.StatusLink.Name = "StatusLink"
            Me.StatusLink.Size = New System.Drawing.Size(296, 16)
            Me.StatusLink.TabIndex = 112
            Me.StatusLink.TabStop = True
            Me.StatusLink.Text = ""
            Me.StatusLink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.StatusLink.Visible = False
            '
            'btnAR
            '
            Me.btnAR.BackColor = System.Drawing.Color.Orange
            Me.btnAR.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnAR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.btnAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnAR.Location = New System.Drawing.Point(824, 144)
            Me.btnAR.Name = "btnAR"
            Me.btnAR.Size = New System.Drawing.Size(176, 24)
            Me.btnAR.TabIndex = 111
            Me.btnAR.Text = ""
            Me.btnAR.Visible = False
            '
            'btnLoads
            '
            Me.btnLoads.BackColor = System.Drawing.Color.Lime
            Me.btnLoads.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnLoads.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.btnLoads.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnLoads.Location = New System.Drawing.Point(616, 144)
            Me.btnLoads.Name = "btnLoads"
            Me.btnLoads.Size = New System.Drawing.Size(200, 24)
            Me.btnLoads.TabIndex = 110
            Me.btnLoads.Text = ""
            Me.btnLoads.Visible = False
            '
            'Panel9
            '
            Me.Panel9.Location = New System.Drawing.Point(504, 528)
            Me.Panel9.Name = "Panel9"
            Me.Panel9.Size = New System.Drawing.Size(48, 48)
            Me.Panel9.TabIndex = 109
            '
            'txtInsideDriverUnit
            '
            Me.txtInsideDriverUnit.Location = New System.Drawing.Point(512, 536)
            Me.txtInsideDriverUnit.Name = "txtInsideDriverUnit"
            Me.txtInsideDriverUnit.Size = New System.Drawing.Size(32, 20)
            Me.txtInsideDriverUnit.TabIndex = 108
            Me.txtInsideDriverUnit.Text = ""
            '
            'Label11
            '
            Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label11.ForeColor = System.Drawing.Color.Blue
            Me.Label11.Location = New System.Drawing.Point(24, 480)
            Me.Label11.Name = "Label11"
            Me.Label11.Size = New System.Drawing.Size(560, 24)
            Me.Label11.TabIndex = 107
            Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'GroupBox1
            '
            Me.GroupBox1.Controls.Add(Me.rdbExistingTopsAccount)
            Me.GroupBox1.Controls.Add(Me.Label12)
            Me.GroupBox1.Controls.Add(Me.rdbNewTopsAccount)
            Me.GroupBox1.Location = New System.Drawing.Point(616, 184)
            Me.GroupBox1.Name = "GroupBox1"
            Me.GroupBox1.Size = New System.Drawing.Size(384, 56)
            Me.GroupBox1.TabIndex = 105
            Me.GroupBox1.TabStop = False
            '
            'rdbExistingTopsAccount
            '
            Me.rdbExistingTopsAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.rdbExistingTopsAccount.Location = New System.Drawing.Point(216, 32)
            Me.rdbExistingTopsAccount.Name = "rdbExistingTopsAccount"
            Me.rdbExistingTopsAccount.Size = New System.Drawing.Size(104, 16)
            Me.rdbExistingTopsAccount.TabIndex = 104
            Me.rdbExistingTopsAccount.Text = "Use Existing ?"
            '
            'Label12
            '
            Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label12.Location = New System.Drawing.Point(88, 24)
            Me.Label12.Name = "Label12"
            Me.Label12.Size = New System.Drawing.Size(120, 24)
            Me.Label12.TabIndex = 102
            Me.Label12.Text = "TOPS Account ?"
            '
            'rdbNewTopsAccount
            '
            Me.rdbNewTopsAccount.Checked = True
            Me.rdbNewTopsAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.rdbNewTopsAccount.Location = New System.Drawing.Point(216, 16)
            Me.rdbNewTopsAccount.Name = "rdbNewTopsAccount"
            Me.rdbNewTopsAccount.Size = New System.Drawing.Size(104, 16)
            Me.rdbNewTopsAccount.TabIndex = 103
            Me.rdbNewTopsAccount.TabStop = True
            Me.rdbNewTopsAccount.Text = "New ?"
            '
            'HelpButton
            '
            Me.HelpButton.BackColor = System.Drawing.Color.Fuchsia
            Me.HelpButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.HelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.HelpButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.HelpButton.ForeColor = System.Drawing.Color.White
            Me.HelpButton.Location = New System.Drawing.Point(872, 80)
            Me.HelpButton.Name = "HelpButton"
            Me.HelpButton.Size = New System.Drawing.Size(128, 24)
            Me.HelpButton.TabIndex = 101
            Me.HelpButton.Text = "Back"
            '
            'BackupProgress
            '
            Me.BackupProgress.Location = New System.Drawing.Point(616, 168)
            Me.BackupProgress.Name = "BackupProgress"
            Me.BackupProgress.Size = New System.Drawing.Size(384, 16)
            Me.BackupProgress.TabIndex = 100
            '
            'ResetButton2
            '
            Me.ResetButton2.BackColor = System.Drawing.Color.Yellow
            Me.ResetButton2.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ResetButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ResetButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ResetButton2.Location = New System.Drawing.Point(744, 80)
            Me.ResetButton2.Name = "ResetButton2"
            Me.ResetButton2.Size = New System.Drawing.Size(120, 24)
            Me.ResetButton2.TabIndex = 51
            Me.ResetButton2.Text = "View"
            '
            'ApplyButton
            '
            Me.ApplyButton.BackColor = System.Drawing.Color.WhiteSmoke
            Me.ApplyButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ApplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ApplyButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ApplyButton.Location = New System.Drawing.Point(616, 80)
            Me.ApplyButton.Name = "ApplyButton"
            Me.ApplyButton.Size = New System.Drawing.Size(120, 24)
            Me.ApplyButton.TabIndex = 50
            Me.ApplyButton.Text = ""
            '
            'FooterPanel2
            '
            Me.FooterPanel2.BackColor = System.Drawing.Color.Beige
            Me.FooterPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.FooterPanel2.Controls.Add(Me.ComboBox11)
            Me.FooterPanel2.Controls.Add(Me.CheckBox3)
            Me.FooterPanel2.Controls.Add(Me.GroupBox11)
            Me.FooterPanel2.Controls.Add(Me.RadioButton5)
            Me.FooterPanel2.Controls.Add(Me.Label22)
            Me.FooterPanel2.Controls.Add(Me.TextBox1)
            Me.FooterPanel2.Controls.Add(Me.TextBox7)
            Me.FooterPanel2.Controls.Add(Me.Label25)
            Me.FooterPanel2.Controls.Add(Me.Label20)
            Me.FooterPanel2.Controls.Add(Me.RadioButton6)
            Me.FooterPanel2.Controls.Add(Me.ComboBox4)
            Me.FooterPanel2.Controls.Add(Me.ComboBox10)
            Me.FooterPanel2.Controls.Add(Me.PrimaryRadio)
            Me.FooterPanel2.Controls.Add(Me.GroupCombo)
            Me.FooterPanel2.Controls.Add(Me.DetailRadio)
            Me.FooterPanel2.Controls.Add(Me.FooterLabel)
            Me.FooterPanel2.Controls.Add(Me.DateLabel)
            Me.FooterPanel2.Controls.Add(Me.SortCombo)
            Me.FooterPanel2.Controls.Add(Me.NotesBox)
            Me.FooterPanel2.Controls.Add(Me.CountLabel)
            Me.FooterPanel2.Controls.Add(Me.SearchBox)
            Me.FooterPanel2.Controls.Add(Me.HintLabel)
            Me.FooterPanel2.Controls.Add(Me.ShowActiveRadio)
            Me.FooterPanel2.Controls.Add(Me.ShowAllRadio)
            Me.FooterPanel2.Location = New System.Drawing.Point(616, 240)
            Me.FooterPanel2.Name = "FooterPanel2"
            Me.FooterPanel2.Size = New System.Drawing.Size(384, 408)
            Me.FooterPanel2.TabIndex = 49
            Me.FooterPanel2.Visible = False
            '
            'ComboBox11
            '
            Me.ComboBox11.Enabled = False
            Me.ComboBox11.Location = New System.Drawing.Point(152, 376)
            Me.ComboBox11.Name = "ComboBox11"
            Me.ComboBox11.Size = New System.Drawing.Size(216, 21)
            Me.ComboBox11.TabIndex = 23
            '
            'CheckBox3
            '
            Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CheckBox3.Location = New System.Drawing.Point(16, 376)
            Me.CheckBox3.Name = "CheckBox3"
            Me.CheckBox3.TabIndex = 22
            Me.CheckBox3.Text = ""
            '
            'GroupBox11
            '
            Me.GroupBox11.Controls.Add(Me.RadioButton1)
            Me.GroupBox11.Controls.Add(Me.RadioButton2)
            Me.GroupBox11.Controls.Add(Me.RadioButton3)
            Me.GroupBox11.Controls.Add(Me.RadioButton4)
            Me.GroupBox11.Location = New System.Drawing.Point(152, 248)
            Me.GroupBox11.Name = "GroupBox11"
            Me.GroupBox11.Size = New System.Drawing.Size(216, 120)
            Me.GroupBox11.TabIndex = 21
            Me.GroupBox11.TabStop = False
            '
            'RadioButton1
            '
            Me.RadioButton1.Location = New System.Drawing.Point(8, 64)
            Me.RadioButton1.Name = "RadioButton1"
            Me.RadioButton1.Size = New System.Drawing.Size(160, 24)
            Me.RadioButton1.TabIndex = 2
            Me.RadioButton1.Text = ""
            '
            'RadioButton2
            '
            Me.RadioButton2.Location = New System.Drawing.Point(8, 40)
            Me.RadioButton2.Name = "RadioButton2"
            Me.RadioButton2.Size = New System.Drawing.Size(160, 24)
            Me.RadioButton2.TabIndex = 1
            Me.RadioButton2.Text = "Fuel Vendor"
            '
            'RadioButton3
            '
            Me.RadioButton3.Checked = True
            Me.RadioButton3.Location = New System.Drawing.Point(8, 16)
            Me.RadioButton3.Name = "RadioButton3"
            Me.RadioButton3.Size = New System.Drawing.Size(184, 24)
            Me.RadioButton3.TabIndex = 0
            Me.RadioButton3.TabStop = True
            Me.RadioButton3.Text = "Most Profitable Fuel Vendor"
            '
            'RadioButton4
            '
            Me.RadioButton4.Location = New System.Drawing.Point(8, 88)
            Me.RadioButton4.Name = "RadioButton4"
            Me.RadioButton4.Size = New System.Drawing.Size(160, 24)
            Me.RadioButton4.TabIndex = 106
            Me.RadioButton4.Text = "Default (not available yet)"
            '
            'RadioButton5
            '
            Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.RadioButton5.Location = New System.Drawing.Point(16, 248)
            Me.RadioButton5.Name = "RadioButton5"
            Me.RadioButton5.TabIndex = 20
            Me.RadioButton5.Text = "Truck Stop Vendor"
            '
            'Label22
            '
            Me.Label22.Location = New System.Drawing.Point(296, 224)
            Me.Label22.Name = "Label22"
            Me.Label22.Size = New System.Drawing.Size(32, 24)
            Me.Label22.TabIndex = 18
            Me.Label22.Text = ""
            Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'TextBox1
            '
            Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.TextBox1.Enabled = False
            Me.TextBox1.Location = New System.Drawing.Point(248, 224)
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New System.Drawing.Size(40, 20)
            Me.TextBox1.TabIndex = 19
            Me.TextBox1.Text = ""
            '
            'TextBox7
            '
            Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.TextBox7.Enabled = False
            Me.TextBox7.Location = New System.Drawing.Point(336, 224)
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.Size = New System.Drawing.Size(40, 20)
            Me.TextBox7.TabIndex = 17
            Me.TextBox7.Text = ""
            '
            'Label25
            '
            Me.Label25.Location = New System.Drawing.Point(8, 224)
            Me.Label25.Name = "Label25"
            Me.Label25.Size = New System.Drawing.Size(221, 24)
            Me.Label25.TabIndex = 16
            Me.Label25.Text = "Start With Settlement Total Number To:"
            '
            'Label20
            '
            Me.Label20.Location = New System.Drawing.Point(152, 200)
            Me.Label20.Name = "Label20"
            Me.Label20.Size = New System.Drawing.Size(224, 24)
            Me.Label20.TabIndex = 15
            Me.Label20.Text = "Select | Starting Point:"
            Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'RadioButton6
            '
            Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.RadioButton6.Location = New System.Drawing.Point(16, 200)
            Me.RadioButton6.Name = "RadioButton6"
            Me.RadioButton6.Size = New System.Drawing.Size(128, 24)
            Me.RadioButton6.TabIndex = 14
            Me.RadioButton6.Text = "Most Pro"
            '
            'ComboBox4
            '
            Me.ComboBox4.Enabled = False
            Me.ComboBox4.Location = New System.Drawing.Point(152, 168)
            Me.ComboBox4.Name = "ComboBox4"
            Me.ComboBox4.Size = New System.Drawing.Size(216, 21)
            Me.ComboBox4.TabIndex = 13
            '
            'ComboBox10
            '
            Me.ComboBox10.Enabled = False
            Me.ComboBox10.Location = New System.Drawing.Point(152, 144)
            Me.ComboBox10.Name = "ComboBox10"
            Me.ComboBox10.Size = New System.Drawing.Size(216, 21)
            Me.ComboBox10.TabIndex = 12
            '
            'PrimaryRadio
            '
            Me.PrimaryRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.PrimaryRadio.Location = New System.Drawing.Point(16, 152)
            Me.PrimaryRadio.Name = "PrimaryRadio"
            Me.PrimaryRadio.Size = New System.Drawing.Size(128, 24)
            Me.PrimaryRadio.TabIndex = 11
            Me.PrimaryRadio.Text = "Select | by Pay"
            '
            'GroupCombo
            '
            Me.GroupCombo.Enabled = False
            Me.GroupCombo.Location = New System.Drawing.Point(152, 112)
            Me.GroupCombo.Name = "GroupCombo"
            Me.GroupCombo.Size = New System.Drawing.Size(216, 21)
            Me.GroupCombo.TabIndex = 10
            '
            'DetailRadio
            '
            Me.DetailRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DetailRadio.Location = New System.Drawing.Point(16, 112)
            Me.DetailRadio.Name = "DetailRadio"
            Me.DetailRadio.TabIndex = 9
            Me.DetailRadio.Text = "Select | by Date"
            '
            'FooterLabel
            '
            Me.FooterLabel.Location = New System.Drawing.Point(320, 80)
            Me.FooterLabel.Name = "FooterLabel"
            Me.FooterLabel.Size = New System.Drawing.Size(16, 16)
            Me.FooterLabel.TabIndex = 7
            Me.FooterLabel.Text = ""
            '
            'DateLabel
            '
            Me.DateLabel.Location = New System.Drawing.Point(288, 80)
            Me.DateLabel.Name = "DateLabel"
            Me.DateLabel.Size = New System.Drawing.Size(32, 24)
            Me.DateLabel.TabIndex = 5
            Me.DateLabel.Text = ""
            Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'SortCombo
            '
            Me.SortCombo.Location = New System.Drawing.Point(152, 16)
            Me.SortCombo.Name = "SortCombo"
            Me.SortCombo.Size = New System.Drawing.Size(216, 21)
            Me.SortCombo.TabIndex = 8
            '
            'NotesBox
            '
            Me.NotesBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.NotesBox.Enabled = False
            Me.NotesBox.Location = New System.Drawing.Point(336, 80)
            Me.NotesBox.Name = "NotesBox"
            Me.NotesBox.Size = New System.Drawing.Size(40, 20)
            Me.NotesBox.TabIndex = 6
            Me.NotesBox.Text = ""
            '
            'CountLabel
            '
            Me.CountLabel.Location = New System.Drawing.Point(232, 80)
            Me.CountLabel.Name = "CountLabel"
            Me.CountLabel.Size = New System.Drawing.Size(16, 16)
            Me.CountLabel.TabIndex = 4
            Me.CountLabel.Text = ""
            '
            'SearchBox
            '
            Me.SearchBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.SearchBox.Enabled = False
            Me.SearchBox.Location = New System.Drawing.Point(248, 80)
            Me.SearchBox.Name = "SearchBox"
            Me.SearchBox.Size = New System.Drawing.Size(40, 20)
            Me.SearchBox.TabIndex = 3
            Me.SearchBox.Text = ""
            '
            'HintLabel
            '
            Me.HintLabel.Location = New System.Drawing.Point(0, 80)
            Me.HintLabel.Name = "HintLabel"
            Me.HintLabel.Size = New System.Drawing.Size(240, 24)
            Me.HintLabel.TabIndex = 2
            Me.HintLabel.Text = "Unit Via Compute:"
            '
            'ShowActiveRadio
            '
            Me.ShowActiveRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ShowActiveRadio.Location = New System.Drawing.Point(16, 48)
            Me.ShowActiveRadio.Name = "ShowActiveRadio"
            Me.ShowActiveRadio.TabIndex = 1
            Me.ShowActiveRadio.Text = "Downhill"
            '
            'ShowAllRadio
            '
            Me.ShowAllRadio.Checked = True
            Me.ShowAllRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ShowAllRadio.Location = New System.Drawing.Point(16, 16)
            Me.ShowAllRadio.Name = "ShowAllRadio"
            Me.ShowAllRadio.Size = New System.Drawing.Size(64, 24)
            Me.ShowAllRadio.TabIndex = 0
            Me.ShowAllRadio.TabStop = True
            Me.ShowAllRadio.Text = ""
            '
            'OptionsGroup2
            '
            Me.OptionsGroup2.BackColor = System.Drawing.Color.Beige
            Me.OptionsGroup2.Controls.Add(Me.FilterCombo)
            Me.OptionsGroup2.Controls.Add(Me.PrefixMatchRadio)
            Me.OptionsGroup2.Controls.Add(Me.ExactMatchRadio)
            Me.OptionsGroup2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.OptionsGroup2.Location = New System.Drawing.Point(616, 8)
            Me.OptionsGroup2.Name = "OptionsGroup2"
            Me.OptionsGroup2.Size = New System.Drawing.Size(384, 64)
            Me.OptionsGroup2.TabIndex = 48
            Me.OptionsGroup2.TabStop = False
            '
            'FilterCombo
            '
            Me.FilterCombo.Enabled = False
            Me.FilterCombo.Location = New System.Drawing.Point(152, 32)
            Me.FilterCombo.Name = "FilterCombo"
            Me.FilterCombo.Size = New System.Drawing.Size(216, 21)
            Me.FilterCombo.TabIndex = 2
            '
            'PrefixMatchRadio
            '
            Me.PrefixMatchRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.PrefixMatchRadio.Location = New System.Drawing.Point(16, 32)
            Me.PrefixMatchRadio.Name = "PrefixMatchRadio"
            Me.PrefixMatchRadio.Size = New System.Drawing.Size(136, 24)
            Me.PrefixMatchRadio.TabIndex = 1
            Me.PrefixMatchRadio.Text = "existing tops file"
            '
            'ExactMatchRadio
            '
            Me.ExactMatchRadio.Checked = True
            Me.ExactMatchRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ExactMatchRadio.Location = New System.Drawing.Point(16, 8)
            Me.ExactMatchRadio.Name = "ExactMatchRadio"
            Me.ExactMatchRadio.Size = New System.Drawing.Size(304, 24)
            Me.ExactMatchRadio.TabIndex = 0
            Me.ExactMatchRadio.TabStop = True
            Me.ExactMatchRadio.Text = "...the settlements for this pay period"
            '
            'ErrorLabel
            '
            Me.ErrorLabel.BackColor = System.Drawing.Color.Black
            Me.ErrorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ErrorLabel.ForeColor = System.Drawing.Color.Yellow
            Me.ErrorLabel.Location = New System.Drawing.Point(16, 16)
            Me.ErrorLabel.Name = "ErrorLabel"
            Me.ErrorLabel.Size = New System.Drawing.Size(568, 24)
            Me.ErrorLabel.TabIndex = 46
            Me.ErrorLabel.Text = "Accounted Loads History Per Settlement:"
            Me.ErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'ResultsGrid2
            '
            Me.ResultsGrid2.BackgroundColor = System.Drawing.SystemColors.Control
            Me.ResultsGrid2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.ResultsGrid2.CaptionVisible = False
            Me.ResultsGrid2.DataMember = ""
            Me.ResultsGrid2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ResultsGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.ResultsGrid2.Location = New System.Drawing.Point(16, 40)
            Me.ResultsGrid2.Name = "ResultsGrid2"
            Me.ResultsGrid2.ReadOnly = True
            Me.ResultsGrid2.Size = New System.Drawing.Size(568, 432)
            Me.ResultsGrid2.TabIndex = 47
            Me.ResultsGrid2.TabStop = False
            '
            'Button21
            '
            Me.Button21.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button21.Location = New System.Drawing.Point(824, 112)
            Me.Button21.Name = "Button21"
            Me.Button21.Size = New System.Drawing.Size(176, 24)
            Me.Button21.TabIndex = 203
            Me.Button21.Text = "View Existing Settlements"
            '
            'SecondTab
            '
            Me.SecondTab.Controls.Add(Me.TitleLabel2)
            Me.SecondTab.Controls.Add(Me.LoadProgress)
            Me.SecondTab.Controls.Add(Me.ContentPanel2)
            Me.SecondTab.Controls.Add(Me.ResultsGrid)
            Me.SecondTab.Controls.Add(Me.OptionsGroup)
            Me.SecondTab.Controls.Add(Me.ToolbarPanel)
            Me.SecondTab.Location = New System.Drawing.Point(4, 22)
            Me.SecondTab.Name = "SecondTab"
            Me.SecondTab.Size = New System.Drawing.Size(1016, 686)
            Me.SecondTab.TabIndex = 1
            Me.SecondTab.Text = "FUTURE"
            '
            'TitleLabel2
            '
            Me.TitleLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TitleLabel2.ForeColor = System.Drawing.Color.Blue
            Me.TitleLabel2.Location = New System.Drawing.Point(752, 376)
            Me.TitleLabel2.Name = "TitleLabel2"
            Me.TitleLabel2.Size = New System.Drawing.Size(248, 24)
            Me.TitleLabel2.TabIndex = 100
            Me.TitleLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'LoadProgress
            '
            Me.LoadProgress.Location = New System.Drawing.Point(744, 408)
            Me.LoadProgress.Name = "LoadProgress"
            Me.LoadProgress.Size = New System.Drawing.Size(256, 16)
            Me.LoadProgress.TabIndex = 99
            '
            'ContentPanel2
            '
            Me.ContentPanel2.BackColor = System.Drawing.Color.Black
            Me.ContentPanel2.Controls.Add(Me.StatusLabel2)
            Me.ContentPanel2.Location = New System.Drawing.Point(8, 24)
            Me.ContentPanel2.Name = "ContentPanel2"
            Me.ContentPanel2.Size = New System.Drawing.Size(720, 24)
            Me.ContentPanel2.TabIndex = 98
            '
            'StatusLabel2
            '
            Me.StatusLabel2.BackColor = System.Drawing.Color.Transparent
            Me.StatusLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.StatusLabel2.ForeColor = System.Drawing.Color.Yellow
            Me.StatusLabel2.Location = New System.Drawing.Point(8, 8)
            Me.StatusLabel2.Name = "StatusLabel2"
            Me.StatusLabel2.Size = New System.Drawing.Size(704, 16)
            Me.StatusLabel2.TabIndex = 28
            Me.StatusLabel2.Text = "Last Accounting History Per Settlement:"
            Me.StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'ResultsGrid
            '
            Me.ResultsGrid.BackgroundColor = System.Drawing.SystemColors.Control
            Me.ResultsGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.ResultsGrid.CaptionVisible = False
            Me.ResultsGrid.DataMember = ""
            Me.ResultsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ResultsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.ResultsGrid.Location = New System.Drawing.Point(8, 48)
            Me.ResultsGrid.Name = "ResultsGrid"
            Me.ResultsGrid.ReadOnly = True
            Me.ResultsGrid.Size = New System.Drawing.Size(720, 472)
            Me.ResultsGrid.TabIndex = 97
            '
            'OptionsGroup
            '
            Me.OptionsGroup.Controls.Add(Me.CancelButton2)
            Me.OptionsGroup.Controls.Add(Me.SubmitButton2)
            Me.OptionsGroup.Location = New System.Drawing.Point(744, 440)
            Me.OptionsGroup.Name = "OptionsGroup"
            Me.OptionsGroup.Size = New System.Drawing.Size(256, 152)
            Me.OptionsGroup.TabIndex = 30
            Me.OptionsGroup.TabStop = False
            Me.OptionsGroup.Text = "TOPS"
            '
            'CancelButton2
            '
            Me.CancelButton2.BackColor = System.Drawing.Color.LightSteelBlue
            Me.CancelButton2.Cursor = System.Windows.Forms.Cursors.Hand
            Me.CancelButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.CancelButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CancelButton2.Location = New System.Drawing.Point(64, 88)
            Me.CancelButton2.Name = "CancelButton2"
            Me.CancelButton2.Size = New System.Drawing.Size(120, 32)
            Me.CancelButton2.TabIndex = 72
            Me.CancelButton2.Text = "View"
            '
            'SubmitButton2
            '
            Me.SubmitButton2.BackColor = System.Drawing.Color.Fuchsia
            Me.SubmitButton2.Cursor = System.Windows.Forms.Cursors.Hand
            Me.SubmitButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.SubmitButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.SubmitButton2.ForeColor = System.Drawing.Color.White
            Me.SubmitButton2.Location = New System.Drawing.Point(64, 40)
            Me.SubmitButton2.Name = "SubmitButton2"
            Me.SubmitButton2.Size = New System.Drawing.Size(120, 32)
            Me.SubmitButton2.TabIndex = 71
            Me.SubmitButton2.Text = "Back"
            '
            'ToolbarPanel
            '
            Me.ToolbarPanel.BackColor = System.Drawing.Color.Beige
            Me.ToolbarPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.ToolbarPanel.Controls.Add(Me.ClearButton)
            Me.ToolbarPanel.Controls.Add(Me.EnableCheckBox)
            Me.ToolbarPanel.Controls.Add(Me.VisibleCheckBox)
            Me.ToolbarPanel.Controls.Add(Me.FilterComboBox)
            Me.ToolbarPanel.Controls.Add(Me.SortComboBox)
            Me.ToolbarPanel.Controls.Add(Me.CategoryComboBox)
            Me.ToolbarPanel.Controls.Add(Me.StartDatePicker)
            Me.ToolbarPanel.Controls.Add(Me.DescriptionLabel)
            Me.ToolbarPanel.Controls.Add(Me.EndDatePicker)
            Me.ToolbarPanel.Controls.Add(Me.OptionOneRadio)
            Me.ToolbarPanel.Controls.Add(Me.DueDatePicker)
            Me.ToolbarPanel.Controls.Add(Me.OptionTwoRadio)
            Me.ToolbarPanel.Location = New System.Drawing.Point(744, 24)
            Me.ToolbarPanel.Name = "ToolbarPanel"
            Me.ToolbarPanel.Size = New System.Drawing.Size(256, 328)
            Me.ToolbarPanel.TabIndex = 29
            '
            'ClearButton
            '
            Me.ClearButton.BackColor = System.Drawing.Color.WhiteSmoke
            Me.ClearButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ClearButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ClearButton.Location = New System.Drawing.Point(64, 280)
            Me.ClearButton.Name = "ClearButton"
            Me.ClearButton.Size = New System.Drawing.Size(120, 32)
            Me.ClearButton.TabIndex = 37
            Me.ClearButton.Text = ""
            '
            'EnableCheckBox
            '
            Me.EnableCheckBox.Location = New System.Drawing.Point(8, 184)
            Me.EnableCheckBox.Name = "EnableCheckBox"
            Me.EnableCheckBox.Size = New System.Drawing.Size(232, 32)
            Me.EnableCheckBox.TabIndex = 36
            Me.EnableCheckBox.Text = "Include SQL Financial Transtions"
            '
            'VisibleCheckBox
            '
            Me.VisibleCheckBox.Location = New System.Drawing.Point(8, 112)
            Me.VisibleCheckBox.Name = "VisibleCheckBox"
            Me.VisibleCheckBox.Size = New System.Drawing.Size(136, 24)
            Me.VisibleCheckBox.TabIndex = 35
            Me.VisibleCheckBox.Text = ""
            '
            'FilterComboBox
            '
            Me.FilterComboBox.Enabled = False
            Me.FilterComboBox.Location = New System.Drawing.Point(8, 248)
            Me.FilterComboBox.Name = "FilterComboBox"
            Me.FilterComboBox.Size = New System.Drawing.Size(232, 21)
            Me.FilterComboBox.TabIndex = 34
            '
            'SortComboBox
            '
            Me.SortComboBox.Enabled = False
            Me.SortComboBox.Location = New System.Drawing.Point(8, 224)
            Me.SortComboBox.Name = "SortComboBox"
            Me.SortComboBox.Size = New System.Drawing.Size(232, 21)
            Me.SortComboBox.TabIndex = 33
            '
            'CategoryComboBox
            '
            Me.CategoryComboBox.Enabled = False
            Me.CategoryComboBox.Location = New System.Drawing.Point(8, 144)
            Me.CategoryComboBox.Name = "CategoryComboBox"
            Me.CategoryComboBox.Size = New System.Drawing.Size(232, 21)
            Me.CategoryComboBox.TabIndex = 32
            '
            'StartDatePicker
            '
            Me.StartDatePicker.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
            Me.StartDatePicker.Location = New System.Drawing.Point(96, 80)
            Me.StartDatePicker.Name = "StartDatePicker"
            Me.StartDatePicker.Size = New System.Drawing.Size(104, 20)
            Me.StartDatePicker.TabIndex = 31
            '
            'DescriptionLabel
            '
            Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DescriptionLabel.Location = New System.Drawing.Point(24, 80)
            Me.DescriptionLabel.Name = "DescriptionLabel"
            Me.DescriptionLabel.Size = New System.Drawing.Size(40, 24)
            Me.DescriptionLabel.TabIndex = 30
            Me.DescriptionLabel.Text = "Thru"
            '
            'EndDatePicker
            '
            Me.EndDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
            Me.EndDatePicker.Location = New System.Drawing.Point(96, 56)
            Me.EndDatePicker.Name = "EndDatePicker"
            Me.EndDatePicker.Size = New System.Drawing.Size(104, 20)
            Me.EndDatePicker.TabIndex = 29
            '
            'OptionOneRadio
            '
            Me.OptionOneRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.OptionOneRadio.Location = New System.Drawing.Point(8, 56)
            Me.OptionOneRadio.Name = "OptionOneRadio"
            Me.OptionOneRadio.Size = New System.Drawing.Size(88, 24)
            Me.OptionOneRadio.TabIndex = 28
            Me.OptionOneRadio.Text = "Future Only"
            '
            'DueDatePicker
            '
            Me.DueDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DueDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
            Me.DueDatePicker.Location = New System.Drawing.Point(96, 24)
            Me.DueDatePicker.Name = "DueDatePicker"
            Me.DueDatePicker.Size = New System.Drawing.Size(104, 20)
            Me.DueDatePicker.TabIndex = 27
            '
            'OptionTwoRadio
            '
            Me.OptionTwoRadio.Checked = True
            Me.OptionTwoRadio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.OptionTwoRadio.Location = New System.Drawing.Point(8, 24)
            Me.OptionTwoRadio.Name = "OptionTwoRadio"
            Me.OptionTwoRadio.Size = New System.Drawing.Size(64, 24)
            Me.OptionTwoRadio.TabIndex = 26
            Me.OptionTwoRadio.TabStop = True
            Me.OptionTwoRadio.Text = "Today"
            '
            'RefreshTimer
            '
            Me.RefreshTimer.Interval = 1000
            '
            'AutoSaveTimer
            '
            Me.AutoSaveTimer.Interval = 1000
            '
            'RefreshTimer2
            '
            Me.RefreshTimer2.Interval = 200
            '
            'PollTimer
            '
            Me.PollTimer.Interval = 500
            '
            'ibClose
            '
            Me.ibClose.BackColor = System.Drawing.Color.Transparent
            Me.ibClose.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ibClose.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ibClose.HoverImage = CType(resources.GetObject("ibClose.HoverImage"), System.Drawing.Image)
            Me.ibClose.Location = New System.Drawing.Point(904, 0)
            Me.ibClose.Name = "ibClose"
            Me.ibClose.NormalImage = CType(resources.GetObject("ibClose.NormalImage"), System.Drawing.Image)
            Me.ibClose.PressedImage = CType(resources.GetObject("ibClose.PressedImage"), System.Drawing.Image)
            Me.ibClose.Size = New System.Drawing.Size(100, 32)
            Me.ibClose.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
            Me.ibClose.TabIndex = 97
            Me.ibClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'Timer3
            '
            Me.Timer3.Interval = 600
            '
            'timerLabel5
            '
            Me.timerLabel5.Interval = 500
            '
            'timerLabel6
            '
            Me.timerLabel6.Interval = 500
            '
            'RefreshTimer3
            '
            Me.RefreshTimer3.Interval = 500
            '
            'PollTimer2
            '
            Me.PollTimer2.Interval = 1000
            '
            'Timer13
            '
            Me.Timer13.Interval = 1000
            '
            'FilterTextBox
            '
            Me.FilterTextBox.Location = New System.Drawing.Point(8, 8)
            Me.FilterTextBox.Name = "FilterTextBox"
            Me.FilterTextBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.FilterTextBox)
            '
            'CodesGrid
            '
            Me.CodesGrid.Location = New System.Drawing.Point(173, 8)
            Me.CodesGrid.Name = "CodesGrid"
            Me.CodesGrid.Size = New System.Drawing.Size(322, 120)
            Me.RecordsTab.Controls.Add(Me.CodesGrid)
            '
            'GroupsGrid
            '
            Me.GroupsGrid.Location = New System.Drawing.Point(8, 148)
            Me.GroupsGrid.Name = "GroupsGrid"
            Me.GroupsGrid.Size = New System.Drawing.Size(322, 120)
            Me.RecordsTab.Controls.Add(Me.GroupsGrid)
            '
            'RecordsGrid
            '
            Me.RecordsGrid.Location = New System.Drawing.Point(8, 288)
            Me.RecordsGrid.Name = "RecordsGrid"
            Me.RecordsGrid.Size = New System.Drawing.Size(322, 120)
            Me.RecordsTab.Controls.Add(Me.RecordsGrid)
            '
            'RecordGrid
            '
            Me.RecordGrid.Location = New System.Drawing.Point(8, 428)
            Me.RecordGrid.Name = "RecordGrid"
            Me.RecordGrid.Size = New System.Drawing.Size(322, 120)
            Me.RecordsTab.Controls.Add(Me.RecordGrid)
            '
            'TypeCombo
            '
            Me.TypeCombo.Location = New System.Drawing.Point(8, 568)
            Me.TypeCombo.Name = "TypeCombo"
            Me.TypeCombo.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.TypeCombo)
            '
            'OptionCombo
            '
            Me.OptionCombo.Location = New System.Drawing.Point(173, 568)
            Me.OptionCombo.Name = "OptionCombo"
            Me.OptionCombo.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.OptionCombo)
            '
            'TableCombo
            '
            Me.TableCombo.Location = New System.Drawing.Point(338, 568)
            Me.TableCombo.Name = "TableCombo"
            Me.TableCombo.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.TableCombo)
            '
            'ColumnCombo
            '
            Me.ColumnCombo.Location = New System.Drawing.Point(503, 568)
            Me.ColumnCombo.Name = "ColumnCombo"
            Me.ColumnCombo.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.ColumnCombo)
            '
            'CmbSiteOpt
            '
            Me.CmbSiteOpt.Location = New System.Drawing.Point(668, 568)
            Me.CmbSiteOpt.Name = "CmbSiteOpt"
            Me.CmbSiteOpt.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.CmbSiteOpt)
            '
            'cmbPaysRng2
            '
            Me.cmbPaysRng2.Location = New System.Drawing.Point(833, 568)
            Me.cmbPaysRng2.Name = "cmbPaysRng2"
            Me.cmbPaysRng2.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.cmbPaysRng2)
            '
            'BranchComboBox
            '
            Me.BranchComboBox.Location = New System.Drawing.Point(8, 596)
            Me.BranchComboBox.Name = "BranchComboBox"
            Me.BranchComboBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.BranchComboBox)
            '
            'UserComboBox
            '
            Me.UserComboBox.Location = New System.Drawing.Point(173, 596)
            Me.UserComboBox.Name = "UserComboBox"
            Me.UserComboBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.UserComboBox)
            '
            'CodeBox
            '
            Me.CodeBox.Location = New System.Drawing.Point(338, 596)
            Me.CodeBox.Name = "CodeBox"
            Me.CodeBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.CodeBox)
            '
            'CodeDescriptionBox
            '
            Me.CodeDescriptionBox.Location = New System.Drawing.Point(503, 596)
            Me.CodeDescriptionBox.Name = "CodeDescriptionBox"
            Me.CodeDescriptionBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.CodeDescriptionBox)
            '
            'RecordBox1
            '
            Me.RecordBox1.Location = New System.Drawing.Point(668, 596)
            Me.RecordBox1.Name = "RecordBox1"
            Me.RecordBox1.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.RecordBox1)
            '
            'RecordBox2
            '
            Me.RecordBox2.Location = New System.Drawing.Point(833, 596)
            Me.RecordBox2.Name = "RecordBox2"
            Me.RecordBox2.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.RecordBox2)
            '
            'RecordBox3
            '
            Me.RecordBox3.Location = New System.Drawing.Point(8, 624)
            Me.RecordBox3.Name = "RecordBox3"
            Me.RecordBox3.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.RecordBox3)
            '
            'RecordBox4
            '
            Me.RecordBox4.Location = New System.Drawing.Point(173, 624)
            Me.RecordBox4.Name = "RecordBox4"
            Me.RecordBox4.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.RecordBox4)
            '
            'EntityNameBox
            '
            Me.EntityNameBox.Location = New System.Drawing.Point(338, 624)
            Me.EntityNameBox.Name = "EntityNameBox"
            Me.EntityNameBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.EntityNameBox)
            '
            'DateBox
            '
            Me.DateBox.Location = New System.Drawing.Point(503, 624)
            Me.DateBox.Name = "DateBox"
            Me.DateBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.DateBox)
            '
            'ExportTypeBox
            '
            Me.ExportTypeBox.Location = New System.Drawing.Point(668, 624)
            Me.ExportTypeBox.Name = "ExportTypeBox"
            Me.ExportTypeBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.ExportTypeBox)
            '
            'FirstNameBox
            '
            Me.FirstNameBox.Location = New System.Drawing.Point(833, 624)
            Me.FirstNameBox.Name = "FirstNameBox"
            Me.FirstNameBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.FirstNameBox)
            '
            'LastNameBox
            '
            Me.LastNameBox.Location = New System.Drawing.Point(8, 652)
            Me.LastNameBox.Name = "LastNameBox"
            Me.LastNameBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.LastNameBox)
            '
            'EmployeeNumberBox
            '
            Me.EmployeeNumberBox.Location = New System.Drawing.Point(173, 652)
            Me.EmployeeNumberBox.Name = "EmployeeNumberBox"
            Me.EmployeeNumberBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.EmployeeNumberBox)
            '
            'TransTypeBox
            '
            Me.TransTypeBox.Location = New System.Drawing.Point(338, 652)
            Me.TransTypeBox.Name = "TransTypeBox"
            Me.TransTypeBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.TransTypeBox)
            '
            'txtDailyYear
            '
            Me.txtDailyYear.Location = New System.Drawing.Point(503, 540)
            Me.txtDailyYear.Name = "txtDailyYear"
            Me.txtDailyYear.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.txtDailyYear)
            '
            'txtDailyStore
            '
            Me.txtDailyStore.Location = New System.Drawing.Point(668, 652)
            Me.txtDailyStore.Name = "txtDailyStore"
            Me.txtDailyStore.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.txtDailyStore)
            '
            'txtPaysValue2
            '
            Me.txtPaysValue2.Location = New System.Drawing.Point(668, 540)
            Me.txtPaysValue2.Name = "txtPaysValue2"
            Me.txtPaysValue2.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.txtPaysValue2)
            '
            'chkAdvanced
            '
            Me.chkAdvanced.Location = New System.Drawing.Point(8, 680)
            Me.chkAdvanced.Name = "chkAdvanced"
            Me.chkAdvanced.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.chkAdvanced)
            '
            'ChkAllSite
            '
            Me.ChkAllSite.Location = New System.Drawing.Point(173, 680)
            Me.ChkAllSite.Name = "ChkAllSite"
            Me.ChkAllSite.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.ChkAllSite)
            '
            'chkSeserav
            '
            Me.chkSeserav.Location = New System.Drawing.Point(338, 680)
            Me.chkSeserav.Name = "chkSeserav"
            Me.chkSeserav.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.chkSeserav)
            '
            'chkDateRng1
            '
            Me.chkDateRng1.Location = New System.Drawing.Point(503, 680)
            Me.chkDateRng1.Name = "chkDateRng1"
            Me.chkDateRng1.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.chkDateRng1)
            '
            'chkLoanType
            '
            Me.chkLoanType.Location = New System.Drawing.Point(668, 680)
            Me.chkLoanType.Name = "chkLoanType"
            Me.chkLoanType.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.chkLoanType)
            '
            'ChkDateName
            '
            Me.ChkDateName.Location = New System.Drawing.Point(833, 680)
            Me.ChkDateName.Name = "ChkDateName"
            Me.ChkDateName.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.ChkDateName)
            '
            'ChkMonthGen
            '
            Me.ChkMonthGen.Location = New System.Drawing.Point(8, 708)
            Me.ChkMonthGen.Name = "ChkMonthGen"
            Me.ChkMonthGen.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.ChkMonthGen)
            '
            'ChkWeekGen
            '
            Me.ChkWeekGen.Location = New System.Drawing.Point(173, 708)
            Me.ChkWeekGen.Name = "ChkWeekGen"
            Me.ChkWeekGen.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.ChkWeekGen)
            '
            'ChkYearGen
            '
            Me.ChkYearGen.Location = New System.Drawing.Point(338, 708)
            Me.ChkYearGen.Name = "ChkYearGen"
            Me.ChkYearGen.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.ChkYearGen)
            '
            'HideFooterCheckBox
            '
            Me.HideFooterCheckBox.Location = New System.Drawing.Point(503, 708)
            Me.HideFooterCheckBox.Name = "HideFooterCheckBox"
            Me.HideFooterCheckBox.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.HideFooterCheckBox)
            '
            'rdbseserAll
            '
            Me.rdbseserAll.Location = New System.Drawing.Point(668, 708)
            Me.rdbseserAll.Name = "rdbseserAll"
            Me.rdbseserAll.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.rdbseserAll)
            '
            'SearchButton
            '
            Me.SearchButton.Location = New System.Drawing.Point(833, 540)
            Me.SearchButton.Name = "SearchButton"
            Me.SearchButton.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.SearchButton)
            '
            'EditButton
            '
            Me.EditButton.Location = New System.Drawing.Point(503, 512)
            Me.EditButton.Name = "EditButton"
            Me.EditButton.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.EditButton)
            '
            'ExportButton
            '
            Me.ExportButton.Location = New System.Drawing.Point(668, 512)
            Me.ExportButton.Name = "ExportButton"
            Me.ExportButton.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.ExportButton)
            '
            'RecordCountLabel
            '
            Me.RecordCountLabel.Location = New System.Drawing.Point(338, 736)
            Me.RecordCountLabel.Name = "RecordCountLabel"
            Me.RecordCountLabel.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.RecordCountLabel)
            '
            'lblLoanType
            '
            Me.lblLoanType.Location = New System.Drawing.Point(503, 736)
            Me.lblLoanType.Name = "lblLoanType"
            Me.lblLoanType.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.lblLoanType)
            '
            'lb00359load
            '
            Me.lb00359load.Location = New System.Drawing.Point(668, 736)
            Me.lb00359load.Name = "lb00359load"
            Me.lb00359load.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.lb00359load)
            '
            'pnPaidAmt
            '
            Me.pnPaidAmt.Location = New System.Drawing.Point(833, 736)
            Me.pnPaidAmt.Name = "pnPaidAmt"
            Me.pnPaidAmt.Size = New System.Drawing.Size(157, 60)
            Me.RecordsTab.Controls.Add(Me.pnPaidAmt)
            '
            'pnTotalPays
            '
            Me.pnTotalPays.Location = New System.Drawing.Point(8, 820)
            Me.pnTotalPays.Name = "pnTotalPays"
            Me.pnTotalPays.Size = New System.Drawing.Size(157, 60)
            Me.RecordsTab.Controls.Add(Me.pnTotalPays)
            '
            'ExportProgressBar
            '
            Me.ExportProgressBar.Location = New System.Drawing.Point(8, 904)
            Me.ExportProgressBar.Name = "ExportProgressBar"
            Me.ExportProgressBar.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.ExportProgressBar)
            '
            'RecordProgressBar
            '
            Me.RecordProgressBar.Location = New System.Drawing.Point(173, 904)
            Me.RecordProgressBar.Name = "RecordProgressBar"
            Me.RecordProgressBar.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.RecordProgressBar)
            '
            'RecordsTab
            '
            '
            'SummaryRadio
            '
            Me.SummaryRadio.Location = New System.Drawing.Point(8, 400)
            Me.SummaryRadio.Name = "SummaryRadio"
            Me.SummaryRadio.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.SummaryRadio)
            '
            'InputBox38
            '
            Me.InputBox38.Location = New System.Drawing.Point(173, 400)
            Me.InputBox38.Name = "InputBox38"
            Me.InputBox38.Size = New System.Drawing.Size(157, 22)
            Me.RecordsTab.Controls.Add(Me.InputBox38)
            Me.RecordsTab.Name = "RecordsTab"
            Me.MainTabs.Controls.Add(Me.RecordsTab)
            '
            'MainForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(1018, 715)
            Me.ControlBox = False
            Me.Controls.Add(Me.ibClose)
            Me.Controls.Add(Me.MainTabs)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Menu = Me.MainMenu1
            Me.Name = "View"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
            Me.Text = "Collection Makeshift Super Admin"
            CType(Me.dgrAccounting, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgrCosts, System.ComponentModel.ISupportInitialize).EndInit()
            Me.MainTabs.ResumeLayout(False)
            Me.FirstTab.ResumeLayout(False)
            Me.FooterPanel.ResumeLayout(False)
            Me.HeaderPanel.ResumeLayout(False)
            Me.SettingsTab.ResumeLayout(False)
            Me.ContentPanel3.ResumeLayout(False)
            Me.GroupBox1.ResumeLayout(False)
            Me.FooterPanel2.ResumeLayout(False)
            Me.GroupBox11.ResumeLayout(False)
            Me.OptionsGroup2.ResumeLayout(False)
            CType(Me.ResultsGrid2, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SecondTab.ResumeLayout(False)
            Me.ContentPanel2.ResumeLayout(False)
            CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
            Me.OptionsGroup.ResumeLayout(False)
            Me.ToolbarPanel.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

#End Region

    End Class
End Namespace
