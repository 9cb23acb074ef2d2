Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ' Written for this form, which had no InitializeComponent: the controls its pieces use,
    ' plainly laid out in one scrolling panel.
    Friend WithEvents LayoutPanel As System.Windows.Forms.Panel
    Friend WithEvents RecordGrid As System.Windows.Forms.DataGrid
    Friend WithEvents CollectionsMaxSubccountSubledgerRegistration1 As System.Windows.Forms.DataGrid
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents ApplyButton2 As System.Windows.Forms.Button
    Friend WithEvents ApplyButton3 As System.Windows.Forms.Button
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton1 As System.Windows.Forms.Button
    Friend WithEvents CommandButton2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton3 As System.Windows.Forms.Button
    Friend WithEvents CommandButton4 As System.Windows.Forms.Button
    Friend WithEvents CommandButton5 As System.Windows.Forms.Button
    Friend WithEvents CommandButton6 As System.Windows.Forms.Button
    Friend WithEvents CommandButton7 As System.Windows.Forms.Button
    Friend WithEvents CommandButton8 As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents RefreshButton2 As System.Windows.Forms.Button
    Friend WithEvents ResetButton2 As System.Windows.Forms.Button
    Friend WithEvents ResetButton3 As System.Windows.Forms.Button
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    Friend WithEvents ToolButton1 As System.Windows.Forms.Button
    Friend WithEvents ToolButton2 As System.Windows.Forms.Button
    Friend WithEvents ToolButton3 As System.Windows.Forms.Button
    Friend WithEvents ToolButton4 As System.Windows.Forms.Button
    Friend WithEvents ToolButton5 As System.Windows.Forms.Button
    Friend WithEvents ToolButton6 As System.Windows.Forms.Button
    Friend WithEvents ToolButton7 As System.Windows.Forms.Button
    Friend WithEvents ToolButton8 As System.Windows.Forms.Button
    Friend WithEvents AutoSaveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents CompressCheck As System.Windows.Forms.CheckBox
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LogCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CategoryBox As System.Windows.Forms.ComboBox
    Friend WithEvents CategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ModeComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TypeBox As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents FirstRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton02 As System.Windows.Forms.RadioButton
    Friend WithEvents SecondRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SaveDialog01 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BackupBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents ColorBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNameBox As System.Windows.Forms.TextBox
    Friend WithEvents ConfirmBox As System.Windows.Forms.TextBox
    Friend WithEvents CopyValueBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryBox As System.Windows.Forms.TextBox
    Friend WithEvents DateBox As System.Windows.Forms.TextBox
    Friend WithEvents DelayBox As System.Windows.Forms.TextBox
    Friend WithEvents DepthBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox01 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox02 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox03 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox04 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox05 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox06 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox07 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox08 As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox01 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox02 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox03 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox04 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox05 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox06 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox07 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox08 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox09 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox10 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox01 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox02 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox03 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox04 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox05 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox06 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox07 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox08 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox09 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox10 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox11 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox12 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox13 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox14 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox15 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox16 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox17 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox18 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox19 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox20 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox21 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox22 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox23 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox24 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox25 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox26 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox27 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox28 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox29 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox30 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox31 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox32 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox33 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox34 As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FirstPartBox As System.Windows.Forms.TextBox
    Friend WithEvents FontBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightBox As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox01 As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox02 As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox03 As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox04 As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox05 As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox06 As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox07 As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox08 As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox09 As System.Windows.Forms.TextBox
    Friend WithEvents HistoryBox10 As System.Windows.Forms.TextBox
    Friend WithEvents HostBox As System.Windows.Forms.TextBox
    Friend WithEvents InputBox01 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox02 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox03 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox04 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox05 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox06 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox07 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox08 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox09 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox10 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox11 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox12 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox13 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox14 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox15 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox16 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox17 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox19 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox20 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox21 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox22 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox23 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox24 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox25 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox26 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox27 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox28 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox29 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox30 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox31 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox32 As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeywordBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox As System.Windows.Forms.TextBox
    Friend WithEvents LeadBox01 As System.Windows.Forms.TextBox
    Friend WithEvents LeadBox02 As System.Windows.Forms.TextBox
    Friend WithEvents LevelBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitBox As System.Windows.Forms.TextBox
    Friend WithEvents LogTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemoBox As System.Windows.Forms.TextBox
    Friend WithEvents MiddlePartBox As System.Windows.Forms.TextBox
    Friend WithEvents ModeBox As System.Windows.Forms.TextBox
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents NameBox2 As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumberPrefixBox As System.Windows.Forms.TextBox
    Friend WithEvents OfficerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OffsetBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox01 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox02 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox03 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox04 As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents PathBox As System.Windows.Forms.TextBox
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhysicalAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PortBox As System.Windows.Forms.TextBox
    Friend WithEvents PrefixBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrimaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceBox As System.Windows.Forms.TextBox
    Friend WithEvents RegNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegionBox As System.Windows.Forms.TextBox
    Friend WithEvents RepeatValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ReplaceValueBox As System.Windows.Forms.TextBox
    Friend WithEvents RetryBox As System.Windows.Forms.TextBox
    Friend WithEvents ScaleBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SequenceStartBox As System.Windows.Forms.TextBox
    Friend WithEvents SizeBox As System.Windows.Forms.TextBox
    Friend WithEvents Slot02 As System.Windows.Forms.TextBox
    Friend WithEvents Slot03 As System.Windows.Forms.TextBox
    Friend WithEvents Slot04 As System.Windows.Forms.TextBox
    Friend WithEvents Slot05 As System.Windows.Forms.TextBox
    Friend WithEvents Slot07 As System.Windows.Forms.TextBox
    Friend WithEvents Slot08 As System.Windows.Forms.TextBox
    Friend WithEvents Slot09 As System.Windows.Forms.TextBox
    Friend WithEvents Slot10 As System.Windows.Forms.TextBox
    Friend WithEvents Slot11 As System.Windows.Forms.TextBox
    Friend WithEvents Slot12 As System.Windows.Forms.TextBox
    Friend WithEvents Slot13 As System.Windows.Forms.TextBox
    Friend WithEvents Slot14 As System.Windows.Forms.TextBox
    Friend WithEvents Slot15 As System.Windows.Forms.TextBox
    Friend WithEvents Slot16 As System.Windows.Forms.TextBox
    Friend WithEvents Slot17 As System.Windows.Forms.TextBox
    Friend WithEvents Slot18 As System.Windows.Forms.TextBox
    Friend WithEvents Slot19 As System.Windows.Forms.TextBox
    Friend WithEvents Slot20 As System.Windows.Forms.TextBox
    Friend WithEvents Slot21 As System.Windows.Forms.TextBox
    Friend WithEvents Slot22 As System.Windows.Forms.TextBox
    Friend WithEvents Slot23 As System.Windows.Forms.TextBox
    Friend WithEvents Slot24 As System.Windows.Forms.TextBox
    Friend WithEvents Slot25 As System.Windows.Forms.TextBox
    Friend WithEvents Slot26 As System.Windows.Forms.TextBox
    Friend WithEvents Slot27 As System.Windows.Forms.TextBox
    Friend WithEvents Slot28 As System.Windows.Forms.TextBox
    Friend WithEvents Slot29 As System.Windows.Forms.TextBox
    Friend WithEvents Slot30 As System.Windows.Forms.TextBox
    Friend WithEvents Slot31 As System.Windows.Forms.TextBox
    Friend WithEvents Slot32 As System.Windows.Forms.TextBox
    Friend WithEvents Slot33 As System.Windows.Forms.TextBox
    Friend WithEvents Slot34 As System.Windows.Forms.TextBox
    Friend WithEvents Slot35 As System.Windows.Forms.TextBox
    Friend WithEvents Slot36 As System.Windows.Forms.TextBox
    Friend WithEvents Slot37 As System.Windows.Forms.TextBox
    Friend WithEvents Slot38 As System.Windows.Forms.TextBox
    Friend WithEvents SortBox As System.Windows.Forms.TextBox
    Friend WithEvents SourceBox As System.Windows.Forms.TextBox
    Friend WithEvents StartNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusBox As System.Windows.Forms.TextBox
    Friend WithEvents StyleBox As System.Windows.Forms.TextBox
    Friend WithEvents SuffixBox As System.Windows.Forms.TextBox
    Friend WithEvents TagsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TertiaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox08 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox09 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TimeoutBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox As System.Windows.Forms.TextBox
    Friend WithEvents UserBox As System.Windows.Forms.TextBox
    Friend WithEvents UserBox2 As System.Windows.Forms.TextBox
    Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoSaveTimer As System.Windows.Forms.Timer
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
    Friend WithEvents PollTimer As System.Windows.Forms.Timer
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents Timer01 As System.Windows.Forms.Timer
    Friend WithEvents Timer02 As System.Windows.Forms.Timer
    Friend WithEvents Timer03 As System.Windows.Forms.Timer
    Friend WithEvents Timer04 As System.Windows.Forms.Timer
    Friend WithEvents ToolsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents RecentMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FirstMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FileMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ClearMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FifteenthMenuItem As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.ToolsMenuItem = New System.Windows.Forms.MenuItem
        Me.RecentMenuItem = New System.Windows.Forms.MenuItem
        Me.FirstMenuItem = New System.Windows.Forms.MenuItem
        Me.FileMenuItem = New System.Windows.Forms.MenuItem
        Me.ClearMenuItem = New System.Windows.Forms.MenuItem
        Me.FifteenthMenuItem = New System.Windows.Forms.MenuItem
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ToolsMenuItem, Me.RecentMenuItem, Me.FirstMenuItem, Me.FileMenuItem, Me.ClearMenuItem, Me.FifteenthMenuItem})
        Me.ToolsMenuItem.Text = "ToolsMenuItem"
        Me.RecentMenuItem.Text = "RecentMenuItem"
        Me.FirstMenuItem.Text = "FirstMenuItem"
        Me.FileMenuItem.Text = "FileMenuItem"
        Me.ClearMenuItem.Text = "ClearMenuItem"
        Me.ClearMenuItem.Visible = False
        Me.FifteenthMenuItem.Text = "FifteenthMenuItem"
        Me.LayoutPanel = New System.Windows.Forms.Panel
        Me.RecordGrid = New System.Windows.Forms.DataGrid
        Me.CollectionsMaxSubccountSubledgerRegistration1 = New System.Windows.Forms.DataGrid
        Me.OrdersGrid = New System.Windows.Forms.DataGrid
        Me.ItemsGrid = New System.Windows.Forms.DataGrid
        Me.ActionButton = New System.Windows.Forms.Button
        Me.ApplyButton2 = New System.Windows.Forms.Button
        Me.ApplyButton3 = New System.Windows.Forms.Button
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.CancelButton2 = New System.Windows.Forms.Button
        Me.CommandButton1 = New System.Windows.Forms.Button
        Me.CommandButton2 = New System.Windows.Forms.Button
        Me.CommandButton3 = New System.Windows.Forms.Button
        Me.CommandButton4 = New System.Windows.Forms.Button
        Me.CommandButton5 = New System.Windows.Forms.Button
        Me.CommandButton6 = New System.Windows.Forms.Button
        Me.CommandButton7 = New System.Windows.Forms.Button
        Me.CommandButton8 = New System.Windows.Forms.Button
        Me.ConfirmButton = New System.Windows.Forms.Button
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.EditButton = New System.Windows.Forms.Button
        Me.OkButton = New System.Windows.Forms.Button
        Me.PrimaryButton = New System.Windows.Forms.Button
        Me.RefreshButton2 = New System.Windows.Forms.Button
        Me.ResetButton2 = New System.Windows.Forms.Button
        Me.ResetButton3 = New System.Windows.Forms.Button
        Me.SubmitButton = New System.Windows.Forms.Button
        Me.ToolButton1 = New System.Windows.Forms.Button
        Me.ToolButton2 = New System.Windows.Forms.Button
        Me.ToolButton3 = New System.Windows.Forms.Button
        Me.ToolButton4 = New System.Windows.Forms.Button
        Me.ToolButton5 = New System.Windows.Forms.Button
        Me.ToolButton6 = New System.Windows.Forms.Button
        Me.ToolButton7 = New System.Windows.Forms.Button
        Me.ToolButton8 = New System.Windows.Forms.Button
        Me.AutoSaveCheck = New System.Windows.Forms.CheckBox
        Me.CheckBox02 = New System.Windows.Forms.CheckBox
        Me.CompressCheck = New System.Windows.Forms.CheckBox
        Me.EnableCheck = New System.Windows.Forms.CheckBox
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox
        Me.LogCheck = New System.Windows.Forms.CheckBox
        Me.CategoryBox = New System.Windows.Forms.ComboBox
        Me.CategoryComboBox = New System.Windows.Forms.ComboBox
        Me.ModeComboBox = New System.Windows.Forms.ComboBox
        Me.ModeComboBox2 = New System.Windows.Forms.ComboBox
        Me.TypeBox = New System.Windows.Forms.ComboBox
        Me.ErrorLabel = New System.Windows.Forms.Label
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.FirstRadio = New System.Windows.Forms.RadioButton
        Me.RadioButton02 = New System.Windows.Forms.RadioButton
        Me.SecondRadio = New System.Windows.Forms.RadioButton
        Me.SaveDialog01 = New System.Windows.Forms.SaveFileDialog
        Me.AmountTextBox = New System.Windows.Forms.TextBox
        Me.BackupBox = New System.Windows.Forms.TextBox
        Me.CodeBox = New System.Windows.Forms.TextBox
        Me.ColorBox = New System.Windows.Forms.TextBox
        Me.CommentBox = New System.Windows.Forms.TextBox
        Me.CompanyNameBox = New System.Windows.Forms.TextBox
        Me.ConfirmBox = New System.Windows.Forms.TextBox
        Me.CopyValueBox = New System.Windows.Forms.TextBox
        Me.CountryBox = New System.Windows.Forms.TextBox
        Me.DateBox = New System.Windows.Forms.TextBox
        Me.DelayBox = New System.Windows.Forms.TextBox
        Me.DepthBox = New System.Windows.Forms.TextBox
        Me.DetailBox01 = New System.Windows.Forms.TextBox
        Me.DetailBox02 = New System.Windows.Forms.TextBox
        Me.DetailBox03 = New System.Windows.Forms.TextBox
        Me.DetailBox04 = New System.Windows.Forms.TextBox
        Me.DetailBox05 = New System.Windows.Forms.TextBox
        Me.DetailBox06 = New System.Windows.Forms.TextBox
        Me.DetailBox07 = New System.Windows.Forms.TextBox
        Me.DetailBox08 = New System.Windows.Forms.TextBox
        Me.EmailBox = New System.Windows.Forms.TextBox
        Me.EmailBox2 = New System.Windows.Forms.TextBox
        Me.ExtraBox01 = New System.Windows.Forms.TextBox
        Me.ExtraBox02 = New System.Windows.Forms.TextBox
        Me.ExtraBox03 = New System.Windows.Forms.TextBox
        Me.ExtraBox04 = New System.Windows.Forms.TextBox
        Me.ExtraBox05 = New System.Windows.Forms.TextBox
        Me.ExtraBox06 = New System.Windows.Forms.TextBox
        Me.ExtraBox07 = New System.Windows.Forms.TextBox
        Me.ExtraBox08 = New System.Windows.Forms.TextBox
        Me.ExtraBox09 = New System.Windows.Forms.TextBox
        Me.ExtraBox10 = New System.Windows.Forms.TextBox
        Me.FieldBox01 = New System.Windows.Forms.TextBox
        Me.FieldBox02 = New System.Windows.Forms.TextBox
        Me.FieldBox03 = New System.Windows.Forms.TextBox
        Me.FieldBox04 = New System.Windows.Forms.TextBox
        Me.FieldBox05 = New System.Windows.Forms.TextBox
        Me.FieldBox06 = New System.Windows.Forms.TextBox
        Me.FieldBox07 = New System.Windows.Forms.TextBox
        Me.FieldBox08 = New System.Windows.Forms.TextBox
        Me.FieldBox09 = New System.Windows.Forms.TextBox
        Me.FieldBox10 = New System.Windows.Forms.TextBox
        Me.FieldBox11 = New System.Windows.Forms.TextBox
        Me.FieldBox12 = New System.Windows.Forms.TextBox
        Me.FieldBox13 = New System.Windows.Forms.TextBox
        Me.FieldBox14 = New System.Windows.Forms.TextBox
        Me.FieldBox15 = New System.Windows.Forms.TextBox
        Me.FieldBox16 = New System.Windows.Forms.TextBox
        Me.FieldBox17 = New System.Windows.Forms.TextBox
        Me.FieldBox18 = New System.Windows.Forms.TextBox
        Me.FieldBox19 = New System.Windows.Forms.TextBox
        Me.FieldBox20 = New System.Windows.Forms.TextBox
        Me.FieldBox21 = New System.Windows.Forms.TextBox
        Me.FieldBox22 = New System.Windows.Forms.TextBox
        Me.FieldBox23 = New System.Windows.Forms.TextBox
        Me.FieldBox24 = New System.Windows.Forms.TextBox
        Me.FieldBox25 = New System.Windows.Forms.TextBox
        Me.FieldBox26 = New System.Windows.Forms.TextBox
        Me.FieldBox27 = New System.Windows.Forms.TextBox
        Me.FieldBox28 = New System.Windows.Forms.TextBox
        Me.FieldBox29 = New System.Windows.Forms.TextBox
        Me.FieldBox30 = New System.Windows.Forms.TextBox
        Me.FieldBox31 = New System.Windows.Forms.TextBox
        Me.FieldBox32 = New System.Windows.Forms.TextBox
        Me.FieldBox33 = New System.Windows.Forms.TextBox
        Me.FieldBox34 = New System.Windows.Forms.TextBox
        Me.FilterBox = New System.Windows.Forms.TextBox
        Me.FilterBox2 = New System.Windows.Forms.TextBox
        Me.FirstPartBox = New System.Windows.Forms.TextBox
        Me.FontBox = New System.Windows.Forms.TextBox
        Me.HeightBox = New System.Windows.Forms.TextBox
        Me.HistoryBox01 = New System.Windows.Forms.TextBox
        Me.HistoryBox02 = New System.Windows.Forms.TextBox
        Me.HistoryBox03 = New System.Windows.Forms.TextBox
        Me.HistoryBox04 = New System.Windows.Forms.TextBox
        Me.HistoryBox05 = New System.Windows.Forms.TextBox
        Me.HistoryBox06 = New System.Windows.Forms.TextBox
        Me.HistoryBox07 = New System.Windows.Forms.TextBox
        Me.HistoryBox08 = New System.Windows.Forms.TextBox
        Me.HistoryBox09 = New System.Windows.Forms.TextBox
        Me.HistoryBox10 = New System.Windows.Forms.TextBox
        Me.HostBox = New System.Windows.Forms.TextBox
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
        Me.InputTextBox = New System.Windows.Forms.TextBox
        Me.KeywordBox = New System.Windows.Forms.TextBox
        Me.LabelBox = New System.Windows.Forms.TextBox
        Me.LeadBox01 = New System.Windows.Forms.TextBox
        Me.LeadBox02 = New System.Windows.Forms.TextBox
        Me.LevelBox = New System.Windows.Forms.TextBox
        Me.LimitBox = New System.Windows.Forms.TextBox
        Me.LogTextBox = New System.Windows.Forms.TextBox
        Me.MemoBox = New System.Windows.Forms.TextBox
        Me.MiddlePartBox = New System.Windows.Forms.TextBox
        Me.ModeBox = New System.Windows.Forms.TextBox
        Me.NameBox = New System.Windows.Forms.TextBox
        Me.NameBox2 = New System.Windows.Forms.TextBox
        Me.NoteBox = New System.Windows.Forms.TextBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.NumberPrefixBox = New System.Windows.Forms.TextBox
        Me.OfficerNameTextBox = New System.Windows.Forms.TextBox
        Me.OffsetBox = New System.Windows.Forms.TextBox
        Me.OptionBox01 = New System.Windows.Forms.TextBox
        Me.OptionBox02 = New System.Windows.Forms.TextBox
        Me.OptionBox03 = New System.Windows.Forms.TextBox
        Me.OptionBox04 = New System.Windows.Forms.TextBox
        Me.PasswordBox = New System.Windows.Forms.TextBox
        Me.PathBox = New System.Windows.Forms.TextBox
        Me.PathTextBox = New System.Windows.Forms.TextBox
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.PhoneBox2 = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.PhysicalAddressTextBox = New System.Windows.Forms.TextBox
        Me.PortBox = New System.Windows.Forms.TextBox
        Me.PrefixBox = New System.Windows.Forms.TextBox
        Me.PriceBox = New System.Windows.Forms.TextBox
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.PrimaryTextBox = New System.Windows.Forms.TextBox
        Me.QuantityBox = New System.Windows.Forms.TextBox
        Me.QuantityTextBox = New System.Windows.Forms.TextBox
        Me.ReferenceBox = New System.Windows.Forms.TextBox
        Me.RegNoTextBox = New System.Windows.Forms.TextBox
        Me.RegionBox = New System.Windows.Forms.TextBox
        Me.RepeatValueBox = New System.Windows.Forms.TextBox
        Me.ReplaceValueBox = New System.Windows.Forms.TextBox
        Me.RetryBox = New System.Windows.Forms.TextBox
        Me.ScaleBox = New System.Windows.Forms.TextBox
        Me.SearchTextBox = New System.Windows.Forms.TextBox
        Me.SecondaryTextBox = New System.Windows.Forms.TextBox
        Me.SequenceStartBox = New System.Windows.Forms.TextBox
        Me.SizeBox = New System.Windows.Forms.TextBox
        Me.Slot02 = New System.Windows.Forms.TextBox
        Me.Slot03 = New System.Windows.Forms.TextBox
        Me.Slot04 = New System.Windows.Forms.TextBox
        Me.Slot05 = New System.Windows.Forms.TextBox
        Me.Slot07 = New System.Windows.Forms.TextBox
        Me.Slot08 = New System.Windows.Forms.TextBox
        Me.Slot09 = New System.Windows.Forms.TextBox
        Me.Slot10 = New System.Windows.Forms.TextBox
        Me.Slot11 = New System.Windows.Forms.TextBox
        Me.Slot12 = New System.Windows.Forms.TextBox
        Me.Slot13 = New System.Windows.Forms.TextBox
        Me.Slot14 = New System.Windows.Forms.TextBox
        Me.Slot15 = New System.Windows.Forms.TextBox
        Me.Slot16 = New System.Windows.Forms.TextBox
        Me.Slot17 = New System.Windows.Forms.TextBox
        Me.Slot18 = New System.Windows.Forms.TextBox
        Me.Slot19 = New System.Windows.Forms.TextBox
        Me.Slot20 = New System.Windows.Forms.TextBox
        Me.Slot21 = New System.Windows.Forms.TextBox
        Me.Slot22 = New System.Windows.Forms.TextBox
        Me.Slot23 = New System.Windows.Forms.TextBox
        Me.Slot24 = New System.Windows.Forms.TextBox
        Me.Slot25 = New System.Windows.Forms.TextBox
        Me.Slot26 = New System.Windows.Forms.TextBox
        Me.Slot27 = New System.Windows.Forms.TextBox
        Me.Slot28 = New System.Windows.Forms.TextBox
        Me.Slot29 = New System.Windows.Forms.TextBox
        Me.Slot30 = New System.Windows.Forms.TextBox
        Me.Slot31 = New System.Windows.Forms.TextBox
        Me.Slot32 = New System.Windows.Forms.TextBox
        Me.Slot33 = New System.Windows.Forms.TextBox
        Me.Slot34 = New System.Windows.Forms.TextBox
        Me.Slot35 = New System.Windows.Forms.TextBox
        Me.Slot36 = New System.Windows.Forms.TextBox
        Me.Slot37 = New System.Windows.Forms.TextBox
        Me.Slot38 = New System.Windows.Forms.TextBox
        Me.SortBox = New System.Windows.Forms.TextBox
        Me.SourceBox = New System.Windows.Forms.TextBox
        Me.StartNumberBox = New System.Windows.Forms.TextBox
        Me.StatusBox = New System.Windows.Forms.TextBox
        Me.StyleBox = New System.Windows.Forms.TextBox
        Me.SuffixBox = New System.Windows.Forms.TextBox
        Me.TagsTextBox = New System.Windows.Forms.TextBox
        Me.TertiaryTextBox = New System.Windows.Forms.TextBox
        Me.TextBox01 = New System.Windows.Forms.TextBox
        Me.TextBox02 = New System.Windows.Forms.TextBox
        Me.TextBox03 = New System.Windows.Forms.TextBox
        Me.TextBox04 = New System.Windows.Forms.TextBox
        Me.TextBox05 = New System.Windows.Forms.TextBox
        Me.TextBox06 = New System.Windows.Forms.TextBox
        Me.TextBox07 = New System.Windows.Forms.TextBox
        Me.TextBox08 = New System.Windows.Forms.TextBox
        Me.TextBox09 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TimeoutBox = New System.Windows.Forms.TextBox
        Me.TotalBox = New System.Windows.Forms.TextBox
        Me.UserBox = New System.Windows.Forms.TextBox
        Me.UserBox2 = New System.Windows.Forms.TextBox
        Me.UserTextBox = New System.Windows.Forms.TextBox
        Me.WidthBox = New System.Windows.Forms.TextBox
        Me.AutoSaveTimer = New System.Windows.Forms.Timer(Me._components)
        Me.ClockTimer = New System.Windows.Forms.Timer(Me._components)
        Me.PollTimer = New System.Windows.Forms.Timer(Me._components)
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.Timer01 = New System.Windows.Forms.Timer(Me._components)
        Me.Timer02 = New System.Windows.Forms.Timer(Me._components)
        Me.Timer03 = New System.Windows.Forms.Timer(Me._components)
        Me.Timer04 = New System.Windows.Forms.Timer(Me._components)
        Me.TITLEBOX = New System.Windows.Forms.TextBox
        Me.FIRSTNAMEBOX = New System.Windows.Forms.TextBox
        Me.LASTNAMEBOX = New System.Windows.Forms.TextBox
        Me.ADDRESSBOX = New System.Windows.Forms.TextBox
        Me.CITYBOX = New System.Windows.Forms.TextBox
        Me.ZIPBOX = New System.Windows.Forms.TextBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.ResetButton = New System.Windows.Forms.Button
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker
        Me.SearchButton = New System.Windows.Forms.Button
        Me.DueDatePicker = New System.Windows.Forms.DateTimePicker
        Me.CloseButton = New System.Windows.Forms.Button
        Me.ExportButton = New System.Windows.Forms.Button
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.FilterTextBox = New System.Windows.Forms.TextBox
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.ApplyButton = New System.Windows.Forms.Button
        Me.CommentTextBox = New System.Windows.Forms.TextBox
        '
        'RecordGrid
        '
        Me.RecordGrid.Location = New System.Drawing.Point(8, 8)
        Me.RecordGrid.Name = "RecordGrid"
        Me.RecordGrid.Size = New System.Drawing.Size(322, 120)
        Me.LayoutPanel.Controls.Add(Me.RecordGrid)
        '
        'CollectionsMaxSubccountSubledgerRegistration1
        '
        Me.CollectionsMaxSubccountSubledgerRegistration1.Location = New System.Drawing.Point(8, 148)
        Me.CollectionsMaxSubccountSubledgerRegistration1.Name = "CollectionsMaxSubccountSubledgerRegistration1"
        Me.CollectionsMaxSubccountSubledgerRegistration1.Size = New System.Drawing.Size(322, 120)
        Me.LayoutPanel.Controls.Add(Me.CollectionsMaxSubccountSubledgerRegistration1)
        '
        'OrdersGrid
        '
        Me.OrdersGrid.Location = New System.Drawing.Point(8, 288)
        Me.OrdersGrid.Name = "OrdersGrid"
        Me.OrdersGrid.Size = New System.Drawing.Size(322, 120)
        Me.LayoutPanel.Controls.Add(Me.OrdersGrid)
        '
        'ItemsGrid
        '
        Me.ItemsGrid.Location = New System.Drawing.Point(8, 428)
        Me.ItemsGrid.Name = "ItemsGrid"
        Me.ItemsGrid.Size = New System.Drawing.Size(322, 120)
        Me.LayoutPanel.Controls.Add(Me.ItemsGrid)
        '
        'ActionButton
        '
        Me.ActionButton.Location = New System.Drawing.Point(8, 568)
        Me.ActionButton.Name = "ActionButton"
        Me.ActionButton.Text = "ActionButton"
        Me.ActionButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ActionButton)
        '
        'ApplyButton2
        '
        Me.ApplyButton2.Location = New System.Drawing.Point(173, 568)
        Me.ApplyButton2.Name = "ApplyButton2"
        Me.ApplyButton2.Text = "ApplyButton2"
        Me.ApplyButton2.Enabled = False
        Me.ApplyButton2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ApplyButton2)
        '
        'ApplyButton3
        '
        Me.ApplyButton3.Location = New System.Drawing.Point(338, 568)
        Me.ApplyButton3.Name = "ApplyButton3"
        Me.ApplyButton3.Text = "ApplyButton3"
        Me.ApplyButton3.Enabled = False
        Me.ApplyButton3.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ApplyButton3)
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(503, 568)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Text = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.BrowseButton)
        '
        'CancelButton2
        '
        Me.CancelButton2.Location = New System.Drawing.Point(668, 568)
        Me.CancelButton2.Name = "CancelButton2"
        Me.CancelButton2.Text = "CancelButton2"
        Me.CancelButton2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CancelButton2)
        '
        'CommandButton1
        '
        Me.CommandButton1.Location = New System.Drawing.Point(833, 568)
        Me.CommandButton1.Name = "CommandButton1"
        Me.CommandButton1.Text = "CommandButton1"
        Me.CommandButton1.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommandButton1)
        '
        'CommandButton2
        '
        Me.CommandButton2.Location = New System.Drawing.Point(8, 596)
        Me.CommandButton2.Name = "CommandButton2"
        Me.CommandButton2.Text = "CommandButton2"
        Me.CommandButton2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommandButton2)
        '
        'CommandButton3
        '
        Me.CommandButton3.Location = New System.Drawing.Point(173, 596)
        Me.CommandButton3.Name = "CommandButton3"
        Me.CommandButton3.Text = "CommandButton3"
        Me.CommandButton3.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommandButton3)
        '
        'CommandButton4
        '
        Me.CommandButton4.Location = New System.Drawing.Point(338, 596)
        Me.CommandButton4.Name = "CommandButton4"
        Me.CommandButton4.Text = "CommandButton4"
        Me.CommandButton4.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommandButton4)
        '
        'CommandButton5
        '
        Me.CommandButton5.Location = New System.Drawing.Point(503, 596)
        Me.CommandButton5.Name = "CommandButton5"
        Me.CommandButton5.Text = "CommandButton5"
        Me.CommandButton5.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommandButton5)
        '
        'CommandButton6
        '
        Me.CommandButton6.Location = New System.Drawing.Point(668, 596)
        Me.CommandButton6.Name = "CommandButton6"
        Me.CommandButton6.Text = "CommandButton6"
        Me.CommandButton6.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommandButton6)
        '
        'CommandButton7
        '
        Me.CommandButton7.Location = New System.Drawing.Point(833, 596)
        Me.CommandButton7.Name = "CommandButton7"
        Me.CommandButton7.Text = "CommandButton7"
        Me.CommandButton7.Enabled = False
        Me.CommandButton7.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommandButton7)
        '
        'CommandButton8
        '
        Me.CommandButton8.Location = New System.Drawing.Point(8, 624)
        Me.CommandButton8.Name = "CommandButton8"
        Me.CommandButton8.Text = "CommandButton8"
        Me.CommandButton8.Enabled = False
        Me.CommandButton8.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommandButton8)
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Location = New System.Drawing.Point(173, 624)
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Text = "ConfirmButton"
        Me.ConfirmButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ConfirmButton)
        '
        'DeleteButton
        '
        Me.DeleteButton.Location = New System.Drawing.Point(338, 624)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Text = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DeleteButton)
        '
        'EditButton
        '
        Me.EditButton.Location = New System.Drawing.Point(503, 624)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Text = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.EditButton)
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(668, 624)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Text = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.OkButton)
        '
        'PrimaryButton
        '
        Me.PrimaryButton.Location = New System.Drawing.Point(833, 624)
        Me.PrimaryButton.Name = "PrimaryButton"
        Me.PrimaryButton.Text = "PrimaryButton"
        Me.PrimaryButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PrimaryButton)
        '
        'RefreshButton2
        '
        Me.RefreshButton2.Location = New System.Drawing.Point(8, 652)
        Me.RefreshButton2.Name = "RefreshButton2"
        Me.RefreshButton2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.RefreshButton2)
        '
        'ResetButton2
        '
        Me.ResetButton2.Location = New System.Drawing.Point(173, 652)
        Me.ResetButton2.Name = "ResetButton2"
        Me.ResetButton2.Text = "ResetButton2"
        Me.ResetButton2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ResetButton2)
        '
        'ResetButton3
        '
        Me.ResetButton3.Location = New System.Drawing.Point(338, 652)
        Me.ResetButton3.Name = "ResetButton3"
        Me.ResetButton3.Text = "ResetButton3"
        Me.ResetButton3.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ResetButton3)
        '
        'SubmitButton
        '
        Me.SubmitButton.Location = New System.Drawing.Point(503, 652)
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.Text = "SubmitButton"
        Me.SubmitButton.Enabled = False
        Me.SubmitButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SubmitButton)
        '
        'ToolButton1
        '
        Me.ToolButton1.Location = New System.Drawing.Point(668, 652)
        Me.ToolButton1.Name = "ToolButton1"
        Me.ToolButton1.Text = "ToolButton1"
        Me.ToolButton1.Enabled = False
        Me.ToolButton1.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ToolButton1)
        '
        'ToolButton2
        '
        Me.ToolButton2.Location = New System.Drawing.Point(833, 652)
        Me.ToolButton2.Name = "ToolButton2"
        Me.ToolButton2.Text = "ToolButton2"
        Me.ToolButton2.Enabled = False
        Me.ToolButton2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ToolButton2)
        '
        'ToolButton3
        '
        Me.ToolButton3.Location = New System.Drawing.Point(8, 680)
        Me.ToolButton3.Name = "ToolButton3"
        Me.ToolButton3.Text = "ToolButton3"
        Me.ToolButton3.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ToolButton3)
        '
        'ToolButton4
        '
        Me.ToolButton4.Location = New System.Drawing.Point(173, 680)
        Me.ToolButton4.Name = "ToolButton4"
        Me.ToolButton4.Text = "ToolButton4"
        Me.ToolButton4.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ToolButton4)
        '
        'ToolButton5
        '
        Me.ToolButton5.Location = New System.Drawing.Point(338, 680)
        Me.ToolButton5.Name = "ToolButton5"
        Me.ToolButton5.Text = "ToolButton5"
        Me.ToolButton5.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ToolButton5)
        '
        'ToolButton6
        '
        Me.ToolButton6.Location = New System.Drawing.Point(503, 680)
        Me.ToolButton6.Name = "ToolButton6"
        Me.ToolButton6.Text = "ToolButton6"
        Me.ToolButton6.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ToolButton6)
        '
        'ToolButton7
        '
        Me.ToolButton7.Location = New System.Drawing.Point(668, 680)
        Me.ToolButton7.Name = "ToolButton7"
        Me.ToolButton7.Text = "ToolButton7"
        Me.ToolButton7.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ToolButton7)
        '
        'ToolButton8
        '
        Me.ToolButton8.Location = New System.Drawing.Point(833, 680)
        Me.ToolButton8.Name = "ToolButton8"
        Me.ToolButton8.Text = "ToolButton8"
        Me.ToolButton8.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ToolButton8)
        '
        'AutoSaveCheck
        '
        Me.AutoSaveCheck.Location = New System.Drawing.Point(8, 708)
        Me.AutoSaveCheck.Name = "AutoSaveCheck"
        Me.AutoSaveCheck.Text = "AutoSaveCheck"
        Me.AutoSaveCheck.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.AutoSaveCheck)
        '
        'CheckBox02
        '
        Me.CheckBox02.Location = New System.Drawing.Point(173, 708)
        Me.CheckBox02.Name = "CheckBox02"
        Me.CheckBox02.Text = "CheckBox02"
        Me.CheckBox02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CheckBox02)
        '
        'CompressCheck
        '
        Me.CompressCheck.Location = New System.Drawing.Point(338, 708)
        Me.CompressCheck.Name = "CompressCheck"
        Me.CompressCheck.Text = "CompressCheck"
        Me.CompressCheck.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CompressCheck)
        '
        'EnableCheck
        '
        Me.EnableCheck.Location = New System.Drawing.Point(503, 708)
        Me.EnableCheck.Name = "EnableCheck"
        Me.EnableCheck.Text = "EnableCheck"
        Me.EnableCheck.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.EnableCheck)
        '
        'EnableCheckBox
        '
        Me.EnableCheckBox.Location = New System.Drawing.Point(668, 708)
        Me.EnableCheckBox.Name = "EnableCheckBox"
        Me.EnableCheckBox.Text = "EnableCheckBox"
        Me.EnableCheckBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.EnableCheckBox)
        '
        'LogCheck
        '
        Me.LogCheck.Location = New System.Drawing.Point(833, 708)
        Me.LogCheck.Name = "LogCheck"
        Me.LogCheck.Text = "LogCheck"
        Me.LogCheck.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.LogCheck)
        '
        'CategoryBox
        '
        Me.CategoryBox.Location = New System.Drawing.Point(8, 736)
        Me.CategoryBox.Name = "CategoryBox"
        Me.CategoryBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CategoryBox)
        '
        'CategoryComboBox
        '
        Me.CategoryComboBox.Location = New System.Drawing.Point(173, 736)
        Me.CategoryComboBox.Name = "CategoryComboBox"
        Me.CategoryComboBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CategoryComboBox)
        '
        'ModeComboBox
        '
        Me.ModeComboBox.Location = New System.Drawing.Point(338, 736)
        Me.ModeComboBox.Name = "ModeComboBox"
        Me.ModeComboBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ModeComboBox)
        '
        'ModeComboBox2
        '
        Me.ModeComboBox2.Location = New System.Drawing.Point(503, 736)
        Me.ModeComboBox2.Name = "ModeComboBox2"
        Me.ModeComboBox2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ModeComboBox2)
        '
        'TypeBox
        '
        Me.TypeBox.Location = New System.Drawing.Point(668, 736)
        Me.TypeBox.Name = "TypeBox"
        Me.TypeBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TypeBox)
        '
        'ErrorLabel
        '
        Me.ErrorLabel.Location = New System.Drawing.Point(833, 736)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ErrorLabel)
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(8, 764)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ProgressBar)
        '
        'FirstRadio
        '
        Me.FirstRadio.Location = New System.Drawing.Point(173, 764)
        Me.FirstRadio.Name = "FirstRadio"
        Me.FirstRadio.Text = "FirstRadio"
        Me.FirstRadio.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FirstRadio)
        '
        'RadioButton02
        '
        Me.RadioButton02.Location = New System.Drawing.Point(338, 764)
        Me.RadioButton02.Name = "RadioButton02"
        Me.RadioButton02.Text = "RadioButton02"
        Me.RadioButton02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.RadioButton02)
        '
        'SecondRadio
        '
        Me.SecondRadio.Location = New System.Drawing.Point(503, 764)
        Me.SecondRadio.Name = "SecondRadio"
        Me.SecondRadio.Text = "SecondRadio"
        Me.SecondRadio.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SecondRadio)
        '
        'AmountTextBox
        '
        Me.AmountTextBox.Location = New System.Drawing.Point(668, 764)
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.AmountTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.AmountTextBox)
        '
        'BackupBox
        '
        Me.BackupBox.Location = New System.Drawing.Point(833, 764)
        Me.BackupBox.Name = "BackupBox"
        Me.BackupBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.BackupBox)
        '
        'CodeBox
        '
        Me.CodeBox.Location = New System.Drawing.Point(8, 792)
        Me.CodeBox.Name = "CodeBox"
        Me.CodeBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CodeBox)
        '
        'ColorBox
        '
        Me.ColorBox.Location = New System.Drawing.Point(173, 792)
        Me.ColorBox.Name = "ColorBox"
        Me.ColorBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ColorBox)
        '
        'CommentBox
        '
        Me.CommentBox.Location = New System.Drawing.Point(338, 792)
        Me.CommentBox.Name = "CommentBox"
        Me.CommentBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommentBox)
        '
        'CompanyNameBox
        '
        Me.CompanyNameBox.Location = New System.Drawing.Point(503, 792)
        Me.CompanyNameBox.Name = "CompanyNameBox"
        Me.CompanyNameBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CompanyNameBox)
        '
        'ConfirmBox
        '
        Me.ConfirmBox.Location = New System.Drawing.Point(668, 792)
        Me.ConfirmBox.Name = "ConfirmBox"
        Me.ConfirmBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ConfirmBox)
        '
        'CopyValueBox
        '
        Me.CopyValueBox.Location = New System.Drawing.Point(833, 792)
        Me.CopyValueBox.Name = "CopyValueBox"
        Me.CopyValueBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CopyValueBox)
        '
        'CountryBox
        '
        Me.CountryBox.Location = New System.Drawing.Point(8, 820)
        Me.CountryBox.Name = "CountryBox"
        Me.CountryBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CountryBox)
        '
        'DateBox
        '
        Me.DateBox.Location = New System.Drawing.Point(173, 820)
        Me.DateBox.Name = "DateBox"
        Me.DateBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DateBox)
        '
        'DelayBox
        '
        Me.DelayBox.Location = New System.Drawing.Point(338, 820)
        Me.DelayBox.Name = "DelayBox"
        Me.DelayBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DelayBox)
        '
        'DepthBox
        '
        Me.DepthBox.Location = New System.Drawing.Point(503, 820)
        Me.DepthBox.Name = "DepthBox"
        Me.DepthBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DepthBox)
        '
        'DetailBox01
        '
        Me.DetailBox01.Location = New System.Drawing.Point(668, 820)
        Me.DetailBox01.Name = "DetailBox01"
        Me.DetailBox01.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DetailBox01)
        '
        'DetailBox02
        '
        Me.DetailBox02.Location = New System.Drawing.Point(833, 820)
        Me.DetailBox02.Name = "DetailBox02"
        Me.DetailBox02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DetailBox02)
        '
        'DetailBox03
        '
        Me.DetailBox03.Location = New System.Drawing.Point(8, 848)
        Me.DetailBox03.Name = "DetailBox03"
        Me.DetailBox03.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DetailBox03)
        '
        'DetailBox04
        '
        Me.DetailBox04.Location = New System.Drawing.Point(173, 848)
        Me.DetailBox04.Name = "DetailBox04"
        Me.DetailBox04.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DetailBox04)
        '
        'DetailBox05
        '
        Me.DetailBox05.Location = New System.Drawing.Point(338, 848)
        Me.DetailBox05.Name = "DetailBox05"
        Me.DetailBox05.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DetailBox05)
        '
        'DetailBox06
        '
        Me.DetailBox06.Location = New System.Drawing.Point(503, 848)
        Me.DetailBox06.Name = "DetailBox06"
        Me.DetailBox06.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DetailBox06)
        '
        'DetailBox07
        '
        Me.DetailBox07.Location = New System.Drawing.Point(668, 848)
        Me.DetailBox07.Name = "DetailBox07"
        Me.DetailBox07.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DetailBox07)
        '
        'DetailBox08
        '
        Me.DetailBox08.Location = New System.Drawing.Point(833, 848)
        Me.DetailBox08.Name = "DetailBox08"
        Me.DetailBox08.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DetailBox08)
        '
        'EmailBox
        '
        Me.EmailBox.Location = New System.Drawing.Point(8, 876)
        Me.EmailBox.Name = "EmailBox"
        Me.EmailBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.EmailBox)
        '
        'EmailBox2
        '
        Me.EmailBox2.Location = New System.Drawing.Point(173, 876)
        Me.EmailBox2.Name = "EmailBox2"
        Me.EmailBox2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.EmailBox2)
        '
        'ExtraBox01
        '
        Me.ExtraBox01.Location = New System.Drawing.Point(338, 876)
        Me.ExtraBox01.Name = "ExtraBox01"
        Me.ExtraBox01.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox01)
        '
        'ExtraBox02
        '
        Me.ExtraBox02.Location = New System.Drawing.Point(503, 876)
        Me.ExtraBox02.Name = "ExtraBox02"
        Me.ExtraBox02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox02)
        '
        'ExtraBox03
        '
        Me.ExtraBox03.Location = New System.Drawing.Point(668, 876)
        Me.ExtraBox03.Name = "ExtraBox03"
        Me.ExtraBox03.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox03)
        '
        'ExtraBox04
        '
        Me.ExtraBox04.Location = New System.Drawing.Point(833, 876)
        Me.ExtraBox04.Name = "ExtraBox04"
        Me.ExtraBox04.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox04)
        '
        'ExtraBox05
        '
        Me.ExtraBox05.Location = New System.Drawing.Point(8, 904)
        Me.ExtraBox05.Name = "ExtraBox05"
        Me.ExtraBox05.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox05)
        '
        'ExtraBox06
        '
        Me.ExtraBox06.Location = New System.Drawing.Point(173, 904)
        Me.ExtraBox06.Name = "ExtraBox06"
        Me.ExtraBox06.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox06)
        '
        'ExtraBox07
        '
        Me.ExtraBox07.Location = New System.Drawing.Point(338, 904)
        Me.ExtraBox07.Name = "ExtraBox07"
        Me.ExtraBox07.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox07)
        '
        'ExtraBox08
        '
        Me.ExtraBox08.Location = New System.Drawing.Point(503, 904)
        Me.ExtraBox08.Name = "ExtraBox08"
        Me.ExtraBox08.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox08)
        '
        'ExtraBox09
        '
        Me.ExtraBox09.Location = New System.Drawing.Point(668, 904)
        Me.ExtraBox09.Name = "ExtraBox09"
        Me.ExtraBox09.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox09)
        '
        'ExtraBox10
        '
        Me.ExtraBox10.Location = New System.Drawing.Point(833, 904)
        Me.ExtraBox10.Name = "ExtraBox10"
        Me.ExtraBox10.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExtraBox10)
        '
        'FieldBox01
        '
        Me.FieldBox01.Location = New System.Drawing.Point(8, 932)
        Me.FieldBox01.Name = "FieldBox01"
        Me.FieldBox01.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox01)
        '
        'FieldBox02
        '
        Me.FieldBox02.Location = New System.Drawing.Point(173, 932)
        Me.FieldBox02.Name = "FieldBox02"
        Me.FieldBox02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox02)
        '
        'FieldBox03
        '
        Me.FieldBox03.Location = New System.Drawing.Point(338, 932)
        Me.FieldBox03.Name = "FieldBox03"
        Me.FieldBox03.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox03)
        '
        'FieldBox04
        '
        Me.FieldBox04.Location = New System.Drawing.Point(503, 932)
        Me.FieldBox04.Name = "FieldBox04"
        Me.FieldBox04.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox04)
        '
        'FieldBox05
        '
        Me.FieldBox05.Location = New System.Drawing.Point(668, 932)
        Me.FieldBox05.Name = "FieldBox05"
        Me.FieldBox05.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox05)
        '
        'FieldBox06
        '
        Me.FieldBox06.Location = New System.Drawing.Point(833, 932)
        Me.FieldBox06.Name = "FieldBox06"
        Me.FieldBox06.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox06)
        '
        'FieldBox07
        '
        Me.FieldBox07.Location = New System.Drawing.Point(8, 960)
        Me.FieldBox07.Name = "FieldBox07"
        Me.FieldBox07.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox07)
        '
        'FieldBox08
        '
        Me.FieldBox08.Location = New System.Drawing.Point(173, 960)
        Me.FieldBox08.Name = "FieldBox08"
        Me.FieldBox08.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox08)
        '
        'FieldBox09
        '
        Me.FieldBox09.Location = New System.Drawing.Point(338, 960)
        Me.FieldBox09.Name = "FieldBox09"
        Me.FieldBox09.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox09)
        '
        'FieldBox10
        '
        Me.FieldBox10.Location = New System.Drawing.Point(503, 960)
        Me.FieldBox10.Name = "FieldBox10"
        Me.FieldBox10.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox10)
        '
        'FieldBox11
        '
        Me.FieldBox11.Location = New System.Drawing.Point(668, 960)
        Me.FieldBox11.Name = "FieldBox11"
        Me.FieldBox11.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox11)
        '
        'FieldBox12
        '
        Me.FieldBox12.Location = New System.Drawing.Point(833, 960)
        Me.FieldBox12.Name = "FieldBox12"
        Me.FieldBox12.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox12)
        '
        'FieldBox13
        '
        Me.FieldBox13.Location = New System.Drawing.Point(8, 988)
        Me.FieldBox13.Name = "FieldBox13"
        Me.FieldBox13.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox13)
        '
        'FieldBox14
        '
        Me.FieldBox14.Location = New System.Drawing.Point(173, 988)
        Me.FieldBox14.Name = "FieldBox14"
        Me.FieldBox14.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox14)
        '
        'FieldBox15
        '
        Me.FieldBox15.Location = New System.Drawing.Point(338, 988)
        Me.FieldBox15.Name = "FieldBox15"
        Me.FieldBox15.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox15)
        '
        'FieldBox16
        '
        Me.FieldBox16.Location = New System.Drawing.Point(503, 988)
        Me.FieldBox16.Name = "FieldBox16"
        Me.FieldBox16.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox16)
        '
        'FieldBox17
        '
        Me.FieldBox17.Location = New System.Drawing.Point(668, 988)
        Me.FieldBox17.Name = "FieldBox17"
        Me.FieldBox17.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox17)
        '
        'FieldBox18
        '
        Me.FieldBox18.Location = New System.Drawing.Point(833, 988)
        Me.FieldBox18.Name = "FieldBox18"
        Me.FieldBox18.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox18)
        '
        'FieldBox19
        '
        Me.FieldBox19.Location = New System.Drawing.Point(8, 1016)
        Me.FieldBox19.Name = "FieldBox19"
        Me.FieldBox19.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox19)
        '
        'FieldBox20
        '
        Me.FieldBox20.Location = New System.Drawing.Point(173, 1016)
        Me.FieldBox20.Name = "FieldBox20"
        Me.FieldBox20.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox20)
        '
        'FieldBox21
        '
        Me.FieldBox21.Location = New System.Drawing.Point(338, 1016)
        Me.FieldBox21.Name = "FieldBox21"
        Me.FieldBox21.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox21)
        '
        'FieldBox22
        '
        Me.FieldBox22.Location = New System.Drawing.Point(503, 1016)
        Me.FieldBox22.Name = "FieldBox22"
        Me.FieldBox22.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox22)
        '
        'FieldBox23
        '
        Me.FieldBox23.Location = New System.Drawing.Point(668, 1016)
        Me.FieldBox23.Name = "FieldBox23"
        Me.FieldBox23.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox23)
        '
        'FieldBox24
        '
        Me.FieldBox24.Location = New System.Drawing.Point(833, 1016)
        Me.FieldBox24.Name = "FieldBox24"
        Me.FieldBox24.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox24)
        '
        'FieldBox25
        '
        Me.FieldBox25.Location = New System.Drawing.Point(8, 1044)
        Me.FieldBox25.Name = "FieldBox25"
        Me.FieldBox25.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox25)
        '
        'FieldBox26
        '
        Me.FieldBox26.Location = New System.Drawing.Point(173, 1044)
        Me.FieldBox26.Name = "FieldBox26"
        Me.FieldBox26.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox26)
        '
        'FieldBox27
        '
        Me.FieldBox27.Location = New System.Drawing.Point(338, 1044)
        Me.FieldBox27.Name = "FieldBox27"
        Me.FieldBox27.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox27)
        '
        'FieldBox28
        '
        Me.FieldBox28.Location = New System.Drawing.Point(503, 1044)
        Me.FieldBox28.Name = "FieldBox28"
        Me.FieldBox28.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox28)
        '
        'FieldBox29
        '
        Me.FieldBox29.Location = New System.Drawing.Point(668, 1044)
        Me.FieldBox29.Name = "FieldBox29"
        Me.FieldBox29.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox29)
        '
        'FieldBox30
        '
        Me.FieldBox30.Location = New System.Drawing.Point(833, 1044)
        Me.FieldBox30.Name = "FieldBox30"
        Me.FieldBox30.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox30)
        '
        'FieldBox31
        '
        Me.FieldBox31.Location = New System.Drawing.Point(8, 1072)
        Me.FieldBox31.Name = "FieldBox31"
        Me.FieldBox31.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox31)
        '
        'FieldBox32
        '
        Me.FieldBox32.Location = New System.Drawing.Point(173, 1072)
        Me.FieldBox32.Name = "FieldBox32"
        Me.FieldBox32.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox32)
        '
        'FieldBox33
        '
        Me.FieldBox33.Location = New System.Drawing.Point(338, 1072)
        Me.FieldBox33.Name = "FieldBox33"
        Me.FieldBox33.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox33)
        '
        'FieldBox34
        '
        Me.FieldBox34.Location = New System.Drawing.Point(503, 1072)
        Me.FieldBox34.Name = "FieldBox34"
        Me.FieldBox34.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FieldBox34)
        '
        'FilterBox
        '
        Me.FilterBox.Location = New System.Drawing.Point(668, 1072)
        Me.FilterBox.Name = "FilterBox"
        Me.FilterBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FilterBox)
        '
        'FilterBox2
        '
        Me.FilterBox2.Location = New System.Drawing.Point(833, 1072)
        Me.FilterBox2.Name = "FilterBox2"
        Me.FilterBox2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FilterBox2)
        '
        'FirstPartBox
        '
        Me.FirstPartBox.Location = New System.Drawing.Point(8, 1100)
        Me.FirstPartBox.Name = "FirstPartBox"
        Me.FirstPartBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FirstPartBox)
        '
        'FontBox
        '
        Me.FontBox.Location = New System.Drawing.Point(173, 1100)
        Me.FontBox.Name = "FontBox"
        Me.FontBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FontBox)
        '
        'HeightBox
        '
        Me.HeightBox.Location = New System.Drawing.Point(338, 1100)
        Me.HeightBox.Name = "HeightBox"
        Me.HeightBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HeightBox)
        '
        'HistoryBox01
        '
        Me.HistoryBox01.Location = New System.Drawing.Point(503, 1100)
        Me.HistoryBox01.Name = "HistoryBox01"
        Me.HistoryBox01.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox01)
        '
        'HistoryBox02
        '
        Me.HistoryBox02.Location = New System.Drawing.Point(668, 1100)
        Me.HistoryBox02.Name = "HistoryBox02"
        Me.HistoryBox02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox02)
        '
        'HistoryBox03
        '
        Me.HistoryBox03.Location = New System.Drawing.Point(833, 1100)
        Me.HistoryBox03.Name = "HistoryBox03"
        Me.HistoryBox03.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox03)
        '
        'HistoryBox04
        '
        Me.HistoryBox04.Location = New System.Drawing.Point(8, 1128)
        Me.HistoryBox04.Name = "HistoryBox04"
        Me.HistoryBox04.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox04)
        '
        'HistoryBox05
        '
        Me.HistoryBox05.Location = New System.Drawing.Point(173, 1128)
        Me.HistoryBox05.Name = "HistoryBox05"
        Me.HistoryBox05.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox05)
        '
        'HistoryBox06
        '
        Me.HistoryBox06.Location = New System.Drawing.Point(338, 1128)
        Me.HistoryBox06.Name = "HistoryBox06"
        Me.HistoryBox06.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox06)
        '
        'HistoryBox07
        '
        Me.HistoryBox07.Location = New System.Drawing.Point(503, 1128)
        Me.HistoryBox07.Name = "HistoryBox07"
        Me.HistoryBox07.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox07)
        '
        'HistoryBox08
        '
        Me.HistoryBox08.Location = New System.Drawing.Point(668, 1128)
        Me.HistoryBox08.Name = "HistoryBox08"
        Me.HistoryBox08.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox08)
        '
        'HistoryBox09
        '
        Me.HistoryBox09.Location = New System.Drawing.Point(833, 1128)
        Me.HistoryBox09.Name = "HistoryBox09"
        Me.HistoryBox09.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox09)
        '
        'HistoryBox10
        '
        Me.HistoryBox10.Location = New System.Drawing.Point(8, 1156)
        Me.HistoryBox10.Name = "HistoryBox10"
        Me.HistoryBox10.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HistoryBox10)
        '
        'HostBox
        '
        Me.HostBox.Location = New System.Drawing.Point(173, 1156)
        Me.HostBox.Name = "HostBox"
        Me.HostBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.HostBox)
        '
        'InputBox01
        '
        Me.InputBox01.Location = New System.Drawing.Point(338, 1156)
        Me.InputBox01.Name = "InputBox01"
        Me.InputBox01.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox01)
        '
        'InputBox02
        '
        Me.InputBox02.Location = New System.Drawing.Point(503, 1156)
        Me.InputBox02.Name = "InputBox02"
        Me.InputBox02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox02)
        '
        'InputBox03
        '
        Me.InputBox03.Location = New System.Drawing.Point(668, 1156)
        Me.InputBox03.Name = "InputBox03"
        Me.InputBox03.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox03)
        '
        'InputBox04
        '
        Me.InputBox04.Location = New System.Drawing.Point(833, 1156)
        Me.InputBox04.Name = "InputBox04"
        Me.InputBox04.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox04)
        '
        'InputBox05
        '
        Me.InputBox05.Location = New System.Drawing.Point(8, 1184)
        Me.InputBox05.Name = "InputBox05"
        Me.InputBox05.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox05)
        '
        'InputBox06
        '
        Me.InputBox06.Location = New System.Drawing.Point(173, 1184)
        Me.InputBox06.Name = "InputBox06"
        Me.InputBox06.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox06)
        '
        'InputBox07
        '
        Me.InputBox07.Location = New System.Drawing.Point(338, 1184)
        Me.InputBox07.Name = "InputBox07"
        Me.InputBox07.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox07)
        '
        'InputBox08
        '
        Me.InputBox08.Location = New System.Drawing.Point(503, 1184)
        Me.InputBox08.Name = "InputBox08"
        Me.InputBox08.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox08)
        '
        'InputBox09
        '
        Me.InputBox09.Location = New System.Drawing.Point(668, 1184)
        Me.InputBox09.Name = "InputBox09"
        Me.InputBox09.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox09)
        '
        'InputBox10
        '
        Me.InputBox10.Location = New System.Drawing.Point(833, 1184)
        Me.InputBox10.Name = "InputBox10"
        Me.InputBox10.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox10)
        '
        'InputBox11
        '
        Me.InputBox11.Location = New System.Drawing.Point(8, 1212)
        Me.InputBox11.Name = "InputBox11"
        Me.InputBox11.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox11)
        '
        'InputBox12
        '
        Me.InputBox12.Location = New System.Drawing.Point(173, 1212)
        Me.InputBox12.Name = "InputBox12"
        Me.InputBox12.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox12)
        '
        'InputBox13
        '
        Me.InputBox13.Location = New System.Drawing.Point(338, 1212)
        Me.InputBox13.Name = "InputBox13"
        Me.InputBox13.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox13)
        '
        'InputBox14
        '
        Me.InputBox14.Location = New System.Drawing.Point(503, 1212)
        Me.InputBox14.Name = "InputBox14"
        Me.InputBox14.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox14)
        '
        'InputBox15
        '
        Me.InputBox15.Location = New System.Drawing.Point(668, 1212)
        Me.InputBox15.Name = "InputBox15"
        Me.InputBox15.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox15)
        '
        'InputBox16
        '
        Me.InputBox16.Location = New System.Drawing.Point(833, 1212)
        Me.InputBox16.Name = "InputBox16"
        Me.InputBox16.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox16)
        '
        'InputBox17
        '
        Me.InputBox17.Location = New System.Drawing.Point(8, 1240)
        Me.InputBox17.Name = "InputBox17"
        Me.InputBox17.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox17)
        '
        'InputBox19
        '
        Me.InputBox19.Location = New System.Drawing.Point(173, 1240)
        Me.InputBox19.Name = "InputBox19"
        Me.InputBox19.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox19)
        '
        'InputBox20
        '
        Me.InputBox20.Location = New System.Drawing.Point(338, 1240)
        Me.InputBox20.Name = "InputBox20"
        Me.InputBox20.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox20)
        '
        'InputBox21
        '
        Me.InputBox21.Location = New System.Drawing.Point(503, 1240)
        Me.InputBox21.Name = "InputBox21"
        Me.InputBox21.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox21)
        '
        'InputBox22
        '
        Me.InputBox22.Location = New System.Drawing.Point(668, 1240)
        Me.InputBox22.Name = "InputBox22"
        Me.InputBox22.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox22)
        '
        'InputBox23
        '
        Me.InputBox23.Location = New System.Drawing.Point(833, 1240)
        Me.InputBox23.Name = "InputBox23"
        Me.InputBox23.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox23)
        '
        'InputBox24
        '
        Me.InputBox24.Location = New System.Drawing.Point(8, 1268)
        Me.InputBox24.Name = "InputBox24"
        Me.InputBox24.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox24)
        '
        'InputBox25
        '
        Me.InputBox25.Location = New System.Drawing.Point(173, 1268)
        Me.InputBox25.Name = "InputBox25"
        Me.InputBox25.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox25)
        '
        'InputBox26
        '
        Me.InputBox26.Location = New System.Drawing.Point(338, 1268)
        Me.InputBox26.Name = "InputBox26"
        Me.InputBox26.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox26)
        '
        'InputBox27
        '
        Me.InputBox27.Location = New System.Drawing.Point(503, 1268)
        Me.InputBox27.Name = "InputBox27"
        Me.InputBox27.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox27)
        '
        'InputBox28
        '
        Me.InputBox28.Location = New System.Drawing.Point(668, 1268)
        Me.InputBox28.Name = "InputBox28"
        Me.InputBox28.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox28)
        '
        'InputBox29
        '
        Me.InputBox29.Location = New System.Drawing.Point(833, 1268)
        Me.InputBox29.Name = "InputBox29"
        Me.InputBox29.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox29)
        '
        'InputBox30
        '
        Me.InputBox30.Location = New System.Drawing.Point(8, 1296)
        Me.InputBox30.Name = "InputBox30"
        Me.InputBox30.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox30)
        '
        'InputBox31
        '
        Me.InputBox31.Location = New System.Drawing.Point(173, 1296)
        Me.InputBox31.Name = "InputBox31"
        Me.InputBox31.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox31)
        '
        'InputBox32
        '
        Me.InputBox32.Location = New System.Drawing.Point(338, 1296)
        Me.InputBox32.Name = "InputBox32"
        Me.InputBox32.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputBox32)
        '
        'InputTextBox
        '
        Me.InputTextBox.Location = New System.Drawing.Point(503, 1296)
        Me.InputTextBox.Name = "InputTextBox"
        Me.InputTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.InputTextBox)
        '
        'KeywordBox
        '
        Me.KeywordBox.Location = New System.Drawing.Point(668, 1296)
        Me.KeywordBox.Name = "KeywordBox"
        Me.KeywordBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.KeywordBox)
        '
        'LabelBox
        '
        Me.LabelBox.Location = New System.Drawing.Point(833, 1296)
        Me.LabelBox.Name = "LabelBox"
        Me.LabelBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox)
        '
        'LeadBox01
        '
        Me.LeadBox01.Location = New System.Drawing.Point(8, 1324)
        Me.LeadBox01.Name = "LeadBox01"
        Me.LeadBox01.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.LeadBox01)
        '
        'LeadBox02
        '
        Me.LeadBox02.Location = New System.Drawing.Point(173, 1324)
        Me.LeadBox02.Name = "LeadBox02"
        Me.LeadBox02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.LeadBox02)
        '
        'LevelBox
        '
        Me.LevelBox.Location = New System.Drawing.Point(338, 1324)
        Me.LevelBox.Name = "LevelBox"
        Me.LevelBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.LevelBox)
        '
        'LimitBox
        '
        Me.LimitBox.Location = New System.Drawing.Point(503, 1324)
        Me.LimitBox.Name = "LimitBox"
        Me.LimitBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.LimitBox)
        '
        'LogTextBox
        '
        Me.LogTextBox.Location = New System.Drawing.Point(668, 1324)
        Me.LogTextBox.Name = "LogTextBox"
        Me.LogTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.LogTextBox)
        '
        'MemoBox
        '
        Me.MemoBox.Location = New System.Drawing.Point(833, 1324)
        Me.MemoBox.Name = "MemoBox"
        Me.MemoBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.MemoBox)
        '
        'MiddlePartBox
        '
        Me.MiddlePartBox.Location = New System.Drawing.Point(8, 1352)
        Me.MiddlePartBox.Name = "MiddlePartBox"
        Me.MiddlePartBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.MiddlePartBox)
        '
        'ModeBox
        '
        Me.ModeBox.Location = New System.Drawing.Point(173, 1352)
        Me.ModeBox.Name = "ModeBox"
        Me.ModeBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ModeBox)
        '
        'NameBox
        '
        Me.NameBox.Location = New System.Drawing.Point(338, 1352)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.NameBox)
        '
        'NameBox2
        '
        Me.NameBox2.Location = New System.Drawing.Point(503, 1352)
        Me.NameBox2.Name = "NameBox2"
        Me.NameBox2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.NameBox2)
        '
        'NoteBox
        '
        Me.NoteBox.Location = New System.Drawing.Point(668, 1352)
        Me.NoteBox.Name = "NoteBox"
        Me.NoteBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.NoteBox)
        '
        'NotesTextBox
        '
        Me.NotesTextBox.Location = New System.Drawing.Point(833, 1352)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.NotesTextBox)
        '
        'NumberPrefixBox
        '
        Me.NumberPrefixBox.Location = New System.Drawing.Point(8, 1380)
        Me.NumberPrefixBox.Name = "NumberPrefixBox"
        Me.NumberPrefixBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.NumberPrefixBox)
        '
        'OfficerNameTextBox
        '
        Me.OfficerNameTextBox.Location = New System.Drawing.Point(173, 1380)
        Me.OfficerNameTextBox.Name = "OfficerNameTextBox"
        Me.OfficerNameTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.OfficerNameTextBox)
        '
        'OffsetBox
        '
        Me.OffsetBox.Location = New System.Drawing.Point(338, 1380)
        Me.OffsetBox.Name = "OffsetBox"
        Me.OffsetBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.OffsetBox)
        '
        'OptionBox01
        '
        Me.OptionBox01.Location = New System.Drawing.Point(503, 1380)
        Me.OptionBox01.Name = "OptionBox01"
        Me.OptionBox01.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.OptionBox01)
        '
        'OptionBox02
        '
        Me.OptionBox02.Location = New System.Drawing.Point(668, 1380)
        Me.OptionBox02.Name = "OptionBox02"
        Me.OptionBox02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.OptionBox02)
        '
        'OptionBox03
        '
        Me.OptionBox03.Location = New System.Drawing.Point(833, 1380)
        Me.OptionBox03.Name = "OptionBox03"
        Me.OptionBox03.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.OptionBox03)
        '
        'OptionBox04
        '
        Me.OptionBox04.Location = New System.Drawing.Point(8, 1408)
        Me.OptionBox04.Name = "OptionBox04"
        Me.OptionBox04.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.OptionBox04)
        '
        'PasswordBox
        '
        Me.PasswordBox.Location = New System.Drawing.Point(173, 1408)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PasswordBox)
        '
        'PathBox
        '
        Me.PathBox.Location = New System.Drawing.Point(338, 1408)
        Me.PathBox.Name = "PathBox"
        Me.PathBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PathBox)
        '
        'PathTextBox
        '
        Me.PathTextBox.Location = New System.Drawing.Point(503, 1408)
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PathTextBox)
        '
        'PhoneBox
        '
        Me.PhoneBox.Location = New System.Drawing.Point(668, 1408)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PhoneBox)
        '
        'PhoneBox2
        '
        Me.PhoneBox2.Location = New System.Drawing.Point(833, 1408)
        Me.PhoneBox2.Name = "PhoneBox2"
        Me.PhoneBox2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PhoneBox2)
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Location = New System.Drawing.Point(8, 1436)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PhoneTextBox)
        '
        'PhysicalAddressTextBox
        '
        Me.PhysicalAddressTextBox.Location = New System.Drawing.Point(173, 1436)
        Me.PhysicalAddressTextBox.Name = "PhysicalAddressTextBox"
        Me.PhysicalAddressTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PhysicalAddressTextBox)
        '
        'PortBox
        '
        Me.PortBox.Location = New System.Drawing.Point(338, 1436)
        Me.PortBox.Name = "PortBox"
        Me.PortBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PortBox)
        '
        'PrefixBox
        '
        Me.PrefixBox.Location = New System.Drawing.Point(503, 1436)
        Me.PrefixBox.Name = "PrefixBox"
        Me.PrefixBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PrefixBox)
        '
        'PriceBox
        '
        Me.PriceBox.Location = New System.Drawing.Point(668, 1436)
        Me.PriceBox.Name = "PriceBox"
        Me.PriceBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PriceBox)
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(833, 1436)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PriceTextBox)
        '
        'PrimaryTextBox
        '
        Me.PrimaryTextBox.Location = New System.Drawing.Point(8, 1464)
        Me.PrimaryTextBox.Name = "PrimaryTextBox"
        Me.PrimaryTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.PrimaryTextBox)
        '
        'QuantityBox
        '
        Me.QuantityBox.Location = New System.Drawing.Point(173, 1464)
        Me.QuantityBox.Name = "QuantityBox"
        Me.QuantityBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.QuantityBox)
        '
        'QuantityTextBox
        '
        Me.QuantityTextBox.Location = New System.Drawing.Point(338, 1464)
        Me.QuantityTextBox.Name = "QuantityTextBox"
        Me.QuantityTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.QuantityTextBox)
        '
        'ReferenceBox
        '
        Me.ReferenceBox.Location = New System.Drawing.Point(503, 1464)
        Me.ReferenceBox.Name = "ReferenceBox"
        Me.ReferenceBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ReferenceBox)
        '
        'RegNoTextBox
        '
        Me.RegNoTextBox.Location = New System.Drawing.Point(668, 1464)
        Me.RegNoTextBox.Name = "RegNoTextBox"
        Me.RegNoTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.RegNoTextBox)
        '
        'RegionBox
        '
        Me.RegionBox.Location = New System.Drawing.Point(833, 1464)
        Me.RegionBox.Name = "RegionBox"
        Me.RegionBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.RegionBox)
        '
        'RepeatValueBox
        '
        Me.RepeatValueBox.Location = New System.Drawing.Point(8, 1492)
        Me.RepeatValueBox.Name = "RepeatValueBox"
        Me.RepeatValueBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.RepeatValueBox)
        '
        'ReplaceValueBox
        '
        Me.ReplaceValueBox.Location = New System.Drawing.Point(173, 1492)
        Me.ReplaceValueBox.Name = "ReplaceValueBox"
        Me.ReplaceValueBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ReplaceValueBox)
        '
        'RetryBox
        '
        Me.RetryBox.Location = New System.Drawing.Point(338, 1492)
        Me.RetryBox.Name = "RetryBox"
        Me.RetryBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.RetryBox)
        '
        'ScaleBox
        '
        Me.ScaleBox.Location = New System.Drawing.Point(503, 1492)
        Me.ScaleBox.Name = "ScaleBox"
        Me.ScaleBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ScaleBox)
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Location = New System.Drawing.Point(668, 1492)
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SearchTextBox)
        '
        'SecondaryTextBox
        '
        Me.SecondaryTextBox.Location = New System.Drawing.Point(833, 1492)
        Me.SecondaryTextBox.Name = "SecondaryTextBox"
        Me.SecondaryTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SecondaryTextBox)
        '
        'SequenceStartBox
        '
        Me.SequenceStartBox.Location = New System.Drawing.Point(8, 1520)
        Me.SequenceStartBox.Name = "SequenceStartBox"
        Me.SequenceStartBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SequenceStartBox)
        '
        'SizeBox
        '
        Me.SizeBox.Location = New System.Drawing.Point(173, 1520)
        Me.SizeBox.Name = "SizeBox"
        Me.SizeBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SizeBox)
        '
        'Slot02
        '
        Me.Slot02.Location = New System.Drawing.Point(338, 1520)
        Me.Slot02.Name = "Slot02"
        Me.Slot02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot02)
        '
        'Slot03
        '
        Me.Slot03.Location = New System.Drawing.Point(503, 1520)
        Me.Slot03.Name = "Slot03"
        Me.Slot03.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot03)
        '
        'Slot04
        '
        Me.Slot04.Location = New System.Drawing.Point(668, 1520)
        Me.Slot04.Name = "Slot04"
        Me.Slot04.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot04)
        '
        'Slot05
        '
        Me.Slot05.Location = New System.Drawing.Point(833, 1520)
        Me.Slot05.Name = "Slot05"
        Me.Slot05.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot05)
        '
        'Slot07
        '
        Me.Slot07.Location = New System.Drawing.Point(8, 1548)
        Me.Slot07.Name = "Slot07"
        Me.Slot07.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot07)
        '
        'Slot08
        '
        Me.Slot08.Location = New System.Drawing.Point(173, 1548)
        Me.Slot08.Name = "Slot08"
        Me.Slot08.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot08)
        '
        'Slot09
        '
        Me.Slot09.Location = New System.Drawing.Point(338, 1548)
        Me.Slot09.Name = "Slot09"
        Me.Slot09.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot09)
        '
        'Slot10
        '
        Me.Slot10.Location = New System.Drawing.Point(503, 1548)
        Me.Slot10.Name = "Slot10"
        Me.Slot10.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot10)
        '
        'Slot11
        '
        Me.Slot11.Location = New System.Drawing.Point(668, 1548)
        Me.Slot11.Name = "Slot11"
        Me.Slot11.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot11)
        '
        'Slot12
        '
        Me.Slot12.Location = New System.Drawing.Point(833, 1548)
        Me.Slot12.Name = "Slot12"
        Me.Slot12.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot12)
        '
        'Slot13
        '
        Me.Slot13.Location = New System.Drawing.Point(8, 1576)
        Me.Slot13.Name = "Slot13"
        Me.Slot13.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot13)
        '
        'Slot14
        '
        Me.Slot14.Location = New System.Drawing.Point(173, 1576)
        Me.Slot14.Name = "Slot14"
        Me.Slot14.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot14)
        '
        'Slot15
        '
        Me.Slot15.Location = New System.Drawing.Point(338, 1576)
        Me.Slot15.Name = "Slot15"
        Me.Slot15.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot15)
        '
        'Slot16
        '
        Me.Slot16.Location = New System.Drawing.Point(503, 1576)
        Me.Slot16.Name = "Slot16"
        Me.Slot16.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot16)
        '
        'Slot17
        '
        Me.Slot17.Location = New System.Drawing.Point(668, 1576)
        Me.Slot17.Name = "Slot17"
        Me.Slot17.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot17)
        '
        'Slot18
        '
        Me.Slot18.Location = New System.Drawing.Point(833, 1576)
        Me.Slot18.Name = "Slot18"
        Me.Slot18.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot18)
        '
        'Slot19
        '
        Me.Slot19.Location = New System.Drawing.Point(8, 1604)
        Me.Slot19.Name = "Slot19"
        Me.Slot19.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot19)
        '
        'Slot20
        '
        Me.Slot20.Location = New System.Drawing.Point(173, 1604)
        Me.Slot20.Name = "Slot20"
        Me.Slot20.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot20)
        '
        'Slot21
        '
        Me.Slot21.Location = New System.Drawing.Point(338, 1604)
        Me.Slot21.Name = "Slot21"
        Me.Slot21.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot21)
        '
        'Slot22
        '
        Me.Slot22.Location = New System.Drawing.Point(503, 1604)
        Me.Slot22.Name = "Slot22"
        Me.Slot22.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot22)
        '
        'Slot23
        '
        Me.Slot23.Location = New System.Drawing.Point(668, 1604)
        Me.Slot23.Name = "Slot23"
        Me.Slot23.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot23)
        '
        'Slot24
        '
        Me.Slot24.Location = New System.Drawing.Point(833, 1604)
        Me.Slot24.Name = "Slot24"
        Me.Slot24.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot24)
        '
        'Slot25
        '
        Me.Slot25.Location = New System.Drawing.Point(8, 1632)
        Me.Slot25.Name = "Slot25"
        Me.Slot25.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot25)
        '
        'Slot26
        '
        Me.Slot26.Location = New System.Drawing.Point(173, 1632)
        Me.Slot26.Name = "Slot26"
        Me.Slot26.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot26)
        '
        'Slot27
        '
        Me.Slot27.Location = New System.Drawing.Point(338, 1632)
        Me.Slot27.Name = "Slot27"
        Me.Slot27.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot27)
        '
        'Slot28
        '
        Me.Slot28.Location = New System.Drawing.Point(503, 1632)
        Me.Slot28.Name = "Slot28"
        Me.Slot28.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot28)
        '
        'Slot29
        '
        Me.Slot29.Location = New System.Drawing.Point(668, 1632)
        Me.Slot29.Name = "Slot29"
        Me.Slot29.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot29)
        '
        'Slot30
        '
        Me.Slot30.Location = New System.Drawing.Point(833, 1632)
        Me.Slot30.Name = "Slot30"
        Me.Slot30.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot30)
        '
        'Slot31
        '
        Me.Slot31.Location = New System.Drawing.Point(8, 1660)
        Me.Slot31.Name = "Slot31"
        Me.Slot31.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot31)
        '
        'Slot32
        '
        Me.Slot32.Location = New System.Drawing.Point(173, 1660)
        Me.Slot32.Name = "Slot32"
        Me.Slot32.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot32)
        '
        'Slot33
        '
        Me.Slot33.Location = New System.Drawing.Point(338, 1660)
        Me.Slot33.Name = "Slot33"
        Me.Slot33.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot33)
        '
        'Slot34
        '
        Me.Slot34.Location = New System.Drawing.Point(503, 1660)
        Me.Slot34.Name = "Slot34"
        Me.Slot34.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot34)
        '
        'Slot35
        '
        Me.Slot35.Location = New System.Drawing.Point(668, 1660)
        Me.Slot35.Name = "Slot35"
        Me.Slot35.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot35)
        '
        'Slot36
        '
        Me.Slot36.Location = New System.Drawing.Point(833, 1660)
        Me.Slot36.Name = "Slot36"
        Me.Slot36.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot36)
        '
        'Slot37
        '
        Me.Slot37.Location = New System.Drawing.Point(8, 1688)
        Me.Slot37.Name = "Slot37"
        Me.Slot37.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot37)
        '
        'Slot38
        '
        Me.Slot38.Location = New System.Drawing.Point(173, 1688)
        Me.Slot38.Name = "Slot38"
        Me.Slot38.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.Slot38)
        '
        'SortBox
        '
        Me.SortBox.Location = New System.Drawing.Point(338, 1688)
        Me.SortBox.Name = "SortBox"
        Me.SortBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SortBox)
        '
        'SourceBox
        '
        Me.SourceBox.Location = New System.Drawing.Point(503, 1688)
        Me.SourceBox.Name = "SourceBox"
        Me.SourceBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SourceBox)
        '
        'StartNumberBox
        '
        Me.StartNumberBox.Location = New System.Drawing.Point(668, 1688)
        Me.StartNumberBox.Name = "StartNumberBox"
        Me.StartNumberBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.StartNumberBox)
        '
        'StatusBox
        '
        Me.StatusBox.Location = New System.Drawing.Point(833, 1688)
        Me.StatusBox.Name = "StatusBox"
        Me.StatusBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.StatusBox)
        '
        'StyleBox
        '
        Me.StyleBox.Location = New System.Drawing.Point(8, 1716)
        Me.StyleBox.Name = "StyleBox"
        Me.StyleBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.StyleBox)
        '
        'SuffixBox
        '
        Me.SuffixBox.Location = New System.Drawing.Point(173, 1716)
        Me.SuffixBox.Name = "SuffixBox"
        Me.SuffixBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SuffixBox)
        '
        'TagsTextBox
        '
        Me.TagsTextBox.Location = New System.Drawing.Point(338, 1716)
        Me.TagsTextBox.Name = "TagsTextBox"
        Me.TagsTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TagsTextBox)
        '
        'TertiaryTextBox
        '
        Me.TertiaryTextBox.Location = New System.Drawing.Point(503, 1716)
        Me.TertiaryTextBox.Name = "TertiaryTextBox"
        Me.TertiaryTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TertiaryTextBox)
        '
        'TextBox01
        '
        Me.TextBox01.Location = New System.Drawing.Point(668, 1716)
        Me.TextBox01.Name = "TextBox01"
        Me.TextBox01.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox01)
        '
        'TextBox02
        '
        Me.TextBox02.Location = New System.Drawing.Point(833, 1716)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox02)
        '
        'TextBox03
        '
        Me.TextBox03.Location = New System.Drawing.Point(8, 1744)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox03)
        '
        'TextBox04
        '
        Me.TextBox04.Location = New System.Drawing.Point(173, 1744)
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox04)
        '
        'TextBox05
        '
        Me.TextBox05.Location = New System.Drawing.Point(338, 1744)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox05)
        '
        'TextBox06
        '
        Me.TextBox06.Location = New System.Drawing.Point(503, 1744)
        Me.TextBox06.Name = "TextBox06"
        Me.TextBox06.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox06)
        '
        'TextBox07
        '
        Me.TextBox07.Location = New System.Drawing.Point(668, 1744)
        Me.TextBox07.Name = "TextBox07"
        Me.TextBox07.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox07)
        '
        'TextBox08
        '
        Me.TextBox08.Location = New System.Drawing.Point(833, 1744)
        Me.TextBox08.Name = "TextBox08"
        Me.TextBox08.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox08)
        '
        'TextBox09
        '
        Me.TextBox09.Location = New System.Drawing.Point(8, 1772)
        Me.TextBox09.Name = "TextBox09"
        Me.TextBox09.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox09)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(173, 1772)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox10)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(338, 1772)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox11)
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(503, 1772)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox12)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(668, 1772)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox13)
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(833, 1772)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox14)
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(8, 1800)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox15)
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(173, 1800)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox16)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(338, 1800)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox17)
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(503, 1800)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TextBox18)
        '
        'TimeoutBox
        '
        Me.TimeoutBox.Location = New System.Drawing.Point(668, 1800)
        Me.TimeoutBox.Name = "TimeoutBox"
        Me.TimeoutBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TimeoutBox)
        '
        'TotalBox
        '
        Me.TotalBox.Location = New System.Drawing.Point(833, 1800)
        Me.TotalBox.Name = "TotalBox"
        Me.TotalBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TotalBox)
        '
        'UserBox
        '
        Me.UserBox.Location = New System.Drawing.Point(8, 1828)
        Me.UserBox.Name = "UserBox"
        Me.UserBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.UserBox)
        '
        'UserBox2
        '
        Me.UserBox2.Location = New System.Drawing.Point(173, 1828)
        Me.UserBox2.Name = "UserBox2"
        Me.UserBox2.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.UserBox2)
        '
        'UserTextBox
        '
        Me.UserTextBox.Location = New System.Drawing.Point(338, 1828)
        Me.UserTextBox.Name = "UserTextBox"
        Me.UserTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.UserTextBox)
        '
        'WidthBox
        '
        Me.WidthBox.Location = New System.Drawing.Point(503, 1828)
        Me.WidthBox.Name = "WidthBox"
        Me.WidthBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.WidthBox)
        '
        'TITLEBOX
        '
        Me.TITLEBOX.Location = New System.Drawing.Point(668, 1828)
        Me.TITLEBOX.Name = "TITLEBOX"
        Me.TITLEBOX.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.TITLEBOX)
        '
        'FIRSTNAMEBOX
        '
        Me.FIRSTNAMEBOX.Location = New System.Drawing.Point(833, 1828)
        Me.FIRSTNAMEBOX.Name = "FIRSTNAMEBOX"
        Me.FIRSTNAMEBOX.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FIRSTNAMEBOX)
        '
        'LASTNAMEBOX
        '
        Me.LASTNAMEBOX.Location = New System.Drawing.Point(8, 1856)
        Me.LASTNAMEBOX.Name = "LASTNAMEBOX"
        Me.LASTNAMEBOX.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.LASTNAMEBOX)
        '
        'ADDRESSBOX
        '
        Me.ADDRESSBOX.Location = New System.Drawing.Point(173, 1856)
        Me.ADDRESSBOX.Name = "ADDRESSBOX"
        Me.ADDRESSBOX.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ADDRESSBOX)
        '
        'CITYBOX
        '
        Me.CITYBOX.Location = New System.Drawing.Point(338, 1856)
        Me.CITYBOX.Name = "CITYBOX"
        Me.CITYBOX.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CITYBOX)
        '
        'ZIPBOX
        '
        Me.ZIPBOX.Location = New System.Drawing.Point(503, 1856)
        Me.ZIPBOX.Name = "ZIPBOX"
        Me.ZIPBOX.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ZIPBOX)
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(668, 1856)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Text = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SaveButton)
        '
        'ResetButton
        '
        Me.ResetButton.Location = New System.Drawing.Point(833, 1856)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Text = "ResetButton"
        Me.ResetButton.Enabled = False
        Me.ResetButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ResetButton)
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Location = New System.Drawing.Point(8, 1884)
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.StartDatePicker)
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Location = New System.Drawing.Point(173, 1884)
        Me.EndDatePicker.Name = "EndDatePicker"
        Me.EndDatePicker.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.EndDatePicker)
        '
        'SearchButton
        '
        Me.SearchButton.Location = New System.Drawing.Point(338, 1884)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Text = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.SearchButton)
        '
        'DueDatePicker
        '
        Me.DueDatePicker.Location = New System.Drawing.Point(503, 1884)
        Me.DueDatePicker.Name = "DueDatePicker"
        Me.DueDatePicker.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.DueDatePicker)
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(668, 1884)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Text = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CloseButton)
        '
        'ExportButton
        '
        Me.ExportButton.Location = New System.Drawing.Point(833, 1884)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Text = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ExportButton)
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(8, 1912)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.StatusLabel)
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(173, 1912)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.NameTextBox)
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Location = New System.Drawing.Point(338, 1912)
        Me.FilterTextBox.Name = "FilterTextBox"
        Me.FilterTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.FilterTextBox)
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(503, 1912)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Text = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.RefreshButton)
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(668, 1912)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.EmailTextBox)
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(833, 1912)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.AddressTextBox)
        '
        'CityTextBox
        '
        Me.CityTextBox.Location = New System.Drawing.Point(8, 1940)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CityTextBox)
        '
        'ApplyButton
        '
        Me.ApplyButton.Location = New System.Drawing.Point(173, 1940)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Text = "ApplyButton"
        Me.ApplyButton.Enabled = False
        Me.ApplyButton.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.ApplyButton)
        '
        'CommentTextBox
        '
        Me.CommentTextBox.Location = New System.Drawing.Point(338, 1940)
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Size = New System.Drawing.Size(157, 22)
        Me.LayoutPanel.Controls.Add(Me.CommentTextBox)
        '
        'LayoutPanel
        '
        Me.LayoutPanel.Name = "LayoutPanel"
        Me.LayoutPanel.AutoScroll = True
        Me.LayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.LayoutPanel)
        ' LoadGridData selects item 0 of these lists; ModeComboBox's nine items are the fields its
        ' index picks (MainForm.SearchAndTotals.vb), ModeComboBox2's the two bases of the share.
        Me.TypeBox.Items.AddRange(New Object() {"Type"})
        Me.ModeComboBox.Items.AddRange(New Object() {"Discount", "Tax", "Fee", "Log", "Freight", "Subtotal", "Weight", "Volume", "Primary"})
        Me.ModeComboBox2.Items.AddRange(New Object() {"Total", "Status"})
        Me.CategoryComboBox.Items.AddRange(New Object() {"Category"})
        Me.ClientSize = New System.Drawing.Size(1010, 700)
        Me.Menu = Me.MainMenu1
        Me.Name = "MainForm"
    End Sub

End Class
End Namespace
