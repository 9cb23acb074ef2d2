Imports App.Lookup
Imports Messages

Namespace App.Ui
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.Container

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Names and texts come from the lookup tables when the form is built.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm2))
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.PathTextBox = New System.Windows.Forms.TextBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.PortTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.UserTextBox = New System.Windows.Forms.TextBox
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.IconButton2 = New VbPowerPack.ImageButton
        Me.OkButton = New System.Windows.Forms.Button
        Me.CancelButton2 = New System.Windows.Forms.Button
        Me.ApplyButton = New System.Windows.Forms.Button
        Me.HelpButton = New System.Windows.Forms.Button
        Me.ResetButton = New System.Windows.Forms.Button
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.CloseButton = New System.Windows.Forms.Button
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox
        Me.WarningLabel = New System.Windows.Forms.Label
        Me.LogTextBox = New System.Windows.Forms.TextBox
        Me.ResultBox = New System.Windows.Forms.TextBox
        Me.InputBox = New System.Windows.Forms.TextBox
        Me.SearchBox = New System.Windows.Forms.TextBox
        Me.TitleBox = New System.Windows.Forms.TextBox
        Me.NoteBox = New System.Windows.Forms.TextBox
        Me.CommentBox = New System.Windows.Forms.TextBox
        Me.UserBox = New System.Windows.Forms.TextBox
        Me.SearchTextBox = New System.Windows.Forms.TextBox
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.EmailBox = New System.Windows.Forms.TextBox
        Me.SubmitButton = New System.Windows.Forms.Button
        Me.StatusLabel2 = New System.Windows.Forms.Label
        Me.PasswordBox = New System.Windows.Forms.TextBox
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.CancelButton = New System.Windows.Forms.Button
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.StreetBox = New System.Windows.Forms.TextBox
        Me.DetailLabel = New System.Windows.Forms.Label
        Me.ZipBox = New System.Windows.Forms.TextBox
        Me.HintLabel = New System.Windows.Forms.Label
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.AgreeCheckBox = New System.Windows.Forms.CheckBox
        Me.IconButton = New VbPowerPack.ImageButton
        Me.MiddleNameBox = New System.Windows.Forms.TextBox
        Me.LastNameBox = New System.Windows.Forms.TextBox
        Me.FirstNameBox = New System.Windows.Forms.TextBox
        Me.OrderBox = New System.Windows.Forms.TextBox
        Me.QuantityBox = New System.Windows.Forms.TextBox
        Me.PriceBox = New System.Windows.Forms.TextBox
        Me.AnimationTimer = New System.Windows.Forms.Timer(Me._components)
        Me.SidePanel = New System.Windows.Forms.Panel
        Me.ErrorLabel = New System.Windows.Forms.Label
        Me.AutoSaveTimer = New System.Windows.Forms.Timer(Me._components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(72, 456)
        Me.Label1.Name = LookupTables4.GetString(393197485)
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = LookupTables3.GetString(393197283)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(24, 80)
        Me.CheckBox2.Name = LookupTables7.GetString(393197376)
        Me.CheckBox2.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = LookupTables2.GetText(393197289)
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(24, 104)
        Me.CheckBox3.Name = LookupTables.GetString(393197421)
        Me.CheckBox3.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.Text = LookupTables4.GetString(393197293)
        '
        'PathTextBox
        '
        Me.PathTextBox.Location = New System.Drawing.Point(368, 456)
        Me.PathTextBox.Name = LookupTables6.GetString(393197284)
        Me.PathTextBox.ReadOnly = True
        Me.PathTextBox.Size = New System.Drawing.Size(80, 20)
        Me.PathTextBox.TabIndex = 4
        Me.PathTextBox.Text = StringTable.GetString(393197363)
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(368, 80)
        Me.NameTextBox.Name = LookupTables4.GetString(393197292)
        Me.NameTextBox.ReadOnly = True
        Me.NameTextBox.Size = New System.Drawing.Size(80, 20)
        Me.NameTextBox.TabIndex = 5
        Me.NameTextBox.Text = LookupTables7.GetString(393197369)
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(24, 496)
        Me.CheckBox4.Name = LookupTables6.GetString(393197552)
        Me.CheckBox4.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox4.TabIndex = 6
        Me.CheckBox4.Text = LookupTables5.GetString(393197273)
        '
        'PortTextBox
        '
        Me.PortTextBox.Location = New System.Drawing.Point(368, 496)
        Me.PortTextBox.Name = Lexicon.GetString(393197281)
        Me.PortTextBox.ReadOnly = True
        Me.PortTextBox.Size = New System.Drawing.Size(56, 20)
        Me.PortTextBox.TabIndex = 7
        Me.PortTextBox.Text = LookupTables2.GetText(393197357)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(256, 16)
        Me.Label2.Name = LookupTables5.GetString(393197097)
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = LookupTables4.GetString(393197283)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(368, 16)
        Me.Label3.Name = LookupTables3.GetString(393197337)
        Me.Label3.Size = New System.Drawing.Size(152, 24)
        Me.Label3.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(200, 456)
        Me.Label4.Name = LookupTables6.GetString(393197275)
        Me.Label4.Size = New System.Drawing.Size(120, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(200, 80)
        Me.Label5.Name = LookupTables.GetString(393197289)
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(200, 496)
        Me.Label6.Name = LookupTables4.GetString(393197282)
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label6.TabIndex = 12
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(200, 136)
        Me.Label7.Name = Lexicon.GetString(393197086)
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 13
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UserTextBox
        '
        Me.UserTextBox.Location = New System.Drawing.Point(368, 136)
        Me.UserTextBox.Name = StringTable.GetString(393197288)
        Me.UserTextBox.ReadOnly = True
        Me.UserTextBox.Size = New System.Drawing.Size(80, 20)
        Me.UserTextBox.TabIndex = 14
        Me.UserTextBox.Text = StringTables.GetString(1577521140)
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Location = New System.Drawing.Point(368, 168)
        Me.PasswordTextBox.Name = LookupTables2.GetText(393197288)
        Me.PasswordTextBox.ReadOnly = True
        Me.PasswordTextBox.Size = New System.Drawing.Size(80, 20)
        Me.PasswordTextBox.TabIndex = 15
        Me.PasswordTextBox.Text = LookupTables3.GetString(393197369)
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(368, 200)
        Me.EmailTextBox.Name = LookupTables.GetString(393197288)
        Me.EmailTextBox.ReadOnly = True
        Me.EmailTextBox.Size = New System.Drawing.Size(80, 20)
        Me.EmailTextBox.TabIndex = 16
        Me.EmailTextBox.Text = LookupTables4.GetString(393197363)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(72, 136)
        Me.Label8.Name = StringTables.GetString(1577521095)
        Me.Label8.Size = New System.Drawing.Size(120, 24)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = Lexicon.GetString(393197280)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(72, 168)
        Me.Label9.Name = LookupTables5.GetString(393197381)
        Me.Label9.Size = New System.Drawing.Size(120, 24)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = LookupTables3.GetString(393197282)
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(72, 200)
        Me.Label10.Name = LookupTables.GetString(393197500)
        Me.Label10.Size = New System.Drawing.Size(120, 24)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = StringTable.GetString(393197295)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(72, 232)
        Me.Label11.Name = LookupTables7.GetString(393197265)
        Me.Label11.Size = New System.Drawing.Size(120, 24)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = LookupTables6.GetString(393197274)
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(72, 264)
        Me.Label12.Name = LookupTables4.GetString(393197481)
        Me.Label12.Size = New System.Drawing.Size(120, 24)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = StringTables.GetString(1577520696)
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(72, 296)
        Me.Label13.Name = LookupTables2.GetText(393197295)
        Me.Label13.Size = New System.Drawing.Size(120, 24)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = LookupTables5.GetString(393197272)
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(72, 328)
        Me.Label14.Name = Lexicon.GetString(393197347)
        Me.Label14.Size = New System.Drawing.Size(120, 24)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = LookupTables.GetString(393197295)
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Location = New System.Drawing.Point(368, 232)
        Me.PhoneTextBox.Name = Lexicon.GetString(393197287)
        Me.PhoneTextBox.ReadOnly = True
        Me.PhoneTextBox.Size = New System.Drawing.Size(80, 20)
        Me.PhoneTextBox.TabIndex = 24
        Me.PhoneTextBox.Text = StringTable.GetString(393197363)
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(368, 264)
        Me.AddressTextBox.Name = LookupTables7.GetString(393197264)
        Me.AddressTextBox.ReadOnly = True
        Me.AddressTextBox.Size = New System.Drawing.Size(80, 20)
        Me.AddressTextBox.TabIndex = 25
        Me.AddressTextBox.Text = LookupTables2.GetText(393197357)
        '
        'CityTextBox
        '
        Me.CityTextBox.Location = New System.Drawing.Point(368, 296)
        Me.CityTextBox.Name = StringTables.GetString(1577520697)
        Me.CityTextBox.ReadOnly = True
        Me.CityTextBox.Size = New System.Drawing.Size(80, 20)
        Me.CityTextBox.TabIndex = 26
        Me.CityTextBox.Text = LookupTables.GetString(393197369)
        '
        'ZipTextBox
        '
        Me.ZipTextBox.Location = New System.Drawing.Point(368, 328)
        Me.ZipTextBox.Name = LookupTables3.GetString(393197281)
        Me.ZipTextBox.ReadOnly = True
        Me.ZipTextBox.Size = New System.Drawing.Size(80, 20)
        Me.ZipTextBox.TabIndex = 27
        Me.ZipTextBox.Text = LookupTables6.GetString(393197354)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(200, 168)
        Me.Label15.Name = LookupTables4.GetString(393197314)
        Me.Label15.Size = New System.Drawing.Size(120, 24)
        Me.Label15.TabIndex = 28
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(200, 200)
        Me.Label16.Name = Lexicon.GetString(393197286)
        Me.Label16.Size = New System.Drawing.Size(120, 24)
        Me.Label16.TabIndex = 29
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(200, 232)
        Me.Label17.Name = StringTable.GetString(393197294)
        Me.Label17.Size = New System.Drawing.Size(120, 24)
        Me.Label17.TabIndex = 30
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(200, 264)
        Me.Label18.Name = StringTables.GetString(1577520698)
        Me.Label18.Size = New System.Drawing.Size(120, 24)
        Me.Label18.TabIndex = 31
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(200, 296)
        Me.Label19.Name = LookupTables.GetString(393197294)
        Me.Label19.Size = New System.Drawing.Size(120, 24)
        Me.Label19.TabIndex = 32
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(200, 328)
        Me.TitleLabel.Name = LookupTables4.GetString(393197281)
        Me.TitleLabel.Size = New System.Drawing.Size(120, 24)
        Me.TitleLabel.TabIndex = 33
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IconButton2
        '
        Me.IconButton2.BackColor = System.Drawing.Color.Transparent
        Me.IconButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.IconButton2.HoverImage = CType(resources.GetObject(Lexicon.GetString(393197389)), System.Drawing.Image)
        Me.IconButton2.Location = New System.Drawing.Point(160, 624)
        Me.IconButton2.Name = LookupTables5.GetString(393197395)
        Me.IconButton2.NormalImage = CType(resources.GetObject(LookupTables.GetString(393197396)), System.Drawing.Image)
        Me.IconButton2.PressedImage = CType(resources.GetObject(LookupTables7.GetString(393197484)), System.Drawing.Image)
        Me.IconButton2.Size = New System.Drawing.Size(100, 32)
        Me.IconButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.IconButton2.TabIndex = 198
        Me.IconButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OkButton.Enabled = False
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Location = New System.Drawing.Point(328, 80)
        Me.OkButton.Name = StringTables.GetString(1577520987)
        Me.OkButton.Size = New System.Drawing.Size(24, 24)
        Me.OkButton.TabIndex = 200
        Me.OkButton.Text = LookupTables2.GetText(393197294)
        '
        'CancelButton2
        '
        Me.CancelButton2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton2.Enabled = False
        Me.CancelButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton2.Location = New System.Drawing.Point(328, 136)
        Me.CancelButton2.Name = StringTables.GetString(1577521114)
        Me.CancelButton2.Size = New System.Drawing.Size(24, 24)
        Me.CancelButton2.TabIndex = 201
        Me.CancelButton2.Text = LookupTables2.GetText(393197294)
        '
        'ApplyButton
        '
        Me.ApplyButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ApplyButton.Enabled = False
        Me.ApplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ApplyButton.Location = New System.Drawing.Point(328, 168)
        Me.ApplyButton.Name = StringTables.GetString(1577521092)
        Me.ApplyButton.Size = New System.Drawing.Size(24, 24)
        Me.ApplyButton.TabIndex = 202
        Me.ApplyButton.Text = LookupTables2.GetText(393197294)
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HelpButton.Enabled = False
        Me.HelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpButton.Location = New System.Drawing.Point(328, 200)
        Me.HelpButton.Name = StringTables.GetString(1577520898)
        Me.HelpButton.Size = New System.Drawing.Size(24, 24)
        Me.HelpButton.TabIndex = 203
        Me.HelpButton.Text = LookupTables2.GetText(393197294)
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ResetButton.Enabled = False
        Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ResetButton.Location = New System.Drawing.Point(328, 232)
        Me.ResetButton.Name = StringTables.GetString(1577520699)
        Me.ResetButton.Size = New System.Drawing.Size(24, 24)
        Me.ResetButton.TabIndex = 204
        Me.ResetButton.Text = LookupTables2.GetText(393197294)
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BrowseButton.Enabled = False
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrowseButton.Location = New System.Drawing.Point(328, 264)
        Me.BrowseButton.Name = StringTables.GetString(1577520676)
        Me.BrowseButton.Size = New System.Drawing.Size(24, 24)
        Me.BrowseButton.TabIndex = 205
        Me.BrowseButton.Text = LookupTables2.GetText(393197294)
        '
        'RefreshButton
        '
        Me.RefreshButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RefreshButton.Enabled = False
        Me.RefreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RefreshButton.Location = New System.Drawing.Point(328, 296)
        Me.RefreshButton.Name = StringTables.GetString(1577520721)
        Me.RefreshButton.Size = New System.Drawing.Size(24, 24)
        Me.RefreshButton.TabIndex = 206
        Me.RefreshButton.Text = LookupTables2.GetText(393197294)
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SaveButton.Enabled = False
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton.Location = New System.Drawing.Point(328, 328)
        Me.SaveButton.Name = StringTables.GetString(1577521041)
        Me.SaveButton.Size = New System.Drawing.Size(24, 24)
        Me.SaveButton.TabIndex = 207
        Me.SaveButton.Text = LookupTables2.GetText(393197294)
        '
        'MessageLabel
        '
        Me.MessageLabel.Location = New System.Drawing.Point(264, 592)
        Me.MessageLabel.Name = StringTables.GetString(1577520677)
        Me.MessageLabel.Size = New System.Drawing.Size(96, 24)
        Me.MessageLabel.TabIndex = 208
        Me.MessageLabel.Text = LookupTables2.GetText(393197293)
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(368, 592)
        Me.DescriptionLabel.Name = LookupTables3.GetString(393197280)
        Me.DescriptionLabel.Size = New System.Drawing.Size(152, 24)
        Me.DescriptionLabel.TabIndex = 209
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CloseButton.Font = New System.Drawing.Font(LookupTables2.GetText(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.Location = New System.Drawing.Point(24, 536)
        Me.CloseButton.Name = StringTables.GetString(1577520678)
        Me.CloseButton.Size = New System.Drawing.Size(512, 24)
        Me.CloseButton.TabIndex = 211
        Me.CloseButton.Text = LookupTables4.GetString(393197280)
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NoteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabel.Location = New System.Drawing.Point(192, 48)
        Me.NoteLabel.Name = LookupTables4.GetString(393197091)
        Me.NoteLabel.Size = New System.Drawing.Size(128, 16)
        Me.NoteLabel.TabIndex = 212
        Me.NoteLabel.Text = StringTable.GetString(393197293)
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Location = New System.Drawing.Point(368, 48)
        Me.StatusLabel.Name = LookupTables3.GetString(393197287)
        Me.StatusLabel.Size = New System.Drawing.Size(80, 16)
        Me.StatusLabel.TabIndex = 213
        Me.StatusLabel.Text = LookupTables.GetString(393197293)
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EnableCheckBox
        '
        Me.EnableCheckBox.Enabled = False
        Me.EnableCheckBox.Location = New System.Drawing.Point(24, 576)
        Me.EnableCheckBox.Name = LookupTables7.GetString(393197420)
        Me.EnableCheckBox.Size = New System.Drawing.Size(144, 24)
        Me.EnableCheckBox.TabIndex = 215
        Me.EnableCheckBox.Text = LookupTables3.GetString(393197286)
        '
        'WarningLabel
        '
        Me.WarningLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarningLabel.Location = New System.Drawing.Point(456, 48)
        Me.WarningLabel.Name = LookupTables3.GetString(393197285)
        Me.WarningLabel.Size = New System.Drawing.Size(80, 16)
        Me.WarningLabel.TabIndex = 216
        Me.WarningLabel.Text = LookupTables.GetString(393197292)
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LogTextBox
        '
        Me.LogTextBox.Location = New System.Drawing.Point(456, 80)
        Me.LogTextBox.Name = LookupTables3.GetString(393197284)
        Me.LogTextBox.ReadOnly = True
        Me.LogTextBox.Size = New System.Drawing.Size(80, 20)
        Me.LogTextBox.TabIndex = 217
        Me.LogTextBox.Text = StringTable.GetString(393197363)
        '
        'ResultBox
        '
        Me.ResultBox.Location = New System.Drawing.Point(456, 136)
        Me.ResultBox.Name = LookupTables7.GetString(393197271)
        Me.ResultBox.ReadOnly = True
        Me.ResultBox.Size = New System.Drawing.Size(80, 20)
        Me.ResultBox.TabIndex = 218
        Me.ResultBox.Text = LookupTables4.GetString(393197363)
        '
        'InputBox
        '
        Me.InputBox.Location = New System.Drawing.Point(456, 168)
        Me.InputBox.Name = LookupTables6.GetString(393197273)
        Me.InputBox.ReadOnly = True
        Me.InputBox.Size = New System.Drawing.Size(80, 20)
        Me.InputBox.TabIndex = 219
        Me.InputBox.Text = StringTables.GetString(1577521140)
        '
        'SearchBox
        '
        Me.SearchBox.Location = New System.Drawing.Point(456, 200)
        Me.SearchBox.Name = LookupTables2.GetText(393197292)
        Me.SearchBox.ReadOnly = True
        Me.SearchBox.Size = New System.Drawing.Size(80, 20)
        Me.SearchBox.TabIndex = 220
        Me.SearchBox.Text = Lexicon.GetString(393197374)
        '
        'TitleBox
        '
        Me.TitleBox.Location = New System.Drawing.Point(456, 232)
        Me.TitleBox.Name = LookupTables5.GetString(393197279)
        Me.TitleBox.ReadOnly = True
        Me.TitleBox.Size = New System.Drawing.Size(80, 20)
        Me.TitleBox.TabIndex = 221
        Me.TitleBox.Text = LookupTables.GetString(393197369)
        '
        'NoteBox
        '
        Me.NoteBox.Location = New System.Drawing.Point(456, 264)
        Me.NoteBox.Name = LookupTables3.GetString(393197275)
        Me.NoteBox.ReadOnly = True
        Me.NoteBox.Size = New System.Drawing.Size(80, 20)
        Me.NoteBox.TabIndex = 222
        Me.NoteBox.Text = StringTable.GetString(393197363)
        '
        'CommentBox
        '
        Me.CommentBox.Location = New System.Drawing.Point(456, 296)
        Me.CommentBox.Name = LookupTables7.GetString(393197270)
        Me.CommentBox.ReadOnly = True
        Me.CommentBox.Size = New System.Drawing.Size(80, 20)
        Me.CommentBox.TabIndex = 223
        Me.CommentBox.Text = LookupTables4.GetString(393197363)
        '
        'UserBox
        '
        Me.UserBox.Location = New System.Drawing.Point(456, 328)
        Me.UserBox.Name = LookupTables6.GetString(393197272)
        Me.UserBox.ReadOnly = True
        Me.UserBox.Size = New System.Drawing.Size(80, 20)
        Me.UserBox.TabIndex = 224
        Me.UserBox.Text = StringTables.GetString(1577521140)
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Location = New System.Drawing.Point(456, 456)
        Me.SearchTextBox.Name = LookupTables2.GetText(393197283)
        Me.SearchTextBox.ReadOnly = True
        Me.SearchTextBox.Size = New System.Drawing.Size(80, 20)
        Me.SearchTextBox.TabIndex = 225
        Me.SearchTextBox.Text = Lexicon.GetString(393197374)
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 3000
        '
        'EmailBox
        '
        Me.EmailBox.Location = New System.Drawing.Point(456, 360)
        Me.EmailBox.Name = LookupTables6.GetString(393197279)
        Me.EmailBox.ReadOnly = True
        Me.EmailBox.Size = New System.Drawing.Size(80, 20)
        Me.EmailBox.TabIndex = 230
        Me.EmailBox.Text = StringTables.GetString(1577521140)
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SubmitButton.Enabled = False
        Me.SubmitButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SubmitButton.Location = New System.Drawing.Point(328, 360)
        Me.SubmitButton.Name = LookupTables2.GetText(393197347)
        Me.SubmitButton.Size = New System.Drawing.Size(24, 24)
        Me.SubmitButton.TabIndex = 229
        Me.SubmitButton.Text = StringTables.GetString(1577520679)
        '
        'StatusLabel2
        '
        Me.StatusLabel2.Location = New System.Drawing.Point(200, 360)
        Me.StatusLabel2.Name = LookupTables2.GetText(393197282)
        Me.StatusLabel2.Size = New System.Drawing.Size(120, 24)
        Me.StatusLabel2.TabIndex = 228
        Me.StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordBox
        '
        Me.PasswordBox.Location = New System.Drawing.Point(368, 360)
        Me.PasswordBox.Name = Lexicon.GetString(393197285)
        Me.PasswordBox.ReadOnly = True
        Me.PasswordBox.Size = New System.Drawing.Size(80, 20)
        Me.PasswordBox.TabIndex = 227
        Me.PasswordBox.Text = LookupTables3.GetString(393197369)
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Location = New System.Drawing.Point(72, 360)
        Me.HeaderLabel.Name = LookupTables7.GetString(393197269)
        Me.HeaderLabel.Size = New System.Drawing.Size(120, 24)
        Me.HeaderLabel.TabIndex = 226
        Me.HeaderLabel.Text = StringTable.GetString(393197292)
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhoneBox
        '
        Me.PhoneBox.Location = New System.Drawing.Point(456, 392)
        Me.PhoneBox.Name = LookupTables.GetString(393197283)
        Me.PhoneBox.ReadOnly = True
        Me.PhoneBox.Size = New System.Drawing.Size(80, 20)
        Me.PhoneBox.TabIndex = 235
        Me.PhoneBox.Text = LookupTables7.GetString(393197369)
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Yellow
        Me.CancelButton.Enabled = False
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton.Location = New System.Drawing.Point(328, 392)
        Me.CancelButton.Name = StringTable.GetString(393197365)
        Me.CancelButton.Size = New System.Drawing.Size(24, 24)
        Me.CancelButton.TabIndex = 234
        Me.CancelButton.Text = LookupTables7.GetString(393197268)
        '
        'FooterLabel
        '
        Me.FooterLabel.Location = New System.Drawing.Point(200, 392)
        Me.FooterLabel.Name = StringTable.GetString(393197283)
        Me.FooterLabel.Size = New System.Drawing.Size(120, 24)
        Me.FooterLabel.TabIndex = 233
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(368, 392)
        Me.CityBox.Name = LookupTables6.GetString(393197278)
        Me.CityBox.ReadOnly = True
        Me.CityBox.Size = New System.Drawing.Size(80, 20)
        Me.CityBox.TabIndex = 232
        Me.CityBox.Text = StringTables.GetString(1577521140)
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Location = New System.Drawing.Point(72, 392)
        Me.CaptionLabel.Name = Lexicon.GetString(393197074)
        Me.CaptionLabel.Size = New System.Drawing.Size(120, 24)
        Me.CaptionLabel.TabIndex = 231
        Me.CaptionLabel.Text = LookupTables5.GetString(393197278)
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StreetBox
        '
        Me.StreetBox.Location = New System.Drawing.Point(456, 424)
        Me.StreetBox.Name = LookupTables2.GetText(393197281)
        Me.StreetBox.ReadOnly = True
        Me.StreetBox.Size = New System.Drawing.Size(80, 20)
        Me.StreetBox.TabIndex = 239
        Me.StreetBox.Text = Lexicon.GetString(393197374)
        '
        'DetailLabel
        '
        Me.DetailLabel.Location = New System.Drawing.Point(200, 424)
        Me.DetailLabel.Name = LookupTables5.GetString(393197490)
        Me.DetailLabel.Size = New System.Drawing.Size(120, 24)
        Me.DetailLabel.TabIndex = 238
        Me.DetailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZipBox
        '
        Me.ZipBox.Location = New System.Drawing.Point(368, 424)
        Me.ZipBox.Name = LookupTables.GetString(393197282)
        Me.ZipBox.ReadOnly = True
        Me.ZipBox.Size = New System.Drawing.Size(80, 20)
        Me.ZipBox.TabIndex = 237
        Me.ZipBox.Text = LookupTables7.GetString(393197369)
        '
        'HintLabel
        '
        Me.HintLabel.Location = New System.Drawing.Point(72, 424)
        Me.HintLabel.Name = LookupTables6.GetString(393197492)
        Me.HintLabel.Size = New System.Drawing.Size(120, 24)
        Me.HintLabel.TabIndex = 236
        Me.HintLabel.Text = LookupTables4.GetString(393197287)
        Me.HintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.Blue
        Me.ContentPanel.Location = New System.Drawing.Point(24, 416)
        Me.ContentPanel.Name = LookupTables3.GetString(393197362)
        Me.ContentPanel.Size = New System.Drawing.Size(512, 8)
        Me.ContentPanel.TabIndex = 240
        '
        'AgreeCheckBox
        '
        Me.AgreeCheckBox.Font = New System.Drawing.Font(StringTable.GetString(393197356), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgreeCheckBox.ForeColor = System.Drawing.Color.Red
        Me.AgreeCheckBox.Location = New System.Drawing.Point(16, 16)
        Me.AgreeCheckBox.Name = LookupTables.GetString(393197339)
        Me.AgreeCheckBox.Size = New System.Drawing.Size(200, 24)
        Me.AgreeCheckBox.TabIndex = 241
        Me.AgreeCheckBox.Text = Lexicon.GetString(393197284)
        '
        'IconButton
        '
        Me.IconButton.BackColor = System.Drawing.Color.Transparent
        Me.IconButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.IconButton.HoverImage = CType(resources.GetObject(LookupTables5.GetString(393197432)), System.Drawing.Image)
        Me.IconButton.Location = New System.Drawing.Point(288, 624)
        Me.IconButton.Name = Lexicon.GetString(393197418)
        Me.IconButton.NormalImage = CType(resources.GetObject(LookupTables3.GetString(393197393)), System.Drawing.Image)
        Me.IconButton.PressedImage = CType(resources.GetObject(StringTable.GetString(393197419)), System.Drawing.Image)
        Me.IconButton.Size = New System.Drawing.Size(100, 32)
        Me.IconButton.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.IconButton.TabIndex = 242
        Me.IconButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MiddleNameBox
        '
        Me.MiddleNameBox.Location = New System.Drawing.Point(8, 608)
        Me.MiddleNameBox.Name = LookupTables.GetString(393197281)
        Me.MiddleNameBox.Size = New System.Drawing.Size(8, 20)
        Me.MiddleNameBox.TabIndex = 243
        Me.MiddleNameBox.Text = LookupTables4.GetString(393197363)
        '
        'LastNameBox
        '
        Me.LastNameBox.Location = New System.Drawing.Point(16, 608)
        Me.LastNameBox.Name = StringTables.GetString(1577520672)
        Me.LastNameBox.Size = New System.Drawing.Size(8, 20)
        Me.LastNameBox.TabIndex = 244
        Me.LastNameBox.Text = LookupTables.GetString(393197369)
        '
        'FirstNameBox
        '
        Me.FirstNameBox.Location = New System.Drawing.Point(24, 608)
        Me.FirstNameBox.Name = StringTable.GetString(393197460)
        Me.FirstNameBox.Size = New System.Drawing.Size(8, 20)
        Me.FirstNameBox.TabIndex = 245
        Me.FirstNameBox.Text = StringTables.GetString(1577521140)
        '
        'OrderBox
        '
        Me.OrderBox.Location = New System.Drawing.Point(32, 608)
        Me.OrderBox.Name = Lexicon.GetString(393197275)
        Me.OrderBox.Size = New System.Drawing.Size(8, 20)
        Me.OrderBox.TabIndex = 246
        Me.OrderBox.Text = StringTable.GetString(393197363)
        '
        'QuantityBox
        '
        Me.QuantityBox.Location = New System.Drawing.Point(40, 608)
        Me.QuantityBox.Name = LookupTables4.GetString(393197286)
        Me.QuantityBox.Size = New System.Drawing.Size(8, 20)
        Me.QuantityBox.TabIndex = 247
        Me.QuantityBox.Text = Lexicon.GetString(393197374)
        '
        'PriceBox
        '
        Me.PriceBox.Location = New System.Drawing.Point(48, 608)
        Me.PriceBox.Name = LookupTables.GetString(393197280)
        Me.PriceBox.Size = New System.Drawing.Size(8, 20)
        Me.PriceBox.TabIndex = 248
        Me.PriceBox.Text = LookupTables4.GetString(393197363)
        '
        'SidePanel
        '
        Me.SidePanel.Location = New System.Drawing.Point(8, 600)
        Me.SidePanel.Name = LookupTables3.GetString(393197353)
        Me.SidePanel.Size = New System.Drawing.Size(64, 40)
        Me.SidePanel.TabIndex = 249
        '
        'ErrorLabel
        '
        Me.ErrorLabel.BackColor = System.Drawing.Color.Red
        Me.ErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ErrorLabel.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.ForeColor = System.Drawing.Color.White
        Me.ErrorLabel.Location = New System.Drawing.Point(0, 528)
        Me.ErrorLabel.Name = Lexicon.GetString(393197448)
        Me.ErrorLabel.Size = New System.Drawing.Size(552, 40)
        Me.ErrorLabel.TabIndex = 250
        Me.ErrorLabel.Text = StringTables.GetString(1577520673)
        Me.ErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ErrorLabel.Visible = False
        '
        'AutoSaveTimer
        '
        Me.AutoSaveTimer.Interval = 1200
        '
        'MainForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(546, 664)
        Me.ControlBox = False
        Me.Controls.Add(Me.ErrorLabel)
        Me.Controls.Add(Me.SidePanel)
        Me.Controls.Add(Me.PriceBox)
        Me.Controls.Add(Me.QuantityBox)
        Me.Controls.Add(Me.OrderBox)
        Me.Controls.Add(Me.FirstNameBox)
        Me.Controls.Add(Me.LastNameBox)
        Me.Controls.Add(Me.MiddleNameBox)
        Me.Controls.Add(Me.IconButton)
        Me.Controls.Add(Me.AgreeCheckBox)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.StreetBox)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.PhoneBox)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.EmailBox)
        Me.Controls.Add(Me.PasswordBox)
        Me.Controls.Add(Me.SearchTextBox)
        Me.Controls.Add(Me.UserBox)
        Me.Controls.Add(Me.CommentBox)
        Me.Controls.Add(Me.NoteBox)
        Me.Controls.Add(Me.TitleBox)
        Me.Controls.Add(Me.SearchBox)
        Me.Controls.Add(Me.InputBox)
        Me.Controls.Add(Me.ResultBox)
        Me.Controls.Add(Me.LogTextBox)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.UserTextBox)
        Me.Controls.Add(Me.PortTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.PathTextBox)
        Me.Controls.Add(Me.DetailLabel)
        Me.Controls.Add(Me.HintLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.StatusLabel2)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.WarningLabel)
        Me.Controls.Add(Me.EnableCheckBox)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.ApplyButton)
        Me.Controls.Add(Me.CancelButton2)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.IconButton2)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = LookupTables4.GetString(393197285)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.GetString(393197282)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
