' Written from its callers: DataEntryForm calls InitializeComponent, which no piece held. It creates
' the controls the form's code uses (and declares the 41 that no piece declared), plainly laid out.
Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents AddressTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConfirmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EmailTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemsGrid As System.Windows.Forms.DataGrid
    Friend WithEvents LimitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModeRadioA As System.Windows.Forms.RadioButton
    Friend WithEvents ModeRadioB As System.Windows.Forms.RadioButton
    Friend WithEvents ModeRadioC As System.Windows.Forms.RadioButton
    Friend WithEvents ModeRadioD As System.Windows.Forms.RadioButton
    Friend WithEvents ModeRadioE As System.Windows.Forms.RadioButton
    Friend WithEvents NameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents NewCurrentBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RegionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReplyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SelectionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubmitButton2 As System.Windows.Forms.Button
    Friend WithEvents TagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebsiteTextBox As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.button6 = New System.Windows.Forms.Button()
        Me.adjustmentsBox = New System.Windows.Forms.TextBox()
        Me.EnableCheck = New System.Windows.Forms.CheckBox()
        Me.UnitCombo = New System.Windows.Forms.ComboBox()
        Me.InputBox = New System.Windows.Forms.TextBox()
        Me.FirstRadio = New System.Windows.Forms.RadioButton()
        Me.SecondRadio = New System.Windows.Forms.RadioButton()
        Me.ThirdRadio = New System.Windows.Forms.RadioButton()
        Me.FourthRadio = New System.Windows.Forms.RadioButton()
        Me.FifthRadio = New System.Windows.Forms.RadioButton()
        Me.SixthRadio = New System.Windows.Forms.RadioButton()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ImageButton2 = New VbPowerPack.ImageButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me._components)
        Me.CurrentBalanceBox = New System.Windows.Forms.TextBox()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.AddressTextBox2 = New System.Windows.Forms.TextBox()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.CodeTextBox2 = New System.Windows.Forms.TextBox()
        Me.CommentTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyTextBox = New System.Windows.Forms.TextBox()
        Me.ConfirmTextBox = New System.Windows.Forms.TextBox()
        Me.CountryTextBox = New System.Windows.Forms.TextBox()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.EmailTextBox2 = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.GroupTextBox = New System.Windows.Forms.TextBox()
        Me.ItemsGrid = New System.Windows.Forms.DataGrid()
        Me.LimitTextBox = New System.Windows.Forms.TextBox()
        Me.MobileTextBox = New System.Windows.Forms.TextBox()
        Me.ModeRadioA = New System.Windows.Forms.RadioButton()
        Me.ModeRadioB = New System.Windows.Forms.RadioButton()
        Me.ModeRadioC = New System.Windows.Forms.RadioButton()
        Me.ModeRadioD = New System.Windows.Forms.RadioButton()
        Me.ModeRadioE = New System.Windows.Forms.RadioButton()
        Me.NameTextBox2 = New System.Windows.Forms.TextBox()
        Me.NewCurrentBalanceBox = New System.Windows.Forms.TextBox()
        Me.OptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.QuantityTextBox = New System.Windows.Forms.TextBox()
        Me.ReferenceTextBox2 = New System.Windows.Forms.TextBox()
        Me.RegionTextBox = New System.Windows.Forms.TextBox()
        Me.ReplyTextBox = New System.Windows.Forms.TextBox()
        Me.SearchTextBox2 = New System.Windows.Forms.TextBox()
        Me.SelectionTextBox = New System.Windows.Forms.TextBox()
        Me.SortTextBox = New System.Windows.Forms.TextBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.SubmitButton2 = New System.Windows.Forms.Button()
        Me.TagTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.UserTextBox = New System.Windows.Forms.TextBox()
        Me.WebsiteTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.ZipTextBox = New System.Windows.Forms.TextBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.FilterTextBox = New System.Windows.Forms.TextBox()
        Me.QueryTextBox = New System.Windows.Forms.TextBox()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.CodeTextBox = New System.Windows.Forms.TextBox()
        Me.OptionOneRadio = New System.Windows.Forms.RadioButton()
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.OptionTwoRadio = New System.Windows.Forms.RadioButton()
        Me.OptionThreeRadio = New System.Windows.Forms.RadioButton()
        Me.textBox5 = New System.Windows.Forms.TextBox()
        Me.textBox7 = New System.Windows.Forms.TextBox()
        Me.textBox6 = New System.Windows.Forms.TextBox()
        Me.textBox9 = New System.Windows.Forms.TextBox()
        Me.textBox12 = New System.Windows.Forms.TextBox()
        Me.textBox13 = New System.Windows.Forms.TextBox()
        Me.textBox14 = New System.Windows.Forms.TextBox()
        Me.label31 = New System.Windows.Forms.Label()
        Me.textBox15 = New System.Windows.Forms.TextBox()
        Me.textBox17 = New System.Windows.Forms.TextBox()
        Me.textBox4 = New System.Windows.Forms.TextBox()
        Me.textBox3 = New System.Windows.Forms.TextBox()
        Me.textBox18 = New System.Windows.Forms.TextBox()
        Me.textBox19 = New System.Windows.Forms.TextBox()
        Me.textBox20 = New System.Windows.Forms.TextBox()
        Me.textBox21 = New System.Windows.Forms.TextBox()
        Me.textBox22 = New System.Windows.Forms.TextBox()
        Me.textBox23 = New System.Windows.Forms.TextBox()
        Me.textBox25 = New System.Windows.Forms.TextBox()
        Me.textBox26 = New System.Windows.Forms.TextBox()
        Me.textBox27 = New System.Windows.Forms.TextBox()
        Me.radioButton1 = New System.Windows.Forms.RadioButton()
        Me.radioButton2 = New System.Windows.Forms.RadioButton()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.FirstTab = New System.Windows.Forms.TabPage()
        Me.SecondTab = New System.Windows.Forms.TabPage()
        Me.ThirdTab = New System.Windows.Forms.TabPage()
        Me.ExactMatchOption = New System.Windows.Forms.RadioButton()
        Me.SearchBox = New System.Windows.Forms.TextBox()
        Me.PrefixMatchOption = New System.Windows.Forms.RadioButton()
        Me.SuffixMatchOption = New System.Windows.Forms.RadioButton()
        Me.CaseSensitiveOption = New System.Windows.Forms.RadioButton()
        Me.WholeWordOption = New System.Windows.Forms.RadioButton()
        Me.SubmitButton = New System.Windows.Forms.Button()
        Me.QueryBox = New System.Windows.Forms.TextBox()
        Me.FilterBox = New System.Windows.Forms.TextBox()
        Me.ExcludeBox = New System.Windows.Forms.TextBox()
        Me.NotesBox = New System.Windows.Forms.TextBox()
        Me.ExtraBox = New System.Windows.Forms.TextBox()
        Me.EndBox = New System.Windows.Forms.TextBox()
        Me.CategoryCombo = New System.Windows.Forms.ComboBox()
        Me.PanelGroup = New System.Windows.Forms.GroupBox()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.OptionsGroup2 = New System.Windows.Forms.GroupBox()
        Me.ResultsGroup = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        Me.button6.Name = "button6"
        Me.button6.Location = New System.Drawing.Point(8, 8)
        Me.button6.Size = New System.Drawing.Size(124, 22)
        Me.button6.Text = "button6"
        Me.Controls.Add(Me.button6)
        Me.adjustmentsBox.Name = "adjustmentsBox"
        Me.adjustmentsBox.Location = New System.Drawing.Point(138, 8)
        Me.adjustmentsBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.adjustmentsBox)
        Me.EnableCheck.Name = "EnableCheck"
        Me.EnableCheck.Location = New System.Drawing.Point(268, 8)
        Me.EnableCheck.Size = New System.Drawing.Size(124, 22)
        Me.EnableCheck.Text = "EnableCheck"
        Me.Controls.Add(Me.EnableCheck)
        Me.UnitCombo.Name = "UnitCombo"
        Me.UnitCombo.Location = New System.Drawing.Point(398, 8)
        Me.UnitCombo.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.UnitCombo)
        Me.InputBox.Name = "InputBox"
        Me.InputBox.Location = New System.Drawing.Point(528, 8)
        Me.InputBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.InputBox)
        Me.Button11.Name = "Button11"
        Me.Button11.Location = New System.Drawing.Point(658, 8)
        Me.Button11.Size = New System.Drawing.Size(124, 22)
        Me.Button11.Text = "Button11"
        Me.Controls.Add(Me.Button11)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.Location = New System.Drawing.Point(8, 36)
        Me.ImageButton2.Size = New System.Drawing.Size(124, 22)
        Me.ImageButton2.Text = "ImageButton2"
        Me.Controls.Add(Me.ImageButton2)
        Me.CurrentBalanceBox.Name = "CurrentBalanceBox"
        Me.CurrentBalanceBox.Location = New System.Drawing.Point(138, 36)
        Me.CurrentBalanceBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.CurrentBalanceBox)
        Me.Label59.Name = "Label59"
        Me.Label59.Location = New System.Drawing.Point(268, 36)
        Me.Label59.Size = New System.Drawing.Size(124, 22)
        Me.Label59.Text = "Label59"
        Me.Controls.Add(Me.Label59)
        Me.AddressTextBox2.Name = "AddressTextBox2"
        Me.AddressTextBox2.Location = New System.Drawing.Point(398, 36)
        Me.AddressTextBox2.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.AddressTextBox2)
        Me.Button112.Name = "Button112"
        Me.Button112.Location = New System.Drawing.Point(528, 36)
        Me.Button112.Size = New System.Drawing.Size(124, 22)
        Me.Button112.Text = "Button112"
        Me.Controls.Add(Me.Button112)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Location = New System.Drawing.Point(658, 36)
        Me.CityTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.CityTextBox)
        Me.CodeTextBox2.Name = "CodeTextBox2"
        Me.CodeTextBox2.Location = New System.Drawing.Point(8, 64)
        Me.CodeTextBox2.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.CodeTextBox2)
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Location = New System.Drawing.Point(138, 64)
        Me.CommentTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.CommentTextBox)
        Me.CompanyTextBox.Name = "CompanyTextBox"
        Me.CompanyTextBox.Location = New System.Drawing.Point(268, 64)
        Me.CompanyTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.CompanyTextBox)
        Me.ConfirmTextBox.Name = "ConfirmTextBox"
        Me.ConfirmTextBox.Location = New System.Drawing.Point(398, 64)
        Me.ConfirmTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.ConfirmTextBox)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Location = New System.Drawing.Point(528, 64)
        Me.CountryTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.CountryTextBox)
        Me.DatePicker.Name = "DatePicker"
        Me.DatePicker.Location = New System.Drawing.Point(658, 64)
        Me.DatePicker.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.DatePicker)
        Me.EmailTextBox2.Name = "EmailTextBox2"
        Me.EmailTextBox2.Location = New System.Drawing.Point(8, 92)
        Me.EmailTextBox2.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.EmailTextBox2)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Location = New System.Drawing.Point(138, 92)
        Me.FaxTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.FaxTextBox)
        Me.GroupTextBox.Name = "GroupTextBox"
        Me.GroupTextBox.Location = New System.Drawing.Point(268, 92)
        Me.GroupTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.GroupTextBox)
        Me.ItemsGrid.Name = "ItemsGrid"
        Me.LimitTextBox.Name = "LimitTextBox"
        Me.LimitTextBox.Location = New System.Drawing.Point(398, 92)
        Me.LimitTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.LimitTextBox)
        Me.MobileTextBox.Name = "MobileTextBox"
        Me.MobileTextBox.Location = New System.Drawing.Point(528, 92)
        Me.MobileTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.MobileTextBox)
        Me.NameTextBox2.Name = "NameTextBox2"
        Me.NameTextBox2.Location = New System.Drawing.Point(658, 92)
        Me.NameTextBox2.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.NameTextBox2)
        Me.NewCurrentBalanceBox.Name = "NewCurrentBalanceBox"
        Me.NewCurrentBalanceBox.Location = New System.Drawing.Point(8, 120)
        Me.NewCurrentBalanceBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.NewCurrentBalanceBox)
        Me.OptionCheckBox.Name = "OptionCheckBox"
        Me.OptionCheckBox.Location = New System.Drawing.Point(138, 120)
        Me.OptionCheckBox.Size = New System.Drawing.Size(124, 22)
        Me.OptionCheckBox.Text = "OptionCheckBox"
        Me.Controls.Add(Me.OptionCheckBox)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Location = New System.Drawing.Point(268, 120)
        Me.PasswordTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Location = New System.Drawing.Point(398, 120)
        Me.PhoneTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Location = New System.Drawing.Point(528, 120)
        Me.PriceTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.PriceTextBox)
        Me.QuantityTextBox.Name = "QuantityTextBox"
        Me.QuantityTextBox.Location = New System.Drawing.Point(658, 120)
        Me.QuantityTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.QuantityTextBox)
        Me.ReferenceTextBox2.Name = "ReferenceTextBox2"
        Me.ReferenceTextBox2.Location = New System.Drawing.Point(8, 148)
        Me.ReferenceTextBox2.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.ReferenceTextBox2)
        Me.RegionTextBox.Name = "RegionTextBox"
        Me.RegionTextBox.Location = New System.Drawing.Point(138, 148)
        Me.RegionTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.RegionTextBox)
        Me.ReplyTextBox.Name = "ReplyTextBox"
        Me.ReplyTextBox.Location = New System.Drawing.Point(268, 148)
        Me.ReplyTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.ReplyTextBox)
        Me.SearchTextBox2.Name = "SearchTextBox2"
        Me.SearchTextBox2.Location = New System.Drawing.Point(398, 148)
        Me.SearchTextBox2.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.SearchTextBox2)
        Me.SelectionTextBox.Name = "SelectionTextBox"
        Me.SelectionTextBox.Location = New System.Drawing.Point(528, 148)
        Me.SelectionTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.SelectionTextBox)
        Me.SortTextBox.Name = "SortTextBox"
        Me.SortTextBox.Location = New System.Drawing.Point(658, 148)
        Me.SortTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.SortTextBox)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Location = New System.Drawing.Point(8, 176)
        Me.StateTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.StateTextBox)
        Me.SubmitButton2.Name = "SubmitButton2"
        Me.SubmitButton2.Location = New System.Drawing.Point(138, 176)
        Me.SubmitButton2.Size = New System.Drawing.Size(124, 22)
        Me.SubmitButton2.Text = "SubmitButton2"
        Me.Controls.Add(Me.SubmitButton2)
        Me.TagTextBox.Name = "TagTextBox"
        Me.TagTextBox.Location = New System.Drawing.Point(268, 176)
        Me.TagTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.TagTextBox)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Location = New System.Drawing.Point(398, 176)
        Me.TextBox28.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.TextBox28)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Location = New System.Drawing.Point(528, 176)
        Me.TextBox29.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.TextBox29)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Location = New System.Drawing.Point(658, 176)
        Me.TextBox30.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.TextBox30)
        Me.UserTextBox.Name = "UserTextBox"
        Me.UserTextBox.Location = New System.Drawing.Point(8, 204)
        Me.UserTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.UserTextBox)
        Me.WebsiteTextBox.Name = "WebsiteTextBox"
        Me.WebsiteTextBox.Location = New System.Drawing.Point(138, 204)
        Me.WebsiteTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.WebsiteTextBox)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Location = New System.Drawing.Point(268, 204)
        Me.NameTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.NameTextBox)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Location = New System.Drawing.Point(398, 204)
        Me.EmailTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.EmailTextBox)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Location = New System.Drawing.Point(528, 204)
        Me.AddressTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.AddressTextBox)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Location = New System.Drawing.Point(658, 204)
        Me.ZipTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.ZipTextBox)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Location = New System.Drawing.Point(8, 232)
        Me.NotesTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.NotesTextBox)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Location = New System.Drawing.Point(138, 232)
        Me.SaveButton.Size = New System.Drawing.Size(124, 22)
        Me.SaveButton.Text = "SaveButton"
        Me.Controls.Add(Me.SaveButton)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Location = New System.Drawing.Point(268, 232)
        Me.TotalLabel.Size = New System.Drawing.Size(124, 22)
        Me.TotalLabel.Text = "TotalLabel"
        Me.Controls.Add(Me.TotalLabel)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Location = New System.Drawing.Point(398, 232)
        Me.ErrorLabel.Size = New System.Drawing.Size(124, 22)
        Me.ErrorLabel.Text = "ErrorLabel"
        Me.Controls.Add(Me.ErrorLabel)
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Location = New System.Drawing.Point(528, 232)
        Me.AmountLabel.Size = New System.Drawing.Size(124, 22)
        Me.AmountLabel.Text = "AmountLabel"
        Me.Controls.Add(Me.AmountLabel)
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Location = New System.Drawing.Point(658, 232)
        Me.SearchTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.SearchTextBox)
        Me.FilterTextBox.Name = "FilterTextBox"
        Me.FilterTextBox.Location = New System.Drawing.Point(8, 260)
        Me.FilterTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.FilterTextBox)
        Me.QueryTextBox.Name = "QueryTextBox"
        Me.QueryTextBox.Location = New System.Drawing.Point(138, 260)
        Me.QueryTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.QueryTextBox)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Location = New System.Drawing.Point(268, 260)
        Me.ResetButton.Size = New System.Drawing.Size(124, 22)
        Me.ResetButton.Text = "ResetButton"
        Me.Controls.Add(Me.ResetButton)
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Location = New System.Drawing.Point(398, 260)
        Me.StartDatePicker.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.StartDatePicker)
        Me.CodeTextBox.Name = "CodeTextBox"
        Me.CodeTextBox.Location = New System.Drawing.Point(528, 260)
        Me.CodeTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.CodeTextBox)
        Me.ReferenceTextBox.Name = "ReferenceTextBox"
        Me.ReferenceTextBox.Location = New System.Drawing.Point(658, 260)
        Me.ReferenceTextBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.ReferenceTextBox)
        Me.textBox5.Name = "textBox5"
        Me.textBox5.Location = New System.Drawing.Point(8, 288)
        Me.textBox5.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox5)
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Location = New System.Drawing.Point(138, 288)
        Me.textBox7.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox7)
        Me.textBox6.Name = "textBox6"
        Me.textBox6.Location = New System.Drawing.Point(268, 288)
        Me.textBox6.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox6)
        Me.textBox9.Name = "textBox9"
        Me.textBox9.Location = New System.Drawing.Point(398, 288)
        Me.textBox9.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox9)
        Me.textBox12.Name = "textBox12"
        Me.textBox12.Location = New System.Drawing.Point(528, 288)
        Me.textBox12.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox12)
        Me.textBox13.Name = "textBox13"
        Me.textBox13.Location = New System.Drawing.Point(658, 288)
        Me.textBox13.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox13)
        Me.textBox14.Name = "textBox14"
        Me.textBox14.Location = New System.Drawing.Point(8, 316)
        Me.textBox14.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox14)
        Me.label31.Name = "label31"
        Me.label31.Location = New System.Drawing.Point(138, 316)
        Me.label31.Size = New System.Drawing.Size(124, 22)
        Me.label31.Text = "label31"
        Me.Controls.Add(Me.label31)
        Me.textBox15.Name = "textBox15"
        Me.textBox15.Location = New System.Drawing.Point(268, 316)
        Me.textBox15.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox15)
        Me.textBox17.Name = "textBox17"
        Me.textBox17.Location = New System.Drawing.Point(398, 316)
        Me.textBox17.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox17)
        Me.textBox4.Name = "textBox4"
        Me.textBox4.Location = New System.Drawing.Point(528, 316)
        Me.textBox4.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox4)
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Location = New System.Drawing.Point(658, 316)
        Me.textBox3.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox3)
        Me.textBox18.Name = "textBox18"
        Me.textBox18.Location = New System.Drawing.Point(8, 344)
        Me.textBox18.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox18)
        Me.textBox19.Name = "textBox19"
        Me.textBox19.Location = New System.Drawing.Point(138, 344)
        Me.textBox19.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox19)
        Me.textBox20.Name = "textBox20"
        Me.textBox20.Location = New System.Drawing.Point(268, 344)
        Me.textBox20.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox20)
        Me.textBox21.Name = "textBox21"
        Me.textBox21.Location = New System.Drawing.Point(398, 344)
        Me.textBox21.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox21)
        Me.textBox22.Name = "textBox22"
        Me.textBox22.Location = New System.Drawing.Point(528, 344)
        Me.textBox22.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox22)
        Me.textBox23.Name = "textBox23"
        Me.textBox23.Location = New System.Drawing.Point(658, 344)
        Me.textBox23.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox23)
        Me.textBox25.Name = "textBox25"
        Me.textBox25.Location = New System.Drawing.Point(8, 372)
        Me.textBox25.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox25)
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Location = New System.Drawing.Point(138, 372)
        Me.textBox26.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox26)
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Location = New System.Drawing.Point(268, 372)
        Me.textBox27.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.textBox27)
        Me.SearchBox.Name = "SearchBox"
        Me.SearchBox.Location = New System.Drawing.Point(398, 372)
        Me.SearchBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.SearchBox)
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.Location = New System.Drawing.Point(528, 372)
        Me.SubmitButton.Size = New System.Drawing.Size(124, 22)
        Me.SubmitButton.Text = "SubmitButton"
        Me.Controls.Add(Me.SubmitButton)
        Me.QueryBox.Name = "QueryBox"
        Me.QueryBox.Location = New System.Drawing.Point(658, 372)
        Me.QueryBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.QueryBox)
        Me.FilterBox.Name = "FilterBox"
        Me.FilterBox.Location = New System.Drawing.Point(8, 400)
        Me.FilterBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.FilterBox)
        Me.ExcludeBox.Name = "ExcludeBox"
        Me.ExcludeBox.Location = New System.Drawing.Point(138, 400)
        Me.ExcludeBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.ExcludeBox)
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.Location = New System.Drawing.Point(268, 400)
        Me.NotesBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.NotesBox)
        Me.ExtraBox.Name = "ExtraBox"
        Me.ExtraBox.Location = New System.Drawing.Point(398, 400)
        Me.ExtraBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.ExtraBox)
        Me.EndBox.Name = "EndBox"
        Me.EndBox.Location = New System.Drawing.Point(528, 400)
        Me.EndBox.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.EndBox)
        Me.CategoryCombo.Name = "CategoryCombo"
        Me.CategoryCombo.Location = New System.Drawing.Point(658, 400)
        Me.CategoryCombo.Size = New System.Drawing.Size(124, 22)
        Me.Controls.Add(Me.CategoryCombo)
        Me.PanelGroup.Name = "PanelGroup"
        Me.PanelGroup.Location = New System.Drawing.Point(8, 436)
        Me.PanelGroup.Size = New System.Drawing.Size(150, 192)
        Me.PanelGroup.Text = "PanelGroup"
        Me.FirstRadio.Name = "FirstRadio"
        Me.FirstRadio.Text = "FirstRadio"
        Me.FirstRadio.Location = New System.Drawing.Point(8, 18)
        Me.FirstRadio.Size = New System.Drawing.Size(136, 22)
        Me.PanelGroup.Controls.Add(Me.FirstRadio)
        Me.SecondRadio.Name = "SecondRadio"
        Me.SecondRadio.Text = "SecondRadio"
        Me.SecondRadio.Location = New System.Drawing.Point(8, 42)
        Me.SecondRadio.Size = New System.Drawing.Size(136, 22)
        Me.PanelGroup.Controls.Add(Me.SecondRadio)
        Me.ThirdRadio.Name = "ThirdRadio"
        Me.ThirdRadio.Text = "ThirdRadio"
        Me.ThirdRadio.Location = New System.Drawing.Point(8, 66)
        Me.ThirdRadio.Size = New System.Drawing.Size(136, 22)
        Me.PanelGroup.Controls.Add(Me.ThirdRadio)
        Me.FourthRadio.Name = "FourthRadio"
        Me.FourthRadio.Text = "FourthRadio"
        Me.FourthRadio.Location = New System.Drawing.Point(8, 90)
        Me.FourthRadio.Size = New System.Drawing.Size(136, 22)
        Me.PanelGroup.Controls.Add(Me.FourthRadio)
        Me.FifthRadio.Name = "FifthRadio"
        Me.FifthRadio.Text = "FifthRadio"
        Me.FifthRadio.Location = New System.Drawing.Point(8, 114)
        Me.FifthRadio.Size = New System.Drawing.Size(136, 22)
        Me.PanelGroup.Controls.Add(Me.FifthRadio)
        Me.SixthRadio.Name = "SixthRadio"
        Me.SixthRadio.Text = "SixthRadio"
        Me.SixthRadio.Location = New System.Drawing.Point(8, 138)
        Me.SixthRadio.Size = New System.Drawing.Size(136, 22)
        Me.PanelGroup.Controls.Add(Me.SixthRadio)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Text = "RadioButton22"
        Me.RadioButton22.Location = New System.Drawing.Point(8, 162)
        Me.RadioButton22.Size = New System.Drawing.Size(136, 22)
        Me.PanelGroup.Controls.Add(Me.RadioButton22)
        Me.Controls.Add(Me.PanelGroup)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Location = New System.Drawing.Point(164, 436)
        Me.OptionsGroup.Size = New System.Drawing.Size(150, 96)
        Me.OptionsGroup.Text = "OptionsGroup"
        Me.OptionOneRadio.Name = "OptionOneRadio"
        Me.OptionOneRadio.Text = "OptionOneRadio"
        Me.OptionOneRadio.Location = New System.Drawing.Point(8, 18)
        Me.OptionOneRadio.Size = New System.Drawing.Size(136, 22)
        Me.OptionsGroup.Controls.Add(Me.OptionOneRadio)
        Me.OptionTwoRadio.Name = "OptionTwoRadio"
        Me.OptionTwoRadio.Text = "OptionTwoRadio"
        Me.OptionTwoRadio.Location = New System.Drawing.Point(8, 42)
        Me.OptionTwoRadio.Size = New System.Drawing.Size(136, 22)
        Me.OptionsGroup.Controls.Add(Me.OptionTwoRadio)
        Me.OptionThreeRadio.Name = "OptionThreeRadio"
        Me.OptionThreeRadio.Text = "OptionThreeRadio"
        Me.OptionThreeRadio.Location = New System.Drawing.Point(8, 66)
        Me.OptionThreeRadio.Size = New System.Drawing.Size(136, 22)
        Me.OptionsGroup.Controls.Add(Me.OptionThreeRadio)
        Me.Controls.Add(Me.OptionsGroup)
        Me.OptionsGroup2.Name = "OptionsGroup2"
        Me.OptionsGroup2.Location = New System.Drawing.Point(320, 436)
        Me.OptionsGroup2.Size = New System.Drawing.Size(150, 144)
        Me.OptionsGroup2.Text = "OptionsGroup2"
        Me.ModeRadioA.Name = "ModeRadioA"
        Me.ModeRadioA.Text = "ModeRadioA"
        Me.ModeRadioA.Location = New System.Drawing.Point(8, 18)
        Me.ModeRadioA.Size = New System.Drawing.Size(136, 22)
        Me.OptionsGroup2.Controls.Add(Me.ModeRadioA)
        Me.ModeRadioB.Name = "ModeRadioB"
        Me.ModeRadioB.Text = "ModeRadioB"
        Me.ModeRadioB.Location = New System.Drawing.Point(8, 42)
        Me.ModeRadioB.Size = New System.Drawing.Size(136, 22)
        Me.OptionsGroup2.Controls.Add(Me.ModeRadioB)
        Me.ModeRadioC.Name = "ModeRadioC"
        Me.ModeRadioC.Text = "ModeRadioC"
        Me.ModeRadioC.Location = New System.Drawing.Point(8, 66)
        Me.ModeRadioC.Size = New System.Drawing.Size(136, 22)
        Me.OptionsGroup2.Controls.Add(Me.ModeRadioC)
        Me.ModeRadioD.Name = "ModeRadioD"
        Me.ModeRadioD.Text = "ModeRadioD"
        Me.ModeRadioD.Location = New System.Drawing.Point(8, 90)
        Me.ModeRadioD.Size = New System.Drawing.Size(136, 22)
        Me.OptionsGroup2.Controls.Add(Me.ModeRadioD)
        Me.ModeRadioE.Name = "ModeRadioE"
        Me.ModeRadioE.Text = "ModeRadioE"
        Me.ModeRadioE.Location = New System.Drawing.Point(8, 114)
        Me.ModeRadioE.Size = New System.Drawing.Size(136, 22)
        Me.OptionsGroup2.Controls.Add(Me.ModeRadioE)
        Me.Controls.Add(Me.OptionsGroup2)
        Me.ResultsGroup.Name = "ResultsGroup"
        Me.ResultsGroup.Location = New System.Drawing.Point(476, 436)
        Me.ResultsGroup.Size = New System.Drawing.Size(150, 144)
        Me.ResultsGroup.Text = "ResultsGroup"
        Me.ExactMatchOption.Name = "ExactMatchOption"
        Me.ExactMatchOption.Text = "ExactMatchOption"
        Me.ExactMatchOption.Location = New System.Drawing.Point(8, 18)
        Me.ExactMatchOption.Size = New System.Drawing.Size(136, 22)
        Me.ResultsGroup.Controls.Add(Me.ExactMatchOption)
        Me.PrefixMatchOption.Name = "PrefixMatchOption"
        Me.PrefixMatchOption.Text = "PrefixMatchOption"
        Me.PrefixMatchOption.Location = New System.Drawing.Point(8, 42)
        Me.PrefixMatchOption.Size = New System.Drawing.Size(136, 22)
        Me.ResultsGroup.Controls.Add(Me.PrefixMatchOption)
        Me.SuffixMatchOption.Name = "SuffixMatchOption"
        Me.SuffixMatchOption.Text = "SuffixMatchOption"
        Me.SuffixMatchOption.Location = New System.Drawing.Point(8, 66)
        Me.SuffixMatchOption.Size = New System.Drawing.Size(136, 22)
        Me.ResultsGroup.Controls.Add(Me.SuffixMatchOption)
        Me.CaseSensitiveOption.Name = "CaseSensitiveOption"
        Me.CaseSensitiveOption.Text = "CaseSensitiveOption"
        Me.CaseSensitiveOption.Location = New System.Drawing.Point(8, 90)
        Me.CaseSensitiveOption.Size = New System.Drawing.Size(136, 22)
        Me.ResultsGroup.Controls.Add(Me.CaseSensitiveOption)
        Me.WholeWordOption.Name = "WholeWordOption"
        Me.WholeWordOption.Text = "WholeWordOption"
        Me.WholeWordOption.Location = New System.Drawing.Point(8, 114)
        Me.WholeWordOption.Size = New System.Drawing.Size(136, 22)
        Me.ResultsGroup.Controls.Add(Me.WholeWordOption)
        Me.Controls.Add(Me.ResultsGroup)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Location = New System.Drawing.Point(632, 436)
        Me.Panel2.Size = New System.Drawing.Size(150, 72)
        Me.radioButton1.Name = "radioButton1"
        Me.radioButton1.Text = "radioButton1"
        Me.radioButton1.Location = New System.Drawing.Point(8, 18)
        Me.radioButton1.Size = New System.Drawing.Size(136, 22)
        Me.Panel2.Controls.Add(Me.radioButton1)
        Me.radioButton2.Name = "radioButton2"
        Me.radioButton2.Text = "radioButton2"
        Me.radioButton2.Location = New System.Drawing.Point(8, 42)
        Me.radioButton2.Size = New System.Drawing.Size(136, 22)
        Me.Panel2.Controls.Add(Me.radioButton2)
        Me.Controls.Add(Me.Panel2)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.Location = New System.Drawing.Point(8, 636)
        Me.MainTabs.Size = New System.Drawing.Size(776, 220)
        Me.FirstTab.Name = "FirstTab"
        Me.FirstTab.Text = "FirstTab"
        Me.MainTabs.Controls.Add(Me.FirstTab)
        Me.SecondTab.Name = "SecondTab"
        Me.SecondTab.Text = "SecondTab"
        Me.MainTabs.Controls.Add(Me.SecondTab)
        Me.ThirdTab.Name = "ThirdTab"
        Me.ThirdTab.Text = "ThirdTab"
        Me.MainTabs.Controls.Add(Me.ThirdTab)
        Me.ItemsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FirstTab.Controls.Add(Me.ItemsGrid)
        Me.Controls.Add(Me.MainTabs)
        Me.ClientSize = New System.Drawing.Size(800, 866)
        Me.AutoScroll = True
        Me.Name = "DataEntryForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
End Namespace
