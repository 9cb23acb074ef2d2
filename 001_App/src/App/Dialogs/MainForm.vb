Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Every WithEvents field here keeps its Handles methods bound to whatever object the field
    ''' holds. Assigning a new control moves those handlers from the old object to the new one, and
    ''' setting the field to Nothing unhooks them.
    ''' </summary>
    Friend WithEvents _secondaryTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Value outside the range Minimum..Maximum throws ArgumentOutOfRangeException, so
    ''' clamp counts before assigning them. This applies to all three progress bars.
    ''' </summary>
    Friend WithEvents _thirdProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents _panelSeven As System.Windows.Forms.Panel
    Friend WithEvents _secondProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents _panelSix As System.Windows.Forms.Panel
    ''' <summary>
    ''' Radio buttons exclude each other only inside the same parent container. Moving one into
    ''' another panel or group box changes which set it belongs to.
    ''' </summary>
    Friend WithEvents _radioSeven As System.Windows.Forms.RadioButton
    Friend WithEvents _radioEight As System.Windows.Forms.RadioButton
    Friend WithEvents _exportBox As System.Windows.Forms.TextBox
    Friend WithEvents _selectStatusColorBox As System.Windows.Forms.TextBox
    Friend WithEvents _selectStatusTypeBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One ToolTip serves many controls. Each control's text is set with SetToolTip on this single
    ''' instance.
    ''' </summary>
    Friend WithEvents _toolTip As System.Windows.Forms.ToolTip
    Friend WithEvents _radioNine As System.Windows.Forms.RadioButton
    Friend WithEvents _radioTen As System.Windows.Forms.RadioButton
    Friend WithEvents _radioEleven As System.Windows.Forms.RadioButton
    Friend WithEvents _thirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _secondTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _fourthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _radioTwelve As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' With nothing selected, SelectedIndex is -1 and SelectedItem is Nothing, so check for these
    ''' before reading a choice. This applies to every ComboBox here.
    ''' </summary>
    Friend WithEvents _thirdComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _nineteenthButton As System.Windows.Forms.Button
    Friend WithEvents _firstCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This is the older Windows Forms DataGrid, not DataGridView. It has no CurrentRow property
    ''' and tracks its position through CurrentRowIndex and CurrentCell.
    ''' </summary>
    Friend WithEvents _thirdDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents _twentiethButton As System.Windows.Forms.Button
    Friend WithEvents _fourthDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents _customBox28 As System.Windows.Forms.TextBox
    Friend WithEvents _thirdTabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Shared, so every MainForm in the process uses this one table, and Public, so any code can
    ''' replace or change it. It is Nothing until some code assigns it. A DataTable can take reads
    ''' from several threads at once, but any write from a background thread needs locking.
    ''' </summary>
    Public Shared ResultTable As DataTable
    ''' <summary>
    ''' Shared and Public like ResultTable, so the same rules apply.
    ''' </summary>
    Public Shared ResultTable2 As DataTable
    Friend WithEvents _eighteenthButton As System.Windows.Forms.Button
    Friend WithEvents _secondGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _seventhComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These Shared controls are not WithEvents, so Handles clauses cannot reach them and events
    ''' must be wired with AddHandler. The field points at one form's control. A second MainForm
    ''' sees that same control, and the field keeps pointing at it after its form is disposed, until
    ''' the field is assigned again. The control may only be touched on the thread that created it,
    ''' so other threads must go through Invoke.
    ''' </summary>
    Public Shared FilterBox As TextBox
    Public Shared ResultLabel As Label
    Public Shared StatusLabel As Label
    Public Shared SearchTextBox As TextBox
    Public Shared ReportTextBox As TextBox
    ''' <summary>
    ''' Nothing until assigned. Because it is Shared, its value stays in place when one MainForm
    ''' closes and another opens in the same process.
    ''' </summary>
    Public Shared CurrentFilter As String
    ''' <summary>
    ''' Shared and Public like ResultTable, so the same rules apply.
    ''' </summary>
    Public Shared ResultTable3 As DataTable
    Friend WithEvents _radioThirteen As System.Windows.Forms.RadioButton
    Friend WithEvents _imageButton As VbPowerPack.ImageButton
    Friend WithEvents _radioFive As System.Windows.Forms.RadioButton
    Friend WithEvents _seventhLabel As System.Windows.Forms.Label
    Friend WithEvents _radioFourteen As System.Windows.Forms.RadioButton
    Friend WithEvents _firstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _radioFifteen As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Setting Value outside the range MinDate..MaxDate throws, so check dates read from data
    ''' before assigning them. This applies to all three pickers.
    ''' </summary>
    Friend WithEvents _thirdDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _sixthLabel As System.Windows.Forms.Label
    Friend WithEvents _eighthComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _fifthLabel As System.Windows.Forms.Label
    Friend WithEvents _fourthLabel As System.Windows.Forms.Label
    Friend WithEvents _secondDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _seventeenthButton As System.Windows.Forms.Button
    Friend WithEvents _thirdLabel As System.Windows.Forms.Label
    Friend WithEvents _tenthLabel As System.Windows.Forms.Label
    Friend WithEvents _radioSixteen As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Windows Forms timers tick on the UI thread, so Tick handlers can touch these controls
    ''' directly. A long handler freezes the screen and delays the next tick rather than overlapping
    ''' it. This holds unless the handler pumps messages, for example with Application.DoEvents,
    ''' which lets the handler run again before it finishes. The same applies to every Timer field.
    ''' </summary>
    Friend WithEvents _fifthTimer As System.Windows.Forms.Timer
    Friend WithEvents _ninthComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _firstLabel As System.Windows.Forms.Label
    Friend WithEvents _nineteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _sixthTimer As System.Windows.Forms.Timer
    Friend WithEvents _firstDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents _dialerBox As System.Windows.Forms.TextBox
    Friend WithEvents _eighteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _firstButton As System.Windows.Forms.Button
    Friend WithEvents _panelEight As System.Windows.Forms.Panel
    Friend WithEvents _secondButton As System.Windows.Forms.Button
    Friend WithEvents _mainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents _eleventhTimer As System.Windows.Forms.Timer
    Friend WithEvents _seventeenthLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' FileName is only meaningful when ShowDialog returns DialogResult.OK. After Cancel it still
    ''' holds whatever it held before.
    ''' </summary>
    Friend WithEvents _openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _firstTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _secondLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents _fifthComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _firstProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents _eighthLabel As System.Windows.Forms.Label
    Friend WithEvents _sixteenthButton As System.Windows.Forms.Button
    Friend WithEvents _firstDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _fourthButton As System.Windows.Forms.Button
    Friend WithEvents _dialerFireBox As System.Windows.Forms.TextBox
    Friend WithEvents _portfolioBox As System.Windows.Forms.TextBox
    Friend WithEvents _firstComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _firstTimer As System.Windows.Forms.Timer
    Friend WithEvents _panelNine As System.Windows.Forms.Panel
    Friend WithEvents _fifteenthButton As System.Windows.Forms.Button
    Friend WithEvents _eighthButton As System.Windows.Forms.Button
    Friend WithEvents _secondTimer As System.Windows.Forms.Timer
    Friend WithEvents _fourthComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _sixteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _twelfthTimer As System.Windows.Forms.Timer
    Friend WithEvents _radioTwo As System.Windows.Forms.RadioButton
    Friend WithEvents _thirdTimer As System.Windows.Forms.Timer
    Friend WithEvents _fifteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _dialerIdBox As System.Windows.Forms.TextBox
    Friend WithEvents _ninthLabel As System.Windows.Forms.Label
    Friend WithEvents _firstLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents _fourteenthButton As System.Windows.Forms.Button
    Friend WithEvents _dialerFileNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _radioOne As System.Windows.Forms.RadioButton
    Friend WithEvents _firstGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _dialerFullNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _fullNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerPrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _secondLabel As System.Windows.Forms.Label
    Friend WithEvents _fourteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _sixthComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _thirteenthButton As System.Windows.Forms.Button
    Friend WithEvents _dialerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerOriginalCreditorBox As System.Windows.Forms.TextBox
    Friend WithEvents _thirteenthLabel As System.Windows.Forms.Label
    Friend WithEvents _fourthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _dialerTypeOfDebtBox As System.Windows.Forms.TextBox
    Friend WithEvents _twelfthLabel As System.Windows.Forms.Label
    Friend WithEvents _secondComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _dialerCurrentBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents _twelfthButton As System.Windows.Forms.Button
    Friend WithEvents _dialerOccupationBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerEmployerBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerStatusNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _panelFive As System.Windows.Forms.Panel
    Friend WithEvents _dialerCreditScoreBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerAlertBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerCellPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerWorkPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerBeeperNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _eleventhLabel As System.Windows.Forms.Label
    Friend WithEvents _eleventhButton As System.Windows.Forms.Button
    Friend WithEvents _dialerCd1PrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _tenthButton As System.Windows.Forms.Button
    Friend WithEvents _ninthButton As System.Windows.Forms.Button
    Friend WithEvents _dialerCd1SecondaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _panelFour As System.Windows.Forms.Panel
    Friend WithEvents _dialerCd2PrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _thirdButton As System.Windows.Forms.Button
    Friend WithEvents _dialerCd2SecondaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerJointPrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _dialerJointSecondaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _fifthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fourthTimer As System.Windows.Forms.Timer
    Friend WithEvents _clientBox As System.Windows.Forms.TextBox
    Friend WithEvents _customBox60 As System.Windows.Forms.TextBox
    Friend WithEvents _thirdGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _customBox59 As System.Windows.Forms.TextBox
    Friend WithEvents _seventhButton As System.Windows.Forms.Button
    Friend WithEvents _secondDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents _sixthButton As System.Windows.Forms.Button
    Friend WithEvents _fifthCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _fourthCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _radioThree As System.Windows.Forms.RadioButton
    Friend WithEvents _radioFour As System.Windows.Forms.RadioButton
    Friend WithEvents _tenthTimer As System.Windows.Forms.Timer
    Friend WithEvents _thirteenthTimer As System.Windows.Forms.Timer
    Friend WithEvents _saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents _ninthTimer As System.Windows.Forms.Timer
    Friend WithEvents _eighthTimer As System.Windows.Forms.Timer
    Friend WithEvents _seventhTimer As System.Windows.Forms.Timer
    Friend WithEvents _firstPanel As System.Windows.Forms.Panel
    Friend WithEvents _customBox58 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox57 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox56 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox55 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox54 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox53 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox52 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox51 As System.Windows.Forms.TextBox
    Friend WithEvents _fifthButton As System.Windows.Forms.Button
    Friend WithEvents _customBox50 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox49 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox48 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox47 As System.Windows.Forms.TextBox
    Friend WithEvents _thirdPanel As System.Windows.Forms.Panel
    Friend WithEvents _statusTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents _customBox46 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MainMenu and MenuItem are the older menu classes. A form shows them through its Menu
    ''' property, not MainMenuStrip.
    ''' </summary>
    Friend WithEvents _mainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents _customBox45 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox44 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox43 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox42 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox41 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox40 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox39 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox38 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox37 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox36 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox35 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox34 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox33 As System.Windows.Forms.TextBox
    Friend WithEvents _firstMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _customBox27 As System.Windows.Forms.TextBox
    Friend WithEvents _statusColorBox As System.Windows.Forms.TextBox
    Friend WithEvents _customBox32 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox31 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox30 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox29 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox26 As System.Windows.Forms.TextBox
    Friend WithEvents _secondMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _customBox25 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox24 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox23 As System.Windows.Forms.TextBox
    Friend WithEvents _thirdMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _customBox22 As System.Windows.Forms.TextBox
    Friend WithEvents _secondPanel As System.Windows.Forms.Panel
    Friend WithEvents _idBox As System.Windows.Forms.TextBox
    Friend WithEvents _fourthMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _sixthMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _fifthMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _customBox19 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox20 As System.Windows.Forms.TextBox
    Friend WithEvents _customBox21 As System.Windows.Forms.TextBox
    Friend WithEvents _radioSix As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These follow the Shared-control rules above. ExportSaveDialog is a separate object from
    ''' _saveFileDialog, so settings made on one do not show up on the other.
    ''' </summary>
    Public Shared ExportPathBox As TextBox
    Public Shared ExportSaveDialog As SaveFileDialog
    Public Shared ImportPathBox As TextBox
    ''' <summary>
    ''' Nothing until some code sets it. Check it before opening a file.
    ''' </summary>
    Public Shared ImportFilePath As String
    Friend WithEvents _statusNameBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This field is Nothing until some code assigns it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

#End Region
End Class
End Namespace
