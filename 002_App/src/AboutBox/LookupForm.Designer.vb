Namespace AboutBox
Partial Friend NotInheritable Class LookupForm
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LookupForm))
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DetailOptionButton = New System.Windows.Forms.RadioButton
        Me.PrimaryOptionButton = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.FirstOptionButton = New System.Windows.Forms.RadioButton
        Me.SecondFilterBox = New System.Windows.Forms.ComboBox
        Me.ThirdFilterBox = New System.Windows.Forms.ComboBox
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox
        Me.PreviewPicture = New System.Windows.Forms.PictureBox
        Me.SortAscendingButton = New System.Windows.Forms.RadioButton
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.SearchTextBox = New System.Windows.Forms.TextBox
        Me.FilterTextBox = New System.Windows.Forms.TextBox
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.ApplyButton = New System.Windows.Forms.Button
        Me.ShowHiddenCheckBox = New System.Windows.Forms.CheckBox
        Me.SortComboBox = New System.Windows.Forms.ComboBox
        Me.ExportOptionButton = New System.Windows.Forms.RadioButton
        Me.LogoPicture = New System.Windows.Forms.PictureBox
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
        Me.CancelButton = New System.Windows.Forms.Button
        Me.HelpPicture = New System.Windows.Forms.PictureBox
        Me.SummaryOptionButton = New System.Windows.Forms.RadioButton
        Me.GroupComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(24, 24)
        Me.RadioButton1.Name = App.Text.StringDecoder3.DecodeString(41961812)
        Me.RadioButton1.Size = New System.Drawing.Size(72, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = App.Text.StringTable.Decode(41961809)
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font(App.Text.LookupTables.Decode(41961807), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(24, 72)
        Me.RadioButton2.Name = App.Text.StringDecryptor2.GetString(41961809)
        Me.RadioButton2.Size = New System.Drawing.Size(80, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = App.Text.StringDecoder2.GetString(41961810)
        '
        'RadioButton3
        '
        Me.RadioButton3.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(24, 376)
        Me.RadioButton3.Name = App.Text.StringTable.Decode(41961810)
        Me.RadioButton3.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = App.Text.StringDecoder.GetString(41961801)
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font(App.Text.StringDecoder3.DecodeString(41961813), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Location = New System.Drawing.Point(200, 24)
        Me.ComboBox1.Name = App.Text.LookupTables2.Decode(41961800)
        Me.ComboBox1.Size = New System.Drawing.Size(240, 24)
        Me.ComboBox1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(App.Text.LookupTables.Decode(41961807), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = App.Text.StringDecoder3.DecodeString(41961814)
        Me.Label1.Size = New System.Drawing.Size(272, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = App.Text.StringDecoder.GetString(41961802)
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(288, 104)
        Me.TextBox1.Name = App.Text.LookupTables4.Decode(41961809)
        Me.TextBox1.Size = New System.Drawing.Size(48, 22)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.Text = App.Text.StringDecryptor.DecryptString(41961799)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(App.Text.StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(344, 104)
        Me.Label2.Name = App.Text.LookupTables.Decode(41961800)
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = App.Text.StringDecoder3.DecodeString(41961815)
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(392, 104)
        Me.TextBox2.Name = App.Text.StringTable.Decode(41961811)
        Me.TextBox2.Size = New System.Drawing.Size(48, 22)
        Me.TextBox2.TabIndex = 7
        Me.TextBox2.Text = App.Text.StringDecoder.GetString(41961796)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DetailOptionButton)
        Me.GroupBox1.Controls.Add(Me.PrimaryOptionButton)
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961820), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 408)
        Me.GroupBox1.Name = App.Text.LookupTables3.DecodeString(41961803)
        Me.GroupBox1.Size = New System.Drawing.Size(432, 96)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'DetailOptionButton
        '
        Me.DetailOptionButton.Enabled = False
        Me.DetailOptionButton.Font = New System.Drawing.Font(App.Text.StringDecoder.GetString(41961803), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailOptionButton.Location = New System.Drawing.Point(232, 64)
        Me.DetailOptionButton.Name = App.Text.LookupTables.Decode(41961801)
        Me.DetailOptionButton.Size = New System.Drawing.Size(144, 24)
        Me.DetailOptionButton.TabIndex = 5
        Me.DetailOptionButton.Text = App.Text.StringTable.Decode(41961820)
        '
        'PrimaryOptionButton
        '
        Me.PrimaryOptionButton.Enabled = False
        Me.PrimaryOptionButton.Font = New System.Drawing.Font(App.Text.StringDecryptor2.GetString(41961810), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryOptionButton.Location = New System.Drawing.Point(232, 40)
        Me.PrimaryOptionButton.Name = App.Text.LookupTables3.DecodeString(41961812)
        Me.PrimaryOptionButton.Size = New System.Drawing.Size(152, 24)
        Me.PrimaryOptionButton.TabIndex = 4
        Me.PrimaryOptionButton.Text = App.Text.StringDecoder3.DecodeString(41961808)
        '
        'RadioButton7
        '
        Me.RadioButton7.Enabled = False
        Me.RadioButton7.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961797), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(232, 16)
        Me.RadioButton7.Name = App.Text.StringTable.Decode(41961821)
        Me.RadioButton7.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton7.TabIndex = 3
        Me.RadioButton7.Text = App.Text.LookupTables4.Decode(41961810)
        '
        'RadioButton6
        '
        Me.RadioButton6.Enabled = False
        Me.RadioButton6.Font = New System.Drawing.Font(App.Text.LookupTables2.Decode(41961801), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(64, 64)
        Me.RadioButton6.Name = App.Text.LookupTables4.Decode(41961811)
        Me.RadioButton6.Size = New System.Drawing.Size(200, 24)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.Text = App.Text.StringDecryptor2.GetString(41961811)
        '
        'RadioButton5
        '
        Me.RadioButton5.Enabled = False
        Me.RadioButton5.Font = New System.Drawing.Font(App.Text.LookupTables.Decode(41961807), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(64, 40)
        Me.RadioButton5.Name = App.Text.StringDecryptor2.GetString(41961820)
        Me.RadioButton5.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = App.Text.LookupTables2.Decode(41961802)
        '
        'RadioButton4
        '
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Font = New System.Drawing.Font(App.Text.LookupTables2.Decode(41961801), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(64, 16)
        Me.RadioButton4.Name = App.Text.LookupTables4.Decode(41961820)
        Me.RadioButton4.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = App.Text.StringTable.Decode(41961822)
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font(App.Text.StringTable.Decode(41961823), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(280, 376)
        Me.Button1.Name = App.Text.StringDecryptor2.GetString(41961821)
        Me.Button1.Size = New System.Drawing.Size(160, 24)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = App.Text.LookupTables3.DecodeString(41961813)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(272, 104)
        Me.Label3.Name = App.Text.LookupTables4.Decode(41961821)
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = App.Text.LookupTables.Decode(41961802)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font(App.Text.LookupTables2.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(376, 104)
        Me.Label4.Name = App.Text.StringDecoder3.DecodeString(41961809)
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = App.Text.StringDecoder2.GetString(41961821)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject(App.Text.LookupTables.Decode(41961803)), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(128, 24)
        Me.PictureBox1.Name = App.Text.StringDecryptor2.GetString(41961822)
        Me.PictureBox1.Size = New System.Drawing.Size(56, 24)
        Me.PictureBox1.TabIndex = 51
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject(App.Text.LookupTables3.DecodeString(41961814)), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(128, 72)
        Me.PictureBox4.Name = App.Text.StringDecryptor.DecryptString(41961813)
        Me.PictureBox4.Size = New System.Drawing.Size(56, 24)
        Me.PictureBox4.TabIndex = 52
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject(App.Text.LookupTables2.Decode(41961803)), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(128, 376)
        Me.PictureBox5.Name = App.Text.StringDecoder3.DecodeString(41961810)
        Me.PictureBox5.Size = New System.Drawing.Size(56, 24)
        Me.PictureBox5.TabIndex = 53
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(App.Text.StringDecryptor2.GetString(41961804)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(232, 648)
        Me.ImageButton2.Name = App.Text.LookupTables3.DecodeString(41961795)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(App.Text.StringTable.Decode(41961806)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(App.Text.StringDecoder3.DecodeString(41961795)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 55
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(App.Text.LookupTables2.Decode(41961804)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(112, 648)
        Me.ImageButton1.Name = App.Text.LookupTables4.Decode(41961800)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(App.Text.StringDecoder.GetString(41961804)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(App.Text.StringDecryptor2.GetString(41961805)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 54
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RadioButton8
        '
        Me.RadioButton8.Font = New System.Drawing.Font(App.Text.StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(24, 152)
        Me.RadioButton8.Name = App.Text.LookupTables3.DecodeString(41961815)
        Me.RadioButton8.Size = New System.Drawing.Size(96, 24)
        Me.RadioButton8.TabIndex = 56
        Me.RadioButton8.Text = App.Text.StringDecryptor.DecryptString(41961814)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject(App.Text.LookupTables2.Decode(41961812)), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(128, 152)
        Me.PictureBox2.Name = App.Text.StringDecoder3.DecodeString(41961811)
        Me.PictureBox2.Size = New System.Drawing.Size(56, 24)
        Me.PictureBox2.TabIndex = 57
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.Location = New System.Drawing.Point(200, 152)
        Me.ComboBox2.Name = App.Text.StringDecoder.GetString(41961812)
        Me.ComboBox2.Size = New System.Drawing.Size(240, 24)
        Me.ComboBox2.TabIndex = 58
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject(App.Text.StringDecoder3.DecodeString(41961820)), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(128, 208)
        Me.PictureBox3.Name = App.Text.LookupTables2.Decode(41961813)
        Me.PictureBox3.Size = New System.Drawing.Size(56, 24)
        Me.PictureBox3.TabIndex = 60
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'FirstOptionButton
        '
        Me.FirstOptionButton.Font = New System.Drawing.Font(App.Text.StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstOptionButton.Location = New System.Drawing.Point(24, 200)
        Me.FirstOptionButton.Name = App.Text.LookupTables3.DecodeString(41961809)
        Me.FirstOptionButton.Size = New System.Drawing.Size(96, 40)
        Me.FirstOptionButton.TabIndex = 59
        Me.FirstOptionButton.Text = App.Text.StringDecryptor.DecryptString(41961815)
        '
        'SecondFilterBox
        '
        Me.SecondFilterBox.Enabled = False
        Me.SecondFilterBox.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondFilterBox.Location = New System.Drawing.Point(200, 192)
        Me.SecondFilterBox.Name = App.Text.StringDecoder.GetString(41961813)
        Me.SecondFilterBox.Size = New System.Drawing.Size(240, 24)
        Me.SecondFilterBox.TabIndex = 61
        '
        'ThirdFilterBox
        '
        Me.ThirdFilterBox.Enabled = False
        Me.ThirdFilterBox.Font = New System.Drawing.Font(App.Text.StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdFilterBox.Location = New System.Drawing.Point(200, 224)
        Me.ThirdFilterBox.Name = App.Text.LookupTables.Decode(41961812)
        Me.ThirdFilterBox.Size = New System.Drawing.Size(240, 24)
        Me.ThirdFilterBox.TabIndex = 62
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 400
        '
        'EnableCheckBox
        '
        Me.EnableCheckBox.Enabled = False
        Me.EnableCheckBox.Location = New System.Drawing.Point(120, 616)
        Me.EnableCheckBox.Name = App.Text.StringDecryptor.DecryptString(41961808)
        Me.EnableCheckBox.Size = New System.Drawing.Size(208, 24)
        Me.EnableCheckBox.TabIndex = 63
        Me.EnableCheckBox.Text = App.Text.StringTable.Decode(41961816)
        '
        'PreviewPicture
        '
        Me.PreviewPicture.Image = CType(resources.GetObject(App.Text.StringDecoder3.DecodeString(41961821)), System.Drawing.Image)
        Me.PreviewPicture.Location = New System.Drawing.Point(128, 256)
        Me.PreviewPicture.Name = App.Text.LookupTables2.Decode(41961814)
        Me.PreviewPicture.Size = New System.Drawing.Size(56, 24)
        Me.PreviewPicture.TabIndex = 67
        Me.PreviewPicture.TabStop = False
        Me.PreviewPicture.Visible = False
        '
        'SortAscendingButton
        '
        Me.SortAscendingButton.Font = New System.Drawing.Font(App.Text.StringDecryptor2.GetString(41961810), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortAscendingButton.Location = New System.Drawing.Point(24, 256)
        Me.SortAscendingButton.Name = App.Text.LookupTables3.DecodeString(41961810)
        Me.SortAscendingButton.Size = New System.Drawing.Size(96, 24)
        Me.SortAscendingButton.TabIndex = 66
        Me.SortAscendingButton.Text = App.Text.StringDecryptor.DecryptString(41961809)
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Font = New System.Drawing.Font(App.Text.StringDecoder.GetString(41961803), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(40, 288)
        Me.HeaderLabel.Name = App.Text.LookupTables.Decode(41961813)
        Me.HeaderLabel.Size = New System.Drawing.Size(240, 24)
        Me.HeaderLabel.TabIndex = 68
        Me.HeaderLabel.Text = App.Text.StringDecoder.GetString(41961814)
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Enabled = False
        Me.SearchTextBox.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.Location = New System.Drawing.Point(288, 288)
        Me.SearchTextBox.Name = App.Text.StringDecoder3.DecodeString(41961822)
        Me.SearchTextBox.Size = New System.Drawing.Size(48, 22)
        Me.SearchTextBox.TabIndex = 71
        Me.SearchTextBox.Text = App.Text.StringDecoder2.GetString(41961792)
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Enabled = False
        Me.FilterTextBox.Font = New System.Drawing.Font(App.Text.StringDecoder3.DecodeString(41961813), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterTextBox.Location = New System.Drawing.Point(392, 288)
        Me.FilterTextBox.Name = App.Text.StringDecryptor.DecryptString(41961810)
        Me.FilterTextBox.Size = New System.Drawing.Size(48, 22)
        Me.FilterTextBox.TabIndex = 69
        Me.FilterTextBox.Text = App.Text.StringDecoder3.DecodeString(41961823)
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(344, 288)
        Me.CaptionLabel.Name = App.Text.StringDecoder.GetString(41961815)
        Me.CaptionLabel.Size = New System.Drawing.Size(32, 16)
        Me.CaptionLabel.TabIndex = 70
        Me.CaptionLabel.Text = App.Text.LookupTables3.DecodeString(41961811)
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961811), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(200, 264)
        Me.StatusLabel.Name = App.Text.StringDecoder3.DecodeString(41961816)
        Me.StatusLabel.Size = New System.Drawing.Size(232, 16)
        Me.StatusLabel.TabIndex = 72
        Me.StatusLabel.Text = App.Text.LookupTables2.Decode(41961815)
        '
        'ApplyButton
        '
        Me.ApplyButton.BackColor = System.Drawing.Color.Red
        Me.ApplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ApplyButton.Font = New System.Drawing.Font(App.Text.LookupTables.Decode(41961807), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyButton.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.ApplyButton.Location = New System.Drawing.Point(112, 592)
        Me.ApplyButton.Name = App.Text.StringDecoder3.DecodeString(41961817)
        Me.ApplyButton.Size = New System.Drawing.Size(216, 24)
        Me.ApplyButton.TabIndex = 73
        Me.ApplyButton.Text = App.Text.LookupTables2.Decode(41961808)
        '
        'ShowHiddenCheckBox
        '
        Me.ShowHiddenCheckBox.Enabled = False
        Me.ShowHiddenCheckBox.Font = New System.Drawing.Font(App.Text.StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowHiddenCheckBox.Location = New System.Drawing.Point(24, 552)
        Me.ShowHiddenCheckBox.Name = App.Text.StringDecryptor.DecryptString(41961811)
        Me.ShowHiddenCheckBox.Size = New System.Drawing.Size(176, 24)
        Me.ShowHiddenCheckBox.TabIndex = 74
        Me.ShowHiddenCheckBox.Text = App.Text.StringTable.Decode(41961817)
        '
        'SortComboBox
        '
        Me.SortComboBox.Enabled = False
        Me.SortComboBox.Font = New System.Drawing.Font(App.Text.StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortComboBox.Location = New System.Drawing.Point(200, 552)
        Me.SortComboBox.Name = App.Text.LookupTables.Decode(41961814)
        Me.SortComboBox.Size = New System.Drawing.Size(240, 24)
        Me.SortComboBox.TabIndex = 75
        '
        'ExportOptionButton
        '
        Me.ExportOptionButton.Font = New System.Drawing.Font(App.Text.StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportOptionButton.Location = New System.Drawing.Point(24, 512)
        Me.ExportOptionButton.Name = App.Text.LookupTables.Decode(41961815)
        Me.ExportOptionButton.TabIndex = 76
        Me.ExportOptionButton.Text = App.Text.StringDecryptor.DecryptString(41961820)
        '
        'LogoPicture
        '
        Me.LogoPicture.Image = CType(resources.GetObject(App.Text.LookupTables2.Decode(41961809)), System.Drawing.Image)
        Me.LogoPicture.Location = New System.Drawing.Point(128, 512)
        Me.LogoPicture.Name = App.Text.StringDecoder3.DecodeString(41961818)
        Me.LogoPicture.Size = New System.Drawing.Size(56, 24)
        Me.LogoPicture.TabIndex = 77
        Me.LogoPicture.TabStop = False
        Me.LogoPicture.Visible = False
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Enabled = False
        Me.StartDatePicker.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(200, 512)
        Me.StartDatePicker.Name = App.Text.StringDecryptor.DecryptString(41961821)
        Me.StartDatePicker.Size = New System.Drawing.Size(120, 22)
        Me.StartDatePicker.TabIndex = 78
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton.Font = New System.Drawing.Font(App.Text.StringDecoder.GetString(41961808), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(328, 512)
        Me.CancelButton.Name = App.Text.StringDecoder2.GetString(41961822)
        Me.CancelButton.Size = New System.Drawing.Size(72, 24)
        Me.CancelButton.TabIndex = 79
        Me.CancelButton.Text = App.Text.StringDecoder.GetString(41961809)
        '
        'HelpPicture
        '
        Me.HelpPicture.Image = CType(resources.GetObject(App.Text.StringDecryptor2.GetString(41961823)), System.Drawing.Image)
        Me.HelpPicture.Location = New System.Drawing.Point(128, 328)
        Me.HelpPicture.Name = App.Text.LookupTables3.DecodeString(41961820)
        Me.HelpPicture.Size = New System.Drawing.Size(56, 24)
        Me.HelpPicture.TabIndex = 81
        Me.HelpPicture.TabStop = False
        Me.HelpPicture.Visible = False
        '
        'SummaryOptionButton
        '
        Me.SummaryOptionButton.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryOptionButton.Location = New System.Drawing.Point(24, 328)
        Me.SummaryOptionButton.Name = App.Text.LookupTables4.Decode(41961822)
        Me.SummaryOptionButton.Size = New System.Drawing.Size(96, 24)
        Me.SummaryOptionButton.TabIndex = 80
        Me.SummaryOptionButton.Text = App.Text.LookupTables.Decode(41961808)
        '
        'GroupComboBox
        '
        Me.GroupComboBox.Font = New System.Drawing.Font(App.Text.LookupTables2.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupComboBox.Items.AddRange(New Object() {App.Text.LookupTables.Decode(41961809), App.Text.LookupTables4.Decode(41961823), App.Text.LookupTables2.Decode(41961810), App.Text.StringTable.Decode(41961818), App.Text.StringDecryptor2.GetString(41961816), App.Text.LookupTables.Decode(41961810), App.Text.LookupTables4.Decode(41961816), App.Text.LookupTables2.Decode(41961811), App.Text.StringTable.Decode(41961819), App.Text.StringDecoder2.GetString(41961823), App.Text.StringDecryptor2.GetString(41961817), App.Text.StringDecoder3.DecodeString(41961819), App.Text.LookupTables.Decode(41961811), App.Text.StringDecryptor.DecryptString(41961822), App.Text.LookupTables4.Decode(41961817), App.Text.LookupTables3.DecodeString(41961821), App.Text.LookupTables2.Decode(41961820), App.Text.StringDecoder.GetString(41961810), App.Text.StringTable.Decode(41961828), App.Text.StringDecoder2.GetString(41961816), App.Text.StringDecryptor2.GetString(41961818), App.Text.StringDecoder3.DecodeString(41961828), App.Text.LookupTables.Decode(41961820), App.Text.StringDecryptor.DecryptString(41961823), App.Text.LookupTables4.Decode(41961818), App.Text.LookupTables3.DecodeString(41961822), App.Text.LookupTables2.Decode(41961821), App.Text.StringDecoder.GetString(41961811), App.Text.StringTable.Decode(41961829), App.Text.StringDecoder2.GetString(41961817), App.Text.StringDecryptor2.GetString(41961819), App.Text.StringDecoder3.DecodeString(41961829), App.Text.LookupTables.Decode(41961821), App.Text.StringDecryptor.DecryptString(41961816), App.Text.LookupTables4.Decode(41961819), App.Text.LookupTables3.DecodeString(41961823), App.Text.LookupTables2.Decode(41961822), App.Text.StringDecoder.GetString(41961820), App.Text.StringTable.Decode(41961830), App.Text.StringDecoder2.GetString(41961818), App.Text.StringDecryptor2.GetString(41961828), App.Text.StringDecoder3.DecodeString(41961830), App.Text.LookupTables.Decode(41961822), App.Text.StringDecryptor.DecryptString(41961817), App.Text.LookupTables4.Decode(41961828), App.Text.LookupTables3.DecodeString(41961816), App.Text.LookupTables2.Decode(41961823), App.Text.StringDecoder.GetString(41961821), App.Text.StringTable.Decode(41961831), App.Text.StringDecoder2.GetString(41961819)})
        Me.GroupComboBox.Location = New System.Drawing.Point(200, 328)
        Me.GroupComboBox.Name = App.Text.LookupTables.Decode(41961823)
        Me.GroupComboBox.Size = New System.Drawing.Size(240, 24)
        Me.GroupComboBox.TabIndex = 82
        '
        'LookupForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 688)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupComboBox)
        Me.Controls.Add(Me.HelpPicture)
        Me.Controls.Add(Me.SummaryOptionButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.StartDatePicker)
        Me.Controls.Add(Me.LogoPicture)
        Me.Controls.Add(Me.ExportOptionButton)
        Me.Controls.Add(Me.SortComboBox)
        Me.Controls.Add(Me.ShowHiddenCheckBox)
        Me.Controls.Add(Me.ApplyButton)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.SearchTextBox)
        Me.Controls.Add(Me.FilterTextBox)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.PreviewPicture)
        Me.Controls.Add(Me.SortAscendingButton)
        Me.Controls.Add(Me.EnableCheckBox)
        Me.Controls.Add(Me.ThirdFilterBox)
        Me.Controls.Add(Me.SecondFilterBox)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.FirstOptionButton)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.RadioButton8)
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = App.Text.StringDecryptor.DecryptString(41961818)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Text.LookupTables3.DecodeString(41961817)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
End Namespace
