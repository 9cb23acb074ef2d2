Imports App.Text

Namespace App.Forms
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.StatusLabel2 = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CommentBox = New System.Windows.Forms.TextBox
        Me.CommentLabel = New System.Windows.Forms.Label
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.EmailBox = New System.Windows.Forms.TextBox
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.SaveButton = New System.Windows.Forms.Button
        Me.NameBox2 = New System.Windows.Forms.TextBox
        Me.ErrorLabel = New System.Windows.Forms.Label
        Me.ResultsGrid = New System.Windows.Forms.DataGrid
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.VersionLabel = New System.Windows.Forms.Label
        Me.OkButton = New System.Windows.Forms.Button
        Me.NameBox = New System.Windows.Forms.TextBox
        Me.DateLabel = New System.Windows.Forms.Label
        Me.CodeBox = New System.Windows.Forms.TextBox
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.NotesBox = New System.Windows.Forms.TextBox
        Me.NotesLabel = New System.Windows.Forms.Label
        Me.UserBox = New System.Windows.Forms.TextBox
        Me.UserLabel = New System.Windows.Forms.Label
        Me.CancelButton = New System.Windows.Forms.Button
        Me.LogoImage = New System.Windows.Forms.PictureBox
        Me.ResetButton = New System.Windows.Forms.Button
        Me.SubmitButton2 = New System.Windows.Forms.Button
        Me.BrowseButton2 = New System.Windows.Forms.Button
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.EditButton = New System.Windows.Forms.Button
        Me.ShippingGroup = New System.Windows.Forms.GroupBox
        Me.OptionYes = New System.Windows.Forms.RadioButton
        Me.TotalBox = New System.Windows.Forms.TextBox
        Me.OptionNo = New System.Windows.Forms.RadioButton
        Me.OptionMaybe = New System.Windows.Forms.RadioButton
        Me.OptionDefault = New System.Windows.Forms.RadioButton
        Me.SecondRadio = New System.Windows.Forms.RadioButton
        Me.DescriptionBox = New System.Windows.Forms.TextBox
        Me.PathBox = New System.Windows.Forms.TextBox
        Me.TitleBox = New System.Windows.Forms.TextBox
        Me.NotesBox2 = New System.Windows.Forms.TextBox
        Me.SearchBox = New System.Windows.Forms.TextBox
        Me.ResultBox = New System.Windows.Forms.TextBox
        Me.ImportBox = New System.Windows.Forms.TextBox
        Me.ExportBox = New System.Windows.Forms.TextBox
        Me.BackupBox = New System.Windows.Forms.TextBox
        Me.LogBox = New System.Windows.Forms.TextBox
        Me.SaveBox = New System.Windows.Forms.TextBox
        Me.LoadBox = New System.Windows.Forms.TextBox
        Me.ModeBox = New System.Windows.Forms.TextBox
        Me.FilterBox = New System.Windows.Forms.TextBox
        Me.ShowBox = New System.Windows.Forms.TextBox
        Me.ApplyBox = New System.Windows.Forms.TextBox
        Me.CancelBox = New System.Windows.Forms.TextBox
        Me.ClearBox = New System.Windows.Forms.TextBox
        Me.PreviewBox = New System.Windows.Forms.TextBox
        Me.HelpButton = New System.Windows.Forms.Button
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.RunButton = New VbPowerPack.ImageButton
        Me.HeaderBox = New System.Windows.Forms.TextBox
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.FooterBox = New System.Windows.Forms.TextBox
        Me.InfoBox = New System.Windows.Forms.TextBox
        Me.InfoLabelBox = New System.Windows.Forms.TextBox
        Me.SidePanel = New System.Windows.Forms.Panel
        Me.SubmitButton = New System.Windows.Forms.Button
        Me.FireBox = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me._components)
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup.SuspendLayout()
        Me.ShippingGroup.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BrowseButton)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.StatusLabel2)
        Me.GroupBox1.Controls.Add(Me.TitleLabel)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(184, 48)
        Me.GroupBox1.Name = LookupTables2.Decode(41961753)
        Me.GroupBox1.Size = New System.Drawing.Size(360, 208)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BrowseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrowseButton.Location = New System.Drawing.Point(296, 96)
        Me.BrowseButton.Name = StringDecoder.GetString(41961480)
        Me.BrowseButton.Size = New System.Drawing.Size(56, 24)
        Me.BrowseButton.TabIndex = 21
        Me.BrowseButton.Text = LookupTables3.DecodeString(41961526)
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font(StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(120, 176)
        Me.TextBox6.Name = LookupTables4.Decode(41961481)
        Me.TextBox6.Size = New System.Drawing.Size(112, 22)
        Me.TextBox6.TabIndex = 20
        Me.TextBox6.Text = LookupTables.Decode(41961839)
        '
        'StatusLabel2
        '
        Me.StatusLabel2.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.Location = New System.Drawing.Point(104, 176)
        Me.StatusLabel2.Name = StringDecoder3.DecodeString(41961767)
        Me.StatusLabel2.Size = New System.Drawing.Size(16, 24)
        Me.StatusLabel2.TabIndex = 19
        Me.StatusLabel2.Text = StringDecoder2.GetString(41961821)
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Lime
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(8, 176)
        Me.TitleLabel.Name = StringDecoder3.DecodeString(41961976)
        Me.TitleLabel.Size = New System.Drawing.Size(88, 24)
        Me.TitleLabel.TabIndex = 18
        Me.TitleLabel.Text = StringDecoder2.GetString(41961573)
        '
        'TextBox3
        '
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox3.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961813), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(176, 96)
        Me.TextBox3.MaxLength = 9
        Me.TextBox3.Name = StringDecryptor.DecryptString(41961728)
        Me.TextBox3.Size = New System.Drawing.Size(120, 22)
        Me.TextBox3.TabIndex = 13
        Me.TextBox3.Text = StringDecoder3.DecodeString(41961823)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = LookupTables2.Decode(41961855)
        Me.Label2.Size = New System.Drawing.Size(168, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = StringDecoder3.DecodeString(41961494)
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(128, 128)
        Me.TextBox1.Name = LookupTables3.DecodeString(41961758)
        Me.TextBox1.Size = New System.Drawing.Size(168, 22)
        Me.TextBox1.TabIndex = 11
        Me.TextBox1.Text = StringDecryptor2.GetString(41961846)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 128)
        Me.Label1.Name = LookupTables.Decode(41961840)
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = StringDecryptor2.GetString(41961494)
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font(LookupTables.Decode(41961807), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(128, 64)
        Me.TextBox2.Name = StringDecoder.GetString(41961481)
        Me.TextBox2.Size = New System.Drawing.Size(104, 22)
        Me.TextBox2.TabIndex = 9
        Me.TextBox2.Text = LookupTables3.DecodeString(41961797)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = StringDecryptor2.GetString(41961780)
        Me.Label4.Size = New System.Drawing.Size(120, 24)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = StringDecoder2.GetString(41961481)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(136, 24)
        Me.DateTimePicker1.Name = LookupTables2.Decode(41961954)
        Me.DateTimePicker1.Size = New System.Drawing.Size(112, 22)
        Me.DateTimePicker1.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = LookupTables2.Decode(41961925)
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = LookupTables.Decode(41961474)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CommentBox)
        Me.GroupBox2.Controls.Add(Me.CommentLabel)
        Me.GroupBox2.Controls.Add(Me.AddressBox)
        Me.GroupBox2.Controls.Add(Me.AddressLabel)
        Me.GroupBox2.Controls.Add(Me.PhoneBox)
        Me.GroupBox2.Controls.Add(Me.PhoneLabel)
        Me.GroupBox2.Controls.Add(Me.EmailBox)
        Me.GroupBox2.Controls.Add(Me.EmailLabel)
        Me.GroupBox2.Controls.Add(Me.SaveButton)
        Me.GroupBox2.Controls.Add(Me.NameBox2)
        Me.GroupBox2.Controls.Add(Me.ErrorLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(184, 304)
        Me.GroupBox2.Name = LookupTables3.DecodeString(41961922)
        Me.GroupBox2.Size = New System.Drawing.Size(360, 176)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'CommentBox
        '
        Me.CommentBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CommentBox.Font = New System.Drawing.Font(LookupTables4.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentBox.Location = New System.Drawing.Point(120, 144)
        Me.CommentBox.Name = StringDecoder2.GetString(41961482)
        Me.CommentBox.Size = New System.Drawing.Size(64, 22)
        Me.CommentBox.TabIndex = 22
        Me.CommentBox.Text = StringDecoder.GetString(41961796)
        '
        'CommentLabel
        '
        Me.CommentLabel.BackColor = System.Drawing.Color.LightGray
        Me.CommentLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommentLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentLabel.Location = New System.Drawing.Point(8, 144)
        Me.CommentLabel.Name = StringDecoder2.GetString(41961483)
        Me.CommentLabel.Size = New System.Drawing.Size(112, 24)
        Me.CommentLabel.TabIndex = 21
        Me.CommentLabel.Text = StringDecoder.GetString(41961482)
        '
        'AddressBox
        '
        Me.AddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AddressBox.Font = New System.Drawing.Font(StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressBox.Location = New System.Drawing.Point(120, 112)
        Me.AddressBox.Name = StringDecoder.GetString(41961483)
        Me.AddressBox.Size = New System.Drawing.Size(64, 22)
        Me.AddressBox.TabIndex = 20
        Me.AddressBox.Text = LookupTables3.DecodeString(41961797)
        '
        'AddressLabel
        '
        Me.AddressLabel.BackColor = System.Drawing.Color.LightGray
        Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(8, 112)
        Me.AddressLabel.Name = StringDecryptor2.GetString(41961983)
        Me.AddressLabel.Size = New System.Drawing.Size(112, 24)
        Me.AddressLabel.TabIndex = 19
        Me.AddressLabel.Text = StringTable.Decode(41961489)
        '
        'PhoneBox
        '
        Me.PhoneBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PhoneBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneBox.Location = New System.Drawing.Point(120, 80)
        Me.PhoneBox.Name = StringTable.Decode(41961490)
        Me.PhoneBox.Size = New System.Drawing.Size(176, 22)
        Me.PhoneBox.TabIndex = 18
        Me.PhoneBox.Text = StringDecryptor.DecryptString(41961799)
        '
        'PhoneLabel
        '
        Me.PhoneLabel.BackColor = System.Drawing.Color.LightGray
        Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(8, 80)
        Me.PhoneLabel.Name = StringTable.Decode(41961491)
        Me.PhoneLabel.Size = New System.Drawing.Size(112, 24)
        Me.PhoneLabel.TabIndex = 17
        Me.PhoneLabel.Text = LookupTables2.Decode(41961473)
        '
        'EmailBox
        '
        Me.EmailBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmailBox.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailBox.Location = New System.Drawing.Point(120, 48)
        Me.EmailBox.Name = LookupTables2.Decode(41961474)
        Me.EmailBox.Size = New System.Drawing.Size(176, 22)
        Me.EmailBox.TabIndex = 16
        Me.EmailBox.Text = StringDecoder3.DecodeString(41961823)
        '
        'EmailLabel
        '
        Me.EmailLabel.BackColor = System.Drawing.Color.LightGray
        Me.EmailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailLabel.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(8, 48)
        Me.EmailLabel.Name = LookupTables2.Decode(41961550)
        Me.EmailLabel.Size = New System.Drawing.Size(112, 24)
        Me.EmailLabel.TabIndex = 15
        Me.EmailLabel.Text = LookupTables4.Decode(41961482)
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton.Location = New System.Drawing.Point(296, 16)
        Me.SaveButton.Name = StringTable.Decode(41961864)
        Me.SaveButton.Size = New System.Drawing.Size(48, 24)
        Me.SaveButton.TabIndex = 14
        Me.SaveButton.Text = LookupTables2.Decode(41961475)
        '
        'NameBox2
        '
        Me.NameBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NameBox2.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox2.Location = New System.Drawing.Point(120, 16)
        Me.NameBox2.Name = LookupTables2.Decode(41961484)
        Me.NameBox2.Size = New System.Drawing.Size(176, 22)
        Me.NameBox2.TabIndex = 13
        Me.NameBox2.Text = StringDecoder3.DecodeString(41961823)
        '
        'ErrorLabel
        '
        Me.ErrorLabel.BackColor = System.Drawing.Color.LightGray
        Me.ErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorLabel.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.Location = New System.Drawing.Point(8, 16)
        Me.ErrorLabel.Name = LookupTables2.Decode(41961738)
        Me.ErrorLabel.Size = New System.Drawing.Size(112, 24)
        Me.ErrorLabel.TabIndex = 12
        Me.ErrorLabel.Text = LookupTables4.Decode(41961483)
        '
        'ResultsGrid
        '
        Me.ResultsGrid.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        Me.ResultsGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultsGrid.CaptionVisible = False
        Me.ResultsGrid.DataMember = StringTable.Decode(41961797)
        Me.ResultsGrid.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultsGrid.Location = New System.Drawing.Point(184, 496)
        Me.ResultsGrid.Name = StringTable.Decode(41961936)
        Me.ResultsGrid.ReadOnly = True
        Me.ResultsGrid.Size = New System.Drawing.Size(728, 200)
        Me.ResultsGrid.TabIndex = 2
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.VersionLabel)
        Me.OptionsGroup.Controls.Add(Me.OkButton)
        Me.OptionsGroup.Controls.Add(Me.NameBox)
        Me.OptionsGroup.Controls.Add(Me.DateLabel)
        Me.OptionsGroup.Controls.Add(Me.CodeBox)
        Me.OptionsGroup.Controls.Add(Me.CodeLabel)
        Me.OptionsGroup.Controls.Add(Me.NotesBox)
        Me.OptionsGroup.Controls.Add(Me.NotesLabel)
        Me.OptionsGroup.Controls.Add(Me.UserBox)
        Me.OptionsGroup.Controls.Add(Me.UserLabel)
        Me.OptionsGroup.Location = New System.Drawing.Point(552, 240)
        Me.OptionsGroup.Name = StringDecryptor2.GetString(41961495)
        Me.OptionsGroup.Size = New System.Drawing.Size(360, 240)
        Me.OptionsGroup.TabIndex = 23
        Me.OptionsGroup.TabStop = False
        '
        'VersionLabel
        '
        Me.VersionLabel.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.Location = New System.Drawing.Point(8, 32)
        Me.VersionLabel.Name = StringDecoder2.GetString(41961492)
        Me.VersionLabel.Size = New System.Drawing.Size(344, 32)
        Me.VersionLabel.TabIndex = 346
        Me.VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Cyan
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Location = New System.Drawing.Point(208, 200)
        Me.OkButton.Name = LookupTables3.DecodeString(41961527)
        Me.OkButton.Size = New System.Drawing.Size(48, 24)
        Me.OkButton.TabIndex = 345
        Me.OkButton.Text = StringDecryptor2.GetString(41961488)
        '
        'NameBox
        '
        Me.NameBox.Font = New System.Drawing.Font(LookupTables4.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox.Location = New System.Drawing.Point(104, 200)
        Me.NameBox.Name = StringDecoder2.GetString(41961493)
        Me.NameBox.ReadOnly = True
        Me.NameBox.Size = New System.Drawing.Size(104, 22)
        Me.NameBox.TabIndex = 344
        Me.NameBox.Text = LookupTables.Decode(41961839)
        '
        'DateLabel
        '
        Me.DateLabel.BackColor = System.Drawing.Color.LightGray
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(8, 200)
        Me.DateLabel.Name = LookupTables4.Decode(41961492)
        Me.DateLabel.Size = New System.Drawing.Size(96, 24)
        Me.DateLabel.TabIndex = 23
        Me.DateLabel.Text = LookupTables.Decode(41961492)
        '
        'CodeBox
        '
        Me.CodeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeBox.Font = New System.Drawing.Font(LookupTables4.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeBox.Location = New System.Drawing.Point(104, 144)
        Me.CodeBox.Name = StringDecoder2.GetString(41961494)
        Me.CodeBox.Size = New System.Drawing.Size(72, 22)
        Me.CodeBox.TabIndex = 20
        Me.CodeBox.Text = StringDecoder.GetString(41961796)
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.LightGray
        Me.CodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(8, 144)
        Me.CodeLabel.Name = StringDecoder2.GetString(41961495)
        Me.CodeLabel.Size = New System.Drawing.Size(96, 24)
        Me.CodeLabel.TabIndex = 19
        Me.CodeLabel.Text = StringDecoder.GetString(41961492)
        '
        'NotesBox
        '
        Me.NotesBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NotesBox.Font = New System.Drawing.Font(StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesBox.Location = New System.Drawing.Point(104, 112)
        Me.NotesBox.Name = StringDecoder.GetString(41961493)
        Me.NotesBox.Size = New System.Drawing.Size(184, 22)
        Me.NotesBox.TabIndex = 18
        Me.NotesBox.Text = LookupTables.Decode(41961839)
        '
        'NotesLabel
        '
        Me.NotesLabel.BackColor = System.Drawing.Color.LightGray
        Me.NotesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesLabel.Location = New System.Drawing.Point(8, 112)
        Me.NotesLabel.Name = StringDecoder.GetString(41961573)
        Me.NotesLabel.Size = New System.Drawing.Size(96, 24)
        Me.NotesLabel.TabIndex = 17
        Me.NotesLabel.Text = LookupTables3.DecodeString(41961778)
        '
        'UserBox
        '
        Me.UserBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UserBox.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserBox.Location = New System.Drawing.Point(104, 80)
        Me.UserBox.Name = LookupTables3.DecodeString(41961520)
        Me.UserBox.Size = New System.Drawing.Size(184, 22)
        Me.UserBox.TabIndex = 13
        Me.UserBox.Text = StringDecryptor2.GetString(41961846)
        '
        'UserLabel
        '
        Me.UserLabel.BackColor = System.Drawing.Color.LightGray
        Me.UserLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.Location = New System.Drawing.Point(8, 80)
        Me.UserLabel.Name = LookupTables3.DecodeString(41961521)
        Me.UserLabel.Size = New System.Drawing.Size(96, 24)
        Me.UserLabel.TabIndex = 12
        Me.UserLabel.Text = StringDecryptor.DecryptString(41961487)
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Yellow
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(16, 160)
        Me.CancelButton.Name = StringTable.Decode(41961871)
        Me.CancelButton.Size = New System.Drawing.Size(136, 40)
        Me.CancelButton.TabIndex = 76
        Me.CancelButton.Text = StringDecryptor.DecryptString(41961480)
        '
        'LogoImage
        '
        Me.LogoImage.BackColor = System.Drawing.SystemColors.Control
        Me.LogoImage.Image = CType(resources.GetObject(StringDecryptor2.GetString(41961489)), System.Drawing.Image)
        Me.LogoImage.Location = New System.Drawing.Point(24, 424)
        Me.LogoImage.Name = StringTable.Decode(41961500)
        Me.LogoImage.Size = New System.Drawing.Size(32, 16)
        Me.LogoImage.TabIndex = 75
        Me.LogoImage.TabStop = False
        '
        'ResetButton
        '
        Me.ResetButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ResetButton.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Location = New System.Drawing.Point(16, 416)
        Me.ResetButton.Name = StringDecoder3.DecodeString(41961495)
        Me.ResetButton.Size = New System.Drawing.Size(136, 40)
        Me.ResetButton.TabIndex = 74
        Me.ResetButton.Text = LookupTables2.Decode(41961485)
        '
        'SubmitButton2
        '
        Me.SubmitButton2.BackColor = System.Drawing.Color.Red
        Me.SubmitButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubmitButton2.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitButton2.Location = New System.Drawing.Point(16, 208)
        Me.SubmitButton2.Name = StringDecoder3.DecodeString(41961488)
        Me.SubmitButton2.Size = New System.Drawing.Size(136, 40)
        Me.SubmitButton2.TabIndex = 73
        Me.SubmitButton2.Text = LookupTables2.Decode(41961486)
        '
        'BrowseButton2
        '
        Me.BrowseButton2.BackColor = System.Drawing.Color.LimeGreen
        Me.BrowseButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BrowseButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseButton2.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton2.Location = New System.Drawing.Point(16, 64)
        Me.BrowseButton2.Name = LookupTables4.Decode(41961493)
        Me.BrowseButton2.Size = New System.Drawing.Size(136, 40)
        Me.BrowseButton2.TabIndex = 72
        Me.BrowseButton2.Text = StringDecoder2.GetString(41961488)
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.RoyalBlue
        Me.DeleteButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteButton.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.ForeColor = System.Drawing.Color.Yellow
        Me.DeleteButton.Location = New System.Drawing.Point(16, 368)
        Me.DeleteButton.Name = StringTable.Decode(41961501)
        Me.DeleteButton.Size = New System.Drawing.Size(136, 40)
        Me.DeleteButton.TabIndex = 164
        Me.DeleteButton.Text = StringDecryptor2.GetString(41961490)
        '
        'EditButton
        '
        Me.EditButton.BackColor = System.Drawing.Color.White
        Me.EditButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.EditButton.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditButton.Location = New System.Drawing.Point(16, 320)
        Me.EditButton.Name = LookupTables3.DecodeString(41961917)
        Me.EditButton.Size = New System.Drawing.Size(136, 40)
        Me.EditButton.TabIndex = 163
        Me.EditButton.Text = StringDecoder.GetString(41961494)
        '
        'ShippingGroup
        '
        Me.ShippingGroup.Controls.Add(Me.OptionYes)
        Me.ShippingGroup.Controls.Add(Me.TotalBox)
        Me.ShippingGroup.Controls.Add(Me.OptionNo)
        Me.ShippingGroup.Controls.Add(Me.OptionMaybe)
        Me.ShippingGroup.Controls.Add(Me.OptionDefault)
        Me.ShippingGroup.Controls.Add(Me.SecondRadio)
        Me.ShippingGroup.Location = New System.Drawing.Point(552, 48)
        Me.ShippingGroup.Name = StringDecryptor.DecryptString(41961481)
        Me.ShippingGroup.Size = New System.Drawing.Size(360, 184)
        Me.ShippingGroup.TabIndex = 165
        Me.ShippingGroup.TabStop = False
        '
        'OptionYes
        '
        Me.OptionYes.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionYes.Location = New System.Drawing.Point(8, 104)
        Me.OptionYes.Name = StringDecoder2.GetString(41961476)
        Me.OptionYes.Size = New System.Drawing.Size(120, 24)
        Me.OptionYes.TabIndex = 77
        Me.OptionYes.Text = StringDecoder.GetString(41961473)
        '
        'TotalBox
        '
        Me.TotalBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TotalBox.Enabled = False
        Me.TotalBox.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBox.Location = New System.Drawing.Point(72, 128)
        Me.TotalBox.Name = LookupTables.Decode(41961484)
        Me.TotalBox.Size = New System.Drawing.Size(104, 22)
        Me.TotalBox.TabIndex = 76
        Me.TotalBox.Text = StringDecryptor2.GetString(41961846)
        '
        'OptionNo
        '
        Me.OptionNo.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionNo.Location = New System.Drawing.Point(8, 128)
        Me.OptionNo.Name = StringDecryptor2.GetString(41961820)
        Me.OptionNo.Size = New System.Drawing.Size(64, 24)
        Me.OptionNo.TabIndex = 75
        Me.OptionNo.Text = StringTable.Decode(41961502)
        '
        'OptionMaybe
        '
        Me.OptionMaybe.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionMaybe.Location = New System.Drawing.Point(8, 80)
        Me.OptionMaybe.Name = StringDecoder3.DecodeString(41961887)
        Me.OptionMaybe.Size = New System.Drawing.Size(144, 24)
        Me.OptionMaybe.TabIndex = 73
        Me.OptionMaybe.Text = LookupTables2.Decode(41961487)
        '
        'OptionDefault
        '
        Me.OptionDefault.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionDefault.Location = New System.Drawing.Point(8, 56)
        Me.OptionDefault.Name = StringDecoder2.GetString(41961872)
        Me.OptionDefault.Size = New System.Drawing.Size(128, 24)
        Me.OptionDefault.TabIndex = 72
        Me.OptionDefault.Text = LookupTables4.Decode(41961494)
        '
        'SecondRadio
        '
        Me.SecondRadio.Checked = True
        Me.SecondRadio.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondRadio.Location = New System.Drawing.Point(8, 32)
        Me.SecondRadio.Name = LookupTables3.DecodeString(41961522)
        Me.SecondRadio.Size = New System.Drawing.Size(128, 24)
        Me.SecondRadio.TabIndex = 71
        Me.SecondRadio.TabStop = True
        Me.SecondRadio.Text = StringTable.Decode(41961503)
        '
        'DescriptionBox
        '
        Me.DescriptionBox.Location = New System.Drawing.Point(376, 16)
        Me.DescriptionBox.Name = LookupTables2.Decode(41961480)
        Me.DescriptionBox.Size = New System.Drawing.Size(8, 20)
        Me.DescriptionBox.TabIndex = 166
        Me.DescriptionBox.Text = LookupTables.Decode(41961839)
        '
        'PathBox
        '
        Me.PathBox.Location = New System.Drawing.Point(384, 16)
        Me.PathBox.Name = StringDecryptor2.GetString(41961491)
        Me.PathBox.Size = New System.Drawing.Size(8, 20)
        Me.PathBox.TabIndex = 167
        Me.PathBox.Text = LookupTables2.Decode(41961798)
        '
        'TitleBox
        '
        Me.TitleBox.Location = New System.Drawing.Point(392, 16)
        Me.TitleBox.Name = LookupTables4.Decode(41961495)
        Me.TitleBox.Size = New System.Drawing.Size(8, 20)
        Me.TitleBox.TabIndex = 168
        Me.TitleBox.Text = StringDecryptor2.GetString(41961846)
        '
        'NotesBox2
        '
        Me.NotesBox2.Location = New System.Drawing.Point(400, 16)
        Me.NotesBox2.Name = StringTable.Decode(41961496)
        Me.NotesBox2.Size = New System.Drawing.Size(8, 20)
        Me.NotesBox2.TabIndex = 169
        Me.NotesBox2.Text = LookupTables4.Decode(41961805)
        '
        'SearchBox
        '
        Me.SearchBox.Location = New System.Drawing.Point(408, 16)
        Me.SearchBox.Name = LookupTables.Decode(41961493)
        Me.SearchBox.Size = New System.Drawing.Size(8, 20)
        Me.SearchBox.TabIndex = 170
        Me.SearchBox.Text = StringTable.Decode(41961797)
        '
        'ResultBox
        '
        Me.ResultBox.Location = New System.Drawing.Point(416, 16)
        Me.ResultBox.Name = LookupTables2.Decode(41961481)
        Me.ResultBox.Size = New System.Drawing.Size(8, 20)
        Me.ResultBox.TabIndex = 171
        Me.ResultBox.Text = LookupTables.Decode(41961839)
        '
        'ImportBox
        '
        Me.ImportBox.Location = New System.Drawing.Point(424, 16)
        Me.ImportBox.Name = StringDecryptor2.GetString(41961500)
        Me.ImportBox.Size = New System.Drawing.Size(8, 20)
        Me.ImportBox.TabIndex = 172
        Me.ImportBox.Text = LookupTables2.Decode(41961798)
        '
        'ExportBox
        '
        Me.ExportBox.Location = New System.Drawing.Point(432, 16)
        Me.ExportBox.Name = LookupTables4.Decode(41961488)
        Me.ExportBox.Size = New System.Drawing.Size(8, 20)
        Me.ExportBox.TabIndex = 173
        Me.ExportBox.Text = StringDecryptor2.GetString(41961846)
        '
        'BackupBox
        '
        Me.BackupBox.Location = New System.Drawing.Point(440, 16)
        Me.BackupBox.Name = StringTable.Decode(41961497)
        Me.BackupBox.Size = New System.Drawing.Size(8, 20)
        Me.BackupBox.TabIndex = 174
        Me.BackupBox.Text = LookupTables4.Decode(41961805)
        '
        'LogBox
        '
        Me.LogBox.Location = New System.Drawing.Point(448, 16)
        Me.LogBox.Name = LookupTables.Decode(41961494)
        Me.LogBox.Size = New System.Drawing.Size(8, 20)
        Me.LogBox.TabIndex = 175
        Me.LogBox.Text = StringTable.Decode(41961797)
        '
        'SaveBox
        '
        Me.SaveBox.Location = New System.Drawing.Point(456, 16)
        Me.SaveBox.Name = LookupTables2.Decode(41961482)
        Me.SaveBox.Size = New System.Drawing.Size(8, 20)
        Me.SaveBox.TabIndex = 176
        Me.SaveBox.Text = LookupTables.Decode(41961839)
        '
        'LoadBox
        '
        Me.LoadBox.Location = New System.Drawing.Point(464, 16)
        Me.LoadBox.Name = StringDecryptor2.GetString(41961501)
        Me.LoadBox.Size = New System.Drawing.Size(8, 20)
        Me.LoadBox.TabIndex = 177
        Me.LoadBox.Text = LookupTables2.Decode(41961798)
        '
        'ModeBox
        '
        Me.ModeBox.Location = New System.Drawing.Point(472, 16)
        Me.ModeBox.Name = LookupTables4.Decode(41961489)
        Me.ModeBox.Size = New System.Drawing.Size(8, 20)
        Me.ModeBox.TabIndex = 178
        Me.ModeBox.Text = StringDecryptor2.GetString(41961846)
        '
        'FilterBox
        '
        Me.FilterBox.Location = New System.Drawing.Point(480, 16)
        Me.FilterBox.Name = StringTable.Decode(41961498)
        Me.FilterBox.Size = New System.Drawing.Size(8, 20)
        Me.FilterBox.TabIndex = 179
        Me.FilterBox.Text = LookupTables4.Decode(41961805)
        '
        'ShowBox
        '
        Me.ShowBox.Location = New System.Drawing.Point(488, 16)
        Me.ShowBox.Name = LookupTables.Decode(41961495)
        Me.ShowBox.Size = New System.Drawing.Size(8, 20)
        Me.ShowBox.TabIndex = 180
        Me.ShowBox.Text = StringTable.Decode(41961797)
        '
        'ApplyBox
        '
        Me.ApplyBox.Location = New System.Drawing.Point(496, 16)
        Me.ApplyBox.Name = LookupTables2.Decode(41961483)
        Me.ApplyBox.Size = New System.Drawing.Size(8, 20)
        Me.ApplyBox.TabIndex = 181
        Me.ApplyBox.Text = LookupTables.Decode(41961839)
        '
        'CancelBox
        '
        Me.CancelBox.Location = New System.Drawing.Point(504, 16)
        Me.CancelBox.Name = StringDecryptor2.GetString(41961502)
        Me.CancelBox.Size = New System.Drawing.Size(8, 20)
        Me.CancelBox.TabIndex = 182
        Me.CancelBox.Text = LookupTables2.Decode(41961798)
        '
        'ClearBox
        '
        Me.ClearBox.Location = New System.Drawing.Point(512, 16)
        Me.ClearBox.Name = LookupTables4.Decode(41961490)
        Me.ClearBox.Size = New System.Drawing.Size(8, 20)
        Me.ClearBox.TabIndex = 183
        Me.ClearBox.Text = StringDecryptor2.GetString(41961846)
        '
        'PreviewBox
        '
        Me.PreviewBox.Location = New System.Drawing.Point(520, 16)
        Me.PreviewBox.Name = StringTable.Decode(41961499)
        Me.PreviewBox.Size = New System.Drawing.Size(8, 20)
        Me.PreviewBox.TabIndex = 184
        Me.PreviewBox.Text = LookupTables4.Decode(41961805)
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Purple
        Me.HelpButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpButton.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.ForeColor = System.Drawing.Color.White
        Me.HelpButton.Location = New System.Drawing.Point(16, 488)
        Me.HelpButton.Name = StringDecryptor.DecryptString(41961978)
        Me.HelpButton.Size = New System.Drawing.Size(136, 40)
        Me.HelpButton.TabIndex = 186
        Me.HelpButton.Text = LookupTables3.DecodeString(41961523)
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(16, 272)
        Me.StatusLabel.Name = LookupTables4.Decode(41961491)
        Me.StatusLabel.Size = New System.Drawing.Size(520, 24)
        Me.StatusLabel.TabIndex = 0
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RunButton
        '
        Me.RunButton.BackColor = System.Drawing.Color.Transparent
        Me.RunButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RunButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.RunButton.HoverImage = CType(resources.GetObject(LookupTables.Decode(41961750)), System.Drawing.Image)
        Me.RunButton.Location = New System.Drawing.Point(56, 576)
        Me.RunButton.Name = StringDecryptor2.GetString(41961815)
        Me.RunButton.NormalImage = CType(resources.GetObject(StringDecryptor.DecryptString(41961803)), System.Drawing.Image)
        Me.RunButton.PressedImage = CType(resources.GetObject(LookupTables2.Decode(41961807)), System.Drawing.Image)
        Me.RunButton.Size = New System.Drawing.Size(48, 48)
        Me.RunButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.RunButton.TabIndex = 187
        Me.RunButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'HeaderBox
        '
        Me.HeaderBox.Location = New System.Drawing.Point(528, 16)
        Me.HeaderBox.Name = StringDecoder.GetString(41961495)
        Me.HeaderBox.Size = New System.Drawing.Size(8, 20)
        Me.HeaderBox.TabIndex = 188
        Me.HeaderBox.Text = StringDecryptor.DecryptString(41961799)
        '
        'ContentPanel
        '
        Me.ContentPanel.Location = New System.Drawing.Point(352, 8)
        Me.ContentPanel.Name = LookupTables.Decode(41961841)
        Me.ContentPanel.Size = New System.Drawing.Size(192, 32)
        Me.ContentPanel.TabIndex = 189
        '
        'FooterBox
        '
        Me.FooterBox.Location = New System.Drawing.Point(576, 16)
        Me.FooterBox.Name = StringTable.Decode(41961508)
        Me.FooterBox.Size = New System.Drawing.Size(8, 20)
        Me.FooterBox.TabIndex = 190
        Me.FooterBox.Text = LookupTables4.Decode(41961805)
        '
        'InfoBox
        '
        Me.InfoBox.Location = New System.Drawing.Point(584, 16)
        Me.InfoBox.Name = LookupTables.Decode(41961488)
        Me.InfoBox.Size = New System.Drawing.Size(8, 20)
        Me.InfoBox.TabIndex = 191
        Me.InfoBox.Text = StringTable.Decode(41961797)
        '
        'InfoLabelBox
        '
        Me.InfoLabelBox.Location = New System.Drawing.Point(592, 16)
        Me.InfoLabelBox.Name = LookupTables2.Decode(41961492)
        Me.InfoLabelBox.Size = New System.Drawing.Size(8, 20)
        Me.InfoLabelBox.TabIndex = 192
        Me.InfoLabelBox.Text = LookupTables.Decode(41961839)
        '
        'SidePanel
        '
        Me.SidePanel.Location = New System.Drawing.Point(560, 8)
        Me.SidePanel.Name = StringDecoder3.DecodeString(41961489)
        Me.SidePanel.Size = New System.Drawing.Size(56, 32)
        Me.SidePanel.TabIndex = 193
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.FromArgb(128, 255, 255)
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubmitButton.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitButton.Location = New System.Drawing.Point(16, 112)
        Me.SubmitButton.Name = LookupTables3.DecodeString(41961532)
        Me.SubmitButton.Size = New System.Drawing.Size(136, 40)
        Me.SubmitButton.TabIndex = 78
        Me.SubmitButton.Text = StringDecryptor2.GetString(41961503)
        '
        'FireBox
        '
        Me.FireBox.Location = New System.Drawing.Point(64, 16)
        Me.FireBox.Name = StringDecoder3.DecodeString(41961490)
        Me.FireBox.Size = New System.Drawing.Size(48, 20)
        Me.FireBox.TabIndex = 194
        Me.FireBox.Text = LookupTables2.Decode(41961798)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lime
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Location = New System.Drawing.Point(184, 560)
        Me.Panel3.Name = StringDecoder3.DecodeString(41961583)
        Me.Panel3.Size = New System.Drawing.Size(728, 72)
        Me.Panel3.TabIndex = 195
        Me.Panel3.Visible = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961813), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 24)
        Me.Label15.Name = StringDecoder2.GetString(41961746)
        Me.Label15.Size = New System.Drawing.Size(672, 32)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = LookupTables3.DecodeString(41961533)
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(56, 8)
        Me.Panel4.Name = StringTable.Decode(41961509)
        Me.Panel4.Size = New System.Drawing.Size(72, 40)
        Me.Panel4.TabIndex = 196
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(216, 8)
        Me.Panel5.Name = StringTable.Decode(41961510)
        Me.Panel5.Size = New System.Drawing.Size(88, 40)
        Me.Panel5.TabIndex = 197
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.FireBox)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.SidePanel)
        Me.Controls.Add(Me.InfoLabelBox)
        Me.Controls.Add(Me.InfoBox)
        Me.Controls.Add(Me.FooterBox)
        Me.Controls.Add(Me.HeaderBox)
        Me.Controls.Add(Me.PreviewBox)
        Me.Controls.Add(Me.ClearBox)
        Me.Controls.Add(Me.CancelBox)
        Me.Controls.Add(Me.ApplyBox)
        Me.Controls.Add(Me.ShowBox)
        Me.Controls.Add(Me.FilterBox)
        Me.Controls.Add(Me.ModeBox)
        Me.Controls.Add(Me.LoadBox)
        Me.Controls.Add(Me.SaveBox)
        Me.Controls.Add(Me.LogBox)
        Me.Controls.Add(Me.BackupBox)
        Me.Controls.Add(Me.ExportBox)
        Me.Controls.Add(Me.ImportBox)
        Me.Controls.Add(Me.ResultBox)
        Me.Controls.Add(Me.SearchBox)
        Me.Controls.Add(Me.NotesBox2)
        Me.Controls.Add(Me.TitleBox)
        Me.Controls.Add(Me.PathBox)
        Me.Controls.Add(Me.DescriptionBox)
        Me.Controls.Add(Me.RunButton)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.ShippingGroup)
        Me.Controls.Add(Me.DeleteButton)
        Me.RecordButton.Location = New System.Drawing.Point(16, 264)
        Me.RecordButton.Size = New System.Drawing.Size(136, 40)
        Me.RecordButton.Text = LookupTables.Decode(41961485)
        Me.Controls.Add(Me.RecordButton)
        Me.Controls.Add(Me.EditButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.LogoImage)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.SubmitButton2)
        Me.Controls.Add(Me.BrowseButton2)
        Me.Controls.Add(Me.ResultsGrid)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.SubmitButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = StringTable.Decode(41961511)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = StringDecryptor2.GetString(41961496)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        Me.ShippingGroup.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
