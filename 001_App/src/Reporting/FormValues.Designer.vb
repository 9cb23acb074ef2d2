Namespace Reporting
Partial Class FormValues
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents HEADER2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents HEADER3 As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents STYLE6 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER4 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE5 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE4 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE3 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER5 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE2 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE1 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents HEADER6 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE6 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER1 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE5 As System.Windows.Forms.TextBox
    Friend WithEvents CLIENTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents FONT1 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FONT2 As System.Windows.Forms.TextBox
    Friend WithEvents FONT3 As System.Windows.Forms.TextBox
    Friend WithEvents FONT4 As System.Windows.Forms.TextBox
    Friend WithEvents FONT5 As System.Windows.Forms.TextBox
    Friend WithEvents FONT6 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE1 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE2 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormValues))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.HEADER1 = New System.Windows.Forms.TextBox
        Me.HEADER2 = New System.Windows.Forms.TextBox
        Me.HEADER3 = New System.Windows.Forms.TextBox
        Me.HEADER4 = New System.Windows.Forms.TextBox
        Me.HEADER5 = New System.Windows.Forms.TextBox
        Me.HEADER6 = New System.Windows.Forms.TextBox
        Me.FONT1 = New System.Windows.Forms.TextBox
        Me.SIZE1 = New System.Windows.Forms.TextBox
        Me.STYLE1 = New System.Windows.Forms.TextBox
        Me.FONT2 = New System.Windows.Forms.TextBox
        Me.FONT3 = New System.Windows.Forms.TextBox
        Me.FONT4 = New System.Windows.Forms.TextBox
        Me.FONT5 = New System.Windows.Forms.TextBox
        Me.FONT6 = New System.Windows.Forms.TextBox
        Me.SIZE2 = New System.Windows.Forms.TextBox
        Me.SIZE3 = New System.Windows.Forms.TextBox
        Me.SIZE4 = New System.Windows.Forms.TextBox
        Me.SIZE5 = New System.Windows.Forms.TextBox
        Me.SIZE6 = New System.Windows.Forms.TextBox
        Me.STYLE2 = New System.Windows.Forms.TextBox
        Me.STYLE3 = New System.Windows.Forms.TextBox
        Me.STYLE4 = New System.Windows.Forms.TextBox
        Me.STYLE5 = New System.Windows.Forms.TextBox
        Me.STYLE6 = New System.Windows.Forms.TextBox
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.CLIENTNAMEBOX = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.Panel1.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(24, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(448, 32)
        Me.Panel1.TabIndex = 31
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(176, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "NOTES:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(24, 80)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(448, 160)
        Me.DataGrid1.TabIndex = 30
        Me.DataGrid1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(24, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(136, 24)
        Me.CheckBox1.TabIndex = 32
        Me.CheckBox1.Text = "DETAIL"
        '
        'HEADER1
        '
        Me.HEADER1.Location = New System.Drawing.Point(296, 256)
        Me.HEADER1.Name = "HEADER1"
        Me.HEADER1.Size = New System.Drawing.Size(8, 20)
        Me.HEADER1.TabIndex = 33
        Me.HEADER1.Text = ""
        '
        'HEADER2
        '
        Me.HEADER2.Location = New System.Drawing.Point(296, 288)
        Me.HEADER2.Name = "HEADER2"
        Me.HEADER2.Size = New System.Drawing.Size(8, 20)
        Me.HEADER2.TabIndex = 34
        Me.HEADER2.Text = ""
        '
        'HEADER3
        '
        Me.HEADER3.Location = New System.Drawing.Point(336, 248)
        Me.HEADER3.Name = "HEADER3"
        Me.HEADER3.Size = New System.Drawing.Size(8, 20)
        Me.HEADER3.TabIndex = 35
        Me.HEADER3.Text = ""
        '
        'HEADER4
        '
        Me.HEADER4.Location = New System.Drawing.Point(336, 272)
        Me.HEADER4.Name = "HEADER4"
        Me.HEADER4.Size = New System.Drawing.Size(16, 20)
        Me.HEADER4.TabIndex = 36
        Me.HEADER4.Text = ""
        '
        'HEADER5
        '
        Me.HEADER5.Location = New System.Drawing.Point(376, 248)
        Me.HEADER5.Name = "HEADER5"
        Me.HEADER5.Size = New System.Drawing.Size(8, 20)
        Me.HEADER5.TabIndex = 37
        Me.HEADER5.Text = ""
        '
        'HEADER6
        '
        Me.HEADER6.Location = New System.Drawing.Point(384, 280)
        Me.HEADER6.Name = "HEADER6"
        Me.HEADER6.Size = New System.Drawing.Size(8, 20)
        Me.HEADER6.TabIndex = 38
        Me.HEADER6.Text = ""
        '
        'FONT1
        '
        Me.FONT1.Location = New System.Drawing.Point(304, 256)
        Me.FONT1.Name = "FONT1"
        Me.FONT1.ReadOnly = True
        Me.FONT1.Size = New System.Drawing.Size(8, 20)
        Me.FONT1.TabIndex = 46
        Me.FONT1.Text = ""
        '
        'SIZE1
        '
        Me.SIZE1.Location = New System.Drawing.Point(312, 256)
        Me.SIZE1.Name = "SIZE1"
        Me.SIZE1.ReadOnly = True
        Me.SIZE1.Size = New System.Drawing.Size(8, 20)
        Me.SIZE1.TabIndex = 48
        Me.SIZE1.Text = ""
        '
        'STYLE1
        '
        Me.STYLE1.Location = New System.Drawing.Point(320, 256)
        Me.STYLE1.Name = "STYLE1"
        Me.STYLE1.ReadOnly = True
        Me.STYLE1.Size = New System.Drawing.Size(8, 20)
        Me.STYLE1.TabIndex = 49
        Me.STYLE1.Text = ""
        '
        'FONT2
        '
        Me.FONT2.Location = New System.Drawing.Point(312, 288)
        Me.FONT2.Name = "FONT2"
        Me.FONT2.ReadOnly = True
        Me.FONT2.Size = New System.Drawing.Size(8, 20)
        Me.FONT2.TabIndex = 77
        Me.FONT2.Text = ""
        '
        'FONT3
        '
        Me.FONT3.Location = New System.Drawing.Point(344, 248)
        Me.FONT3.Name = "FONT3"
        Me.FONT3.ReadOnly = True
        Me.FONT3.Size = New System.Drawing.Size(8, 20)
        Me.FONT3.TabIndex = 78
        Me.FONT3.Text = ""
        '
        'FONT4
        '
        Me.FONT4.Location = New System.Drawing.Point(344, 272)
        Me.FONT4.Name = "FONT4"
        Me.FONT4.ReadOnly = True
        Me.FONT4.Size = New System.Drawing.Size(16, 20)
        Me.FONT4.TabIndex = 79
        Me.FONT4.Text = ""
        '
        'FONT5
        '
        Me.FONT5.Location = New System.Drawing.Point(384, 248)
        Me.FONT5.Name = "FONT5"
        Me.FONT5.ReadOnly = True
        Me.FONT5.Size = New System.Drawing.Size(8, 20)
        Me.FONT5.TabIndex = 80
        Me.FONT5.Text = ""
        '
        'FONT6
        '
        Me.FONT6.Location = New System.Drawing.Point(376, 280)
        Me.FONT6.Name = "FONT6"
        Me.FONT6.ReadOnly = True
        Me.FONT6.Size = New System.Drawing.Size(8, 20)
        Me.FONT6.TabIndex = 81
        Me.FONT6.Text = ""
        '
        'SIZE2
        '
        Me.SIZE2.Location = New System.Drawing.Point(304, 288)
        Me.SIZE2.Name = "SIZE2"
        Me.SIZE2.ReadOnly = True
        Me.SIZE2.Size = New System.Drawing.Size(8, 20)
        Me.SIZE2.TabIndex = 82
        Me.SIZE2.Text = ""
        '
        'SIZE3
        '
        Me.SIZE3.Location = New System.Drawing.Point(352, 248)
        Me.SIZE3.Name = "SIZE3"
        Me.SIZE3.ReadOnly = True
        Me.SIZE3.Size = New System.Drawing.Size(8, 20)
        Me.SIZE3.TabIndex = 83
        Me.SIZE3.Text = ""
        '
        'SIZE4
        '
        Me.SIZE4.Location = New System.Drawing.Point(352, 272)
        Me.SIZE4.Name = "SIZE4"
        Me.SIZE4.ReadOnly = True
        Me.SIZE4.Size = New System.Drawing.Size(16, 20)
        Me.SIZE4.TabIndex = 84
        Me.SIZE4.Text = ""
        '
        'SIZE5
        '
        Me.SIZE5.Location = New System.Drawing.Point(392, 248)
        Me.SIZE5.Name = "SIZE5"
        Me.SIZE5.ReadOnly = True
        Me.SIZE5.Size = New System.Drawing.Size(8, 20)
        Me.SIZE5.TabIndex = 85
        Me.SIZE5.Text = ""
        '
        'SIZE6
        '
        Me.SIZE6.Location = New System.Drawing.Point(392, 280)
        Me.SIZE6.Name = "SIZE6"
        Me.SIZE6.ReadOnly = True
        Me.SIZE6.Size = New System.Drawing.Size(8, 20)
        Me.SIZE6.TabIndex = 86
        Me.SIZE6.Text = ""
        '
        'STYLE2
        '
        Me.STYLE2.Location = New System.Drawing.Point(320, 288)
        Me.STYLE2.Name = "STYLE2"
        Me.STYLE2.ReadOnly = True
        Me.STYLE2.Size = New System.Drawing.Size(8, 20)
        Me.STYLE2.TabIndex = 87
        Me.STYLE2.Text = ""
        '
        'STYLE3
        '
        Me.STYLE3.Location = New System.Drawing.Point(360, 248)
        Me.STYLE3.Name = "STYLE3"
        Me.STYLE3.ReadOnly = True
        Me.STYLE3.Size = New System.Drawing.Size(8, 20)
        Me.STYLE3.TabIndex = 88
        Me.STYLE3.Text = ""
        '
        'STYLE4
        '
        Me.STYLE4.Location = New System.Drawing.Point(360, 272)
        Me.STYLE4.Name = "STYLE4"
        Me.STYLE4.ReadOnly = True
        Me.STYLE4.Size = New System.Drawing.Size(8, 20)
        Me.STYLE4.TabIndex = 89
        Me.STYLE4.Text = ""
        '
        'STYLE5
        '
        Me.STYLE5.Location = New System.Drawing.Point(400, 248)
        Me.STYLE5.Name = "STYLE5"
        Me.STYLE5.ReadOnly = True
        Me.STYLE5.Size = New System.Drawing.Size(8, 20)
        Me.STYLE5.TabIndex = 90
        Me.STYLE5.Text = ""
        '
        'STYLE6
        '
        Me.STYLE6.Location = New System.Drawing.Point(400, 280)
        Me.STYLE6.Name = "STYLE6"
        Me.STYLE6.ReadOnly = True
        Me.STYLE6.Size = New System.Drawing.Size(8, 20)
        Me.STYLE6.TabIndex = 91
        Me.STYLE6.Text = ""
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(352, 16)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker2.TabIndex = 94
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(288, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 24)
        Me.Label6.TabIndex = 93
        Me.Label6.Text = "THRU"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(176, 16)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker1.TabIndex = 92
        '
        'CLIENTNAMEBOX
        '
        Me.CLIENTNAMEBOX.Location = New System.Drawing.Point(416, 280)
        Me.CLIENTNAMEBOX.Name = "CLIENTNAMEBOX"
        Me.CLIENTNAMEBOX.Size = New System.Drawing.Size(8, 20)
        Me.CLIENTNAMEBOX.TabIndex = 95
        Me.CLIENTNAMEBOX.Text = ""
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(296, 240)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(144, 72)
        Me.Panel3.TabIndex = 97
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(192, 272)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.CropImage
        Me.ImageButton1.TabIndex = 220
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SYVOTOR_NEW_STATS_REPORT
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(490, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.CLIENTNAMEBOX)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.STYLE6)
        Me.Controls.Add(Me.STYLE5)
        Me.Controls.Add(Me.STYLE4)
        Me.Controls.Add(Me.STYLE3)
        Me.Controls.Add(Me.STYLE2)
        Me.Controls.Add(Me.SIZE6)
        Me.Controls.Add(Me.SIZE5)
        Me.Controls.Add(Me.SIZE4)
        Me.Controls.Add(Me.SIZE3)
        Me.Controls.Add(Me.SIZE2)
        Me.Controls.Add(Me.FONT6)
        Me.Controls.Add(Me.FONT5)
        Me.Controls.Add(Me.FONT4)
        Me.Controls.Add(Me.FONT3)
        Me.Controls.Add(Me.FONT2)
        Me.Controls.Add(Me.STYLE1)
        Me.Controls.Add(Me.SIZE1)
        Me.Controls.Add(Me.FONT1)
        Me.Controls.Add(Me.HEADER6)
        Me.Controls.Add(Me.HEADER5)
        Me.Controls.Add(Me.HEADER4)
        Me.Controls.Add(Me.HEADER3)
        Me.Controls.Add(Me.HEADER2)
        Me.Controls.Add(Me.HEADER1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGrid1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SYVOTOR_NEW_STATS_REPORT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FIRM STATISTICS REPORT"
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
