Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    ' Read by App.Login.CsvImportForm and MainForm3 while this window is open; created below.
    Public Shared ContinueButton As System.Windows.Forms.Button
    Public Shared IdleMarker As System.Windows.Forms.Label
    Public Shared BusyMarker As System.Windows.Forms.Label
    ' Rejection notes of ValidateFile, one per dropdown.
    Private issueNote1 As String
    Private issueNote2 As String
    Private issueNote3 As String
    Private issueNote4 As String
    Private issueNote5 As String
    Private issueNote6 As String
    Private issueNote7 As String
    Private issueNote8 As String
    Private issueNote9 As String
    Private issueNote10 As String
    Private issueNote11 As String
    Private issueNote12 As String
    Private issueNote13 As String
    Private issueNote14 As String
    Private issueNote15 As String
    Private issueNote16 As String
    Private issueNote17 As String
    Private issueNote18 As String
    Private issueNote19 As String
    Private issueNote20 As String
    Private issueNote21 As String
    Private issueNote22 As String
    Private issueNote23 As String
    Private issueNote24 As String
    Private issueNote25 As String
    Private issueNote26 As String
    Private issueNote27 As String
    Private issueNote28 As String
    Private issueNote29 As String
    Private issueNote30 As String
    Private issueNote31 As String
    Private issueNote32 As String
    Private issueNote33 As String
    Private issueNote34 As String
    Private issueNote35 As String
    Private issueNote36 As String
    Private issueNote37 As String
    Private issueNote38 As String
    Private issueNote39 As String
    Private issueNote40 As String
    Private issueNote41 As String
    Private issueNote42 As String
    Private issueNote43 As String
    Private issueNote44 As String
    Private issueNote45 As String
    Private issueNote46 As String
    Private issueNote47 As String
    Private issueNote48 As String
    Private issueNote49 As String
    Private issueNote50 As String
    Private issueNote51 As String
    Private issueNote52 As String
    Private issueNote53 As String
    Private issueNote54 As String
    Private issueNote55 As String
    Private issueNote56 As String
    Private issueNote57 As String
    Private issueNote58 As String
    Private issueNote59 As String
    Private issueNote60 As String
    Private issueNote61 As String
    Private issueNote62 As String
    Private issueNote63 As String
    Private issueNote64 As String
    Private issueNote65 As String
    Private issueNote66 As String
    Private issueNote67 As String
    Private issueNote68 As String
    Private issueNote69 As String
    Private issueNote70 As String
    Private issueNote71 As String
    Private issueNote72 As String
    Private issueNote73 As String
    Private issueNote74 As String
    Private issueNote75 As String
    Private issueNote76 As String
    Private issueNote77 As String
    Private issueNote78 As String
    Private issueNote79 As String
    Private issueNote80 As String
    Private issueNote81 As String
    Private issueNote82 As String
    Private issueNote83 As String
    Private issueNote84 As String
    Private issueNote85 As String
    Private issueNote86 As String
    Private issueNote87 As String
    Private issueNote88 As String
    Private issueNote89 As String
    Private issueNote90 As String
    Private issueNote91 As String
    Private issueNote92 As String
    Private issueNote93 As String
    Private issueNote94 As String
    Private issueNote95 As String
    Private issueNote96 As String
    Private issueNote97 As String
    Private issueNote98 As String
    Private issueNote99 As String
    Private issueNote100 As String
    Private issueNote101 As String
    Private issueNote102 As String
    Private issueNote103 As String
    Private issueNote104 As String
    Private issueNote105 As String
    Private issueNote106 As String
    Private issueNote107 As String
    Private issueNote108 As String
    Private issueNote109 As String
    Private issueNote110 As String
    Private issueNote111 As String
    Private issueNote112 As String
    Private issueNote113 As String
    Private issueNote114 As String
    Private issueNote115 As String
    Private issueNote116 As String
    Private issueNote117 As String
    Private issueNote118 As String
    Private issueNote119 As String
    Private issueNote120 As String
    Private issueNote121 As String
    Private issueNote122 As String
    Private issueNote123 As String
    Private issueNote124 As String
    Private issueNote125 As String
    Private issueNote126 As String
    Private issueNote127 As String
    Private issueNote128 As String
    Private issueNote129 As String
    Private issueNote130 As String
    Private issueNote131 As String
    Private issueNote132 As String
    Private issueNote133 As String
    Private issueNote134 As String
    Private issueNote135 As String
    Private issueNote136 As String
    Private issueNote137 As String
    Private issueNote138 As String
    Private issueNote139 As String
    Private issueNote140 As String
    Private issueNote141 As String
    Private issueNote142 As String
    Private issueNote143 As String
    Private issueNote144 As String
    Private issueNote145 As String
    Private issueNote146 As String
    Private issueNote147 As String
    Private issueNote148 As String
    Private issueNote149 As String
    Private issueNote150 As String
    Private issueNote151 As String
    Private issueNote152 As String
    Private issueNote153 As String
    Private issueNote154 As String
    Private issueNote155 As String
    Private issueNote156 As String
    Private issueNote157 As String
    Private issueNote158 As String
    Private issueNote159 As String
    Private issueNote160 As String
    Private issueNote161 As String
    Private issueNote162 As String
    Private issueNote163 As String
    Private issueNote164 As String

    Private Sub InitializeComponent()
        Me.alertLabel = New System.Windows.Forms.Label()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.badgeLabel = New System.Windows.Forms.Label()
        Me.Button01 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CancelActionButton = New Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.captionLabel = New System.Windows.Forms.Label()
        Me.codeLabel = New System.Windows.Forms.Label()
        Me.ColorCombo = New ComboBox()
        Me.ColorComboBox = New ComboBox()
        Me.ColumnLabel = New System.Windows.Forms.Label()
        Me.ComboBox01 = New System.Windows.Forms.ComboBox()
        Me.ComboBox02 = New System.Windows.Forms.ComboBox()
        Me.ComboBox03 = New System.Windows.Forms.ComboBox()
        Me.ComboBox04 = New System.Windows.Forms.ComboBox()
        Me.ComboBox05 = New System.Windows.Forms.ComboBox()
        Me.ComboBox06 = New System.Windows.Forms.ComboBox()
        Me.ComboBox07 = New System.Windows.Forms.ComboBox()
        Me.ComboBox08 = New System.Windows.Forms.ComboBox()
        Me.ComboBox09 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot01 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot02 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot03 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot04 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot05 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot06 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot07 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot08 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot09 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot13 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot14 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot15 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot16 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot17 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot18 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot19 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot20 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot21 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot22 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot23 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot24 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot25 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot26 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot27 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot28 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot29 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot30 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot31 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot32 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot33 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot34 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot35 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot36 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot37 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot38 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSlot39 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot10 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot11 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot12 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot13 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot14 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot15 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot16 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot17 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot18 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot19 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot2 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot20 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot21 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot3 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot4 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot5 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot6 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot7 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot8 = New System.Windows.Forms.ComboBox()
        Me.ComboSlot9 = New System.Windows.Forms.ComboBox()
        Me.CountLabel = New Label()
        Me.DataGrid = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.DateLabel = New Label()
        Me.DateLabel2 = New Label()
        Me.DayComboBox = New ComboBox()
        Me.detailLabel = New System.Windows.Forms.Label()
        Me.EncodingComboBox = New ComboBox()
        Me.ErrorLabel = New Label()
        Me.ErrorLabel2 = New Label()
        Me.FilterCombo = New System.Windows.Forms.ComboBox()
        Me.FilterComboBox = New ComboBox()
        Me.filterLabel = New System.Windows.Forms.Label()
        Me.FontCombo = New ComboBox()
        Me.FontComboBox = New ComboBox()
        Me.FooterLabel = New Label()
        Me.FooterLabel2 = New Label()
        Me.FormatCombo = New ComboBox()
        Me.FormatComboBox = New ComboBox()
        Me.GroupCombo = New ComboBox()
        Me.GroupComboBox = New ComboBox()
        Me.HeaderLabel = New Label()
        Me.HintLabel = New Label()
        Me.HintLabel2 = New Label()
        Me.hostLabel = New System.Windows.Forms.Label()
        Me.ImportDialog = New System.Windows.Forms.OpenFileDialog()
        Me.InfoLabel = New Label()
        Me.InputBox02 = New System.Windows.Forms.TextBox()
        Me.InputBox03 = New System.Windows.Forms.TextBox()
        Me.InputBox04 = New System.Windows.Forms.TextBox()
        Me.InputBox05 = New System.Windows.Forms.TextBox()
        Me.InputBox06 = New System.Windows.Forms.TextBox()
        Me.InputBox07 = New System.Windows.Forms.TextBox()
        Me.InputBox08 = New System.Windows.Forms.TextBox()
        Me.InputBox09 = New System.Windows.Forms.TextBox()
        Me.InputBox10 = New System.Windows.Forms.TextBox()
        Me.InputBox11 = New System.Windows.Forms.TextBox()
        Me.InputBox12 = New System.Windows.Forms.TextBox()
        Me.InputBox13 = New System.Windows.Forms.TextBox()
        Me.InputBox14 = New System.Windows.Forms.TextBox()
        Me.InputBox15 = New System.Windows.Forms.TextBox()
        Me.InputBox16 = New System.Windows.Forms.TextBox()
        Me.InputBox17 = New System.Windows.Forms.TextBox()
        Me.InputBox18 = New System.Windows.Forms.TextBox()
        Me.InputBox19 = New System.Windows.Forms.TextBox()
        Me.InputBox20 = New System.Windows.Forms.TextBox()
        Me.InputBox21 = New System.Windows.Forms.TextBox()
        Me.InputBox22 = New System.Windows.Forms.TextBox()
        Me.InputBox23 = New System.Windows.Forms.TextBox()
        Me.InputBox24 = New System.Windows.Forms.TextBox()
        Me.InputBox25 = New System.Windows.Forms.TextBox()
        Me.InputBox26 = New System.Windows.Forms.TextBox()
        Me.InputBox27 = New System.Windows.Forms.TextBox()
        Me.InputBox28 = New System.Windows.Forms.TextBox()
        Me.InputBox29 = New System.Windows.Forms.TextBox()
        Me.InputBox30 = New System.Windows.Forms.TextBox()
        Me.InputBox31 = New System.Windows.Forms.TextBox()
        Me.InputBox32 = New System.Windows.Forms.TextBox()
        Me.InputBox33 = New System.Windows.Forms.TextBox()
        Me.InputBox34 = New System.Windows.Forms.TextBox()
        Me.InputBox35 = New System.Windows.Forms.TextBox()
        Me.InputBox36 = New System.Windows.Forms.TextBox()
        Me.InputBox37 = New System.Windows.Forms.TextBox()
        Me.KindCombo = New System.Windows.Forms.ComboBox()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label02 = New System.Windows.Forms.Label()
        Me.Label03 = New System.Windows.Forms.Label()
        Me.Label04 = New System.Windows.Forms.Label()
        Me.Label05 = New System.Windows.Forms.Label()
        Me.Label06 = New System.Windows.Forms.Label()
        Me.Label07 = New System.Windows.Forms.Label()
        Me.Label08 = New System.Windows.Forms.Label()
        Me.LabelEight = New System.Windows.Forms.Label()
        Me.LabelEighteen = New System.Windows.Forms.Label()
        Me.LabelEleven = New System.Windows.Forms.Label()
        Me.LabelFifteen = New System.Windows.Forms.Label()
        Me.LabelFive = New System.Windows.Forms.Label()
        Me.LabelFour = New System.Windows.Forms.Label()
        Me.LabelFourteen = New System.Windows.Forms.Label()
        Me.LabelNine = New System.Windows.Forms.Label()
        Me.LabelNineteen = New System.Windows.Forms.Label()
        Me.LabelSeven = New System.Windows.Forms.Label()
        Me.LabelSeventeen = New System.Windows.Forms.Label()
        Me.LabelSix = New System.Windows.Forms.Label()
        Me.LabelSixteen = New System.Windows.Forms.Label()
        Me.LabelSlot23 = New System.Windows.Forms.Label()
        Me.LabelSlot24 = New System.Windows.Forms.Label()
        Me.LabelSlot25 = New System.Windows.Forms.Label()
        Me.LabelSlot26 = New System.Windows.Forms.Label()
        Me.LabelSlot27 = New System.Windows.Forms.Label()
        Me.LabelSlot28 = New System.Windows.Forms.Label()
        Me.LabelSlot29 = New System.Windows.Forms.Label()
        Me.LabelSlot30 = New System.Windows.Forms.Label()
        Me.LabelSlot31 = New System.Windows.Forms.Label()
        Me.LabelSlot32 = New System.Windows.Forms.Label()
        Me.LabelSlot33 = New System.Windows.Forms.Label()
        Me.LabelSlot34 = New System.Windows.Forms.Label()
        Me.LabelSlot35 = New System.Windows.Forms.Label()
        Me.LabelSlot36 = New System.Windows.Forms.Label()
        Me.LabelSlot37 = New System.Windows.Forms.Label()
        Me.LabelSlot38 = New System.Windows.Forms.Label()
        Me.LabelSlot39 = New System.Windows.Forms.Label()
        Me.LabelSlot40 = New System.Windows.Forms.Label()
        Me.LabelTen = New System.Windows.Forms.Label()
        Me.LabelThirteen = New System.Windows.Forms.Label()
        Me.LabelThree = New System.Windows.Forms.Label()
        Me.LabelTwelve = New System.Windows.Forms.Label()
        Me.LabelTwenty = New System.Windows.Forms.Label()
        Me.LabelTwo = New System.Windows.Forms.Label()
        Me.LanguageCombo = New ComboBox()
        Me.LanguageComboBox = New ComboBox()
        Me.LevelCombo = New System.Windows.Forms.ComboBox()
        Me.limitLabel = New System.Windows.Forms.Label()
        Me.LineLabel = New System.Windows.Forms.Label()
        Me.LocaleCombo = New System.Windows.Forms.ComboBox()
        Me.logLabel = New System.Windows.Forms.Label()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.messageLabel = New System.Windows.Forms.Label()
        Me.ModeCombo = New System.Windows.Forms.ComboBox()
        Me.ModeComboBox = New ComboBox()
        Me.modeLabel = New System.Windows.Forms.Label()
        Me.MonthCombo = New System.Windows.Forms.ComboBox()
        Me.MonthComboBox = New ComboBox()
        Me.nameLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New Label()
        Me.NoteLabel2 = New Label()
        Me.OrderCombo = New ComboBox()
        Me.OutputComboBox = New ComboBox()
        Me.ownerLabel = New System.Windows.Forms.Label()
        Me.PathLabel = New System.Windows.Forms.Label()
        Me.PollTimer = New System.Windows.Forms.Timer()
        Me.portLabel = New System.Windows.Forms.Label()
        Me.PrefixLabel = New Label()
        Me.PriorityCombo = New ComboBox()
        Me.rateLabel = New System.Windows.Forms.Label()
        Me.RefreshTimer = New System.Windows.Forms.Timer()
        Me.refreshTimer2 = New System.Windows.Forms.Timer()
        Me.RegionCombo = New ComboBox()
        Me.RegionComboBox = New ComboBox()
        Me.resultLabel = New System.Windows.Forms.Label()
        Me.RowLabel = New System.Windows.Forms.Label()
        Me.SaveButton = New VbPowerPack.ImageButton()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ScaleCombo = New System.Windows.Forms.ComboBox()
        Me.scoreLabel = New System.Windows.Forms.Label()
        Me.Selector02 = New ComboBox()
        Me.Selector03 = New ComboBox()
        Me.Selector04 = New ComboBox()
        Me.Selector05 = New ComboBox()
        Me.Selector06 = New ComboBox()
        Me.Selector07 = New ComboBox()
        Me.Selector08 = New ComboBox()
        Me.Selector09 = New ComboBox()
        Me.Selector10 = New ComboBox()
        Me.Selector11 = New ComboBox()
        Me.Selector12 = New ComboBox()
        Me.Selector13 = New ComboBox()
        Me.Selector14 = New ComboBox()
        Me.Selector15 = New ComboBox()
        Me.Selector16 = New ComboBox()
        Me.Selector17 = New ComboBox()
        Me.Selector18 = New ComboBox()
        Me.Selector19 = New ComboBox()
        Me.Selector20 = New ComboBox()
        Me.Selector21 = New ComboBox()
        Me.Selector22 = New ComboBox()
        Me.Selector23 = New ComboBox()
        Me.Selector24 = New ComboBox()
        Me.Selector25 = New ComboBox()
        Me.Selector26 = New ComboBox()
        Me.Selector27 = New ComboBox()
        Me.Selector28 = New ComboBox()
        Me.Selector29 = New ComboBox()
        Me.Selector30 = New ComboBox()
        Me.Selector31 = New ComboBox()
        Me.Selector32 = New ComboBox()
        Me.Selector33 = New ComboBox()
        Me.Selector34 = New ComboBox()
        Me.Selector35 = New ComboBox()
        Me.Selector36 = New ComboBox()
        Me.Selector37 = New ComboBox()
        Me.Selector38 = New ComboBox()
        Me.SizeCombo = New ComboBox()
        Me.SizeComboBox = New ComboBox()
        Me.SizeLabel = New System.Windows.Forms.Label()
        Me.SortCombo = New System.Windows.Forms.ComboBox()
        Me.SortComboBox = New ComboBox()
        Me.SourceCombo = New ComboBox()
        Me.sourceLabel = New System.Windows.Forms.Label()
        Me.speedLabel = New System.Windows.Forms.Label()
        Me.stateLabel = New System.Windows.Forms.Label()
        Me.StatusLabel02 = New System.Windows.Forms.Label()
        Me.StatusLabel03 = New System.Windows.Forms.Label()
        Me.StatusLabel04 = New System.Windows.Forms.Label()
        Me.StatusLabel05 = New System.Windows.Forms.Label()
        Me.StatusLabel06 = New System.Windows.Forms.Label()
        Me.StatusLabel07 = New System.Windows.Forms.Label()
        Me.StatusLabel08 = New System.Windows.Forms.Label()
        Me.StatusLabel09 = New System.Windows.Forms.Label()
        Me.StatusLabel10 = New System.Windows.Forms.Label()
        Me.StatusLabel11 = New System.Windows.Forms.Label()
        Me.StatusLabel12 = New System.Windows.Forms.Label()
        Me.StatusLabel13 = New System.Windows.Forms.Label()
        Me.StatusLabel14 = New System.Windows.Forms.Label()
        Me.StatusLabel15 = New System.Windows.Forms.Label()
        Me.StatusLabel16 = New System.Windows.Forms.Label()
        Me.StatusLabel17 = New System.Windows.Forms.Label()
        Me.StatusLabel18 = New System.Windows.Forms.Label()
        Me.StatusLabel19 = New System.Windows.Forms.Label()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.StatusLabel20 = New System.Windows.Forms.Label()
        Me.StatusLabel21 = New System.Windows.Forms.Label()
        Me.StatusLabel22 = New System.Windows.Forms.Label()
        Me.StatusLabel23 = New System.Windows.Forms.Label()
        Me.StatusLabel24 = New System.Windows.Forms.Label()
        Me.StatusLabel25 = New System.Windows.Forms.Label()
        Me.StatusLabel26 = New System.Windows.Forms.Label()
        Me.StatusLabel27 = New System.Windows.Forms.Label()
        Me.StatusLabel28 = New System.Windows.Forms.Label()
        Me.StatusLabel29 = New System.Windows.Forms.Label()
        Me.StatusLabel30 = New System.Windows.Forms.Label()
        Me.StatusLabel31 = New System.Windows.Forms.Label()
        Me.StatusLabel32 = New System.Windows.Forms.Label()
        Me.StatusLabel33 = New System.Windows.Forms.Label()
        Me.StatusLabel34 = New System.Windows.Forms.Label()
        Me.StatusLabel35 = New System.Windows.Forms.Label()
        Me.StatusLabel36 = New System.Windows.Forms.Label()
        Me.StatusLabel37 = New System.Windows.Forms.Label()
        Me.StatusLabel38 = New System.Windows.Forms.Label()
        Me.StatusLabel39 = New System.Windows.Forms.Label()
        Me.StatusLabel40 = New System.Windows.Forms.Label()
        Me.stepLabel = New System.Windows.Forms.Label()
        Me.StyleCombo = New ComboBox()
        Me.StyleComboBox = New ComboBox()
        Me.SubmitButton = New Button()
        Me.SubtitleLabel = New Label()
        Me.SummaryLabel = New Label()
        Me.TargetCombo = New ComboBox()
        Me.targetLabel = New System.Windows.Forms.Label()
        Me.TextBox02 = New System.Windows.Forms.TextBox()
        Me.TextBox03 = New System.Windows.Forms.TextBox()
        Me.TextBox04 = New System.Windows.Forms.TextBox()
        Me.TextBox05 = New System.Windows.Forms.TextBox()
        Me.TextBox06 = New System.Windows.Forms.TextBox()
        Me.TextBox07 = New System.Windows.Forms.TextBox()
        Me.TextBoxEight = New System.Windows.Forms.TextBox()
        Me.TextBoxEighteen = New System.Windows.Forms.TextBox()
        Me.TextBoxEleven = New System.Windows.Forms.TextBox()
        Me.TextBoxFifteen = New System.Windows.Forms.TextBox()
        Me.TextBoxFive = New System.Windows.Forms.TextBox()
        Me.TextBoxFour = New System.Windows.Forms.TextBox()
        Me.TextBoxFourteen = New System.Windows.Forms.TextBox()
        Me.TextBoxNine = New System.Windows.Forms.TextBox()
        Me.TextBoxOne = New System.Windows.Forms.TextBox()
        Me.TextBoxSeven = New System.Windows.Forms.TextBox()
        Me.TextBoxSeventeen = New System.Windows.Forms.TextBox()
        Me.TextBoxSix = New System.Windows.Forms.TextBox()
        Me.TextBoxSixteen = New System.Windows.Forms.TextBox()
        Me.TextBoxTen = New System.Windows.Forms.TextBox()
        Me.TextBoxThirteen = New System.Windows.Forms.TextBox()
        Me.TextBoxThree = New System.Windows.Forms.TextBox()
        Me.TextBoxTwelve = New System.Windows.Forms.TextBox()
        Me.TextBoxTwo = New System.Windows.Forms.TextBox()
        Me.ThemeCombo = New System.Windows.Forms.ComboBox()
        Me.ThemeComboBox = New ComboBox()
        Me.TimeLabel = New Label()
        Me.TimeLabel2 = New Label()
        Me.TitleLabel = New Label()
        Me.TitleLabel2 = New Label()
        Me.TotalLabel = New Label()
        Me.TypeCombo = New System.Windows.Forms.ComboBox()
        Me.UnitCombo = New ComboBox()
        Me.userLabel = New System.Windows.Forms.Label()
        Me.valueLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New Label()
        Me.WarningLabel = New Label()
        Me.WordLabel = New System.Windows.Forms.Label()
        Me.YearCombo = New System.Windows.Forms.ComboBox()
        Me.YearComboBox = New ComboBox()
        Me.ZoneCombo = New ComboBox()
        Me.ZoneComboBox = New ComboBox()
        ContinueButton = New System.Windows.Forms.Button()
        IdleMarker = New System.Windows.Forms.Label()
        BusyMarker = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        ContinueButton.Name = "ContinueButton"
        ContinueButton.Text = "ContinueButton"
        ContinueButton.Visible = False
        ContinueButton.Location = New System.Drawing.Point(10, 690)
        Me.Controls.Add(ContinueButton)
        IdleMarker.Location = New System.Drawing.Point(100, 690)
        Me.Controls.Add(IdleMarker)
        BusyMarker.Location = New System.Drawing.Point(200, 690)
        Me.Controls.Add(BusyMarker)
        Me.alertLabel.Name = "alertLabel"
        Me.alertLabel.Location = New System.Drawing.Point(10, 10)
        Me.alertLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.alertLabel)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Text = "ApplyButton"
        Me.ApplyButton.Location = New System.Drawing.Point(10, 38)
        Me.ApplyButton.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ApplyButton)
        Me.badgeLabel.Name = "badgeLabel"
        Me.badgeLabel.Location = New System.Drawing.Point(10, 66)
        Me.badgeLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.badgeLabel)
        Me.Button01.Name = "Button01"
        Me.Button01.Text = "Button01"
        Me.Button01.Location = New System.Drawing.Point(10, 94)
        Me.Button01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Button01)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        Me.Button1.Location = New System.Drawing.Point(10, 122)
        Me.Button1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Button1)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        Me.Button2.Location = New System.Drawing.Point(10, 150)
        Me.Button2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Button2)
        Me.CancelActionButton.Name = "CancelActionButton"
        Me.CancelActionButton.Text = "CancelActionButton"
        Me.CancelActionButton.Location = New System.Drawing.Point(10, 178)
        Me.CancelActionButton.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CancelActionButton)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Text = "CancelButton"
        Me.CancelButton.Location = New System.Drawing.Point(10, 206)
        Me.CancelButton.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CancelButton)
        Me.captionLabel.Name = "captionLabel"
        Me.captionLabel.Location = New System.Drawing.Point(10, 234)
        Me.captionLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.captionLabel)
        Me.codeLabel.Name = "codeLabel"
        Me.codeLabel.Location = New System.Drawing.Point(10, 262)
        Me.codeLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.codeLabel)
        Me.ColorCombo.Name = "ColorCombo"
        Me.ColorCombo.Location = New System.Drawing.Point(10, 290)
        Me.ColorCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ColorCombo)
        Me.ColorComboBox.Name = "ColorComboBox"
        Me.ColorComboBox.Location = New System.Drawing.Point(10, 318)
        Me.ColorComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ColorComboBox)
        Me.ColumnLabel.Name = "ColumnLabel"
        Me.ColumnLabel.Location = New System.Drawing.Point(10, 346)
        Me.ColumnLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ColumnLabel)
        Me.ComboBox01.Name = "ComboBox01"
        Me.ComboBox01.Location = New System.Drawing.Point(10, 374)
        Me.ComboBox01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox01)
        Me.ComboBox02.Name = "ComboBox02"
        Me.ComboBox02.Location = New System.Drawing.Point(10, 402)
        Me.ComboBox02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox02)
        Me.ComboBox03.Name = "ComboBox03"
        Me.ComboBox03.Location = New System.Drawing.Point(10, 430)
        Me.ComboBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox03)
        Me.ComboBox04.Name = "ComboBox04"
        Me.ComboBox04.Location = New System.Drawing.Point(10, 458)
        Me.ComboBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox04)
        Me.ComboBox05.Name = "ComboBox05"
        Me.ComboBox05.Location = New System.Drawing.Point(10, 486)
        Me.ComboBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox05)
        Me.ComboBox06.Name = "ComboBox06"
        Me.ComboBox06.Location = New System.Drawing.Point(10, 514)
        Me.ComboBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox06)
        Me.ComboBox07.Name = "ComboBox07"
        Me.ComboBox07.Location = New System.Drawing.Point(10, 542)
        Me.ComboBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox07)
        Me.ComboBox08.Name = "ComboBox08"
        Me.ComboBox08.Location = New System.Drawing.Point(10, 570)
        Me.ComboBox08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox08)
        Me.ComboBox09.Name = "ComboBox09"
        Me.ComboBox09.Location = New System.Drawing.Point(10, 598)
        Me.ComboBox09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox09)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Location = New System.Drawing.Point(10, 626)
        Me.ComboBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox10)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Location = New System.Drawing.Point(10, 654)
        Me.ComboBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox11)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Location = New System.Drawing.Point(180, 10)
        Me.ComboBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox12)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Location = New System.Drawing.Point(180, 38)
        Me.ComboBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox13)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Location = New System.Drawing.Point(180, 66)
        Me.ComboBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox14)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Location = New System.Drawing.Point(180, 94)
        Me.ComboBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox15)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Location = New System.Drawing.Point(180, 122)
        Me.ComboBox16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox16)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Location = New System.Drawing.Point(180, 150)
        Me.ComboBox17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox17)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Location = New System.Drawing.Point(180, 178)
        Me.ComboBox18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox18)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Location = New System.Drawing.Point(180, 206)
        Me.ComboBox19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBox19)
        Me.ComboBoxSlot01.Name = "ComboBoxSlot01"
        Me.ComboBoxSlot01.Location = New System.Drawing.Point(180, 234)
        Me.ComboBoxSlot01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot01)
        Me.ComboBoxSlot02.Name = "ComboBoxSlot02"
        Me.ComboBoxSlot02.Location = New System.Drawing.Point(180, 262)
        Me.ComboBoxSlot02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot02)
        Me.ComboBoxSlot03.Name = "ComboBoxSlot03"
        Me.ComboBoxSlot03.Location = New System.Drawing.Point(180, 290)
        Me.ComboBoxSlot03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot03)
        Me.ComboBoxSlot04.Name = "ComboBoxSlot04"
        Me.ComboBoxSlot04.Location = New System.Drawing.Point(180, 318)
        Me.ComboBoxSlot04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot04)
        Me.ComboBoxSlot05.Name = "ComboBoxSlot05"
        Me.ComboBoxSlot05.Location = New System.Drawing.Point(180, 346)
        Me.ComboBoxSlot05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot05)
        Me.ComboBoxSlot06.Name = "ComboBoxSlot06"
        Me.ComboBoxSlot06.Location = New System.Drawing.Point(180, 374)
        Me.ComboBoxSlot06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot06)
        Me.ComboBoxSlot07.Name = "ComboBoxSlot07"
        Me.ComboBoxSlot07.Location = New System.Drawing.Point(180, 402)
        Me.ComboBoxSlot07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot07)
        Me.ComboBoxSlot08.Name = "ComboBoxSlot08"
        Me.ComboBoxSlot08.Location = New System.Drawing.Point(180, 430)
        Me.ComboBoxSlot08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot08)
        Me.ComboBoxSlot09.Name = "ComboBoxSlot09"
        Me.ComboBoxSlot09.Location = New System.Drawing.Point(180, 458)
        Me.ComboBoxSlot09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot09)
        Me.ComboBoxSlot10.Name = "ComboBoxSlot10"
        Me.ComboBoxSlot10.Location = New System.Drawing.Point(180, 486)
        Me.ComboBoxSlot10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot10)
        Me.ComboBoxSlot11.Name = "ComboBoxSlot11"
        Me.ComboBoxSlot11.Location = New System.Drawing.Point(180, 514)
        Me.ComboBoxSlot11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot11)
        Me.ComboBoxSlot12.Name = "ComboBoxSlot12"
        Me.ComboBoxSlot12.Location = New System.Drawing.Point(180, 542)
        Me.ComboBoxSlot12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot12)
        Me.ComboBoxSlot13.Name = "ComboBoxSlot13"
        Me.ComboBoxSlot13.Location = New System.Drawing.Point(180, 570)
        Me.ComboBoxSlot13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot13)
        Me.ComboBoxSlot14.Name = "ComboBoxSlot14"
        Me.ComboBoxSlot14.Location = New System.Drawing.Point(180, 598)
        Me.ComboBoxSlot14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot14)
        Me.ComboBoxSlot15.Name = "ComboBoxSlot15"
        Me.ComboBoxSlot15.Location = New System.Drawing.Point(180, 626)
        Me.ComboBoxSlot15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot15)
        Me.ComboBoxSlot16.Name = "ComboBoxSlot16"
        Me.ComboBoxSlot16.Location = New System.Drawing.Point(180, 654)
        Me.ComboBoxSlot16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot16)
        Me.ComboBoxSlot17.Name = "ComboBoxSlot17"
        Me.ComboBoxSlot17.Location = New System.Drawing.Point(350, 10)
        Me.ComboBoxSlot17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot17)
        Me.ComboBoxSlot18.Name = "ComboBoxSlot18"
        Me.ComboBoxSlot18.Location = New System.Drawing.Point(350, 38)
        Me.ComboBoxSlot18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot18)
        Me.ComboBoxSlot19.Name = "ComboBoxSlot19"
        Me.ComboBoxSlot19.Location = New System.Drawing.Point(350, 66)
        Me.ComboBoxSlot19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot19)
        Me.ComboBoxSlot20.Name = "ComboBoxSlot20"
        Me.ComboBoxSlot20.Location = New System.Drawing.Point(350, 94)
        Me.ComboBoxSlot20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot20)
        Me.ComboBoxSlot21.Name = "ComboBoxSlot21"
        Me.ComboBoxSlot21.Location = New System.Drawing.Point(350, 122)
        Me.ComboBoxSlot21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot21)
        Me.ComboBoxSlot22.Name = "ComboBoxSlot22"
        Me.ComboBoxSlot22.Location = New System.Drawing.Point(350, 150)
        Me.ComboBoxSlot22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot22)
        Me.ComboBoxSlot23.Name = "ComboBoxSlot23"
        Me.ComboBoxSlot23.Location = New System.Drawing.Point(350, 178)
        Me.ComboBoxSlot23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot23)
        Me.ComboBoxSlot24.Name = "ComboBoxSlot24"
        Me.ComboBoxSlot24.Location = New System.Drawing.Point(350, 206)
        Me.ComboBoxSlot24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot24)
        Me.ComboBoxSlot25.Name = "ComboBoxSlot25"
        Me.ComboBoxSlot25.Location = New System.Drawing.Point(350, 234)
        Me.ComboBoxSlot25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot25)
        Me.ComboBoxSlot26.Name = "ComboBoxSlot26"
        Me.ComboBoxSlot26.Location = New System.Drawing.Point(350, 262)
        Me.ComboBoxSlot26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot26)
        Me.ComboBoxSlot27.Name = "ComboBoxSlot27"
        Me.ComboBoxSlot27.Location = New System.Drawing.Point(350, 290)
        Me.ComboBoxSlot27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot27)
        Me.ComboBoxSlot28.Name = "ComboBoxSlot28"
        Me.ComboBoxSlot28.Location = New System.Drawing.Point(350, 318)
        Me.ComboBoxSlot28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot28)
        Me.ComboBoxSlot29.Name = "ComboBoxSlot29"
        Me.ComboBoxSlot29.Location = New System.Drawing.Point(350, 346)
        Me.ComboBoxSlot29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot29)
        Me.ComboBoxSlot30.Name = "ComboBoxSlot30"
        Me.ComboBoxSlot30.Location = New System.Drawing.Point(350, 374)
        Me.ComboBoxSlot30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot30)
        Me.ComboBoxSlot31.Name = "ComboBoxSlot31"
        Me.ComboBoxSlot31.Location = New System.Drawing.Point(350, 402)
        Me.ComboBoxSlot31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot31)
        Me.ComboBoxSlot32.Name = "ComboBoxSlot32"
        Me.ComboBoxSlot32.Location = New System.Drawing.Point(350, 430)
        Me.ComboBoxSlot32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot32)
        Me.ComboBoxSlot33.Name = "ComboBoxSlot33"
        Me.ComboBoxSlot33.Location = New System.Drawing.Point(350, 458)
        Me.ComboBoxSlot33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot33)
        Me.ComboBoxSlot34.Name = "ComboBoxSlot34"
        Me.ComboBoxSlot34.Location = New System.Drawing.Point(350, 486)
        Me.ComboBoxSlot34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot34)
        Me.ComboBoxSlot35.Name = "ComboBoxSlot35"
        Me.ComboBoxSlot35.Location = New System.Drawing.Point(350, 514)
        Me.ComboBoxSlot35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot35)
        Me.ComboBoxSlot36.Name = "ComboBoxSlot36"
        Me.ComboBoxSlot36.Location = New System.Drawing.Point(350, 542)
        Me.ComboBoxSlot36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot36)
        Me.ComboBoxSlot37.Name = "ComboBoxSlot37"
        Me.ComboBoxSlot37.Location = New System.Drawing.Point(350, 570)
        Me.ComboBoxSlot37.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot37)
        Me.ComboBoxSlot38.Name = "ComboBoxSlot38"
        Me.ComboBoxSlot38.Location = New System.Drawing.Point(350, 598)
        Me.ComboBoxSlot38.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot38)
        Me.ComboBoxSlot39.Name = "ComboBoxSlot39"
        Me.ComboBoxSlot39.Location = New System.Drawing.Point(350, 626)
        Me.ComboBoxSlot39.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboBoxSlot39)
        Me.ComboSlot10.Name = "ComboSlot10"
        Me.ComboSlot10.Location = New System.Drawing.Point(350, 654)
        Me.ComboSlot10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot10)
        Me.ComboSlot11.Name = "ComboSlot11"
        Me.ComboSlot11.Location = New System.Drawing.Point(520, 10)
        Me.ComboSlot11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot11)
        Me.ComboSlot12.Name = "ComboSlot12"
        Me.ComboSlot12.Location = New System.Drawing.Point(520, 38)
        Me.ComboSlot12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot12)
        Me.ComboSlot13.Name = "ComboSlot13"
        Me.ComboSlot13.Location = New System.Drawing.Point(520, 66)
        Me.ComboSlot13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot13)
        Me.ComboSlot14.Name = "ComboSlot14"
        Me.ComboSlot14.Location = New System.Drawing.Point(520, 94)
        Me.ComboSlot14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot14)
        Me.ComboSlot15.Name = "ComboSlot15"
        Me.ComboSlot15.Location = New System.Drawing.Point(520, 122)
        Me.ComboSlot15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot15)
        Me.ComboSlot16.Name = "ComboSlot16"
        Me.ComboSlot16.Location = New System.Drawing.Point(520, 150)
        Me.ComboSlot16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot16)
        Me.ComboSlot17.Name = "ComboSlot17"
        Me.ComboSlot17.Location = New System.Drawing.Point(520, 178)
        Me.ComboSlot17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot17)
        Me.ComboSlot18.Name = "ComboSlot18"
        Me.ComboSlot18.Location = New System.Drawing.Point(520, 206)
        Me.ComboSlot18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot18)
        Me.ComboSlot19.Name = "ComboSlot19"
        Me.ComboSlot19.Location = New System.Drawing.Point(520, 234)
        Me.ComboSlot19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot19)
        Me.ComboSlot2.Name = "ComboSlot2"
        Me.ComboSlot2.Location = New System.Drawing.Point(520, 262)
        Me.ComboSlot2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot2)
        Me.ComboSlot20.Name = "ComboSlot20"
        Me.ComboSlot20.Location = New System.Drawing.Point(520, 290)
        Me.ComboSlot20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot20)
        Me.ComboSlot21.Name = "ComboSlot21"
        Me.ComboSlot21.Location = New System.Drawing.Point(520, 318)
        Me.ComboSlot21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot21)
        Me.ComboSlot3.Name = "ComboSlot3"
        Me.ComboSlot3.Location = New System.Drawing.Point(520, 346)
        Me.ComboSlot3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot3)
        Me.ComboSlot4.Name = "ComboSlot4"
        Me.ComboSlot4.Location = New System.Drawing.Point(520, 374)
        Me.ComboSlot4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot4)
        Me.ComboSlot5.Name = "ComboSlot5"
        Me.ComboSlot5.Location = New System.Drawing.Point(520, 402)
        Me.ComboSlot5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot5)
        Me.ComboSlot6.Name = "ComboSlot6"
        Me.ComboSlot6.Location = New System.Drawing.Point(520, 430)
        Me.ComboSlot6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot6)
        Me.ComboSlot7.Name = "ComboSlot7"
        Me.ComboSlot7.Location = New System.Drawing.Point(520, 458)
        Me.ComboSlot7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot7)
        Me.ComboSlot8.Name = "ComboSlot8"
        Me.ComboSlot8.Location = New System.Drawing.Point(520, 486)
        Me.ComboSlot8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot8)
        Me.ComboSlot9.Name = "ComboSlot9"
        Me.ComboSlot9.Location = New System.Drawing.Point(520, 514)
        Me.ComboSlot9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ComboSlot9)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Location = New System.Drawing.Point(520, 542)
        Me.CountLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CountLabel)
        Me.DataGrid.Name = "DataGrid"
        Me.DataGrid.Location = New System.Drawing.Point(520, 570)
        Me.DataGrid.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataGrid)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Location = New System.Drawing.Point(520, 598)
        Me.DateLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DateLabel)
        Me.DateLabel2.Name = "DateLabel2"
        Me.DateLabel2.Location = New System.Drawing.Point(520, 626)
        Me.DateLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DateLabel2)
        Me.DayComboBox.Name = "DayComboBox"
        Me.DayComboBox.Location = New System.Drawing.Point(520, 654)
        Me.DayComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DayComboBox)
        Me.detailLabel.Name = "detailLabel"
        Me.detailLabel.Location = New System.Drawing.Point(690, 10)
        Me.detailLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.detailLabel)
        Me.EncodingComboBox.Name = "EncodingComboBox"
        Me.EncodingComboBox.Location = New System.Drawing.Point(690, 38)
        Me.EncodingComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EncodingComboBox)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Location = New System.Drawing.Point(690, 66)
        Me.ErrorLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ErrorLabel)
        Me.ErrorLabel2.Name = "ErrorLabel2"
        Me.ErrorLabel2.Location = New System.Drawing.Point(690, 94)
        Me.ErrorLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ErrorLabel2)
        Me.FilterCombo.Name = "FilterCombo"
        Me.FilterCombo.Location = New System.Drawing.Point(690, 122)
        Me.FilterCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterCombo)
        Me.FilterComboBox.Name = "FilterComboBox"
        Me.FilterComboBox.Location = New System.Drawing.Point(690, 150)
        Me.FilterComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterComboBox)
        Me.filterLabel.Name = "filterLabel"
        Me.filterLabel.Location = New System.Drawing.Point(690, 178)
        Me.filterLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.filterLabel)
        Me.FontCombo.Name = "FontCombo"
        Me.FontCombo.Location = New System.Drawing.Point(690, 206)
        Me.FontCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FontCombo)
        Me.FontComboBox.Name = "FontComboBox"
        Me.FontComboBox.Location = New System.Drawing.Point(690, 234)
        Me.FontComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FontComboBox)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Location = New System.Drawing.Point(690, 262)
        Me.FooterLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FooterLabel)
        Me.FooterLabel2.Name = "FooterLabel2"
        Me.FooterLabel2.Location = New System.Drawing.Point(690, 290)
        Me.FooterLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FooterLabel2)
        Me.FormatCombo.Name = "FormatCombo"
        Me.FormatCombo.Location = New System.Drawing.Point(690, 318)
        Me.FormatCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FormatCombo)
        Me.FormatComboBox.Name = "FormatComboBox"
        Me.FormatComboBox.Location = New System.Drawing.Point(690, 346)
        Me.FormatComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FormatComboBox)
        Me.GroupCombo.Name = "GroupCombo"
        Me.GroupCombo.Location = New System.Drawing.Point(690, 374)
        Me.GroupCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GroupCombo)
        Me.GroupComboBox.Name = "GroupComboBox"
        Me.GroupComboBox.Location = New System.Drawing.Point(690, 402)
        Me.GroupComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GroupComboBox)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Location = New System.Drawing.Point(690, 430)
        Me.HeaderLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.HeaderLabel)
        Me.HintLabel.Name = "HintLabel"
        Me.HintLabel.Location = New System.Drawing.Point(690, 458)
        Me.HintLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.HintLabel)
        Me.HintLabel2.Name = "HintLabel2"
        Me.HintLabel2.Location = New System.Drawing.Point(690, 486)
        Me.HintLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.HintLabel2)
        Me.hostLabel.Name = "hostLabel"
        Me.hostLabel.Location = New System.Drawing.Point(690, 514)
        Me.hostLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.hostLabel)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Location = New System.Drawing.Point(690, 542)
        Me.InfoLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InfoLabel)
        Me.InputBox02.Name = "InputBox02"
        Me.InputBox02.Location = New System.Drawing.Point(690, 570)
        Me.InputBox02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox02)
        Me.InputBox03.Name = "InputBox03"
        Me.InputBox03.Location = New System.Drawing.Point(690, 598)
        Me.InputBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox03)
        Me.InputBox04.Name = "InputBox04"
        Me.InputBox04.Location = New System.Drawing.Point(690, 626)
        Me.InputBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox04)
        Me.InputBox05.Name = "InputBox05"
        Me.InputBox05.Location = New System.Drawing.Point(690, 654)
        Me.InputBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox05)
        Me.InputBox06.Name = "InputBox06"
        Me.InputBox06.Location = New System.Drawing.Point(860, 10)
        Me.InputBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox06)
        Me.InputBox07.Name = "InputBox07"
        Me.InputBox07.Location = New System.Drawing.Point(860, 38)
        Me.InputBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox07)
        Me.InputBox08.Name = "InputBox08"
        Me.InputBox08.Location = New System.Drawing.Point(860, 66)
        Me.InputBox08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox08)
        Me.InputBox09.Name = "InputBox09"
        Me.InputBox09.Location = New System.Drawing.Point(860, 94)
        Me.InputBox09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox09)
        Me.InputBox10.Name = "InputBox10"
        Me.InputBox10.Location = New System.Drawing.Point(860, 122)
        Me.InputBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox10)
        Me.InputBox11.Name = "InputBox11"
        Me.InputBox11.Location = New System.Drawing.Point(860, 150)
        Me.InputBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox11)
        Me.InputBox12.Name = "InputBox12"
        Me.InputBox12.Location = New System.Drawing.Point(860, 178)
        Me.InputBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox12)
        Me.InputBox13.Name = "InputBox13"
        Me.InputBox13.Location = New System.Drawing.Point(860, 206)
        Me.InputBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox13)
        Me.InputBox14.Name = "InputBox14"
        Me.InputBox14.Location = New System.Drawing.Point(860, 234)
        Me.InputBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox14)
        Me.InputBox15.Name = "InputBox15"
        Me.InputBox15.Location = New System.Drawing.Point(860, 262)
        Me.InputBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox15)
        Me.InputBox16.Name = "InputBox16"
        Me.InputBox16.Location = New System.Drawing.Point(860, 290)
        Me.InputBox16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox16)
        Me.InputBox17.Name = "InputBox17"
        Me.InputBox17.Location = New System.Drawing.Point(860, 318)
        Me.InputBox17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox17)
        Me.InputBox18.Name = "InputBox18"
        Me.InputBox18.Location = New System.Drawing.Point(860, 346)
        Me.InputBox18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox18)
        Me.InputBox19.Name = "InputBox19"
        Me.InputBox19.Location = New System.Drawing.Point(860, 374)
        Me.InputBox19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox19)
        Me.InputBox20.Name = "InputBox20"
        Me.InputBox20.Location = New System.Drawing.Point(860, 402)
        Me.InputBox20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox20)
        Me.InputBox21.Name = "InputBox21"
        Me.InputBox21.Location = New System.Drawing.Point(860, 430)
        Me.InputBox21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox21)
        Me.InputBox22.Name = "InputBox22"
        Me.InputBox22.Location = New System.Drawing.Point(860, 458)
        Me.InputBox22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox22)
        Me.InputBox23.Name = "InputBox23"
        Me.InputBox23.Location = New System.Drawing.Point(860, 486)
        Me.InputBox23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox23)
        Me.InputBox24.Name = "InputBox24"
        Me.InputBox24.Location = New System.Drawing.Point(860, 514)
        Me.InputBox24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox24)
        Me.InputBox25.Name = "InputBox25"
        Me.InputBox25.Location = New System.Drawing.Point(860, 542)
        Me.InputBox25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox25)
        Me.InputBox26.Name = "InputBox26"
        Me.InputBox26.Location = New System.Drawing.Point(860, 570)
        Me.InputBox26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox26)
        Me.InputBox27.Name = "InputBox27"
        Me.InputBox27.Location = New System.Drawing.Point(860, 598)
        Me.InputBox27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox27)
        Me.InputBox28.Name = "InputBox28"
        Me.InputBox28.Location = New System.Drawing.Point(860, 626)
        Me.InputBox28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox28)
        Me.InputBox29.Name = "InputBox29"
        Me.InputBox29.Location = New System.Drawing.Point(860, 654)
        Me.InputBox29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox29)
        Me.InputBox30.Name = "InputBox30"
        Me.InputBox30.Location = New System.Drawing.Point(1030, 10)
        Me.InputBox30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox30)
        Me.InputBox31.Name = "InputBox31"
        Me.InputBox31.Location = New System.Drawing.Point(1030, 38)
        Me.InputBox31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox31)
        Me.InputBox32.Name = "InputBox32"
        Me.InputBox32.Location = New System.Drawing.Point(1030, 66)
        Me.InputBox32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox32)
        Me.InputBox33.Name = "InputBox33"
        Me.InputBox33.Location = New System.Drawing.Point(1030, 94)
        Me.InputBox33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox33)
        Me.InputBox34.Name = "InputBox34"
        Me.InputBox34.Location = New System.Drawing.Point(1030, 122)
        Me.InputBox34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox34)
        Me.InputBox35.Name = "InputBox35"
        Me.InputBox35.Location = New System.Drawing.Point(1030, 150)
        Me.InputBox35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox35)
        Me.InputBox36.Name = "InputBox36"
        Me.InputBox36.Location = New System.Drawing.Point(1030, 178)
        Me.InputBox36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox36)
        Me.InputBox37.Name = "InputBox37"
        Me.InputBox37.Location = New System.Drawing.Point(1030, 206)
        Me.InputBox37.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox37)
        Me.KindCombo.Name = "KindCombo"
        Me.KindCombo.Location = New System.Drawing.Point(1030, 234)
        Me.KindCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.KindCombo)
        Me.Label01.Name = "Label01"
        Me.Label01.Location = New System.Drawing.Point(1030, 262)
        Me.Label01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label01)
        Me.Label02.Name = "Label02"
        Me.Label02.Location = New System.Drawing.Point(1030, 290)
        Me.Label02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label02)
        Me.Label03.Name = "Label03"
        Me.Label03.Location = New System.Drawing.Point(1030, 318)
        Me.Label03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label03)
        Me.Label04.Name = "Label04"
        Me.Label04.Location = New System.Drawing.Point(1030, 346)
        Me.Label04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label04)
        Me.Label05.Name = "Label05"
        Me.Label05.Location = New System.Drawing.Point(1030, 374)
        Me.Label05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label05)
        Me.Label06.Name = "Label06"
        Me.Label06.Location = New System.Drawing.Point(1030, 402)
        Me.Label06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label06)
        Me.Label07.Name = "Label07"
        Me.Label07.Location = New System.Drawing.Point(1030, 430)
        Me.Label07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label07)
        Me.Label08.Name = "Label08"
        Me.Label08.Location = New System.Drawing.Point(1030, 458)
        Me.Label08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label08)
        Me.LabelEight.Name = "LabelEight"
        Me.LabelEight.Location = New System.Drawing.Point(1030, 486)
        Me.LabelEight.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelEight)
        Me.LabelEighteen.Name = "LabelEighteen"
        Me.LabelEighteen.Location = New System.Drawing.Point(1030, 514)
        Me.LabelEighteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelEighteen)
        Me.LabelEleven.Name = "LabelEleven"
        Me.LabelEleven.Location = New System.Drawing.Point(1030, 542)
        Me.LabelEleven.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelEleven)
        Me.LabelFifteen.Name = "LabelFifteen"
        Me.LabelFifteen.Location = New System.Drawing.Point(1030, 570)
        Me.LabelFifteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelFifteen)
        Me.LabelFive.Name = "LabelFive"
        Me.LabelFive.Location = New System.Drawing.Point(1030, 598)
        Me.LabelFive.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelFive)
        Me.LabelFour.Name = "LabelFour"
        Me.LabelFour.Location = New System.Drawing.Point(1030, 626)
        Me.LabelFour.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelFour)
        Me.LabelFourteen.Name = "LabelFourteen"
        Me.LabelFourteen.Location = New System.Drawing.Point(1030, 654)
        Me.LabelFourteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelFourteen)
        Me.LabelNine.Name = "LabelNine"
        Me.LabelNine.Location = New System.Drawing.Point(1200, 10)
        Me.LabelNine.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelNine)
        Me.LabelNineteen.Name = "LabelNineteen"
        Me.LabelNineteen.Location = New System.Drawing.Point(1200, 38)
        Me.LabelNineteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelNineteen)
        Me.LabelSeven.Name = "LabelSeven"
        Me.LabelSeven.Location = New System.Drawing.Point(1200, 66)
        Me.LabelSeven.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSeven)
        Me.LabelSeventeen.Name = "LabelSeventeen"
        Me.LabelSeventeen.Location = New System.Drawing.Point(1200, 94)
        Me.LabelSeventeen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSeventeen)
        Me.LabelSix.Name = "LabelSix"
        Me.LabelSix.Location = New System.Drawing.Point(1200, 122)
        Me.LabelSix.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSix)
        Me.LabelSixteen.Name = "LabelSixteen"
        Me.LabelSixteen.Location = New System.Drawing.Point(1200, 150)
        Me.LabelSixteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSixteen)
        Me.LabelSlot23.Name = "LabelSlot23"
        Me.LabelSlot23.Location = New System.Drawing.Point(1200, 178)
        Me.LabelSlot23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot23)
        Me.LabelSlot24.Name = "LabelSlot24"
        Me.LabelSlot24.Location = New System.Drawing.Point(1200, 206)
        Me.LabelSlot24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot24)
        Me.LabelSlot25.Name = "LabelSlot25"
        Me.LabelSlot25.Location = New System.Drawing.Point(1200, 234)
        Me.LabelSlot25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot25)
        Me.LabelSlot26.Name = "LabelSlot26"
        Me.LabelSlot26.Location = New System.Drawing.Point(1200, 262)
        Me.LabelSlot26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot26)
        Me.LabelSlot27.Name = "LabelSlot27"
        Me.LabelSlot27.Location = New System.Drawing.Point(1200, 290)
        Me.LabelSlot27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot27)
        Me.LabelSlot28.Name = "LabelSlot28"
        Me.LabelSlot28.Location = New System.Drawing.Point(1200, 318)
        Me.LabelSlot28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot28)
        Me.LabelSlot29.Name = "LabelSlot29"
        Me.LabelSlot29.Location = New System.Drawing.Point(1200, 346)
        Me.LabelSlot29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot29)
        Me.LabelSlot30.Name = "LabelSlot30"
        Me.LabelSlot30.Location = New System.Drawing.Point(1200, 374)
        Me.LabelSlot30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot30)
        Me.LabelSlot31.Name = "LabelSlot31"
        Me.LabelSlot31.Location = New System.Drawing.Point(1200, 402)
        Me.LabelSlot31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot31)
        Me.LabelSlot32.Name = "LabelSlot32"
        Me.LabelSlot32.Location = New System.Drawing.Point(1200, 430)
        Me.LabelSlot32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot32)
        Me.LabelSlot33.Name = "LabelSlot33"
        Me.LabelSlot33.Location = New System.Drawing.Point(1200, 458)
        Me.LabelSlot33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot33)
        Me.LabelSlot34.Name = "LabelSlot34"
        Me.LabelSlot34.Location = New System.Drawing.Point(1200, 486)
        Me.LabelSlot34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot34)
        Me.LabelSlot35.Name = "LabelSlot35"
        Me.LabelSlot35.Location = New System.Drawing.Point(1200, 514)
        Me.LabelSlot35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot35)
        Me.LabelSlot36.Name = "LabelSlot36"
        Me.LabelSlot36.Location = New System.Drawing.Point(1200, 542)
        Me.LabelSlot36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot36)
        Me.LabelSlot37.Name = "LabelSlot37"
        Me.LabelSlot37.Location = New System.Drawing.Point(1200, 570)
        Me.LabelSlot37.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot37)
        Me.LabelSlot38.Name = "LabelSlot38"
        Me.LabelSlot38.Location = New System.Drawing.Point(1200, 598)
        Me.LabelSlot38.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot38)
        Me.LabelSlot39.Name = "LabelSlot39"
        Me.LabelSlot39.Location = New System.Drawing.Point(1200, 626)
        Me.LabelSlot39.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot39)
        Me.LabelSlot40.Name = "LabelSlot40"
        Me.LabelSlot40.Location = New System.Drawing.Point(1200, 654)
        Me.LabelSlot40.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot40)
        Me.LabelTen.Name = "LabelTen"
        Me.LabelTen.Location = New System.Drawing.Point(1370, 10)
        Me.LabelTen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelTen)
        Me.LabelThirteen.Name = "LabelThirteen"
        Me.LabelThirteen.Location = New System.Drawing.Point(1370, 38)
        Me.LabelThirteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelThirteen)
        Me.LabelThree.Name = "LabelThree"
        Me.LabelThree.Location = New System.Drawing.Point(1370, 66)
        Me.LabelThree.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelThree)
        Me.LabelTwelve.Name = "LabelTwelve"
        Me.LabelTwelve.Location = New System.Drawing.Point(1370, 94)
        Me.LabelTwelve.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelTwelve)
        Me.LabelTwenty.Name = "LabelTwenty"
        Me.LabelTwenty.Location = New System.Drawing.Point(1370, 122)
        Me.LabelTwenty.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelTwenty)
        Me.LabelTwo.Name = "LabelTwo"
        Me.LabelTwo.Location = New System.Drawing.Point(1370, 150)
        Me.LabelTwo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelTwo)
        Me.LanguageCombo.Name = "LanguageCombo"
        Me.LanguageCombo.Location = New System.Drawing.Point(1370, 178)
        Me.LanguageCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LanguageCombo)
        Me.LanguageComboBox.Name = "LanguageComboBox"
        Me.LanguageComboBox.Location = New System.Drawing.Point(1370, 206)
        Me.LanguageComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LanguageComboBox)
        Me.LevelCombo.Name = "LevelCombo"
        Me.LevelCombo.Location = New System.Drawing.Point(1370, 234)
        Me.LevelCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LevelCombo)
        Me.limitLabel.Name = "limitLabel"
        Me.limitLabel.Location = New System.Drawing.Point(1370, 262)
        Me.limitLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.limitLabel)
        Me.LineLabel.Name = "LineLabel"
        Me.LineLabel.Location = New System.Drawing.Point(1370, 290)
        Me.LineLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineLabel)
        Me.LocaleCombo.Name = "LocaleCombo"
        Me.LocaleCombo.Location = New System.Drawing.Point(1370, 318)
        Me.LocaleCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LocaleCombo)
        Me.logLabel.Name = "logLabel"
        Me.logLabel.Location = New System.Drawing.Point(1370, 346)
        Me.logLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.logLabel)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.Location = New System.Drawing.Point(1370, 374)
        Me.MainTabs.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.MainTabs)
        Me.messageLabel.Name = "messageLabel"
        Me.messageLabel.Location = New System.Drawing.Point(1370, 402)
        Me.messageLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.messageLabel)
        Me.ModeCombo.Name = "ModeCombo"
        Me.ModeCombo.Location = New System.Drawing.Point(1370, 430)
        Me.ModeCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ModeCombo)
        Me.ModeComboBox.Name = "ModeComboBox"
        Me.ModeComboBox.Location = New System.Drawing.Point(1370, 458)
        Me.ModeComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ModeComboBox)
        Me.modeLabel.Name = "modeLabel"
        Me.modeLabel.Location = New System.Drawing.Point(1370, 486)
        Me.modeLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.modeLabel)
        Me.MonthCombo.Name = "MonthCombo"
        Me.MonthCombo.Location = New System.Drawing.Point(1370, 514)
        Me.MonthCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.MonthCombo)
        Me.MonthComboBox.Name = "MonthComboBox"
        Me.MonthComboBox.Location = New System.Drawing.Point(1370, 542)
        Me.MonthComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.MonthComboBox)
        Me.nameLabel.Name = "nameLabel"
        Me.nameLabel.Location = New System.Drawing.Point(1370, 570)
        Me.nameLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.nameLabel)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Location = New System.Drawing.Point(1370, 598)
        Me.NoteLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NoteLabel)
        Me.NoteLabel2.Name = "NoteLabel2"
        Me.NoteLabel2.Location = New System.Drawing.Point(1370, 626)
        Me.NoteLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NoteLabel2)
        Me.OrderCombo.Name = "OrderCombo"
        Me.OrderCombo.Location = New System.Drawing.Point(1370, 654)
        Me.OrderCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OrderCombo)
        Me.OutputComboBox.Name = "OutputComboBox"
        Me.OutputComboBox.Location = New System.Drawing.Point(1540, 10)
        Me.OutputComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OutputComboBox)
        Me.ownerLabel.Name = "ownerLabel"
        Me.ownerLabel.Location = New System.Drawing.Point(1540, 38)
        Me.ownerLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ownerLabel)
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.Location = New System.Drawing.Point(1540, 66)
        Me.PathLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PathLabel)
        Me.portLabel.Name = "portLabel"
        Me.portLabel.Location = New System.Drawing.Point(1540, 94)
        Me.portLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.portLabel)
        Me.PrefixLabel.Name = "PrefixLabel"
        Me.PrefixLabel.Location = New System.Drawing.Point(1540, 122)
        Me.PrefixLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PrefixLabel)
        Me.PriorityCombo.Name = "PriorityCombo"
        Me.PriorityCombo.Location = New System.Drawing.Point(1540, 150)
        Me.PriorityCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PriorityCombo)
        Me.rateLabel.Name = "rateLabel"
        Me.rateLabel.Location = New System.Drawing.Point(1540, 178)
        Me.rateLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.rateLabel)
        Me.RegionCombo.Name = "RegionCombo"
        Me.RegionCombo.Location = New System.Drawing.Point(1540, 206)
        Me.RegionCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RegionCombo)
        Me.RegionComboBox.Name = "RegionComboBox"
        Me.RegionComboBox.Location = New System.Drawing.Point(1540, 234)
        Me.RegionComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RegionComboBox)
        Me.resultLabel.Name = "resultLabel"
        Me.resultLabel.Location = New System.Drawing.Point(1540, 262)
        Me.resultLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.resultLabel)
        Me.RowLabel.Name = "RowLabel"
        Me.RowLabel.Location = New System.Drawing.Point(1540, 290)
        Me.RowLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RowLabel)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Text = "SaveButton"
        Me.SaveButton.Location = New System.Drawing.Point(1540, 318)
        Me.SaveButton.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SaveButton)
        Me.ScaleCombo.Name = "ScaleCombo"
        Me.ScaleCombo.Location = New System.Drawing.Point(1540, 346)
        Me.ScaleCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ScaleCombo)
        Me.scoreLabel.Name = "scoreLabel"
        Me.scoreLabel.Location = New System.Drawing.Point(1540, 374)
        Me.scoreLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.scoreLabel)
        Me.Selector02.Name = "Selector02"
        Me.Selector02.Location = New System.Drawing.Point(1540, 402)
        Me.Selector02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector02)
        Me.Selector03.Name = "Selector03"
        Me.Selector03.Location = New System.Drawing.Point(1540, 430)
        Me.Selector03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector03)
        Me.Selector04.Name = "Selector04"
        Me.Selector04.Location = New System.Drawing.Point(1540, 458)
        Me.Selector04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector04)
        Me.Selector05.Name = "Selector05"
        Me.Selector05.Location = New System.Drawing.Point(1540, 486)
        Me.Selector05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector05)
        Me.Selector06.Name = "Selector06"
        Me.Selector06.Location = New System.Drawing.Point(1540, 514)
        Me.Selector06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector06)
        Me.Selector07.Name = "Selector07"
        Me.Selector07.Location = New System.Drawing.Point(1540, 542)
        Me.Selector07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector07)
        Me.Selector08.Name = "Selector08"
        Me.Selector08.Location = New System.Drawing.Point(1540, 570)
        Me.Selector08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector08)
        Me.Selector09.Name = "Selector09"
        Me.Selector09.Location = New System.Drawing.Point(1540, 598)
        Me.Selector09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector09)
        Me.Selector10.Name = "Selector10"
        Me.Selector10.Location = New System.Drawing.Point(1540, 626)
        Me.Selector10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector10)
        Me.Selector11.Name = "Selector11"
        Me.Selector11.Location = New System.Drawing.Point(1540, 654)
        Me.Selector11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector11)
        Me.Selector12.Name = "Selector12"
        Me.Selector12.Location = New System.Drawing.Point(1710, 10)
        Me.Selector12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector12)
        Me.Selector13.Name = "Selector13"
        Me.Selector13.Location = New System.Drawing.Point(1710, 38)
        Me.Selector13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector13)
        Me.Selector14.Name = "Selector14"
        Me.Selector14.Location = New System.Drawing.Point(1710, 66)
        Me.Selector14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector14)
        Me.Selector15.Name = "Selector15"
        Me.Selector15.Location = New System.Drawing.Point(1710, 94)
        Me.Selector15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector15)
        Me.Selector16.Name = "Selector16"
        Me.Selector16.Location = New System.Drawing.Point(1710, 122)
        Me.Selector16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector16)
        Me.Selector17.Name = "Selector17"
        Me.Selector17.Location = New System.Drawing.Point(1710, 150)
        Me.Selector17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector17)
        Me.Selector18.Name = "Selector18"
        Me.Selector18.Location = New System.Drawing.Point(1710, 178)
        Me.Selector18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector18)
        Me.Selector19.Name = "Selector19"
        Me.Selector19.Location = New System.Drawing.Point(1710, 206)
        Me.Selector19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector19)
        Me.Selector20.Name = "Selector20"
        Me.Selector20.Location = New System.Drawing.Point(1710, 234)
        Me.Selector20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector20)
        Me.Selector21.Name = "Selector21"
        Me.Selector21.Location = New System.Drawing.Point(1710, 262)
        Me.Selector21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector21)
        Me.Selector22.Name = "Selector22"
        Me.Selector22.Location = New System.Drawing.Point(1710, 290)
        Me.Selector22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector22)
        Me.Selector23.Name = "Selector23"
        Me.Selector23.Location = New System.Drawing.Point(1710, 318)
        Me.Selector23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector23)
        Me.Selector24.Name = "Selector24"
        Me.Selector24.Location = New System.Drawing.Point(1710, 346)
        Me.Selector24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector24)
        Me.Selector25.Name = "Selector25"
        Me.Selector25.Location = New System.Drawing.Point(1710, 374)
        Me.Selector25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector25)
        Me.Selector26.Name = "Selector26"
        Me.Selector26.Location = New System.Drawing.Point(1710, 402)
        Me.Selector26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector26)
        Me.Selector27.Name = "Selector27"
        Me.Selector27.Location = New System.Drawing.Point(1710, 430)
        Me.Selector27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector27)
        Me.Selector28.Name = "Selector28"
        Me.Selector28.Location = New System.Drawing.Point(1710, 458)
        Me.Selector28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector28)
        Me.Selector29.Name = "Selector29"
        Me.Selector29.Location = New System.Drawing.Point(1710, 486)
        Me.Selector29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector29)
        Me.Selector30.Name = "Selector30"
        Me.Selector30.Location = New System.Drawing.Point(1710, 514)
        Me.Selector30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector30)
        Me.Selector31.Name = "Selector31"
        Me.Selector31.Location = New System.Drawing.Point(1710, 542)
        Me.Selector31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector31)
        Me.Selector32.Name = "Selector32"
        Me.Selector32.Location = New System.Drawing.Point(1710, 570)
        Me.Selector32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector32)
        Me.Selector33.Name = "Selector33"
        Me.Selector33.Location = New System.Drawing.Point(1710, 598)
        Me.Selector33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector33)
        Me.Selector34.Name = "Selector34"
        Me.Selector34.Location = New System.Drawing.Point(1710, 626)
        Me.Selector34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector34)
        Me.Selector35.Name = "Selector35"
        Me.Selector35.Location = New System.Drawing.Point(1710, 654)
        Me.Selector35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector35)
        Me.Selector36.Name = "Selector36"
        Me.Selector36.Location = New System.Drawing.Point(1880, 10)
        Me.Selector36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector36)
        Me.Selector37.Name = "Selector37"
        Me.Selector37.Location = New System.Drawing.Point(1880, 38)
        Me.Selector37.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector37)
        Me.Selector38.Name = "Selector38"
        Me.Selector38.Location = New System.Drawing.Point(1880, 66)
        Me.Selector38.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Selector38)
        Me.SizeCombo.Name = "SizeCombo"
        Me.SizeCombo.Location = New System.Drawing.Point(1880, 94)
        Me.SizeCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SizeCombo)
        Me.SizeComboBox.Name = "SizeComboBox"
        Me.SizeComboBox.Location = New System.Drawing.Point(1880, 122)
        Me.SizeComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SizeComboBox)
        Me.SizeLabel.Name = "SizeLabel"
        Me.SizeLabel.Location = New System.Drawing.Point(1880, 150)
        Me.SizeLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SizeLabel)
        Me.SortCombo.Name = "SortCombo"
        Me.SortCombo.Location = New System.Drawing.Point(1880, 178)
        Me.SortCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SortCombo)
        Me.SortComboBox.Name = "SortComboBox"
        Me.SortComboBox.Location = New System.Drawing.Point(1880, 206)
        Me.SortComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SortComboBox)
        Me.SourceCombo.Name = "SourceCombo"
        Me.SourceCombo.Location = New System.Drawing.Point(1880, 234)
        Me.SourceCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SourceCombo)
        Me.sourceLabel.Name = "sourceLabel"
        Me.sourceLabel.Location = New System.Drawing.Point(1880, 262)
        Me.sourceLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.sourceLabel)
        Me.speedLabel.Name = "speedLabel"
        Me.speedLabel.Location = New System.Drawing.Point(1880, 290)
        Me.speedLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.speedLabel)
        Me.stateLabel.Name = "stateLabel"
        Me.stateLabel.Location = New System.Drawing.Point(1880, 318)
        Me.stateLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.stateLabel)
        Me.StatusLabel02.Name = "StatusLabel02"
        Me.StatusLabel02.Location = New System.Drawing.Point(1880, 346)
        Me.StatusLabel02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel02)
        Me.StatusLabel03.Name = "StatusLabel03"
        Me.StatusLabel03.Location = New System.Drawing.Point(1880, 374)
        Me.StatusLabel03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel03)
        Me.StatusLabel04.Name = "StatusLabel04"
        Me.StatusLabel04.Location = New System.Drawing.Point(1880, 402)
        Me.StatusLabel04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel04)
        Me.StatusLabel05.Name = "StatusLabel05"
        Me.StatusLabel05.Location = New System.Drawing.Point(1880, 430)
        Me.StatusLabel05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel05)
        Me.StatusLabel06.Name = "StatusLabel06"
        Me.StatusLabel06.Location = New System.Drawing.Point(1880, 458)
        Me.StatusLabel06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel06)
        Me.StatusLabel07.Name = "StatusLabel07"
        Me.StatusLabel07.Location = New System.Drawing.Point(1880, 486)
        Me.StatusLabel07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel07)
        Me.StatusLabel08.Name = "StatusLabel08"
        Me.StatusLabel08.Location = New System.Drawing.Point(1880, 514)
        Me.StatusLabel08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel08)
        Me.StatusLabel09.Name = "StatusLabel09"
        Me.StatusLabel09.Location = New System.Drawing.Point(1880, 542)
        Me.StatusLabel09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel09)
        Me.StatusLabel10.Name = "StatusLabel10"
        Me.StatusLabel10.Location = New System.Drawing.Point(1880, 570)
        Me.StatusLabel10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel10)
        Me.StatusLabel11.Name = "StatusLabel11"
        Me.StatusLabel11.Location = New System.Drawing.Point(1880, 598)
        Me.StatusLabel11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel11)
        Me.StatusLabel12.Name = "StatusLabel12"
        Me.StatusLabel12.Location = New System.Drawing.Point(1880, 626)
        Me.StatusLabel12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel12)
        Me.StatusLabel13.Name = "StatusLabel13"
        Me.StatusLabel13.Location = New System.Drawing.Point(1880, 654)
        Me.StatusLabel13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel13)
        Me.StatusLabel14.Name = "StatusLabel14"
        Me.StatusLabel14.Location = New System.Drawing.Point(2050, 10)
        Me.StatusLabel14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel14)
        Me.StatusLabel15.Name = "StatusLabel15"
        Me.StatusLabel15.Location = New System.Drawing.Point(2050, 38)
        Me.StatusLabel15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel15)
        Me.StatusLabel16.Name = "StatusLabel16"
        Me.StatusLabel16.Location = New System.Drawing.Point(2050, 66)
        Me.StatusLabel16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel16)
        Me.StatusLabel17.Name = "StatusLabel17"
        Me.StatusLabel17.Location = New System.Drawing.Point(2050, 94)
        Me.StatusLabel17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel17)
        Me.StatusLabel18.Name = "StatusLabel18"
        Me.StatusLabel18.Location = New System.Drawing.Point(2050, 122)
        Me.StatusLabel18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel18)
        Me.StatusLabel19.Name = "StatusLabel19"
        Me.StatusLabel19.Location = New System.Drawing.Point(2050, 150)
        Me.StatusLabel19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel19)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Location = New System.Drawing.Point(2050, 178)
        Me.StatusLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel2)
        Me.StatusLabel20.Name = "StatusLabel20"
        Me.StatusLabel20.Location = New System.Drawing.Point(2050, 206)
        Me.StatusLabel20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel20)
        Me.StatusLabel21.Name = "StatusLabel21"
        Me.StatusLabel21.Location = New System.Drawing.Point(2050, 234)
        Me.StatusLabel21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel21)
        Me.StatusLabel22.Name = "StatusLabel22"
        Me.StatusLabel22.Location = New System.Drawing.Point(2050, 262)
        Me.StatusLabel22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel22)
        Me.StatusLabel23.Name = "StatusLabel23"
        Me.StatusLabel23.Location = New System.Drawing.Point(2050, 290)
        Me.StatusLabel23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel23)
        Me.StatusLabel24.Name = "StatusLabel24"
        Me.StatusLabel24.Location = New System.Drawing.Point(2050, 318)
        Me.StatusLabel24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel24)
        Me.StatusLabel25.Name = "StatusLabel25"
        Me.StatusLabel25.Location = New System.Drawing.Point(2050, 346)
        Me.StatusLabel25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel25)
        Me.StatusLabel26.Name = "StatusLabel26"
        Me.StatusLabel26.Location = New System.Drawing.Point(2050, 374)
        Me.StatusLabel26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel26)
        Me.StatusLabel27.Name = "StatusLabel27"
        Me.StatusLabel27.Location = New System.Drawing.Point(2050, 402)
        Me.StatusLabel27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel27)
        Me.StatusLabel28.Name = "StatusLabel28"
        Me.StatusLabel28.Location = New System.Drawing.Point(2050, 430)
        Me.StatusLabel28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel28)
        Me.StatusLabel29.Name = "StatusLabel29"
        Me.StatusLabel29.Location = New System.Drawing.Point(2050, 458)
        Me.StatusLabel29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel29)
        Me.StatusLabel30.Name = "StatusLabel30"
        Me.StatusLabel30.Location = New System.Drawing.Point(2050, 486)
        Me.StatusLabel30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel30)
        Me.StatusLabel31.Name = "StatusLabel31"
        Me.StatusLabel31.Location = New System.Drawing.Point(2050, 514)
        Me.StatusLabel31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel31)
        Me.StatusLabel32.Name = "StatusLabel32"
        Me.StatusLabel32.Location = New System.Drawing.Point(2050, 542)
        Me.StatusLabel32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel32)
        Me.StatusLabel33.Name = "StatusLabel33"
        Me.StatusLabel33.Location = New System.Drawing.Point(2050, 570)
        Me.StatusLabel33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel33)
        Me.StatusLabel34.Name = "StatusLabel34"
        Me.StatusLabel34.Location = New System.Drawing.Point(2050, 598)
        Me.StatusLabel34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel34)
        Me.StatusLabel35.Name = "StatusLabel35"
        Me.StatusLabel35.Location = New System.Drawing.Point(2050, 626)
        Me.StatusLabel35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel35)
        Me.StatusLabel36.Name = "StatusLabel36"
        Me.StatusLabel36.Location = New System.Drawing.Point(2050, 654)
        Me.StatusLabel36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel36)
        Me.StatusLabel37.Name = "StatusLabel37"
        Me.StatusLabel37.Location = New System.Drawing.Point(2220, 10)
        Me.StatusLabel37.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel37)
        Me.StatusLabel38.Name = "StatusLabel38"
        Me.StatusLabel38.Location = New System.Drawing.Point(2220, 38)
        Me.StatusLabel38.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel38)
        Me.StatusLabel39.Name = "StatusLabel39"
        Me.StatusLabel39.Location = New System.Drawing.Point(2220, 66)
        Me.StatusLabel39.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel39)
        Me.StatusLabel40.Name = "StatusLabel40"
        Me.StatusLabel40.Location = New System.Drawing.Point(2220, 94)
        Me.StatusLabel40.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel40)
        Me.stepLabel.Name = "stepLabel"
        Me.stepLabel.Location = New System.Drawing.Point(2220, 122)
        Me.stepLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.stepLabel)
        Me.StyleCombo.Name = "StyleCombo"
        Me.StyleCombo.Location = New System.Drawing.Point(2220, 150)
        Me.StyleCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StyleCombo)
        Me.StyleComboBox.Name = "StyleComboBox"
        Me.StyleComboBox.Location = New System.Drawing.Point(2220, 178)
        Me.StyleComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StyleComboBox)
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.Text = "SubmitButton"
        Me.SubmitButton.Location = New System.Drawing.Point(2220, 206)
        Me.SubmitButton.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SubmitButton)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Location = New System.Drawing.Point(2220, 234)
        Me.SubtitleLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.SummaryLabel.Name = "SummaryLabel"
        Me.SummaryLabel.Location = New System.Drawing.Point(2220, 262)
        Me.SummaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SummaryLabel)
        Me.TargetCombo.Name = "TargetCombo"
        Me.TargetCombo.Location = New System.Drawing.Point(2220, 290)
        Me.TargetCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TargetCombo)
        Me.targetLabel.Name = "targetLabel"
        Me.targetLabel.Location = New System.Drawing.Point(2220, 318)
        Me.targetLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.targetLabel)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Location = New System.Drawing.Point(2220, 346)
        Me.TextBox02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox02)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Location = New System.Drawing.Point(2220, 374)
        Me.TextBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox03)
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Location = New System.Drawing.Point(2220, 402)
        Me.TextBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox04)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Location = New System.Drawing.Point(2220, 430)
        Me.TextBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox05)
        Me.TextBox06.Name = "TextBox06"
        Me.TextBox06.Location = New System.Drawing.Point(2220, 458)
        Me.TextBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox06)
        Me.TextBox07.Name = "TextBox07"
        Me.TextBox07.Location = New System.Drawing.Point(2220, 486)
        Me.TextBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox07)
        Me.TextBoxEight.Name = "TextBoxEight"
        Me.TextBoxEight.Location = New System.Drawing.Point(2220, 514)
        Me.TextBoxEight.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxEight)
        Me.TextBoxEighteen.Name = "TextBoxEighteen"
        Me.TextBoxEighteen.Location = New System.Drawing.Point(2220, 542)
        Me.TextBoxEighteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxEighteen)
        Me.TextBoxEleven.Name = "TextBoxEleven"
        Me.TextBoxEleven.Location = New System.Drawing.Point(2220, 570)
        Me.TextBoxEleven.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxEleven)
        Me.TextBoxFifteen.Name = "TextBoxFifteen"
        Me.TextBoxFifteen.Location = New System.Drawing.Point(2220, 598)
        Me.TextBoxFifteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxFifteen)
        Me.TextBoxFive.Name = "TextBoxFive"
        Me.TextBoxFive.Location = New System.Drawing.Point(2220, 626)
        Me.TextBoxFive.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxFive)
        Me.TextBoxFour.Name = "TextBoxFour"
        Me.TextBoxFour.Location = New System.Drawing.Point(2220, 654)
        Me.TextBoxFour.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxFour)
        Me.TextBoxFourteen.Name = "TextBoxFourteen"
        Me.TextBoxFourteen.Location = New System.Drawing.Point(2390, 10)
        Me.TextBoxFourteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxFourteen)
        Me.TextBoxNine.Name = "TextBoxNine"
        Me.TextBoxNine.Location = New System.Drawing.Point(2390, 38)
        Me.TextBoxNine.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxNine)
        Me.TextBoxOne.Name = "TextBoxOne"
        Me.TextBoxOne.Location = New System.Drawing.Point(2390, 66)
        Me.TextBoxOne.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxOne)
        Me.TextBoxSeven.Name = "TextBoxSeven"
        Me.TextBoxSeven.Location = New System.Drawing.Point(2390, 94)
        Me.TextBoxSeven.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxSeven)
        Me.TextBoxSeventeen.Name = "TextBoxSeventeen"
        Me.TextBoxSeventeen.Location = New System.Drawing.Point(2390, 122)
        Me.TextBoxSeventeen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxSeventeen)
        Me.TextBoxSix.Name = "TextBoxSix"
        Me.TextBoxSix.Location = New System.Drawing.Point(2390, 150)
        Me.TextBoxSix.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxSix)
        Me.TextBoxSixteen.Name = "TextBoxSixteen"
        Me.TextBoxSixteen.Location = New System.Drawing.Point(2390, 178)
        Me.TextBoxSixteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxSixteen)
        Me.TextBoxTen.Name = "TextBoxTen"
        Me.TextBoxTen.Location = New System.Drawing.Point(2390, 206)
        Me.TextBoxTen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxTen)
        Me.TextBoxThirteen.Name = "TextBoxThirteen"
        Me.TextBoxThirteen.Location = New System.Drawing.Point(2390, 234)
        Me.TextBoxThirteen.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxThirteen)
        Me.TextBoxThree.Name = "TextBoxThree"
        Me.TextBoxThree.Location = New System.Drawing.Point(2390, 262)
        Me.TextBoxThree.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxThree)
        Me.TextBoxTwelve.Name = "TextBoxTwelve"
        Me.TextBoxTwelve.Location = New System.Drawing.Point(2390, 290)
        Me.TextBoxTwelve.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxTwelve)
        Me.TextBoxTwo.Name = "TextBoxTwo"
        Me.TextBoxTwo.Location = New System.Drawing.Point(2390, 318)
        Me.TextBoxTwo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBoxTwo)
        Me.ThemeCombo.Name = "ThemeCombo"
        Me.ThemeCombo.Location = New System.Drawing.Point(2390, 346)
        Me.ThemeCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThemeCombo)
        Me.ThemeComboBox.Name = "ThemeComboBox"
        Me.ThemeComboBox.Location = New System.Drawing.Point(2390, 374)
        Me.ThemeComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThemeComboBox)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Location = New System.Drawing.Point(2390, 402)
        Me.TimeLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TimeLabel)
        Me.TimeLabel2.Name = "TimeLabel2"
        Me.TimeLabel2.Location = New System.Drawing.Point(2390, 430)
        Me.TimeLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TimeLabel2)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Location = New System.Drawing.Point(2390, 458)
        Me.TitleLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TitleLabel)
        Me.TitleLabel2.Name = "TitleLabel2"
        Me.TitleLabel2.Location = New System.Drawing.Point(2390, 486)
        Me.TitleLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TitleLabel2)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Location = New System.Drawing.Point(2390, 514)
        Me.TotalLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalLabel)
        Me.TypeCombo.Name = "TypeCombo"
        Me.TypeCombo.Location = New System.Drawing.Point(2390, 542)
        Me.TypeCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TypeCombo)
        Me.UnitCombo.Name = "UnitCombo"
        Me.UnitCombo.Location = New System.Drawing.Point(2390, 570)
        Me.UnitCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.UnitCombo)
        Me.userLabel.Name = "userLabel"
        Me.userLabel.Location = New System.Drawing.Point(2390, 598)
        Me.userLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.userLabel)
        Me.valueLabel.Name = "valueLabel"
        Me.valueLabel.Location = New System.Drawing.Point(2390, 626)
        Me.valueLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.valueLabel)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Location = New System.Drawing.Point(2390, 654)
        Me.VersionLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.VersionLabel)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Location = New System.Drawing.Point(2560, 10)
        Me.WarningLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.WarningLabel)
        Me.WordLabel.Name = "WordLabel"
        Me.WordLabel.Location = New System.Drawing.Point(2560, 38)
        Me.WordLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.WordLabel)
        Me.YearCombo.Name = "YearCombo"
        Me.YearCombo.Location = New System.Drawing.Point(2560, 66)
        Me.YearCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.YearCombo)
        Me.YearComboBox.Name = "YearComboBox"
        Me.YearComboBox.Location = New System.Drawing.Point(2560, 94)
        Me.YearComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.YearComboBox)
        Me.ZoneCombo.Name = "ZoneCombo"
        Me.ZoneCombo.Location = New System.Drawing.Point(2560, 122)
        Me.ZoneCombo.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ZoneCombo)
        Me.ZoneComboBox.Name = "ZoneComboBox"
        Me.ZoneComboBox.Location = New System.Drawing.Point(2560, 150)
        Me.ZoneComboBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ZoneComboBox)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 720)
        Me.Name = "MainForm"
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
