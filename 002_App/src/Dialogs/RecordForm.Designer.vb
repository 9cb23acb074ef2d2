Imports App.Text

Namespace Dialogs
Partial Class RecordForm
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
        InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents MonthBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
	Friend WithEvents YearBox As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecordForm))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.YearBox = New System.Windows.Forms.TextBox
        Me.MonthBox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(368, 96)
        Me.GroupBox2.Name = StringDecoder3.DecodeString(41961567)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 208)
        Me.GroupBox2.TabIndex = 74
        Me.GroupBox2.TabStop = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(8, 120)
        Me.RadioButton4.Name = StringDecryptor2.GetString(41961945)
        Me.RadioButton4.Size = New System.Drawing.Size(120, 24)
        Me.RadioButton4.TabIndex = 77
        Me.RadioButton4.Text = StringTable.Decode(41961565)
        '
        'TextBox7
        '
        Me.TextBox7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(72, 144)
        Me.TextBox7.Name = StringDecryptor.DecryptString(41961547)
        Me.TextBox7.Size = New System.Drawing.Size(104, 26)
        Me.TextBox7.TabIndex = 76
        Me.TextBox7.Text = StringDecoder3.DecodeString(41961823)
        '
        'RadioButton5
        '
        Me.RadioButton5.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(8, 144)
        Me.RadioButton5.Name = StringDecoder3.DecodeString(41961560)
        Me.RadioButton5.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton5.TabIndex = 75
        Me.RadioButton5.Text = StringDecoder2.GetString(41961874)
        '
        'RadioButton3
        '
        Me.RadioButton3.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(8, 96)
        Me.RadioButton3.Name = LookupTables.Decode(41961554)
        Me.RadioButton3.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton3.TabIndex = 73
        Me.RadioButton3.Text = StringDecoder.GetString(41961554)
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton2.Name = StringDecryptor2.GetString(41961809)
        Me.RadioButton2.Size = New System.Drawing.Size(128, 24)
        Me.RadioButton2.TabIndex = 72
        Me.RadioButton2.Text = LookupTables3.DecodeString(41961588)
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton1.Name = LookupTables2.Decode(41961539)
        Me.RadioButton1.Size = New System.Drawing.Size(128, 24)
        Me.RadioButton1.TabIndex = 71
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = StringDecoder2.GetString(41961553)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.YearBox)
        Me.GroupBox1.Controls.Add(Me.MonthBox)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = LookupTables2.Decode(41961753)
        Me.GroupBox1.Size = New System.Drawing.Size(352, 384)
        Me.GroupBox1.TabIndex = 73
        Me.GroupBox1.TabStop = False
        '
        'YearBox
        '
        Me.YearBox.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearBox.Location = New System.Drawing.Point(168, 296)
        Me.YearBox.MaxLength = 4
        Me.YearBox.Name = LookupTables2.Decode(41961548)
        Me.YearBox.Size = New System.Drawing.Size(48, 26)
        Me.YearBox.TabIndex = 355
        Me.YearBox.Text = StringDecoder3.DecodeString(41961823)
        '
        'MonthBox
        '
        Me.MonthBox.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBox.Location = New System.Drawing.Point(136, 296)
        Me.MonthBox.MaxLength = 2
        Me.MonthBox.Name = LookupTables3.DecodeString(41961589)
        Me.MonthBox.Size = New System.Drawing.Size(32, 26)
        Me.MonthBox.TabIndex = 354
        Me.MonthBox.Text = StringDecryptor2.GetString(41961846)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(144, 328)
        Me.Label11.Name = LookupTables3.DecodeString(41961590)
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        Me.Label11.TabIndex = 353
        Me.Label11.Text = StringDecryptor2.GetString(41961572)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font(LookupTables4.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(136, 32)
        Me.DateTimePicker1.Name = StringDecoder.GetString(41961921)
        Me.DateTimePicker1.Size = New System.Drawing.Size(104, 22)
        Me.DateTimePicker1.TabIndex = 351
        Me.DateTimePicker1.Value = New Date(2006, 9, 28, 18, 58, 59, 906)
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Location = New System.Drawing.Point(288, 128)
        Me.Button5.Name = StringDecryptor2.GetString(41961573)
        Me.Button5.Size = New System.Drawing.Size(56, 24)
        Me.Button5.TabIndex = 350
        Me.Button5.Text = LookupTables3.DecodeString(41961591)
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Cyan
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(296, 88)
        Me.Button4.Name = StringDecoder2.GetString(41961554)
        Me.Button4.Size = New System.Drawing.Size(48, 24)
        Me.Button4.TabIndex = 349
        Me.Button4.Text = LookupTables4.Decode(41961558)
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(112, 88)
        Me.TextBox10.Name = LookupTables2.Decode(41961549)
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(184, 26)
        Me.TextBox10.TabIndex = 3
        Me.TextBox10.Text = StringDecryptor2.GetString(41961846)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 88)
        Me.Label1.Name = LookupTables3.DecodeString(41961946)
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = StringDecryptor.DecryptString(41961556)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = StringTable.Decode(41961741)
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = LookupTables4.Decode(41961559)
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(112, 352)
        Me.TextBox6.Name = StringDecryptor.DecryptString(41961557)
        Me.TextBox6.Size = New System.Drawing.Size(128, 26)
        Me.TextBox6.TabIndex = 10
        Me.TextBox6.Text = StringTable.Decode(41961797)
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(96, 352)
        Me.Label10.Name = StringDecoder.GetString(41961558)
        Me.Label10.Size = New System.Drawing.Size(16, 24)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = LookupTables3.DecodeString(41961772)
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Lime
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 352)
        Me.Label9.Name = StringDecoder.GetString(41961555)
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = LookupTables3.DecodeString(41961584)
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightGray
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 296)
        Me.Label8.Name = StringDecoder.GetString(41961564)
        Me.Label8.Size = New System.Drawing.Size(128, 24)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = LookupTables.Decode(41961555)
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(152, 256)
        Me.TextBox5.Name = StringTable.Decode(41961566)
        Me.TextBox5.Size = New System.Drawing.Size(72, 26)
        Me.TextBox5.TabIndex = 8
        Me.TextBox5.Text = StringDecoder.GetString(41961796)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightGray
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 256)
        Me.Label7.Name = StringDecoder2.GetString(41961773)
        Me.Label7.Size = New System.Drawing.Size(144, 24)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = LookupTables4.Decode(41961552)
        '
        'TextBox4
        '
        Me.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox4.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(152, 224)
        Me.TextBox4.Name = StringTable.Decode(41961567)
        Me.TextBox4.Size = New System.Drawing.Size(192, 26)
        Me.TextBox4.TabIndex = 7
        Me.TextBox4.Text = LookupTables4.Decode(41961805)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGray
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 224)
        Me.Label6.Name = LookupTables2.Decode(41961550)
        Me.Label6.Size = New System.Drawing.Size(144, 24)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = StringDecoder3.DecodeString(41961561)
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(112, 192)
        Me.TextBox3.MaxLength = 4
        Me.TextBox3.Name = StringTable.Decode(41961759)
        Me.TextBox3.Size = New System.Drawing.Size(32, 26)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.Text = StringDecoder.GetString(41961796)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 192)
        Me.Label5.Name = StringDecoder2.GetString(41961930)
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = StringTable.Decode(41961560)
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(112, 160)
        Me.TextBox2.Name = LookupTables3.DecodeString(41961958)
        Me.TextBox2.Size = New System.Drawing.Size(232, 26)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Text = StringDecoder3.DecodeString(41961823)
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(112, 128)
        Me.TextBox1.Name = StringDecryptor2.GetString(41961764)
        Me.TextBox1.Size = New System.Drawing.Size(176, 26)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = LookupTables2.Decode(41961798)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 128)
        Me.Label2.Name = StringTable.Decode(41961851)
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = StringDecoder.GetString(41961565)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 160)
        Me.Label4.Name = StringDecoder2.GetString(41961742)
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = StringTable.Decode(41961561)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(StringDecoder.GetString(41961835)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(288, 416)
        Me.ImageButton2.Name = LookupTables.Decode(41961847)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(LookupTables3.DecodeString(41961739)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(StringTable.Decode(41961842)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 402
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(StringDecryptor2.GetString(41961736)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(176, 416)
        Me.ImageButton1.Name = LookupTables3.DecodeString(41961748)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(StringTable.Decode(41961843)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(StringDecoder3.DecodeString(41961845)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 401
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RecordForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(576, 456)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = StringDecoder2.GetString(41961555)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringDecoder3.DecodeString(41961562)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
End Namespace
