Namespace App.Grids
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(OptionsForm))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ImageButton2 = New VbPowerPack.ImageButton()
        Me.ImageButton1 = New VbPowerPack.ImageButton()
        Me.LabelBox60 = New System.Windows.Forms.TextBox()
        Me.LetterBox191 = New System.Windows.Forms.TextBox()
        Me.LetterBox190 = New System.Windows.Forms.TextBox()
        Me.LetterBox189 = New System.Windows.Forms.TextBox()
        Me.LetterBox188 = New System.Windows.Forms.TextBox()
        Me.LetterBox187 = New System.Windows.Forms.TextBox()
        Me.LetterBox186 = New System.Windows.Forms.TextBox()
        Me.LetterBox185 = New System.Windows.Forms.TextBox()
        Me.LetterBox184 = New System.Windows.Forms.TextBox()
        Me.LetterBox183 = New System.Windows.Forms.TextBox()
        Me.LetterBox182 = New System.Windows.Forms.TextBox()
        Me.LetterBox181 = New System.Windows.Forms.TextBox()
        Me.LetterBox180 = New System.Windows.Forms.TextBox()
        Me.LetterBox179 = New System.Windows.Forms.TextBox()
        Me.LetterBox178 = New System.Windows.Forms.TextBox()
        Me.LetterBox177 = New System.Windows.Forms.TextBox()
        Me.LetterBox176 = New System.Windows.Forms.TextBox()
        Me.LetterBox175 = New System.Windows.Forms.TextBox()
        Me.LetterBox174 = New System.Windows.Forms.TextBox()
        Me.LetterBox173 = New System.Windows.Forms.TextBox()
        Me.LetterBox172 = New System.Windows.Forms.TextBox()
        Me.LetterBox171 = New System.Windows.Forms.TextBox()
        Me.LetterBox170 = New System.Windows.Forms.TextBox()
        Me.LetterBox169 = New System.Windows.Forms.TextBox()
        Me.LetterBox168 = New System.Windows.Forms.TextBox()
        Me.LetterBox167 = New System.Windows.Forms.TextBox()
        Me.LetterBox166 = New System.Windows.Forms.TextBox()
        Me.LetterBox165 = New System.Windows.Forms.TextBox()
        Me.LetterBox164 = New System.Windows.Forms.TextBox()
        Me.LetterBox163 = New System.Windows.Forms.TextBox()
        Me.LetterBox162 = New System.Windows.Forms.TextBox()
        Me.LetterBox161 = New System.Windows.Forms.TextBox()
        Me.LetterBox160 = New System.Windows.Forms.TextBox()
        Me.LetterBox159 = New System.Windows.Forms.TextBox()
        Me.LetterBox158 = New System.Windows.Forms.TextBox()
        Me.LetterBox157 = New System.Windows.Forms.TextBox()
        Me.LetterBox156 = New System.Windows.Forms.TextBox()
        Me.LetterBox155 = New System.Windows.Forms.TextBox()
        Me.LetterBox154 = New System.Windows.Forms.TextBox()
        Me.PrimaryTextBox = New System.Windows.Forms.TextBox()
        Me.ServerAddressBox = New System.Windows.Forms.TextBox()
        Me.PortBox = New System.Windows.Forms.TextBox()
        Me.UserNameBox = New System.Windows.Forms.TextBox()
        Me.PasswordBox = New System.Windows.Forms.TextBox()
        Me.DatabaseNameBox = New System.Windows.Forms.TextBox()
        Me.QueryBox = New System.Windows.Forms.TextBox()
        Me.ResultBox = New System.Windows.Forms.TextBox()
        Me.TimeoutBox = New System.Windows.Forms.TextBox()
        Me.RetryCountBox = New System.Windows.Forms.TextBox()
        Me.LogPathBox = New System.Windows.Forms.TextBox()
        Me.FilterBox = New System.Windows.Forms.TextBox()
        Me.ExportPathBox = New System.Windows.Forms.TextBox()
        Me.ImportPathBox = New System.Windows.Forms.TextBox()
        Me.NotesBox = New System.Windows.Forms.TextBox()
        Me.StatusBox = New System.Windows.Forms.TextBox()
        Me.ErrorBox = New System.Windows.Forms.TextBox()
        Me.HeaderBox = New System.Windows.Forms.TextBox()
        Me.FooterBox = New System.Windows.Forms.TextBox()
        Me.PrefixBox = New System.Windows.Forms.TextBox()
        Me.SuffixBox = New System.Windows.Forms.TextBox()
        Me.ColorCodeBox = New System.Windows.Forms.TextBox()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.AutoSaveTimer = New System.Windows.Forms.Timer(Me._components)
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.EnableLoggingCheck = New System.Windows.Forms.CheckBox()
        Me.EnableSoundCheck = New System.Windows.Forms.CheckBox()
        Me.ShowTooltipsCheck = New System.Windows.Forms.CheckBox()
        Me.AutoConnectCheck = New System.Windows.Forms.CheckBox()
        Me.CompressCheck = New System.Windows.Forms.CheckBox()
        Me.EncryptCheck = New System.Windows.Forms.CheckBox()
        Me.VerboseCheck = New System.Windows.Forms.CheckBox()
        Me.DebugCheck = New System.Windows.Forms.CheckBox()
        Me.ReadOnlyCheck = New System.Windows.Forms.CheckBox()
        Me.ArchiveCheck = New System.Windows.Forms.CheckBox()
        Me.GroupBox2.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.StatusLabel)
        Me.GroupBox2.Controls.Add(Me.ComboBox8)
        Me.GroupBox2.Controls.Add(Me.ComboBox7)
        Me.GroupBox2.Controls.Add(Me.ComboBox6)
        Me.GroupBox2.Controls.Add(Me.ComboBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 160)
        Me.GroupBox2.Name = "groupBox7"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 200)
        Me.GroupBox2.TabIndex = 129
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selection Filters"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(128, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "With Greater Than"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(264, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "With Less Than"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(264, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Has Balance"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(136, 16)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(104, 16)
        Me.StatusLabel.TabIndex = 72
        Me.StatusLabel.Text = "Is Active"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox8
        '
        Me.ComboBox8.Enabled = False
        Me.ComboBox8.Location = New System.Drawing.Point(272, 152)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox8.TabIndex = 69
        '
        'ComboBox7
        '
        Me.ComboBox7.Enabled = False
        Me.ComboBox7.Location = New System.Drawing.Point(144, 152)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox7.TabIndex = 67
        '
        'ComboBox6
        '
        Me.ComboBox6.Enabled = False
        Me.ComboBox6.Location = New System.Drawing.Point(272, 120)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox6.TabIndex = 65
        '
        'ComboBox5
        '
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.Location = New System.Drawing.Point(144, 120)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox5.TabIndex = 63
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(96, 152)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(24, 24)
        Me.CheckBox13.TabIndex = 62
        '
        'ComboBox4
        '
        Me.ComboBox4.Enabled = False
        Me.ComboBox4.Location = New System.Drawing.Point(272, 88)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox4.TabIndex = 61
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(96, 120)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(24, 24)
        Me.CheckBox12.TabIndex = 60
        '
        'ComboBox3
        '
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.Location = New System.Drawing.Point(144, 88)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox3.TabIndex = 59
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(96, 88)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(24, 24)
        Me.CheckBox11.TabIndex = 58
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.Location = New System.Drawing.Point(272, 56)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2.TabIndex = 57
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(96, 56)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(24, 24)
        Me.CheckBox10.TabIndex = 56
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Location = New System.Drawing.Point(144, 56)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox1.TabIndex = 55
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("cmdOK.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(272, 376)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("cmdOK.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("cmdOK.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 131
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ImageButton1.HoverImage = CType(resources.GetObject("cmdCancel.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(152, 376)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("cmdCancel.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("cmdCancel.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 130
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelBox60
        '
        Me.LabelBox60.Location = New System.Drawing.Point(512, 368)
        Me.LabelBox60.Name = "LabelBox60"
        Me.LabelBox60.Size = New System.Drawing.Size(8, 20)
        Me.LabelBox60.TabIndex = 192
        Me.LabelBox60.Text = "Z"
        '
        'LetterBox191
        '
        Me.LetterBox191.Location = New System.Drawing.Point(504, 368)
        Me.LetterBox191.Name = "LetterBox191"
        Me.LetterBox191.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox191.TabIndex = 191
        Me.LetterBox191.Text = "Y"
        '
        'LetterBox190
        '
        Me.LetterBox190.Location = New System.Drawing.Point(496, 368)
        Me.LetterBox190.Name = "LetterBox190"
        Me.LetterBox190.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox190.TabIndex = 190
        Me.LetterBox190.Text = "X"
        '
        'LetterBox189
        '
        Me.LetterBox189.Location = New System.Drawing.Point(488, 368)
        Me.LetterBox189.Name = "LetterBox189"
        Me.LetterBox189.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox189.TabIndex = 189
        Me.LetterBox189.Text = "W"
        '
        'LetterBox188
        '
        Me.LetterBox188.Location = New System.Drawing.Point(480, 368)
        Me.LetterBox188.Name = "LetterBox188"
        Me.LetterBox188.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox188.TabIndex = 188
        Me.LetterBox188.Text = "V"
        '
        'LetterBox187
        '
        Me.LetterBox187.Location = New System.Drawing.Point(472, 368)
        Me.LetterBox187.Name = "LetterBox187"
        Me.LetterBox187.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox187.TabIndex = 187
        Me.LetterBox187.Text = "U"
        '
        'LetterBox186
        '
        Me.LetterBox186.Location = New System.Drawing.Point(464, 368)
        Me.LetterBox186.Name = "LetterBox186"
        Me.LetterBox186.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox186.TabIndex = 186
        Me.LetterBox186.Text = "T"
        '
        'LetterBox185
        '
        Me.LetterBox185.Location = New System.Drawing.Point(456, 368)
        Me.LetterBox185.Name = "LetterBox185"
        Me.LetterBox185.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox185.TabIndex = 185
        Me.LetterBox185.Text = "S"
        '
        'LetterBox184
        '
        Me.LetterBox184.Location = New System.Drawing.Point(448, 368)
        Me.LetterBox184.Name = "LetterBox184"
        Me.LetterBox184.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox184.TabIndex = 184
        Me.LetterBox184.Text = "R"
        '
        'LetterBox183
        '
        Me.LetterBox183.Location = New System.Drawing.Point(440, 368)
        Me.LetterBox183.Name = "LetterBox183"
        Me.LetterBox183.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox183.TabIndex = 183
        Me.LetterBox183.Text = "Q"
        '
        'LetterBox182
        '
        Me.LetterBox182.Location = New System.Drawing.Point(448, 392)
        Me.LetterBox182.Name = "LetterBox182"
        Me.LetterBox182.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox182.TabIndex = 182
        Me.LetterBox182.Text = "Z"
        '
        'LetterBox181
        '
        Me.LetterBox181.Location = New System.Drawing.Point(440, 392)
        Me.LetterBox181.Name = "LetterBox181"
        Me.LetterBox181.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox181.TabIndex = 181
        Me.LetterBox181.Text = "Y"
        '
        'LetterBox180
        '
        Me.LetterBox180.Location = New System.Drawing.Point(432, 392)
        Me.LetterBox180.Name = "LetterBox180"
        Me.LetterBox180.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox180.TabIndex = 180
        Me.LetterBox180.Text = "X"
        '
        'LetterBox179
        '
        Me.LetterBox179.Location = New System.Drawing.Point(424, 392)
        Me.LetterBox179.Name = "LetterBox179"
        Me.LetterBox179.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox179.TabIndex = 179
        Me.LetterBox179.Text = "W"
        '
        'LetterBox178
        '
        Me.LetterBox178.Location = New System.Drawing.Point(416, 392)
        Me.LetterBox178.Name = "LetterBox178"
        Me.LetterBox178.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox178.TabIndex = 178
        Me.LetterBox178.Text = "V"
        '
        'LetterBox177
        '
        Me.LetterBox177.Location = New System.Drawing.Point(408, 392)
        Me.LetterBox177.Name = "LetterBox177"
        Me.LetterBox177.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox177.TabIndex = 177
        Me.LetterBox177.Text = "U"
        '
        'LetterBox176
        '
        Me.LetterBox176.Location = New System.Drawing.Point(400, 392)
        Me.LetterBox176.Name = "LetterBox176"
        Me.LetterBox176.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox176.TabIndex = 176
        Me.LetterBox176.Text = "T"
        '
        'LetterBox175
        '
        Me.LetterBox175.Location = New System.Drawing.Point(392, 392)
        Me.LetterBox175.Name = "LetterBox175"
        Me.LetterBox175.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox175.TabIndex = 175
        Me.LetterBox175.Text = "S"
        '
        'LetterBox174
        '
        Me.LetterBox174.Location = New System.Drawing.Point(384, 392)
        Me.LetterBox174.Name = "LetterBox174"
        Me.LetterBox174.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox174.TabIndex = 174
        Me.LetterBox174.Text = "R"
        '
        'LetterBox173
        '
        Me.LetterBox173.Location = New System.Drawing.Point(376, 392)
        Me.LetterBox173.Name = "LetterBox173"
        Me.LetterBox173.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox173.TabIndex = 173
        Me.LetterBox173.Text = "Q"
        '
        'LetterBox172
        '
        Me.LetterBox172.Location = New System.Drawing.Point(360, 392)
        Me.LetterBox172.Name = "LetterBox172"
        Me.LetterBox172.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox172.TabIndex = 172
        Me.LetterBox172.Text = "Z"
        '
        'LetterBox171
        '
        Me.LetterBox171.Location = New System.Drawing.Point(352, 392)
        Me.LetterBox171.Name = "LetterBox171"
        Me.LetterBox171.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox171.TabIndex = 171
        Me.LetterBox171.Text = "Y"
        '
        'LetterBox170
        '
        Me.LetterBox170.Location = New System.Drawing.Point(344, 392)
        Me.LetterBox170.Name = "LetterBox170"
        Me.LetterBox170.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox170.TabIndex = 170
        Me.LetterBox170.Text = "X"
        '
        'LetterBox169
        '
        Me.LetterBox169.Location = New System.Drawing.Point(336, 392)
        Me.LetterBox169.Name = "LetterBox169"
        Me.LetterBox169.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox169.TabIndex = 169
        Me.LetterBox169.Text = "W"
        '
        'LetterBox168
        '
        Me.LetterBox168.Location = New System.Drawing.Point(328, 392)
        Me.LetterBox168.Name = "LetterBox168"
        Me.LetterBox168.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox168.TabIndex = 168
        Me.LetterBox168.Text = "V"
        '
        'LetterBox167
        '
        Me.LetterBox167.Location = New System.Drawing.Point(320, 392)
        Me.LetterBox167.Name = "LetterBox167"
        Me.LetterBox167.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox167.TabIndex = 167
        Me.LetterBox167.Text = "U"
        '
        'LetterBox166
        '
        Me.LetterBox166.Location = New System.Drawing.Point(312, 392)
        Me.LetterBox166.Name = "LetterBox166"
        Me.LetterBox166.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox166.TabIndex = 166
        Me.LetterBox166.Text = "T"
        '
        'LetterBox165
        '
        Me.LetterBox165.Location = New System.Drawing.Point(304, 392)
        Me.LetterBox165.Name = "LetterBox165"
        Me.LetterBox165.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox165.TabIndex = 165
        Me.LetterBox165.Text = "S"
        '
        'LetterBox164
        '
        Me.LetterBox164.Location = New System.Drawing.Point(296, 392)
        Me.LetterBox164.Name = "LetterBox164"
        Me.LetterBox164.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox164.TabIndex = 164
        Me.LetterBox164.Text = "R"
        '
        'LetterBox163
        '
        Me.LetterBox163.Location = New System.Drawing.Point(288, 392)
        Me.LetterBox163.Name = "LetterBox163"
        Me.LetterBox163.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox163.TabIndex = 163
        Me.LetterBox163.Text = "Q"
        '
        'LetterBox162
        '
        Me.LetterBox162.Location = New System.Drawing.Point(272, 392)
        Me.LetterBox162.Name = "LetterBox162"
        Me.LetterBox162.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox162.TabIndex = 162
        Me.LetterBox162.Text = "Z"
        '
        'LetterBox161
        '
        Me.LetterBox161.Location = New System.Drawing.Point(264, 392)
        Me.LetterBox161.Name = "LetterBox161"
        Me.LetterBox161.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox161.TabIndex = 161
        Me.LetterBox161.Text = "Y"
        '
        'LetterBox160
        '
        Me.LetterBox160.Location = New System.Drawing.Point(256, 392)
        Me.LetterBox160.Name = "LetterBox160"
        Me.LetterBox160.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox160.TabIndex = 160
        Me.LetterBox160.Text = "X"
        '
        'LetterBox159
        '
        Me.LetterBox159.Location = New System.Drawing.Point(248, 392)
        Me.LetterBox159.Name = "LetterBox159"
        Me.LetterBox159.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox159.TabIndex = 159
        Me.LetterBox159.Text = "W"
        '
        'LetterBox158
        '
        Me.LetterBox158.Location = New System.Drawing.Point(240, 392)
        Me.LetterBox158.Name = "LetterBox158"
        Me.LetterBox158.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox158.TabIndex = 158
        Me.LetterBox158.Text = "V"
        '
        'LetterBox157
        '
        Me.LetterBox157.Location = New System.Drawing.Point(232, 392)
        Me.LetterBox157.Name = "LetterBox157"
        Me.LetterBox157.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox157.TabIndex = 157
        Me.LetterBox157.Text = "U"
        '
        'LetterBox156
        '
        Me.LetterBox156.Location = New System.Drawing.Point(224, 392)
        Me.LetterBox156.Name = "LetterBox156"
        Me.LetterBox156.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox156.TabIndex = 156
        Me.LetterBox156.Text = "T"
        '
        'LetterBox155
        '
        Me.LetterBox155.Location = New System.Drawing.Point(216, 392)
        Me.LetterBox155.Name = "LetterBox155"
        Me.LetterBox155.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox155.TabIndex = 155
        Me.LetterBox155.Text = "S"
        '
        'LetterBox154
        '
        Me.LetterBox154.Location = New System.Drawing.Point(208, 392)
        Me.LetterBox154.Name = "LetterBox154"
        Me.LetterBox154.Size = New System.Drawing.Size(8, 20)
        Me.LetterBox154.TabIndex = 154
        Me.LetterBox154.Text = "R"
        '
        'PrimaryTextBox
        '
        Me.PrimaryTextBox.Location = New System.Drawing.Point(200, 392)
        Me.PrimaryTextBox.Name = "PrimaryTextBox"
        Me.PrimaryTextBox.Size = New System.Drawing.Size(8, 20)
        Me.PrimaryTextBox.TabIndex = 153
        Me.PrimaryTextBox.Text = "Q"
        '
        'ServerAddressBox
        '
        Me.ServerAddressBox.Location = New System.Drawing.Point(184, 392)
        Me.ServerAddressBox.Name = "ServerAddressBox"
        Me.ServerAddressBox.Size = New System.Drawing.Size(8, 20)
        Me.ServerAddressBox.TabIndex = 152
        Me.ServerAddressBox.Text = "Z"
        '
        'PortBox
        '
        Me.PortBox.Location = New System.Drawing.Point(176, 392)
        Me.PortBox.Name = "PortBox"
        Me.PortBox.Size = New System.Drawing.Size(8, 20)
        Me.PortBox.TabIndex = 151
        Me.PortBox.Text = "Y"
        '
        'UserNameBox
        '
        Me.UserNameBox.Location = New System.Drawing.Point(168, 392)
        Me.UserNameBox.Name = "UserNameBox"
        Me.UserNameBox.Size = New System.Drawing.Size(8, 20)
        Me.UserNameBox.TabIndex = 150
        Me.UserNameBox.Text = "X"
        '
        'PasswordBox
        '
        Me.PasswordBox.Location = New System.Drawing.Point(160, 392)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.Size = New System.Drawing.Size(8, 20)
        Me.PasswordBox.TabIndex = 149
        Me.PasswordBox.Text = "W"
        '
        'DatabaseNameBox
        '
        Me.DatabaseNameBox.Location = New System.Drawing.Point(152, 392)
        Me.DatabaseNameBox.Name = "DatabaseNameBox"
        Me.DatabaseNameBox.Size = New System.Drawing.Size(8, 20)
        Me.DatabaseNameBox.TabIndex = 148
        Me.DatabaseNameBox.Text = "V"
        '
        'QueryBox
        '
        Me.QueryBox.Location = New System.Drawing.Point(144, 392)
        Me.QueryBox.Name = "QueryBox"
        Me.QueryBox.Size = New System.Drawing.Size(8, 20)
        Me.QueryBox.TabIndex = 147
        Me.QueryBox.Text = "U"
        '
        'ResultBox
        '
        Me.ResultBox.Location = New System.Drawing.Point(136, 392)
        Me.ResultBox.Name = "ResultBox"
        Me.ResultBox.Size = New System.Drawing.Size(8, 20)
        Me.ResultBox.TabIndex = 146
        Me.ResultBox.Text = "T"
        '
        'TimeoutBox
        '
        Me.TimeoutBox.Location = New System.Drawing.Point(128, 392)
        Me.TimeoutBox.Name = "TimeoutBox"
        Me.TimeoutBox.Size = New System.Drawing.Size(8, 20)
        Me.TimeoutBox.TabIndex = 145
        Me.TimeoutBox.Text = "S"
        '
        'RetryCountBox
        '
        Me.RetryCountBox.Location = New System.Drawing.Point(120, 392)
        Me.RetryCountBox.Name = "RetryCountBox"
        Me.RetryCountBox.Size = New System.Drawing.Size(8, 20)
        Me.RetryCountBox.TabIndex = 144
        Me.RetryCountBox.Text = "Y"
        '
        'LogPathBox
        '
        Me.LogPathBox.Location = New System.Drawing.Point(112, 392)
        Me.LogPathBox.Name = "LogPathBox"
        Me.LogPathBox.Size = New System.Drawing.Size(8, 20)
        Me.LogPathBox.TabIndex = 143
        Me.LogPathBox.Text = "U"
        '
        'FilterBox
        '
        Me.FilterBox.Location = New System.Drawing.Point(96, 392)
        Me.FilterBox.Name = "FilterBox"
        Me.FilterBox.Size = New System.Drawing.Size(8, 20)
        Me.FilterBox.TabIndex = 142
        Me.FilterBox.Text = "Q"
        '
        'ExportPathBox
        '
        Me.ExportPathBox.Location = New System.Drawing.Point(88, 392)
        Me.ExportPathBox.Name = "ExportPathBox"
        Me.ExportPathBox.Size = New System.Drawing.Size(8, 20)
        Me.ExportPathBox.TabIndex = 141
        Me.ExportPathBox.Text = "W"
        '
        'ImportPathBox
        '
        Me.ImportPathBox.Location = New System.Drawing.Point(80, 392)
        Me.ImportPathBox.Name = "ImportPathBox"
        Me.ImportPathBox.Size = New System.Drawing.Size(8, 20)
        Me.ImportPathBox.TabIndex = 140
        Me.ImportPathBox.Text = "S"
        '
        'NotesBox
        '
        Me.NotesBox.Location = New System.Drawing.Point(72, 392)
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.Size = New System.Drawing.Size(8, 20)
        Me.NotesBox.TabIndex = 139
        Me.NotesBox.Text = "Y"
        '
        'StatusBox
        '
        Me.StatusBox.Location = New System.Drawing.Point(64, 392)
        Me.StatusBox.Name = "StatusBox"
        Me.StatusBox.Size = New System.Drawing.Size(8, 20)
        Me.StatusBox.TabIndex = 138
        Me.StatusBox.Text = "U"
        '
        'ErrorBox
        '
        Me.ErrorBox.Location = New System.Drawing.Point(56, 392)
        Me.ErrorBox.Name = "ErrorBox"
        Me.ErrorBox.Size = New System.Drawing.Size(8, 20)
        Me.ErrorBox.TabIndex = 137
        Me.ErrorBox.Text = "Q"
        '
        'HeaderBox
        '
        Me.HeaderBox.Location = New System.Drawing.Point(48, 392)
        Me.HeaderBox.Name = "HeaderBox"
        Me.HeaderBox.Size = New System.Drawing.Size(8, 20)
        Me.HeaderBox.TabIndex = 136
        Me.HeaderBox.Text = "W"
        '
        'FooterBox
        '
        Me.FooterBox.Location = New System.Drawing.Point(40, 392)
        Me.FooterBox.Name = "FooterBox"
        Me.FooterBox.Size = New System.Drawing.Size(8, 20)
        Me.FooterBox.TabIndex = 135
        Me.FooterBox.Text = "S"
        '
        'PrefixBox
        '
        Me.PrefixBox.Location = New System.Drawing.Point(32, 392)
        Me.PrefixBox.Name = "PrefixBox"
        Me.PrefixBox.Size = New System.Drawing.Size(8, 20)
        Me.PrefixBox.TabIndex = 134
        Me.PrefixBox.Text = "Y"
        '
        'SuffixBox
        '
        Me.SuffixBox.Location = New System.Drawing.Point(24, 392)
        Me.SuffixBox.Name = "SuffixBox"
        Me.SuffixBox.Size = New System.Drawing.Size(8, 20)
        Me.SuffixBox.TabIndex = 133
        Me.SuffixBox.Text = "U"
        '
        'ColorCodeBox
        '
        Me.ColorCodeBox.Location = New System.Drawing.Point(16, 392)
        Me.ColorCodeBox.Name = "ColorCodeBox"
        Me.ColorCodeBox.Size = New System.Drawing.Size(8, 20)
        Me.ColorCodeBox.TabIndex = 132
        Me.ColorCodeBox.Text = "Q"
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 500
        '
        'AutoSaveTimer
        '
        Me.AutoSaveTimer.Interval = 1000
        '
        'MainPanel
        '
        Me.MainPanel.Location = New System.Drawing.Point(8, 384)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(520, 40)
        Me.MainPanel.TabIndex = 193
        '
        'SidePanel
        '
        Me.SidePanel.Location = New System.Drawing.Point(424, 352)
        Me.SidePanel.Name = "SidePanel"
        Me.SidePanel.Size = New System.Drawing.Size(104, 72)
        Me.SidePanel.TabIndex = 194
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.EnableLoggingCheck)
        Me.OptionsGroup.Controls.Add(Me.EnableSoundCheck)
        Me.OptionsGroup.Controls.Add(Me.ShowTooltipsCheck)
        Me.OptionsGroup.Controls.Add(Me.AutoConnectCheck)
        Me.OptionsGroup.Controls.Add(Me.CompressCheck)
        Me.OptionsGroup.Controls.Add(Me.EncryptCheck)
        Me.OptionsGroup.Controls.Add(Me.VerboseCheck)
        Me.OptionsGroup.Controls.Add(Me.DebugCheck)
        Me.OptionsGroup.Controls.Add(Me.ReadOnlyCheck)
        Me.OptionsGroup.Controls.Add(Me.ArchiveCheck)
        Me.OptionsGroup.Location = New System.Drawing.Point(24, 8)
        Me.OptionsGroup.Name = "groupBox6"
        Me.OptionsGroup.Size = New System.Drawing.Size(480, 144)
        Me.OptionsGroup.TabIndex = 195
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "Report Options"
        '
        'EnableLoggingCheck
        '
        Me.EnableLoggingCheck.Location = New System.Drawing.Point(392, 24)
        Me.EnableLoggingCheck.Name = "EnableLoggingCheck"
        Me.EnableLoggingCheck.Size = New System.Drawing.Size(72, 24)
        Me.EnableLoggingCheck.TabIndex = 106
        Me.EnableLoggingCheck.Visible = False
        '
        'EnableSoundCheck
        '
        Me.EnableSoundCheck.Checked = True
        Me.EnableSoundCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableSoundCheck.Location = New System.Drawing.Point(280, 24)
        Me.EnableSoundCheck.Name = "EnableSoundCheck"
        Me.EnableSoundCheck.TabIndex = 99
        Me.EnableSoundCheck.Text = "Investor"
        '
        'ShowTooltipsCheck
        '
        Me.ShowTooltipsCheck.Checked = True
        Me.ShowTooltipsCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowTooltipsCheck.Location = New System.Drawing.Point(200, 24)
        Me.ShowTooltipsCheck.Name = "ShowTooltipsCheck"
        Me.ShowTooltipsCheck.TabIndex = 98
        Me.ShowTooltipsCheck.Text = "Creditor"
        '
        'AutoConnectCheck
        '
        Me.AutoConnectCheck.Checked = True
        Me.AutoConnectCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoConnectCheck.Location = New System.Drawing.Point(64, 104)
        Me.AutoConnectCheck.Name = "AutoConnectCheck"
        Me.AutoConnectCheck.Size = New System.Drawing.Size(160, 24)
        Me.AutoConnectCheck.TabIndex = 105
        Me.AutoConnectCheck.Text = "Summary Report"
        '
        'CompressCheck
        '
        Me.CompressCheck.Checked = True
        Me.CompressCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CompressCheck.Location = New System.Drawing.Point(240, 104)
        Me.CompressCheck.Name = "CompressCheck"
        Me.CompressCheck.Size = New System.Drawing.Size(200, 24)
        Me.CompressCheck.TabIndex = 104
        Me.CompressCheck.Text = "Lead Collections Counselor"
        '
        'EncryptCheck
        '
        Me.EncryptCheck.Checked = True
        Me.EncryptCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EncryptCheck.Location = New System.Drawing.Point(64, 56)
        Me.EncryptCheck.Name = "EncryptCheck"
        Me.EncryptCheck.Size = New System.Drawing.Size(168, 24)
        Me.EncryptCheck.TabIndex = 100
        Me.EncryptCheck.Text = "Collections Counselor"
        '
        'VerboseCheck
        '
        Me.VerboseCheck.Checked = True
        Me.VerboseCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VerboseCheck.Location = New System.Drawing.Point(240, 56)
        Me.VerboseCheck.Name = "VerboseCheck"
        Me.VerboseCheck.Size = New System.Drawing.Size(192, 24)
        Me.VerboseCheck.TabIndex = 101
        Me.VerboseCheck.Text = "Next Firm Deadline Date"
        '
        'DebugCheck
        '
        Me.DebugCheck.Checked = True
        Me.DebugCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DebugCheck.Location = New System.Drawing.Point(64, 80)
        Me.DebugCheck.Name = "DebugCheck"
        Me.DebugCheck.Size = New System.Drawing.Size(160, 24)
        Me.DebugCheck.TabIndex = 103
        Me.DebugCheck.Text = "Including Firm Notes?"
        '
        'ReadOnlyCheck
        '
        Me.ReadOnlyCheck.Checked = True
        Me.ReadOnlyCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ReadOnlyCheck.Location = New System.Drawing.Point(240, 80)
        Me.ReadOnlyCheck.Name = "ReadOnlyCheck"
        Me.ReadOnlyCheck.Size = New System.Drawing.Size(200, 24)
        Me.ReadOnlyCheck.TabIndex = 102
        Me.ReadOnlyCheck.Text = "Including Current Estimates?"
        '
        'ArchiveCheck
        '
        Me.ArchiveCheck.Checked = True
        Me.ArchiveCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ArchiveCheck.Location = New System.Drawing.Point(104, 24)
        Me.ArchiveCheck.Name = "ArchiveCheck"
        Me.ArchiveCheck.TabIndex = 97
        Me.ArchiveCheck.Text = "Open Firms"
        '
        'OptionsForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(528, 424)
        Me.ControlBox = False
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.SidePanel)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.LabelBox60)
        Me.Controls.Add(Me.LetterBox191)
        Me.Controls.Add(Me.LetterBox190)
        Me.Controls.Add(Me.LetterBox189)
        Me.Controls.Add(Me.LetterBox188)
        Me.Controls.Add(Me.LetterBox187)
        Me.Controls.Add(Me.LetterBox186)
        Me.Controls.Add(Me.LetterBox185)
        Me.Controls.Add(Me.LetterBox184)
        Me.Controls.Add(Me.LetterBox183)
        Me.Controls.Add(Me.LetterBox182)
        Me.Controls.Add(Me.LetterBox181)
        Me.Controls.Add(Me.LetterBox180)
        Me.Controls.Add(Me.LetterBox179)
        Me.Controls.Add(Me.LetterBox178)
        Me.Controls.Add(Me.LetterBox177)
        Me.Controls.Add(Me.LetterBox176)
        Me.Controls.Add(Me.LetterBox175)
        Me.Controls.Add(Me.LetterBox174)
        Me.Controls.Add(Me.LetterBox173)
        Me.Controls.Add(Me.LetterBox172)
        Me.Controls.Add(Me.LetterBox171)
        Me.Controls.Add(Me.LetterBox170)
        Me.Controls.Add(Me.LetterBox169)
        Me.Controls.Add(Me.LetterBox168)
        Me.Controls.Add(Me.LetterBox167)
        Me.Controls.Add(Me.LetterBox166)
        Me.Controls.Add(Me.LetterBox165)
        Me.Controls.Add(Me.LetterBox164)
        Me.Controls.Add(Me.LetterBox163)
        Me.Controls.Add(Me.LetterBox162)
        Me.Controls.Add(Me.LetterBox161)
        Me.Controls.Add(Me.LetterBox160)
        Me.Controls.Add(Me.LetterBox159)
        Me.Controls.Add(Me.LetterBox158)
        Me.Controls.Add(Me.LetterBox157)
        Me.Controls.Add(Me.LetterBox156)
        Me.Controls.Add(Me.LetterBox155)
        Me.Controls.Add(Me.LetterBox154)
        Me.Controls.Add(Me.PrimaryTextBox)
        Me.Controls.Add(Me.ServerAddressBox)
        Me.Controls.Add(Me.PortBox)
        Me.Controls.Add(Me.UserNameBox)
        Me.Controls.Add(Me.PasswordBox)
        Me.Controls.Add(Me.DatabaseNameBox)
        Me.Controls.Add(Me.QueryBox)
        Me.Controls.Add(Me.ResultBox)
        Me.Controls.Add(Me.TimeoutBox)
        Me.Controls.Add(Me.RetryCountBox)
        Me.Controls.Add(Me.LogPathBox)
        Me.Controls.Add(Me.FilterBox)
        Me.Controls.Add(Me.ExportPathBox)
        Me.Controls.Add(Me.ImportPathBox)
        Me.Controls.Add(Me.NotesBox)
        Me.Controls.Add(Me.StatusBox)
        Me.Controls.Add(Me.ErrorBox)
        Me.Controls.Add(Me.HeaderBox)
        Me.Controls.Add(Me.FooterBox)
        Me.Controls.Add(Me.PrefixBox)
        Me.Controls.Add(Me.SuffixBox)
        Me.Controls.Add(Me.ColorCodeBox)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "QuanoVan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuanoVan Selection Criteria"
        Me.GroupBox2.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
