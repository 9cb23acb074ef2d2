Namespace Reporting

Partial Class ReportSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents HEADER3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents HEADER2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HEADER4 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER5 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents FONT1 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FONT2 As System.Windows.Forms.TextBox
    Friend WithEvents FONT3 As System.Windows.Forms.TextBox
    Friend WithEvents FONT4 As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FONT5 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents FONT6 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SIZE1 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SIZE2 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents SIZE3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents SIZE4 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents STYLE6 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SIZE5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents SIZE6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents STYLE1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents STYLE2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents STYLE3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents STYLE4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReportSettings))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.DateTimePicker7 = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.DateTimePicker8 = New System.Windows.Forms.DateTimePicker
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.HEADER1 = New System.Windows.Forms.TextBox
        Me.HEADER2 = New System.Windows.Forms.TextBox
        Me.HEADER3 = New System.Windows.Forms.TextBox
        Me.HEADER4 = New System.Windows.Forms.TextBox
        Me.HEADER5 = New System.Windows.Forms.TextBox
        Me.HEADER6 = New System.Windows.Forms.TextBox
        Me.FONT1 = New System.Windows.Forms.TextBox
        Me.FONT2 = New System.Windows.Forms.TextBox
        Me.FONT3 = New System.Windows.Forms.TextBox
        Me.FONT4 = New System.Windows.Forms.TextBox
        Me.FONT5 = New System.Windows.Forms.TextBox
        Me.FONT6 = New System.Windows.Forms.TextBox
        Me.SIZE1 = New System.Windows.Forms.TextBox
        Me.SIZE2 = New System.Windows.Forms.TextBox
        Me.SIZE3 = New System.Windows.Forms.TextBox
        Me.SIZE4 = New System.Windows.Forms.TextBox
        Me.SIZE5 = New System.Windows.Forms.TextBox
        Me.SIZE6 = New System.Windows.Forms.TextBox
        Me.STYLE1 = New System.Windows.Forms.TextBox
        Me.STYLE2 = New System.Windows.Forms.TextBox
        Me.STYLE3 = New System.Windows.Forms.TextBox
        Me.STYLE4 = New System.Windows.Forms.TextBox
        Me.STYLE5 = New System.Windows.Forms.TextBox
        Me.STYLE6 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(8, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "CheckBox1"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(184, 16)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker1.TabIndex = 93
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(296, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 24)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Location = New System.Drawing.Point(336, 16)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker2.TabIndex = 95
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(24, 280)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(320, 20)
        Me.TextBox1.TabIndex = 96
        Me.TextBox1.Text = "Please select report path."
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(344, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 24)
        Me.Button1.TabIndex = 97
        Me.Button1.Text = "Button1"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker3.Location = New System.Drawing.Point(184, 48)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker3.TabIndex = 105
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(296, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 24)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker4.Location = New System.Drawing.Point(336, 48)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker4.TabIndex = 103
        '
        'CheckBox2
        '
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(8, 48)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(176, 24)
        Me.CheckBox2.TabIndex = 102
        Me.CheckBox2.Text = "CheckBox2"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker5.Location = New System.Drawing.Point(184, 80)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker5.TabIndex = 109
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(296, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 24)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker6.Location = New System.Drawing.Point(336, 80)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker6.TabIndex = 107
        '
        'CheckBox3
        '
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox3.TabIndex = 106
        Me.CheckBox3.Text = "CheckBox3"
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker7.Location = New System.Drawing.Point(184, 112)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker7.TabIndex = 113
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(296, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 24)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker8.Location = New System.Drawing.Point(336, 112)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker8.TabIndex = 111
        '
        'CheckBox4
        '
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(8, 112)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox4.TabIndex = 110
        Me.CheckBox4.Text = "CheckBox4"
        '
        'CheckBox5
        '
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(8, 144)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox5.TabIndex = 114
        Me.CheckBox5.Text = "CheckBox5"
        '
        'CheckBox6
        '
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(8, 176)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox6.TabIndex = 115
        Me.CheckBox6.Text = "CheckBox6"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 304)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(304, 16)
        Me.Label5.TabIndex = 116
        Me.Label5.Text = "Label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HEADER1
        '
        Me.HEADER1.Location = New System.Drawing.Point(0, 344)
        Me.HEADER1.Name = "HEADER1"
        Me.HEADER1.Size = New System.Drawing.Size(8, 20)
        Me.HEADER1.TabIndex = 117
        Me.HEADER1.Text = ""
        '
        'HEADER2
        '
        Me.HEADER2.Location = New System.Drawing.Point(0, 344)
        Me.HEADER2.Name = "HEADER2"
        Me.HEADER2.Size = New System.Drawing.Size(8, 20)
        Me.HEADER2.TabIndex = 118
        Me.HEADER2.Text = ""
        '
        'HEADER3
        '
        Me.HEADER3.Location = New System.Drawing.Point(8, 344)
        Me.HEADER3.Name = "HEADER3"
        Me.HEADER3.Size = New System.Drawing.Size(8, 20)
        Me.HEADER3.TabIndex = 119
        Me.HEADER3.Text = ""
        '
        'HEADER4
        '
        Me.HEADER4.Location = New System.Drawing.Point(16, 344)
        Me.HEADER4.Name = "HEADER4"
        Me.HEADER4.Size = New System.Drawing.Size(8, 20)
        Me.HEADER4.TabIndex = 120
        Me.HEADER4.Text = ""
        '
        'HEADER5
        '
        Me.HEADER5.Location = New System.Drawing.Point(24, 344)
        Me.HEADER5.Name = "HEADER5"
        Me.HEADER5.Size = New System.Drawing.Size(8, 20)
        Me.HEADER5.TabIndex = 121
        Me.HEADER5.Text = ""
        '
        'HEADER6
        '
        Me.HEADER6.Location = New System.Drawing.Point(32, 344)
        Me.HEADER6.Name = "HEADER6"
        Me.HEADER6.Size = New System.Drawing.Size(8, 20)
        Me.HEADER6.TabIndex = 122
        Me.HEADER6.Text = ""
        '
        'FONT1
        '
        Me.FONT1.Location = New System.Drawing.Point(48, 344)
        Me.FONT1.Name = "FONT1"
        Me.FONT1.Size = New System.Drawing.Size(8, 20)
        Me.FONT1.TabIndex = 123
        Me.FONT1.Text = ""
        '
        'FONT2
        '
        Me.FONT2.Location = New System.Drawing.Point(56, 344)
        Me.FONT2.Name = "FONT2"
        Me.FONT2.Size = New System.Drawing.Size(8, 20)
        Me.FONT2.TabIndex = 124
        Me.FONT2.Text = ""
        '
        'FONT3
        '
        Me.FONT3.Location = New System.Drawing.Point(64, 344)
        Me.FONT3.Name = "FONT3"
        Me.FONT3.Size = New System.Drawing.Size(8, 20)
        Me.FONT3.TabIndex = 125
        Me.FONT3.Text = ""
        '
        'FONT4
        '
        Me.FONT4.Location = New System.Drawing.Point(72, 344)
        Me.FONT4.Name = "FONT4"
        Me.FONT4.Size = New System.Drawing.Size(8, 20)
        Me.FONT4.TabIndex = 126
        Me.FONT4.Text = ""
        '
        'FONT5
        '
        Me.FONT5.Location = New System.Drawing.Point(80, 344)
        Me.FONT5.Name = "FONT5"
        Me.FONT5.Size = New System.Drawing.Size(8, 20)
        Me.FONT5.TabIndex = 127
        Me.FONT5.Text = ""
        '
        'FONT6
        '
        Me.FONT6.Location = New System.Drawing.Point(88, 344)
        Me.FONT6.Name = "FONT6"
        Me.FONT6.Size = New System.Drawing.Size(8, 20)
        Me.FONT6.TabIndex = 128
        Me.FONT6.Text = ""
        '
        'SIZE1
        '
        Me.SIZE1.Location = New System.Drawing.Point(104, 344)
        Me.SIZE1.Name = "SIZE1"
        Me.SIZE1.Size = New System.Drawing.Size(8, 20)
        Me.SIZE1.TabIndex = 129
        Me.SIZE1.Text = ""
        '
        'SIZE2
        '
        Me.SIZE2.Location = New System.Drawing.Point(112, 344)
        Me.SIZE2.Name = "SIZE2"
        Me.SIZE2.Size = New System.Drawing.Size(8, 20)
        Me.SIZE2.TabIndex = 130
        Me.SIZE2.Text = ""
        '
        'SIZE3
        '
        Me.SIZE3.Location = New System.Drawing.Point(120, 344)
        Me.SIZE3.Name = "SIZE3"
        Me.SIZE3.Size = New System.Drawing.Size(8, 20)
        Me.SIZE3.TabIndex = 131
        Me.SIZE3.Text = ""
        '
        'SIZE4
        '
        Me.SIZE4.Location = New System.Drawing.Point(128, 344)
        Me.SIZE4.Name = "SIZE4"
        Me.SIZE4.Size = New System.Drawing.Size(8, 20)
        Me.SIZE4.TabIndex = 132
        Me.SIZE4.Text = ""
        '
        'SIZE5
        '
        Me.SIZE5.Location = New System.Drawing.Point(136, 344)
        Me.SIZE5.Name = "SIZE5"
        Me.SIZE5.Size = New System.Drawing.Size(8, 20)
        Me.SIZE5.TabIndex = 133
        Me.SIZE5.Text = ""
        '
        'SIZE6
        '
        Me.SIZE6.Location = New System.Drawing.Point(144, 344)
        Me.SIZE6.Name = "SIZE6"
        Me.SIZE6.Size = New System.Drawing.Size(8, 20)
        Me.SIZE6.TabIndex = 134
        Me.SIZE6.Text = ""
        '
        'STYLE1
        '
        Me.STYLE1.Location = New System.Drawing.Point(168, 344)
        Me.STYLE1.Name = "STYLE1"
        Me.STYLE1.Size = New System.Drawing.Size(8, 20)
        Me.STYLE1.TabIndex = 135
        Me.STYLE1.Text = ""
        '
        'STYLE2
        '
        Me.STYLE2.Location = New System.Drawing.Point(176, 344)
        Me.STYLE2.Name = "STYLE2"
        Me.STYLE2.Size = New System.Drawing.Size(8, 20)
        Me.STYLE2.TabIndex = 136
        Me.STYLE2.Text = ""
        '
        'STYLE3
        '
        Me.STYLE3.Location = New System.Drawing.Point(184, 344)
        Me.STYLE3.Name = "STYLE3"
        Me.STYLE3.Size = New System.Drawing.Size(8, 20)
        Me.STYLE3.TabIndex = 137
        Me.STYLE3.Text = ""
        '
        'STYLE4
        '
        Me.STYLE4.Location = New System.Drawing.Point(192, 344)
        Me.STYLE4.Name = "STYLE4"
        Me.STYLE4.Size = New System.Drawing.Size(8, 20)
        Me.STYLE4.TabIndex = 138
        Me.STYLE4.Text = ""
        '
        'STYLE5
        '
        Me.STYLE5.Location = New System.Drawing.Point(200, 344)
        Me.STYLE5.Name = "STYLE5"
        Me.STYLE5.Size = New System.Drawing.Size(8, 20)
        Me.STYLE5.TabIndex = 139
        Me.STYLE5.Text = ""
        '
        'STYLE6
        '
        Me.STYLE6.Location = New System.Drawing.Point(208, 344)
        Me.STYLE6.Name = "STYLE6"
        Me.STYLE6.Size = New System.Drawing.Size(8, 20)
        Me.STYLE6.TabIndex = 140
        Me.STYLE6.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(0, 336)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(216, 32)
        Me.Panel1.TabIndex = 141
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(248, 336)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(192, 24)
        Me.CheckBox7.TabIndex = 142
        Me.CheckBox7.Text = "CheckBox7"
        '
        'CheckBox8
        '
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(8, 240)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox8.TabIndex = 143
        Me.CheckBox8.Text = "CheckBox8"
        '
        'CheckBox9
        '
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(8, 208)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox9.TabIndex = 144
        Me.CheckBox9.Text = "CheckBox9"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(232, 376)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 146
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(120, 376)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 145
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ReportSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(450, 416)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.STYLE6)
        Me.Controls.Add(Me.STYLE5)
        Me.Controls.Add(Me.STYLE4)
        Me.Controls.Add(Me.STYLE3)
        Me.Controls.Add(Me.STYLE2)
        Me.Controls.Add(Me.STYLE1)
        Me.Controls.Add(Me.SIZE6)
        Me.Controls.Add(Me.SIZE5)
        Me.Controls.Add(Me.SIZE4)
        Me.Controls.Add(Me.SIZE3)
        Me.Controls.Add(Me.SIZE2)
        Me.Controls.Add(Me.SIZE1)
        Me.Controls.Add(Me.FONT6)
        Me.Controls.Add(Me.FONT5)
        Me.Controls.Add(Me.FONT4)
        Me.Controls.Add(Me.FONT3)
        Me.Controls.Add(Me.FONT2)
        Me.Controls.Add(Me.FONT1)
        Me.Controls.Add(Me.HEADER6)
        Me.Controls.Add(Me.HEADER5)
        Me.Controls.Add(Me.HEADER4)
        Me.Controls.Add(Me.HEADER3)
        Me.Controls.Add(Me.HEADER2)
        Me.Controls.Add(Me.HEADER1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.DateTimePicker7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimePicker8)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.DateTimePicker5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker6)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker4)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.CheckBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ReportSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Settings"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
