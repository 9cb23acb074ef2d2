Imports App.Lookup
Imports Messages

Namespace App.Controls
Partial Public NotInheritable Class CodebtorAttorneyForm
    Inherits System.Windows.Forms.Form
    Friend WithEvents Codebtor2FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2CityBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2StateBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents Amount2Box As System.Windows.Forms.TextBox
    Friend WithEvents Amount3Box As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox As System.Windows.Forms.TextBox
    Friend WithEvents AssignedToCombo As System.Windows.Forms.ComboBox
    Friend WithEvents BalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCmdCode As System.Windows.Forms.ComboBox
    Friend WithEvents CategoryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCreatedDate As System.Windows.Forms.ComboBox
    Friend WithEvents CompanyBox As System.Windows.Forms.TextBox
    Friend WithEvents DebtorFirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents DebtorLastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox3 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DueAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents EmployeeIdBox As System.Windows.Forms.TextBox
    Friend WithEvents EnableCategoryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EnableComboCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EnableOption2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EnableOption3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EnableTypeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ExtensionBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxZoneBox As System.Windows.Forms.TextBox
    Friend WithEvents HomePhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents lstCitycontact As System.Windows.Forms.ComboBox
    Friend WithEvents lstCityname As System.Windows.Forms.ComboBox
    Friend WithEvents NameSuffixBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents NumberBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox2 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PaymentBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneZoneBox As System.Windows.Forms.TextBox
    Friend WithEvents ProcessProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents QuantityBox As System.Windows.Forms.TextBox
    Friend WithEvents ReceivedDateBox As System.Windows.Forms.TextBox
    Friend WithEvents RecordTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceBox As System.Windows.Forms.TextBox
    Friend WithEvents SelectionBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SelectionBox3 As System.Windows.Forms.TextBox
    Friend WithEvents SelectionBox4 As System.Windows.Forms.TextBox
    Friend WithEvents SelectionBox5 As System.Windows.Forms.TextBox
    Friend WithEvents SelectionLabel As System.Windows.Forms.Label
    Friend WithEvents SourceCheck1 As System.Windows.Forms.CheckBox
    Friend WithEvents SourceCheck2 As System.Windows.Forms.CheckBox
    Friend WithEvents SourceCheck3 As System.Windows.Forms.CheckBox
    Friend WithEvents SourceCheck4 As System.Windows.Forms.CheckBox
    Friend WithEvents SourceCheck5 As System.Windows.Forms.CheckBox
    Friend WithEvents StatusBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents UrlBox As System.Windows.Forms.TextBox
    Friend WithEvents WorkPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents txtEmployeeUserName As System.Windows.Forms.ComboBox
    Friend WithEvents chkIsEmployee As System.Windows.Forms.CheckBox
    Friend WithEvents cbRole As System.Windows.Forms.ComboBox
    Friend WithEvents chkIsManager As System.Windows.Forms.CheckBox
    Friend WithEvents cbManagedBy As System.Windows.Forms.ComboBox
    Friend WithEvents chkIsBilled As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsFixed As System.Windows.Forms.CheckBox
    Friend WithEvents cbPlan As System.Windows.Forms.ComboBox
    Friend WithEvents chkIsActive As System.Windows.Forms.CheckBox
    Friend WithEvents txtMP7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP10 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP11 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP12 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP13 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP14 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP15 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP16 As System.Windows.Forms.TextBox
    Friend WithEvents txtMf2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCommCost As System.Windows.Forms.TextBox
    Friend WithEvents txtMf1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMP1Real As System.Windows.Forms.TextBox
    Friend WithEvents txtMP2Real As System.Windows.Forms.TextBox
    Friend WithEvents txtMP3Real As System.Windows.Forms.TextBox
    Friend WithEvents txtMP4Real As System.Windows.Forms.TextBox
    Friend WithEvents txtMP5Real As System.Windows.Forms.TextBox
    Friend WithEvents txtMP6Real As System.Windows.Forms.TextBox
    Friend WithEvents txtMP7Real As System.Windows.Forms.TextBox
    Friend WithEvents txtMP8Real As System.Windows.Forms.TextBox
    Friend WithEvents txtMP9Real As System.Windows.Forms.TextBox
    Friend WithEvents txt01 As System.Windows.Forms.TextBox
    Friend WithEvents txt02 As System.Windows.Forms.TextBox
    Friend WithEvents txt03 As System.Windows.Forms.TextBox
    Friend WithEvents txt04 As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CodebtorAttorneyForm))
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.ClientBox = New System.Windows.Forms.TextBox
        Me.PortfolioBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtEmployeeUserName = New System.Windows.Forms.ComboBox
        Me.chkIsEmployee = New System.Windows.Forms.CheckBox
        Me.cbRole = New System.Windows.Forms.ComboBox
        Me.chkIsManager = New System.Windows.Forms.CheckBox
        Me.cbManagedBy = New System.Windows.Forms.ComboBox
        Me.chkIsBilled = New System.Windows.Forms.CheckBox
        Me.chkIsFixed = New System.Windows.Forms.CheckBox
        Me.cbPlan = New System.Windows.Forms.ComboBox
        Me.chkIsActive = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.FileNumberBox = New System.Windows.Forms.TextBox
        Me.FirstNameBox = New System.Windows.Forms.TextBox
        Me.LastNameBox = New System.Windows.Forms.TextBox
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.txtMP7 = New System.Windows.Forms.TextBox
        Me.txtMP8 = New System.Windows.Forms.TextBox
        Me.txtMP9 = New System.Windows.Forms.TextBox
        Me.txtMP10 = New System.Windows.Forms.TextBox
        Me.txtMP11 = New System.Windows.Forms.TextBox
        Me.txtMP12 = New System.Windows.Forms.TextBox
        Me.txtMP13 = New System.Windows.Forms.TextBox
        Me.txtMP14 = New System.Windows.Forms.TextBox
        Me.txtMP15 = New System.Windows.Forms.TextBox
        Me.txtMP16 = New System.Windows.Forms.TextBox
        Me.txtMf2 = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.txtCommCost = New System.Windows.Forms.TextBox
        Me.txtMf1 = New System.Windows.Forms.TextBox
        Me.txtMP1Real = New System.Windows.Forms.TextBox
        Me.txtMP2Real = New System.Windows.Forms.TextBox
        Me.txtMP3Real = New System.Windows.Forms.TextBox
        Me.txtMP4Real = New System.Windows.Forms.TextBox
        Me.txtMP5Real = New System.Windows.Forms.TextBox
        Me.txtMP6Real = New System.Windows.Forms.TextBox
        Me.txtMP7Real = New System.Windows.Forms.TextBox
        Me.txtMP8Real = New System.Windows.Forms.TextBox
        Me.txtMP9Real = New System.Windows.Forms.TextBox
        Me.txt01 = New System.Windows.Forms.TextBox
        Me.txt02 = New System.Windows.Forms.TextBox
        Me.txt03 = New System.Windows.Forms.TextBox
        Me.txt04 = New System.Windows.Forms.TextBox
        Me.Codebtor2City = New System.Windows.Forms.TextBox
        Me.Codebtor2State = New System.Windows.Forms.TextBox
        Me.Codebtor2Zip = New System.Windows.Forms.TextBox
        Me.Codebtor2FirstName = New System.Windows.Forms.TextBox
        Me.Codebtor2MiddleName = New System.Windows.Forms.TextBox
        Me.Codebtor2LastName = New System.Windows.Forms.TextBox
        Me.Codebtor2SocialSecurityNumber = New System.Windows.Forms.TextBox
        Me.CounterLabel = New System.Windows.Forms.Label
        Me.AttorneyName = New System.Windows.Forms.TextBox
        Me.AttorneyAddress = New System.Windows.Forms.TextBox
        Me.AttorneyAddress2 = New System.Windows.Forms.TextBox
        Me.AttorneyCity = New System.Windows.Forms.TextBox
        Me.AttorneyState = New System.Windows.Forms.TextBox
        Me.AttorneyZip = New System.Windows.Forms.TextBox
        Me.StatusName = New System.Windows.Forms.TextBox
        Me.Title = New System.Windows.Forms.TextBox
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.CloseButton = New System.Windows.Forms.Button
        Me.DescriptionBox = New System.Windows.Forms.TextBox
        Me.PrintImageButton = New VbPowerPack.ImageButton
        Me.AgreeCheckBox = New System.Windows.Forms.CheckBox
        Me.DatePicker = New System.Windows.Forms.DateTimePicker
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = LookupTables.GetString(393197369)
        Me.DataGrid1.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(0, 32)
        Me.DataGrid1.Name = LookupTables5.GetString(393197192)
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(712, 280)
        Me.DataGrid1.TabIndex = 24
        Me.DataGrid1.TabStop = False
        '
        'DataGrid2
        '
        Me.DataGrid2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGrid2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataGrid2.CaptionVisible = False
        Me.DataGrid2.DataMember = LookupTables3.GetString(393197369)
        Me.DataGrid2.Font = New System.Drawing.Font(LookupTables2.GetString(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(0, 368)
        Me.DataGrid2.Name = LookupTables2.GetString(393197185)
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.Size = New System.Drawing.Size(712, 320)
        Me.DataGrid2.TabIndex = 25
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = LookupTables.GetString(393197165)
        Me.Panel2.Size = New System.Drawing.Size(712, 32)
        Me.Panel2.TabIndex = 180
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(232, 8)
        Me.Label14.Name = Lexicon.GetString(393197347)
        Me.Label14.Size = New System.Drawing.Size(248, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = StringTable.GetString(393197033)
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(848, 56)
        Me.Button4.Name = LookupTables4.GetString(393197226)
        Me.Button4.Size = New System.Drawing.Size(160, 40)
        Me.Button4.TabIndex = 38
        Me.Button4.Text = LookupTables6.GetString(393197042)
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Location = New System.Drawing.Point(128, 128)
        Me.ComboBox1.Name = StringTables.GetString(1577520446)
        Me.ComboBox1.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox1.TabIndex = 185
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = LookupTables3.GetString(393197091)
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 184
        Me.Label2.Text = LookupTables.GetString(393197039)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(128, 32)
        Me.DateTimePicker1.Name = LookupTables7.GetString(393197134)
        Me.DateTimePicker1.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker1.TabIndex = 183
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Enabled = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(72, 336)
        Me.Button2.Name = LookupTables7.GetString(393197010)
        Me.Button2.Size = New System.Drawing.Size(152, 40)
        Me.Button2.TabIndex = 182
        Me.Button2.Text = LookupTables3.GetString(393197040)
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Fuchsia
        Me.Button6.Enabled = False
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font(LookupTables2.GetString(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(56, 16)
        Me.Button6.Name = LookupTables5.GetString(393197382)
        Me.Button6.Size = New System.Drawing.Size(184, 32)
        Me.Button6.TabIndex = 183
        Me.Button6.Text = LookupTables2.GetString(393197213)
        '
        'Button3, Button5
        '
        Me.Button3.Location = New System.Drawing.Point(720, 696)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(144, 32)
        Me.Button3.Text = "Search"
        Me.Button5.Location = New System.Drawing.Point(872, 696)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(144, 32)
        Me.Button5.Text = "Load Records"
        '
        'ClientBox
        '
        Me.ClientBox.Location = New System.Drawing.Point(880, 648)
        Me.ClientBox.Name = StringTables.GetString(1577520447)
        Me.ClientBox.Size = New System.Drawing.Size(8, 20)
        Me.ClientBox.TabIndex = 184
        Me.ClientBox.Text = LookupTables.GetString(393197369)
        '
        'PortfolioBox
        '
        Me.PortfolioBox.Location = New System.Drawing.Point(888, 648)
        Me.PortfolioBox.Name = LookupTables3.GetString(393196870)
        Me.PortfolioBox.Size = New System.Drawing.Size(8, 20)
        Me.PortfolioBox.TabIndex = 185
        Me.PortfolioBox.Text = LookupTables6.GetString(393197354)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DatePicker)
        Me.GroupBox2.Controls.Add(Me.AgreeCheckBox)
        Me.GroupBox2.Controls.Add(Me.txtEmployeeUserName)
        Me.GroupBox2.Controls.Add(Me.chkIsEmployee)
        Me.GroupBox2.Controls.Add(Me.cbRole)
        Me.GroupBox2.Controls.Add(Me.chkIsManager)
        Me.GroupBox2.Controls.Add(Me.cbManagedBy)
        Me.GroupBox2.Controls.Add(Me.chkIsBilled)
        Me.GroupBox2.Controls.Add(Me.chkIsFixed)
        Me.GroupBox2.Controls.Add(Me.cbPlan)
        Me.GroupBox2.Controls.Add(Me.chkIsActive)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(720, 152)
        Me.GroupBox2.Name = LookupTables4.GetString(393197348)
        Me.GroupBox2.Size = New System.Drawing.Size(296, 384)
        Me.GroupBox2.TabIndex = 187
        Me.GroupBox2.TabStop = False
        '
        'txtEmployeeUserName
        '
        Me.txtEmployeeUserName.Enabled = False
        Me.txtEmployeeUserName.Location = New System.Drawing.Point(128, 296)
        Me.txtEmployeeUserName.Name = Lexicon.GetString(393197041)
        Me.txtEmployeeUserName.Size = New System.Drawing.Size(144, 21)
        Me.txtEmployeeUserName.TabIndex = 197
        '
        'chkIsEmployee
        '
        Me.chkIsEmployee.Location = New System.Drawing.Point(32, 296)
        Me.chkIsEmployee.Name = StringTable.GetString(393197198)
        Me.chkIsEmployee.Size = New System.Drawing.Size(96, 24)
        Me.chkIsEmployee.TabIndex = 196
        Me.chkIsEmployee.Text = LookupTables7.GetString(393197009)
        '
        'cbRole
        '
        Me.cbRole.Enabled = False
        Me.cbRole.Location = New System.Drawing.Point(128, 248)
        Me.cbRole.Name = LookupTables4.GetString(393197029)
        Me.cbRole.Size = New System.Drawing.Size(144, 21)
        Me.cbRole.TabIndex = 195
        '
        'chkIsManager
        '
        Me.chkIsManager.Location = New System.Drawing.Point(32, 248)
        Me.chkIsManager.Name = Lexicon.GetString(393197040)
        Me.chkIsManager.Size = New System.Drawing.Size(88, 24)
        Me.chkIsManager.TabIndex = 194
        Me.chkIsManager.Text = LookupTables5.GetString(393197033)
        '
        'cbManagedBy
        '
        Me.cbManagedBy.Enabled = False
        Me.cbManagedBy.Location = New System.Drawing.Point(128, 208)
        Me.cbManagedBy.Name = LookupTables.GetString(393197038)
        Me.cbManagedBy.Size = New System.Drawing.Size(144, 21)
        Me.cbManagedBy.TabIndex = 193
        '
        'chkIsBilled
        '
        Me.chkIsBilled.Location = New System.Drawing.Point(32, 208)
        Me.chkIsBilled.Name = LookupTables4.GetString(393197326)
        Me.chkIsBilled.Size = New System.Drawing.Size(88, 24)
        Me.chkIsBilled.TabIndex = 192
        Me.chkIsBilled.Text = LookupTables6.GetString(393197041)
        '
        'chkIsFixed
        '
        Me.chkIsFixed.Checked = True
        Me.chkIsFixed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIsFixed.Location = New System.Drawing.Point(32, 128)
        Me.chkIsFixed.Name = LookupTables3.GetString(393197047)
        Me.chkIsFixed.Size = New System.Drawing.Size(80, 24)
        Me.chkIsFixed.TabIndex = 189
        Me.chkIsFixed.Text = LookupTables.GetString(393197037)
        '
        'cbPlan
        '
        Me.cbPlan.Enabled = False
        Me.cbPlan.Location = New System.Drawing.Point(128, 168)
        Me.cbPlan.Name = LookupTables7.GetString(393197008)
        Me.cbPlan.Size = New System.Drawing.Size(144, 21)
        Me.cbPlan.TabIndex = 188
        '
        'chkIsActive
        '
        Me.chkIsActive.Location = New System.Drawing.Point(32, 168)
        Me.chkIsActive.Name = LookupTables2.GetString(393197379)
        Me.chkIsActive.Size = New System.Drawing.Size(88, 24)
        Me.chkIsActive.TabIndex = 187
        Me.chkIsActive.Text = StringTables.GetString(1577520440)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SaveButton)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Location = New System.Drawing.Point(720, 592)
        Me.GroupBox3.Name = LookupTables3.GetString(393197046)
        Me.GroupBox3.Size = New System.Drawing.Size(296, 96)
        Me.GroupBox3.TabIndex = 188
        Me.GroupBox3.TabStop = False
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.White
        Me.SaveButton.Enabled = False
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(56, 56)
        Me.SaveButton.Name = LookupTables7.GetString(393197401)
        Me.SaveButton.Size = New System.Drawing.Size(184, 32)
        Me.SaveButton.TabIndex = 184
        Me.SaveButton.Text = LookupTables3.GetString(393197045)
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(744, 648)
        Me.IdBox.Name = LookupTables.GetString(393197036)
        Me.IdBox.Size = New System.Drawing.Size(8, 20)
        Me.IdBox.TabIndex = 189
        Me.IdBox.Text = LookupTables4.GetString(393197363)
        '
        'FileNumberBox
        '
        Me.FileNumberBox.Location = New System.Drawing.Point(752, 648)
        Me.FileNumberBox.Name = LookupTables6.GetString(393197040)
        Me.FileNumberBox.Size = New System.Drawing.Size(8, 20)
        Me.FileNumberBox.TabIndex = 190
        Me.FileNumberBox.Text = LookupTables5.GetString(393197341)
        '
        'FirstNameBox
        '
        Me.FirstNameBox.Location = New System.Drawing.Point(760, 648)
        Me.FirstNameBox.Name = Lexicon.GetString(393197047)
        Me.FirstNameBox.Size = New System.Drawing.Size(8, 20)
        Me.FirstNameBox.TabIndex = 191
        Me.FirstNameBox.Text = StringTable.GetString(393197363)
        '
        'LastNameBox
        '
        Me.LastNameBox.Location = New System.Drawing.Point(768, 648)
        Me.LastNameBox.Name = LookupTables7.GetString(393196947)
        Me.LastNameBox.Size = New System.Drawing.Size(8, 20)
        Me.LastNameBox.TabIndex = 192
        Me.LastNameBox.Text = LookupTables2.GetString(393197357)
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(776, 648)
        Me.AddressBox.Name = StringTables.GetString(1577520441)
        Me.AddressBox.Size = New System.Drawing.Size(8, 20)
        Me.AddressBox.TabIndex = 193
        Me.AddressBox.Text = LookupTables.GetString(393197369)
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(784, 648)
        Me.CityBox.Name = LookupTables3.GetString(393197537)
        Me.CityBox.Size = New System.Drawing.Size(8, 20)
        Me.CityBox.TabIndex = 194
        Me.CityBox.Text = LookupTables6.GetString(393197354)
        '
        'txtMP7
        '
        Me.txtMP7.Location = New System.Drawing.Point(792, 648)
        Me.txtMP7.Name = LookupTables4.GetString(393197028)
        Me.txtMP7.Size = New System.Drawing.Size(8, 20)
        Me.txtMP7.TabIndex = 195
        Me.txtMP7.Text = Lexicon.GetString(393197374)
        '
        'txtMP8
        '
        Me.txtMP8.Location = New System.Drawing.Point(800, 648)
        Me.txtMP8.Name = LookupTables5.GetString(393196932)
        Me.txtMP8.Size = New System.Drawing.Size(8, 20)
        Me.txtMP8.TabIndex = 196
        Me.txtMP8.Text = LookupTables7.GetString(393197369)
        '
        'txtMP9
        '
        Me.txtMP9.Location = New System.Drawing.Point(808, 648)
        Me.txtMP9.Name = StringTable.GetString(393197032)
        Me.txtMP9.Size = New System.Drawing.Size(8, 20)
        Me.txtMP9.TabIndex = 197
        Me.txtMP9.Text = StringTables.GetString(1577521140)
        '
        'txtMP10
        '
        Me.txtMP10.Location = New System.Drawing.Point(816, 648)
        Me.txtMP10.Name = LookupTables2.GetString(393197044)
        Me.txtMP10.Size = New System.Drawing.Size(8, 20)
        Me.txtMP10.TabIndex = 198
        Me.txtMP10.Text = LookupTables3.GetString(393197369)
        '
        'txtMP11
        '
        Me.txtMP11.Location = New System.Drawing.Point(824, 648)
        Me.txtMP11.Name = LookupTables.GetString(393197027)
        Me.txtMP11.Size = New System.Drawing.Size(8, 20)
        Me.txtMP11.TabIndex = 199
        Me.txtMP11.Text = LookupTables4.GetString(393197363)
        '
        'txtMP12
        '
        Me.txtMP12.Location = New System.Drawing.Point(832, 648)
        Me.txtMP12.Name = LookupTables6.GetString(393197047)
        Me.txtMP12.Size = New System.Drawing.Size(8, 20)
        Me.txtMP12.TabIndex = 200
        Me.txtMP12.Text = LookupTables5.GetString(393197341)
        '
        'txtMP13
        '
        Me.txtMP13.Location = New System.Drawing.Point(840, 648)
        Me.txtMP13.Name = Lexicon.GetString(393197046)
        Me.txtMP13.Size = New System.Drawing.Size(8, 20)
        Me.txtMP13.TabIndex = 201
        Me.txtMP13.Text = StringTable.GetString(393197363)
        '
        'txtMP14
        '
        Me.txtMP14.Location = New System.Drawing.Point(848, 648)
        Me.txtMP14.Name = LookupTables7.GetString(393197015)
        Me.txtMP14.Size = New System.Drawing.Size(8, 20)
        Me.txtMP14.TabIndex = 202
        Me.txtMP14.Text = LookupTables2.GetString(393197357)
        '
        'txtMP15
        '
        Me.txtMP15.Location = New System.Drawing.Point(856, 648)
        Me.txtMP15.Name = StringTables.GetString(1577520442)
        Me.txtMP15.Size = New System.Drawing.Size(8, 20)
        Me.txtMP15.TabIndex = 203
        Me.txtMP15.Text = LookupTables.GetString(393197369)
        '
        'txtMP16
        '
        Me.txtMP16.Location = New System.Drawing.Point(864, 648)
        Me.txtMP16.Name = LookupTables3.GetString(393197044)
        Me.txtMP16.Size = New System.Drawing.Size(8, 20)
        Me.txtMP16.TabIndex = 204
        Me.txtMP16.Text = LookupTables6.GetString(393197354)
        '
        'txtMf2
        '
        Me.txtMf2.Location = New System.Drawing.Point(872, 648)
        Me.txtMf2.Name = LookupTables4.GetString(393197019)
        Me.txtMf2.Size = New System.Drawing.Size(8, 20)
        Me.txtMf2.TabIndex = 205
        Me.txtMf2.Text = Lexicon.GetString(393197374)
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 328)
        Me.ProgressBar1.Name = LookupTables6.GetString(393197046)
        Me.ProgressBar1.Size = New System.Drawing.Size(712, 24)
        Me.ProgressBar1.TabIndex = 208
        '
        'txtCommCost
        '
        Me.txtCommCost.Location = New System.Drawing.Point(896, 648)
        Me.txtCommCost.Name = StringTables.GetString(1577520443)
        Me.txtCommCost.Size = New System.Drawing.Size(8, 20)
        Me.txtCommCost.TabIndex = 209
        Me.txtCommCost.Text = LookupTables.GetString(393197369)
        '
        'txtMf1
        '
        Me.txtMf1.Location = New System.Drawing.Point(904, 648)
        Me.txtMf1.Name = LookupTables3.GetString(393197035)
        Me.txtMf1.Size = New System.Drawing.Size(8, 20)
        Me.txtMf1.TabIndex = 210
        Me.txtMf1.Text = LookupTables6.GetString(393197354)
        '
        'txtMP1Real
        '
        Me.txtMP1Real.Location = New System.Drawing.Point(912, 648)
        Me.txtMP1Real.Name = LookupTables4.GetString(393197018)
        Me.txtMP1Real.Size = New System.Drawing.Size(8, 20)
        Me.txtMP1Real.TabIndex = 211
        Me.txtMP1Real.Text = Lexicon.GetString(393197374)
        '
        'txtMP2Real
        '
        Me.txtMP2Real.Location = New System.Drawing.Point(920, 648)
        Me.txtMP2Real.Name = LookupTables5.GetString(393197032)
        Me.txtMP2Real.Size = New System.Drawing.Size(8, 20)
        Me.txtMP2Real.TabIndex = 212
        Me.txtMP2Real.Text = LookupTables7.GetString(393197369)
        '
        'txtMP3Real
        '
        Me.txtMP3Real.Location = New System.Drawing.Point(744, 680)
        Me.txtMP3Real.Name = StringTable.GetString(393197039)
        Me.txtMP3Real.Size = New System.Drawing.Size(8, 20)
        Me.txtMP3Real.TabIndex = 213
        Me.txtMP3Real.Text = StringTables.GetString(1577521140)
        '
        'txtMP4Real
        '
        Me.txtMP4Real.Location = New System.Drawing.Point(752, 680)
        Me.txtMP4Real.Name = LookupTables2.GetString(393197035)
        Me.txtMP4Real.Size = New System.Drawing.Size(8, 20)
        Me.txtMP4Real.TabIndex = 214
        Me.txtMP4Real.Text = LookupTables3.GetString(393197369)
        '
        'txtMP5Real
        '
        Me.txtMP5Real.Location = New System.Drawing.Point(760, 680)
        Me.txtMP5Real.Name = LookupTables.GetString(393197026)
        Me.txtMP5Real.Size = New System.Drawing.Size(8, 20)
        Me.txtMP5Real.TabIndex = 215
        Me.txtMP5Real.Text = LookupTables4.GetString(393197363)
        '
        'txtMP6Real
        '
        Me.txtMP6Real.Location = New System.Drawing.Point(768, 680)
        Me.txtMP6Real.Name = LookupTables6.GetString(393197045)
        Me.txtMP6Real.Size = New System.Drawing.Size(8, 20)
        Me.txtMP6Real.TabIndex = 216
        Me.txtMP6Real.Text = LookupTables5.GetString(393197341)
        '
        'txtMP7Real
        '
        Me.txtMP7Real.Location = New System.Drawing.Point(776, 680)
        Me.txtMP7Real.Name = Lexicon.GetString(393197045)
        Me.txtMP7Real.Size = New System.Drawing.Size(8, 20)
        Me.txtMP7Real.TabIndex = 217
        Me.txtMP7Real.Text = StringTable.GetString(393197363)
        '
        'txtMP8Real
        '
        Me.txtMP8Real.Location = New System.Drawing.Point(784, 680)
        Me.txtMP8Real.Name = LookupTables7.GetString(393197014)
        Me.txtMP8Real.Size = New System.Drawing.Size(8, 20)
        Me.txtMP8Real.TabIndex = 218
        Me.txtMP8Real.Text = LookupTables2.GetString(393197357)
        '
        'txtMP9Real
        '
        Me.txtMP9Real.Location = New System.Drawing.Point(792, 680)
        Me.txtMP9Real.Name = StringTables.GetString(1577520420)
        Me.txtMP9Real.Size = New System.Drawing.Size(8, 20)
        Me.txtMP9Real.TabIndex = 219
        Me.txtMP9Real.Text = LookupTables.GetString(393197369)
        '
        'txt01
        '
        Me.txt01.Location = New System.Drawing.Point(800, 680)
        Me.txt01.Name = LookupTables3.GetString(393197034)
        Me.txt01.Size = New System.Drawing.Size(8, 20)
        Me.txt01.TabIndex = 220
        Me.txt01.Text = LookupTables6.GetString(393197354)
        '
        'txt02
        '
        Me.txt02.Location = New System.Drawing.Point(808, 680)
        Me.txt02.Name = LookupTables4.GetString(393197017)
        Me.txt02.Size = New System.Drawing.Size(8, 20)
        Me.txt02.TabIndex = 221
        Me.txt02.Text = Lexicon.GetString(393197374)
        '
        'txt03
        '
        Me.txt03.Location = New System.Drawing.Point(744, 704)
        Me.txt03.Name = LookupTables5.GetString(393197039)
        Me.txt03.Size = New System.Drawing.Size(8, 20)
        Me.txt03.TabIndex = 222
        Me.txt03.Text = LookupTables7.GetString(393197369)
        '
        'txt04
        '
        Me.txt04.Location = New System.Drawing.Point(752, 704)
        Me.txt04.Name = StringTable.GetString(393197038)
        Me.txt04.Size = New System.Drawing.Size(8, 20)
        Me.txt04.TabIndex = 223
        Me.txt04.Text = StringTables.GetString(1577521140)
        '
        'Codebtor2City
        '
        Me.Codebtor2City.Location = New System.Drawing.Point(760, 704)
        Me.Codebtor2City.Name = LookupTables2.GetString(393197034)
        Me.Codebtor2City.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor2City.TabIndex = 224
        Me.Codebtor2City.Text = LookupTables3.GetString(393197369)
        '
        'Codebtor2State
        '
        Me.Codebtor2State.Location = New System.Drawing.Point(768, 704)
        Me.Codebtor2State.Name = LookupTables.GetString(393197025)
        Me.Codebtor2State.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor2State.TabIndex = 225
        Me.Codebtor2State.Text = LookupTables4.GetString(393197363)
        '
        'Codebtor2Zip
        '
        Me.Codebtor2Zip.Location = New System.Drawing.Point(776, 704)
        Me.Codebtor2Zip.Name = LookupTables6.GetString(393197044)
        Me.Codebtor2Zip.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor2Zip.TabIndex = 226
        Me.Codebtor2Zip.Text = LookupTables5.GetString(393197341)
        '
        'Codebtor2FirstName
        '
        Me.Codebtor2FirstName.Location = New System.Drawing.Point(784, 704)
        Me.Codebtor2FirstName.Name = Lexicon.GetString(393197044)
        Me.Codebtor2FirstName.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor2FirstName.TabIndex = 227
        Me.Codebtor2FirstName.Text = StringTable.GetString(393197363)
        '
        'Codebtor2MiddleName
        '
        Me.Codebtor2MiddleName.Location = New System.Drawing.Point(792, 704)
        Me.Codebtor2MiddleName.Name = LookupTables7.GetString(393197013)
        Me.Codebtor2MiddleName.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor2MiddleName.TabIndex = 228
        Me.Codebtor2MiddleName.Text = LookupTables2.GetString(393197357)
        '
        'Codebtor2LastName
        '
        Me.Codebtor2LastName.Location = New System.Drawing.Point(800, 704)
        Me.Codebtor2LastName.Name = StringTables.GetString(1577520421)
        Me.Codebtor2LastName.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor2LastName.TabIndex = 229
        Me.Codebtor2LastName.Text = LookupTables.GetString(393197369)
        '
        'Codebtor2SocialSecurityNumber
        '
        Me.Codebtor2SocialSecurityNumber.Location = New System.Drawing.Point(808, 704)
        Me.Codebtor2SocialSecurityNumber.Name = LookupTables3.GetString(393197033)
        Me.Codebtor2SocialSecurityNumber.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor2SocialSecurityNumber.TabIndex = 230
        Me.Codebtor2SocialSecurityNumber.Text = LookupTables6.GetString(393197354)
        '
        'CounterLabel
        '
        Me.CounterLabel.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterLabel.Location = New System.Drawing.Point(720, 552)
        Me.CounterLabel.Name = LookupTables5.GetString(393196947)
        Me.CounterLabel.Size = New System.Drawing.Size(288, 24)
        Me.CounterLabel.TabIndex = 231
        Me.CounterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AttorneyName
        '
        Me.AttorneyName.Location = New System.Drawing.Point(888, 680)
        Me.AttorneyName.Name = LookupTables5.GetString(393197038)
        Me.AttorneyName.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyName.TabIndex = 238
        Me.AttorneyName.Text = LookupTables7.GetString(393197369)
        '
        'AttorneyAddress
        '
        Me.AttorneyAddress.Location = New System.Drawing.Point(896, 680)
        Me.AttorneyAddress.Name = StringTable.GetString(393197037)
        Me.AttorneyAddress.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyAddress.TabIndex = 239
        Me.AttorneyAddress.Text = StringTables.GetString(1577521140)
        '
        'AttorneyAddress2
        '
        Me.AttorneyAddress2.Location = New System.Drawing.Point(904, 680)
        Me.AttorneyAddress2.Name = LookupTables2.GetString(393197033)
        Me.AttorneyAddress2.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyAddress2.TabIndex = 240
        Me.AttorneyAddress2.Text = LookupTables3.GetString(393197369)
        '
        'AttorneyCity
        '
        Me.AttorneyCity.Location = New System.Drawing.Point(912, 680)
        Me.AttorneyCity.Name = LookupTables.GetString(393197024)
        Me.AttorneyCity.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyCity.TabIndex = 241
        Me.AttorneyCity.Text = LookupTables4.GetString(393197363)
        '
        'AttorneyState
        '
        Me.AttorneyState.Location = New System.Drawing.Point(920, 680)
        Me.AttorneyState.Name = LookupTables6.GetString(393197035)
        Me.AttorneyState.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyState.TabIndex = 242
        Me.AttorneyState.Text = LookupTables5.GetString(393197341)
        '
        'AttorneyZip
        '
        Me.AttorneyZip.Location = New System.Drawing.Point(928, 680)
        Me.AttorneyZip.Name = Lexicon.GetString(393197035)
        Me.AttorneyZip.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyZip.TabIndex = 243
        Me.AttorneyZip.Text = StringTable.GetString(393197363)
        '
        'StatusName
        '
        Me.StatusName.Location = New System.Drawing.Point(928, 648)
        Me.StatusName.Name = LookupTables7.GetString(393197012)
        Me.StatusName.Size = New System.Drawing.Size(8, 20)
        Me.StatusName.TabIndex = 244
        Me.StatusName.Text = LookupTables2.GetString(393197357)
        '
        'Title
        '
        Me.Title.Location = New System.Drawing.Point(944, 648)
        Me.Title.Name = StringTables.GetString(1577520422)
        Me.Title.Size = New System.Drawing.Size(8, 20)
        Me.Title.TabIndex = 245
        Me.Title.Text = LookupTables.GetString(393197369)
        '
        'ContentPanel
        '
        Me.ContentPanel.Location = New System.Drawing.Point(728, 640)
        Me.ContentPanel.Name = LookupTables3.GetString(393197362)
        Me.ContentPanel.Size = New System.Drawing.Size(248, 88)
        Me.ContentPanel.TabIndex = 246
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Location = New System.Drawing.Point(776, 136)
        Me.HeaderLabel.Name = StringTable.GetString(393197338)
        Me.HeaderLabel.Size = New System.Drawing.Size(128, 16)
        Me.HeaderLabel.TabIndex = 270
        Me.HeaderLabel.Text = LookupTables.GetString(393197031)
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CloseButton.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.Location = New System.Drawing.Point(952, 112)
        Me.CloseButton.Name = StringTable.GetString(393196921)
        Me.CloseButton.Size = New System.Drawing.Size(56, 24)
        Me.CloseButton.TabIndex = 269
        Me.CloseButton.Text = LookupTables7.GetString(393196851)
        '
        'DescriptionBox
        '
        Me.DescriptionBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionBox.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionBox.Location = New System.Drawing.Point(728, 112)
        Me.DescriptionBox.Name = LookupTables.GetString(393197547)
        Me.DescriptionBox.Size = New System.Drawing.Size(216, 22)
        Me.DescriptionBox.TabIndex = 268
        Me.DescriptionBox.Text = Lexicon.GetString(393197374)
        '
        'PrintImageButton
        '
        Me.PrintImageButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PrintImageButton.HoverImage = CType(resources.GetObject(LookupTables5.GetString(393197502)), System.Drawing.Image)
        Me.PrintImageButton.Location = New System.Drawing.Point(912, 8)
        Me.PrintImageButton.Name = LookupTables4.GetString(393197394)
        Me.PrintImageButton.NormalImage = CType(resources.GetObject(LookupTables2.GetString(393197499)), System.Drawing.Image)
        Me.PrintImageButton.PressedImage = CType(resources.GetObject(Lexicon.GetString(393197376)), System.Drawing.Image)
        Me.PrintImageButton.Size = New System.Drawing.Size(100, 32)
        Me.PrintImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSizeToContents
        Me.PrintImageButton.TabIndex = 271
        Me.PrintImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'AgreeCheckBox
        '
        Me.AgreeCheckBox.Checked = True
        Me.AgreeCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AgreeCheckBox.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgreeCheckBox.Location = New System.Drawing.Point(32, 64)
        Me.AgreeCheckBox.Name = LookupTables7.GetString(393197480)
        Me.AgreeCheckBox.TabIndex = 198
        Me.AgreeCheckBox.Text = LookupTables6.GetString(393197034)
        '
        'DatePicker
        '
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicker.Location = New System.Drawing.Point(128, 64)
        Me.DatePicker.Name = LookupTables5.GetString(393197250)
        Me.DatePicker.Size = New System.Drawing.Size(104, 20)
        Me.DatePicker.TabIndex = 199
        '
        'CodebtorAttorneyForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.AutoScroll = True
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CounterLabel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PrintImageButton)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.DescriptionBox)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.StatusName)
        Me.Controls.Add(Me.AttorneyZip)
        Me.Controls.Add(Me.AttorneyState)
        Me.Controls.Add(Me.AttorneyCity)
        Me.Controls.Add(Me.AttorneyAddress2)
        Me.Controls.Add(Me.AttorneyAddress)
        Me.Controls.Add(Me.AttorneyName)
        Me.Controls.Add(Me.Codebtor2SocialSecurityNumber)
        Me.Controls.Add(Me.Codebtor2LastName)
        Me.Controls.Add(Me.Codebtor2MiddleName)
        Me.Controls.Add(Me.Codebtor2FirstName)
        Me.Controls.Add(Me.Codebtor2Zip)
        Me.Controls.Add(Me.Codebtor2State)
        Me.Controls.Add(Me.Codebtor2City)
        Me.Controls.Add(Me.txt04)
        Me.Controls.Add(Me.txt03)
        Me.Controls.Add(Me.txt02)
        Me.Controls.Add(Me.txt01)
        Me.Controls.Add(Me.txtMP9Real)
        Me.Controls.Add(Me.txtMP8Real)
        Me.Controls.Add(Me.txtMP7Real)
        Me.Controls.Add(Me.txtMP6Real)
        Me.Controls.Add(Me.txtMP5Real)
        Me.Controls.Add(Me.txtMP4Real)
        Me.Controls.Add(Me.txtMP3Real)
        Me.Controls.Add(Me.txtMP2Real)
        Me.Controls.Add(Me.txtMP1Real)
        Me.Controls.Add(Me.txtMf1)
        Me.Controls.Add(Me.txtCommCost)
        Me.Controls.Add(Me.txtMf2)
        Me.Controls.Add(Me.txtMP16)
        Me.Controls.Add(Me.txtMP15)
        Me.Controls.Add(Me.txtMP14)
        Me.Controls.Add(Me.txtMP13)
        Me.Controls.Add(Me.txtMP12)
        Me.Controls.Add(Me.txtMP11)
        Me.Controls.Add(Me.txtMP10)
        Me.Controls.Add(Me.txtMP9)
        Me.Controls.Add(Me.txtMP8)
        Me.Controls.Add(Me.txtMP7)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.LastNameBox)
        Me.Controls.Add(Me.FirstNameBox)
        Me.Controls.Add(Me.FileNumberBox)
        Me.Controls.Add(Me.IdBox)
        Me.Controls.Add(Me.PortfolioBox)
        Me.Controls.Add(Me.ClientBox)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DataGrid2)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.Button4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.Name = StringTables.GetString(1577520423)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = LookupTables4.GetString(393197016)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Amount2Box = New System.Windows.Forms.TextBox()
        Me.Amount3Box = New System.Windows.Forms.TextBox()
        Me.AmountBox = New System.Windows.Forms.TextBox()
        Me.AssignedToCombo = New System.Windows.Forms.ComboBox()
        Me.BalanceBox = New System.Windows.Forms.TextBox()
        Me.ButtonCmdCode = New System.Windows.Forms.ComboBox()
        Me.CategoryCombo = New System.Windows.Forms.ComboBox()
        Me.cmbCreatedDate = New System.Windows.Forms.ComboBox()
        Me.CompanyBox = New System.Windows.Forms.TextBox()
        Me.DebtorFirstNameBox = New System.Windows.Forms.TextBox()
        Me.DebtorLastNameBox = New System.Windows.Forms.TextBox()
        Me.DetailBox1 = New System.Windows.Forms.TextBox()
        Me.DetailBox2 = New System.Windows.Forms.TextBox()
        Me.DetailBox3 = New System.Windows.Forms.TextBox()
        Me.DetailBox4 = New System.Windows.Forms.TextBox()
        Me.DetailBox5 = New System.Windows.Forms.TextBox()
        Me.DueAmountBox = New System.Windows.Forms.TextBox()
        Me.EmailBox = New System.Windows.Forms.TextBox()
        Me.EmployeeCombo = New System.Windows.Forms.ComboBox()
        Me.EmployeeIdBox = New System.Windows.Forms.TextBox()
        Me.EnableCategoryCheckBox = New System.Windows.Forms.CheckBox()
        Me.EnableComboCheckBox = New System.Windows.Forms.CheckBox()
        Me.EnableOption2CheckBox = New System.Windows.Forms.CheckBox()
        Me.EnableOption3CheckBox = New System.Windows.Forms.CheckBox()
        Me.EnableTypeCheckBox = New System.Windows.Forms.CheckBox()
        Me.ExtensionBox = New System.Windows.Forms.TextBox()
        Me.FaxBox = New System.Windows.Forms.TextBox()
        Me.FaxZoneBox = New System.Windows.Forms.TextBox()
        Me.HomePhoneBox = New System.Windows.Forms.TextBox()
        Me.lstCitycontact = New System.Windows.Forms.ComboBox()
        Me.lstCityname = New System.Windows.Forms.ComboBox()
        Me.NameSuffixBox = New System.Windows.Forms.TextBox()
        Me.NoteBox = New System.Windows.Forms.TextBox()
        Me.NotesBox = New System.Windows.Forms.TextBox()
        Me.NumberBox = New System.Windows.Forms.TextBox()
        Me.OptionBox2 = New System.Windows.Forms.TextBox()
        Me.OptionBox3 = New System.Windows.Forms.TextBox()
        Me.PaymentBox = New System.Windows.Forms.TextBox()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.PhoneZoneBox = New System.Windows.Forms.TextBox()
        Me.ProcessProgressBar = New System.Windows.Forms.ProgressBar()
        Me.QuantityBox = New System.Windows.Forms.TextBox()
        Me.ReceivedDateBox = New System.Windows.Forms.TextBox()
        Me.RecordTypeBox = New System.Windows.Forms.TextBox()
        Me.ReferenceBox = New System.Windows.Forms.TextBox()
        Me.SelectionBox2 = New System.Windows.Forms.TextBox()
        Me.SelectionBox3 = New System.Windows.Forms.TextBox()
        Me.SelectionBox4 = New System.Windows.Forms.TextBox()
        Me.SelectionBox5 = New System.Windows.Forms.TextBox()
        Me.SelectionLabel = New System.Windows.Forms.Label()
        Me.SourceCheck1 = New System.Windows.Forms.CheckBox()
        Me.SourceCheck2 = New System.Windows.Forms.CheckBox()
        Me.SourceCheck3 = New System.Windows.Forms.CheckBox()
        Me.SourceCheck4 = New System.Windows.Forms.CheckBox()
        Me.SourceCheck5 = New System.Windows.Forms.CheckBox()
        Me.StatusBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TypeCombo = New System.Windows.Forms.ComboBox()
        Me.UrlBox = New System.Windows.Forms.TextBox()
        Me.WorkPhoneBox = New System.Windows.Forms.TextBox()
        Me.Amount2Box.Name = "Amount2Box"
        Me.Amount2Box.Location = New System.Drawing.Point(1040, 10)
        Me.Amount2Box.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.Amount2Box)
        Me.Amount3Box.Name = "Amount3Box"
        Me.Amount3Box.Location = New System.Drawing.Point(1040, 36)
        Me.Amount3Box.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.Amount3Box)
        Me.AmountBox.Name = "AmountBox"
        Me.AmountBox.Location = New System.Drawing.Point(1040, 62)
        Me.AmountBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.AmountBox)
        Me.AssignedToCombo.Name = "AssignedToCombo"
        Me.AssignedToCombo.Location = New System.Drawing.Point(1040, 88)
        Me.AssignedToCombo.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.AssignedToCombo)
        Me.BalanceBox.Name = "BalanceBox"
        Me.BalanceBox.Location = New System.Drawing.Point(1040, 114)
        Me.BalanceBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.BalanceBox)
        Me.ButtonCmdCode.Name = "ButtonCmdCode"
        Me.ButtonCmdCode.Location = New System.Drawing.Point(1040, 140)
        Me.ButtonCmdCode.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.ButtonCmdCode)
        Me.CategoryCombo.Name = "CategoryCombo"
        Me.CategoryCombo.Location = New System.Drawing.Point(1040, 166)
        Me.CategoryCombo.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.CategoryCombo)
        Me.cmbCreatedDate.Name = "cmbCreatedDate"
        Me.cmbCreatedDate.Location = New System.Drawing.Point(1040, 192)
        Me.cmbCreatedDate.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.cmbCreatedDate)
        Me.CompanyBox.Name = "CompanyBox"
        Me.CompanyBox.Location = New System.Drawing.Point(1040, 218)
        Me.CompanyBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.CompanyBox)
        Me.DebtorFirstNameBox.Name = "DebtorFirstNameBox"
        Me.DebtorFirstNameBox.Location = New System.Drawing.Point(1040, 244)
        Me.DebtorFirstNameBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.DebtorFirstNameBox)
        Me.DebtorLastNameBox.Name = "DebtorLastNameBox"
        Me.DebtorLastNameBox.Location = New System.Drawing.Point(1040, 270)
        Me.DebtorLastNameBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.DebtorLastNameBox)
        Me.DetailBox1.Name = "DetailBox1"
        Me.DetailBox1.Location = New System.Drawing.Point(1040, 296)
        Me.DetailBox1.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.DetailBox1)
        Me.DetailBox2.Name = "DetailBox2"
        Me.DetailBox2.Location = New System.Drawing.Point(1040, 322)
        Me.DetailBox2.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.DetailBox2)
        Me.DetailBox3.Name = "DetailBox3"
        Me.DetailBox3.Location = New System.Drawing.Point(1040, 348)
        Me.DetailBox3.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.DetailBox3)
        Me.DetailBox4.Name = "DetailBox4"
        Me.DetailBox4.Location = New System.Drawing.Point(1040, 374)
        Me.DetailBox4.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.DetailBox4)
        Me.DetailBox5.Name = "DetailBox5"
        Me.DetailBox5.Location = New System.Drawing.Point(1040, 400)
        Me.DetailBox5.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.DetailBox5)
        Me.DueAmountBox.Name = "DueAmountBox"
        Me.DueAmountBox.Location = New System.Drawing.Point(1040, 426)
        Me.DueAmountBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.DueAmountBox)
        Me.EmailBox.Name = "EmailBox"
        Me.EmailBox.Location = New System.Drawing.Point(1040, 452)
        Me.EmailBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.EmailBox)
        Me.EmployeeCombo.Name = "EmployeeCombo"
        Me.EmployeeCombo.Location = New System.Drawing.Point(1040, 478)
        Me.EmployeeCombo.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.EmployeeCombo)
        Me.EmployeeIdBox.Name = "EmployeeIdBox"
        Me.EmployeeIdBox.Location = New System.Drawing.Point(1040, 504)
        Me.EmployeeIdBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.EmployeeIdBox)
        Me.EnableCategoryCheckBox.Name = "EnableCategoryCheckBox"
        Me.EnableCategoryCheckBox.Location = New System.Drawing.Point(1190, 10)
        Me.EnableCategoryCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.EnableCategoryCheckBox)
        Me.EnableComboCheckBox.Name = "EnableComboCheckBox"
        Me.EnableComboCheckBox.Location = New System.Drawing.Point(1190, 36)
        Me.EnableComboCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.EnableComboCheckBox)
        Me.EnableOption2CheckBox.Name = "EnableOption2CheckBox"
        Me.EnableOption2CheckBox.Location = New System.Drawing.Point(1190, 62)
        Me.EnableOption2CheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.EnableOption2CheckBox)
        Me.EnableOption3CheckBox.Name = "EnableOption3CheckBox"
        Me.EnableOption3CheckBox.Location = New System.Drawing.Point(1190, 88)
        Me.EnableOption3CheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.EnableOption3CheckBox)
        Me.EnableTypeCheckBox.Name = "EnableTypeCheckBox"
        Me.EnableTypeCheckBox.Location = New System.Drawing.Point(1190, 114)
        Me.EnableTypeCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.EnableTypeCheckBox)
        Me.ExtensionBox.Name = "ExtensionBox"
        Me.ExtensionBox.Location = New System.Drawing.Point(1190, 140)
        Me.ExtensionBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.ExtensionBox)
        Me.FaxBox.Name = "FaxBox"
        Me.FaxBox.Location = New System.Drawing.Point(1190, 166)
        Me.FaxBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.FaxBox)
        Me.FaxZoneBox.Name = "FaxZoneBox"
        Me.FaxZoneBox.Location = New System.Drawing.Point(1190, 192)
        Me.FaxZoneBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.FaxZoneBox)
        Me.HomePhoneBox.Name = "HomePhoneBox"
        Me.HomePhoneBox.Location = New System.Drawing.Point(1190, 218)
        Me.HomePhoneBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.HomePhoneBox)
        Me.lstCitycontact.Name = "lstCitycontact"
        Me.lstCitycontact.Location = New System.Drawing.Point(1190, 244)
        Me.lstCitycontact.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.lstCitycontact)
        Me.lstCityname.Name = "lstCityname"
        Me.lstCityname.Location = New System.Drawing.Point(1190, 270)
        Me.lstCityname.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.lstCityname)
        Me.NameSuffixBox.Name = "NameSuffixBox"
        Me.NameSuffixBox.Location = New System.Drawing.Point(1190, 296)
        Me.NameSuffixBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.NameSuffixBox)
        Me.NoteBox.Name = "NoteBox"
        Me.NoteBox.Location = New System.Drawing.Point(1190, 322)
        Me.NoteBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.NoteBox)
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.Location = New System.Drawing.Point(1190, 348)
        Me.NotesBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.NotesBox)
        Me.NumberBox.Name = "NumberBox"
        Me.NumberBox.Location = New System.Drawing.Point(1190, 374)
        Me.NumberBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.NumberBox)
        Me.OptionBox2.Name = "OptionBox2"
        Me.OptionBox2.Location = New System.Drawing.Point(1190, 400)
        Me.OptionBox2.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.OptionBox2)
        Me.OptionBox3.Name = "OptionBox3"
        Me.OptionBox3.Location = New System.Drawing.Point(1190, 426)
        Me.OptionBox3.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.OptionBox3)
        Me.PaymentBox.Name = "PaymentBox"
        Me.PaymentBox.Location = New System.Drawing.Point(1190, 452)
        Me.PaymentBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.PaymentBox)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Location = New System.Drawing.Point(1190, 478)
        Me.PhoneBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.PhoneBox)
        Me.PhoneZoneBox.Name = "PhoneZoneBox"
        Me.PhoneZoneBox.Location = New System.Drawing.Point(1190, 504)
        Me.PhoneZoneBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.PhoneZoneBox)
        Me.ProcessProgressBar.Name = "ProcessProgressBar"
        Me.ProcessProgressBar.Location = New System.Drawing.Point(1340, 10)
        Me.ProcessProgressBar.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.ProcessProgressBar)
        Me.QuantityBox.Name = "QuantityBox"
        Me.QuantityBox.Location = New System.Drawing.Point(1340, 36)
        Me.QuantityBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.QuantityBox)
        Me.ReceivedDateBox.Name = "ReceivedDateBox"
        Me.ReceivedDateBox.Location = New System.Drawing.Point(1340, 62)
        Me.ReceivedDateBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.ReceivedDateBox)
        Me.RecordTypeBox.Name = "RecordTypeBox"
        Me.RecordTypeBox.Location = New System.Drawing.Point(1340, 88)
        Me.RecordTypeBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.RecordTypeBox)
        Me.ReferenceBox.Name = "ReferenceBox"
        Me.ReferenceBox.Location = New System.Drawing.Point(1340, 114)
        Me.ReferenceBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.ReferenceBox)
        Me.SelectionBox2.Name = "SelectionBox2"
        Me.SelectionBox2.Location = New System.Drawing.Point(1340, 140)
        Me.SelectionBox2.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SelectionBox2)
        Me.SelectionBox3.Name = "SelectionBox3"
        Me.SelectionBox3.Location = New System.Drawing.Point(1340, 166)
        Me.SelectionBox3.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SelectionBox3)
        Me.SelectionBox4.Name = "SelectionBox4"
        Me.SelectionBox4.Location = New System.Drawing.Point(1340, 192)
        Me.SelectionBox4.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SelectionBox4)
        Me.SelectionBox5.Name = "SelectionBox5"
        Me.SelectionBox5.Location = New System.Drawing.Point(1340, 218)
        Me.SelectionBox5.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SelectionBox5)
        Me.SelectionLabel.Name = "SelectionLabel"
        Me.SelectionLabel.Location = New System.Drawing.Point(1340, 244)
        Me.SelectionLabel.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SelectionLabel)
        Me.SourceCheck1.Name = "SourceCheck1"
        Me.SourceCheck1.Location = New System.Drawing.Point(1340, 270)
        Me.SourceCheck1.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SourceCheck1)
        Me.SourceCheck2.Name = "SourceCheck2"
        Me.SourceCheck2.Location = New System.Drawing.Point(1340, 296)
        Me.SourceCheck2.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SourceCheck2)
        Me.SourceCheck3.Name = "SourceCheck3"
        Me.SourceCheck3.Location = New System.Drawing.Point(1340, 322)
        Me.SourceCheck3.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SourceCheck3)
        Me.SourceCheck4.Name = "SourceCheck4"
        Me.SourceCheck4.Location = New System.Drawing.Point(1340, 348)
        Me.SourceCheck4.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SourceCheck4)
        Me.SourceCheck5.Name = "SourceCheck5"
        Me.SourceCheck5.Location = New System.Drawing.Point(1340, 374)
        Me.SourceCheck5.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.SourceCheck5)
        Me.StatusBox.Name = "StatusBox"
        Me.StatusBox.Location = New System.Drawing.Point(1340, 400)
        Me.StatusBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.StatusBox)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(1340, 426)
        Me.TextBox1.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox1)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Location = New System.Drawing.Point(1340, 452)
        Me.TextBox10.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox10)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Location = New System.Drawing.Point(1340, 478)
        Me.TextBox11.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox11)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Location = New System.Drawing.Point(1340, 504)
        Me.TextBox12.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox12)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Location = New System.Drawing.Point(1490, 10)
        Me.TextBox13.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox13)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Location = New System.Drawing.Point(1490, 36)
        Me.TextBox14.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox14)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Location = New System.Drawing.Point(1490, 62)
        Me.TextBox15.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox15)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Location = New System.Drawing.Point(1490, 88)
        Me.TextBox16.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox16)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Location = New System.Drawing.Point(1490, 114)
        Me.TextBox17.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox17)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Location = New System.Drawing.Point(1490, 140)
        Me.TextBox18.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox18)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Location = New System.Drawing.Point(1490, 166)
        Me.TextBox19.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox19)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(1490, 192)
        Me.TextBox2.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox2)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Location = New System.Drawing.Point(1490, 218)
        Me.TextBox20.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox20)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Location = New System.Drawing.Point(1490, 244)
        Me.TextBox21.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox21)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Location = New System.Drawing.Point(1490, 270)
        Me.TextBox22.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox22)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Location = New System.Drawing.Point(1490, 296)
        Me.TextBox23.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox23)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Location = New System.Drawing.Point(1490, 322)
        Me.TextBox24.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox24)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Location = New System.Drawing.Point(1490, 348)
        Me.TextBox25.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox25)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Location = New System.Drawing.Point(1490, 374)
        Me.TextBox26.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox26)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Location = New System.Drawing.Point(1490, 400)
        Me.TextBox3.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox3)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(1490, 426)
        Me.TextBox4.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Location = New System.Drawing.Point(1490, 452)
        Me.TextBox5.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox5)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Location = New System.Drawing.Point(1490, 478)
        Me.TextBox6.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox6)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Location = New System.Drawing.Point(1490, 504)
        Me.TextBox7.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox7)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Location = New System.Drawing.Point(1640, 10)
        Me.TextBox8.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox8)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Location = New System.Drawing.Point(1640, 36)
        Me.TextBox9.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TextBox9)
        Me.TypeCombo.Name = "TypeCombo"
        Me.TypeCombo.Location = New System.Drawing.Point(1640, 62)
        Me.TypeCombo.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.TypeCombo)
        Me.UrlBox.Name = "UrlBox"
        Me.UrlBox.Location = New System.Drawing.Point(1640, 88)
        Me.UrlBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.UrlBox)
        Me.WorkPhoneBox.Name = "WorkPhoneBox"
        Me.WorkPhoneBox.Location = New System.Drawing.Point(1640, 114)
        Me.WorkPhoneBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.WorkPhoneBox)
        Me.Codebtor2FirstNameBox = New System.Windows.Forms.TextBox()
        Me.Codebtor2LastNameBox = New System.Windows.Forms.TextBox()
        Me.Codebtor2CityBox = New System.Windows.Forms.TextBox()
        Me.Codebtor2StateBox = New System.Windows.Forms.TextBox()
        Me.Codebtor2ZipBox = New System.Windows.Forms.TextBox()
        Me.Codebtor2FirstNameBox.Name = "Codebtor2FirstNameBox"
        Me.Codebtor2FirstNameBox.Location = New System.Drawing.Point(1790, 10)
        Me.Codebtor2FirstNameBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.Codebtor2FirstNameBox)
        Me.Codebtor2LastNameBox.Name = "Codebtor2LastNameBox"
        Me.Codebtor2LastNameBox.Location = New System.Drawing.Point(1790, 36)
        Me.Codebtor2LastNameBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.Codebtor2LastNameBox)
        Me.Codebtor2CityBox.Name = "Codebtor2CityBox"
        Me.Codebtor2CityBox.Location = New System.Drawing.Point(1790, 62)
        Me.Codebtor2CityBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.Codebtor2CityBox)
        Me.Codebtor2StateBox.Name = "Codebtor2StateBox"
        Me.Codebtor2StateBox.Location = New System.Drawing.Point(1790, 88)
        Me.Codebtor2StateBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.Codebtor2StateBox)
        Me.Codebtor2ZipBox.Name = "Codebtor2ZipBox"
        Me.Codebtor2ZipBox.Location = New System.Drawing.Point(1790, 114)
        Me.Codebtor2ZipBox.Size = New System.Drawing.Size(140, 20)
        Me.Controls.Add(Me.Codebtor2ZipBox)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
