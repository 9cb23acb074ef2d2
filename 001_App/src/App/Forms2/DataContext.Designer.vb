Namespace App.Forms2
Partial Class DataContext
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

    Friend WithEvents NOTEBOX As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents STATUSTYPEBOX As System.Windows.Forms.TextBox
    Friend WithEvents STATUSCOLORBOX As System.Windows.Forms.TextBox
    Friend WithEvents CONTINGENCYAMOUNTBOX As System.Windows.Forms.TextBox
    Friend WithEvents SALESMANPERCENTAGEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAKEPAYABLETONAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAKEPAYABLETOADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PORTFOLIOCHANGEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAKEPAYABLETOCITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAKEPAYABLETOSTATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MAKEPAYABLETOZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MANAGERNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents ASSIGNEDTOBOX As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataContext))
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.MAKEPAYABLETOZIPBOX = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.MAKEPAYABLETOSTATEBOX = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.MAKEPAYABLETOCITYBOX = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.MAKEPAYABLETOADDRESSBOX = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.MAKEPAYABLETONAMEBOX = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CONTINGENCYAMOUNTBOX = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NOTEBOX = New System.Windows.Forms.TextBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.MANAGERNAMEBOX = New System.Windows.Forms.TextBox
        Me.ASSIGNEDTOBOX = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.PORTFOLIOCHANGEBOX = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.STATUSCOLORBOX = New System.Windows.Forms.TextBox
        Me.STATUSTYPEBOX = New System.Windows.Forms.TextBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.SALESMANPERCENTAGEBOX = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Items.AddRange(New Object() {App.Lookup.LookupTables2.GetText(393196093), App.Lookup.LookupTables6.GetString(393196489), App.Lookup.LookupTables7.GetString(393196488)})
        Me.ComboBox6.Location = New System.Drawing.Point(144, 160)
        Me.ComboBox6.Name = App.Lookup.LookupTables4.GetString(393196189)
        Me.ComboBox6.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox6.TabIndex = 102
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {App.Lookup.LookupTables3.GetString(393197323), App.Lookup.LookupTables5.GetString(393197333)})
        Me.ComboBox1.Location = New System.Drawing.Point(176, 192)
        Me.ComboBox1.Name = App.Lookup.LookupTables.GetString(393197478)
        Me.ComboBox1.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox1.TabIndex = 101
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Gainsboro
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font(App.Lookup.LookupTables.GetString(393197437), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 192)
        Me.Label12.Name = App.Lookup.LookupTables3.GetString(393197083)
        Me.Label12.Size = New System.Drawing.Size(152, 24)
        Me.Label12.TabIndex = 100
        Me.Label12.Text = App.Lookup.LookupTables.GetString(393196101)
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MAKEPAYABLETOZIPBOX
        '
        Me.MAKEPAYABLETOZIPBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAKEPAYABLETOZIPBOX.Font = New System.Drawing.Font(App.Lookup.LookupTables2.GetText(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAKEPAYABLETOZIPBOX.Location = New System.Drawing.Point(472, 192)
        Me.MAKEPAYABLETOZIPBOX.Name = App.Lookup.LookupTables6.GetString(393196868)
        Me.MAKEPAYABLETOZIPBOX.Size = New System.Drawing.Size(144, 22)
        Me.MAKEPAYABLETOZIPBOX.TabIndex = 99
        Me.MAKEPAYABLETOZIPBOX.Text = App.Lookup.LookupTables4.GetString(393197363)
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Gainsboro
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font(App.Lookup.Lexicon.GetString(393197434), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(312, 192)
        Me.Label11.Name = Global.Messages.StringTables.GetString(1577519736)
        Me.Label11.Size = New System.Drawing.Size(152, 24)
        Me.Label11.TabIndex = 98
        Me.Label11.Text = App.Lookup.LookupTables2.GetText(393197006)
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(504, 224)
        Me.Button1.Name = App.Lookup.LookupTables5.GetString(393197370)
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 97
        Me.Button1.Text = App.Lookup.LookupTables3.GetString(393197472)
        '
        'MAKEPAYABLETOSTATEBOX
        '
        Me.MAKEPAYABLETOSTATEBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAKEPAYABLETOSTATEBOX.Font = New System.Drawing.Font(App.Lookup.LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAKEPAYABLETOSTATEBOX.Location = New System.Drawing.Point(472, 160)
        Me.MAKEPAYABLETOSTATEBOX.Name = App.Lookup.LookupTables2.GetText(393196092)
        Me.MAKEPAYABLETOSTATEBOX.Size = New System.Drawing.Size(144, 22)
        Me.MAKEPAYABLETOSTATEBOX.TabIndex = 96
        Me.MAKEPAYABLETOSTATEBOX.Text = Global.Messages.StringTables.GetString(1577521140)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Gainsboro
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font(App.Lookup.LookupTables.GetString(393197437), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(312, 160)
        Me.Label10.Name = App.Lookup.Lexicon.GetString(393197140)
        Me.Label10.Size = New System.Drawing.Size(152, 24)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = App.Lookup.LookupTables5.GetString(393196933)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MAKEPAYABLETOCITYBOX
        '
        Me.MAKEPAYABLETOCITYBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAKEPAYABLETOCITYBOX.Font = New System.Drawing.Font(App.Lookup.LookupTables4.GetString(393197433), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAKEPAYABLETOCITYBOX.Location = New System.Drawing.Point(472, 128)
        Me.MAKEPAYABLETOCITYBOX.Name = App.Lookup.StringTable.GetString(393196136)
        Me.MAKEPAYABLETOCITYBOX.Size = New System.Drawing.Size(144, 22)
        Me.MAKEPAYABLETOCITYBOX.TabIndex = 94
        Me.MAKEPAYABLETOCITYBOX.Text = App.Lookup.LookupTables7.GetString(393197369)
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font(App.Lookup.LookupTables2.GetText(393197321), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(312, 128)
        Me.Label9.Name = App.Lookup.LookupTables6.GetString(393197344)
        Me.Label9.Size = New System.Drawing.Size(152, 24)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = App.Lookup.LookupTables4.GetString(393196868)
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MAKEPAYABLETOADDRESSBOX
        '
        Me.MAKEPAYABLETOADDRESSBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAKEPAYABLETOADDRESSBOX.Font = New System.Drawing.Font(App.Lookup.LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAKEPAYABLETOADDRESSBOX.Location = New System.Drawing.Point(472, 96)
        Me.MAKEPAYABLETOADDRESSBOX.Name = App.Lookup.LookupTables.GetString(393197170)
        Me.MAKEPAYABLETOADDRESSBOX.Size = New System.Drawing.Size(144, 22)
        Me.MAKEPAYABLETOADDRESSBOX.TabIndex = 92
        Me.MAKEPAYABLETOADDRESSBOX.Text = App.Lookup.LookupTables3.GetString(393197369)
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font(App.Lookup.LookupTables6.GetString(393197486), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(312, 96)
        Me.Label8.Name = App.Lookup.LookupTables4.GetString(393197100)
        Me.Label8.Size = New System.Drawing.Size(152, 24)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = App.Lookup.LookupTables6.GetString(393197136)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MAKEPAYABLETONAMEBOX
        '
        Me.MAKEPAYABLETONAMEBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAKEPAYABLETONAMEBOX.Font = New System.Drawing.Font(App.Lookup.LookupTables.GetString(393197437), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAKEPAYABLETONAMEBOX.Location = New System.Drawing.Point(472, 64)
        Me.MAKEPAYABLETONAMEBOX.Name = App.Lookup.LookupTables3.GetString(393196869)
        Me.MAKEPAYABLETONAMEBOX.Size = New System.Drawing.Size(144, 22)
        Me.MAKEPAYABLETONAMEBOX.TabIndex = 90
        Me.MAKEPAYABLETONAMEBOX.Text = App.Lookup.LookupTables.GetString(393197369)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font(App.Lookup.LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(312, 64)
        Me.Label7.Name = App.Lookup.LookupTables6.GetString(393197349)
        Me.Label7.Size = New System.Drawing.Size(152, 24)
        Me.Label7.TabIndex = 89
        Me.Label7.Text = App.Lookup.LookupTables4.GetString(393196188)
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(144, 96)
        Me.DateTimePicker2.Name = App.Lookup.LookupTables2.GetText(393196083)
        Me.DateTimePicker2.Size = New System.Drawing.Size(144, 20)
        Me.DateTimePicker2.TabIndex = 88
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font(App.Lookup.LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 96)
        Me.Label6.Name = Global.Messages.StringTables.GetString(1577520913)
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = App.Lookup.Lexicon.GetString(393196191)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font(App.Lookup.LookupTables3.GetString(393197346), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 160)
        Me.Label5.Name = App.Lookup.LookupTables.GetString(393197289)
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 86
        Me.Label5.Text = App.Lookup.StringTable.GetString(393196143)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(192, 128)
        Me.Label4.Name = App.Lookup.LookupTables.GetString(393197349)
        Me.Label4.Size = New System.Drawing.Size(16, 24)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = App.Lookup.StringTable.GetString(393197358)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CONTINGENCYAMOUNTBOX
        '
        Me.CONTINGENCYAMOUNTBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CONTINGENCYAMOUNTBOX.Font = New System.Drawing.Font(App.Lookup.LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CONTINGENCYAMOUNTBOX.Location = New System.Drawing.Point(144, 128)
        Me.CONTINGENCYAMOUNTBOX.Name = App.Lookup.LookupTables2.GetText(393196082)
        Me.CONTINGENCYAMOUNTBOX.Size = New System.Drawing.Size(48, 22)
        Me.CONTINGENCYAMOUNTBOX.TabIndex = 84
        Me.CONTINGENCYAMOUNTBOX.Text = App.Lookup.LookupTables5.GetString(393197341)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font(App.Lookup.LookupTables7.GetString(393197395), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 128)
        Me.Label3.Name = App.Lookup.StringTable.GetString(393197080)
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = App.Lookup.LookupTables4.GetString(393196179)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(144, 64)
        Me.DateTimePicker1.Name = App.Lookup.LookupTables2.GetText(393197259)
        Me.DateTimePicker1.Size = New System.Drawing.Size(144, 20)
        Me.DateTimePicker1.TabIndex = 82
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font(App.Lookup.LookupTables4.GetString(393197433), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = Global.Messages.StringTables.GetString(1577521110)
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = App.Lookup.Lexicon.GetString(393196190)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(App.Lookup.LookupTables7.GetString(393197395), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(152, 8)
        Me.Label1.Name = App.Lookup.LookupTables2.GetText(393197330)
        Me.Label1.Size = New System.Drawing.Size(344, 16)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = Global.Messages.StringTables.GetString(1577519737)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NOTEBOX)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.MANAGERNAMEBOX)
        Me.GroupBox1.Controls.Add(Me.ASSIGNEDTOBOX)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.ComboBox7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.PORTFOLIOCHANGEBOX)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.STATUSCOLORBOX)
        Me.GroupBox1.Controls.Add(Me.STATUSTYPEBOX)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.SALESMANPERCENTAGEBOX)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 264)
        Me.GroupBox1.Name = App.Lookup.LookupTables6.GetString(393196952)
        Me.GroupBox1.Size = New System.Drawing.Size(600, 264)
        Me.GroupBox1.TabIndex = 103
        Me.GroupBox1.TabStop = False
        '
        'NOTEBOX
        '
        Me.NOTEBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NOTEBOX.Enabled = False
        Me.NOTEBOX.Location = New System.Drawing.Point(328, 184)
        Me.NOTEBOX.Multiline = True
        Me.NOTEBOX.Name = App.Lookup.LookupTables4.GetString(393196178)
        Me.NOTEBOX.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.NOTEBOX.Size = New System.Drawing.Size(264, 64)
        Me.NOTEBOX.TabIndex = 80
        Me.NOTEBOX.Text = App.Lookup.LookupTables2.GetText(393197357)
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(328, 152)
        Me.CheckBox4.Name = Global.Messages.StringTables.GetString(1577521103)
        Me.CheckBox4.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox4.TabIndex = 79
        Me.CheckBox4.Text = App.Lookup.LookupTables2.GetText(393196081)
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(264, 184)
        Me.Panel2.Name = Global.Messages.StringTables.GetString(1577520391)
        Me.Panel2.Size = New System.Drawing.Size(48, 32)
        Me.Panel2.TabIndex = 71
        '
        'MANAGERNAMEBOX
        '
        Me.MANAGERNAMEBOX.Location = New System.Drawing.Point(288, 192)
        Me.MANAGERNAMEBOX.Name = App.Lookup.LookupTables7.GetString(393196495)
        Me.MANAGERNAMEBOX.Size = New System.Drawing.Size(8, 20)
        Me.MANAGERNAMEBOX.TabIndex = 78
        Me.MANAGERNAMEBOX.Text = App.Lookup.Lexicon.GetString(393197374)
        '
        'ASSIGNEDTOBOX
        '
        Me.ASSIGNEDTOBOX.Location = New System.Drawing.Point(296, 192)
        Me.ASSIGNEDTOBOX.Name = App.Lookup.LookupTables5.GetString(393196068)
        Me.ASSIGNEDTOBOX.Size = New System.Drawing.Size(8, 20)
        Me.ASSIGNEDTOBOX.TabIndex = 77
        Me.ASSIGNEDTOBOX.Text = App.Lookup.LookupTables4.GetString(393197363)
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(104, 152)
        Me.Panel3.Name = Global.Messages.StringTables.GetString(1577521020)
        Me.Panel3.Size = New System.Drawing.Size(48, 32)
        Me.Panel3.TabIndex = 76
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Enabled = False
        Me.ComboBox7.Location = New System.Drawing.Point(96, 224)
        Me.ComboBox7.Name = App.Lookup.Lexicon.GetString(393196189)
        Me.ComboBox7.Size = New System.Drawing.Size(208, 21)
        Me.ComboBox7.TabIndex = 75
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font(App.Lookup.LookupTables3.GetString(393197346), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(16, 224)
        Me.Button6.Name = App.Lookup.LookupTables.GetString(393197221)
        Me.Button6.Size = New System.Drawing.Size(72, 24)
        Me.Button6.TabIndex = 74
        Me.Button6.Text = App.Lookup.StringTable.GetString(393196142)
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font(App.Lookup.Lexicon.GetString(393197434), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(16, 192)
        Me.CheckBox3.Name = App.Lookup.LookupTables5.GetString(393196059)
        Me.CheckBox3.Size = New System.Drawing.Size(232, 24)
        Me.CheckBox3.TabIndex = 73
        Me.CheckBox3.Text = App.Lookup.Lexicon.GetString(393196188)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(112, 136)
        Me.Label14.Name = App.Lookup.LookupTables.GetString(393196100)
        Me.Label14.Size = New System.Drawing.Size(176, 16)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = App.Lookup.LookupTables3.GetString(393196091)
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font(Global.Messages.StringTables.GetString(1577521021), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(16, 104)
        Me.Button4.Name = App.Lookup.Lexicon.GetString(393197205)
        Me.Button4.Size = New System.Drawing.Size(88, 24)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = App.Lookup.LookupTables.GetString(393196219)
        '
        'PORTFOLIOCHANGEBOX
        '
        Me.PORTFOLIOCHANGEBOX.Location = New System.Drawing.Point(272, 192)
        Me.PORTFOLIOCHANGEBOX.Name = App.Lookup.LookupTables3.GetString(393196090)
        Me.PORTFOLIOCHANGEBOX.Size = New System.Drawing.Size(8, 20)
        Me.PORTFOLIOCHANGEBOX.TabIndex = 70
        Me.PORTFOLIOCHANGEBOX.Text = Global.Messages.StringTables.GetString(1577521140)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(48, 144)
        Me.Panel1.Name = App.Lookup.Lexicon.GetString(393197558)
        Me.Panel1.Size = New System.Drawing.Size(32, 32)
        Me.Panel1.TabIndex = 69
        '
        'STATUSCOLORBOX
        '
        Me.STATUSCOLORBOX.Location = New System.Drawing.Point(120, 160)
        Me.STATUSCOLORBOX.Name = Global.Messages.StringTables.GetString(1577520175)
        Me.STATUSCOLORBOX.Size = New System.Drawing.Size(8, 20)
        Me.STATUSCOLORBOX.TabIndex = 68
        Me.STATUSCOLORBOX.Text = App.Lookup.LookupTables7.GetString(393197369)
        '
        'STATUSTYPEBOX
        '
        Me.STATUSTYPEBOX.Location = New System.Drawing.Point(128, 160)
        Me.STATUSTYPEBOX.Name = App.Lookup.StringTable.GetString(393196141)
        Me.STATUSTYPEBOX.Size = New System.Drawing.Size(8, 20)
        Me.STATUSTYPEBOX.TabIndex = 67
        Me.STATUSTYPEBOX.Text = App.Lookup.LookupTables5.GetString(393197341)
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Yellow
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Font = New System.Drawing.Font(App.Lookup.LookupTables5.GetString(393197497), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(440, 112)
        Me.Button11.Name = App.Lookup.Lexicon.GetString(393196179)
        Me.Button11.Size = New System.Drawing.Size(96, 24)
        Me.Button11.TabIndex = 66
        Me.Button11.Text = App.Lookup.LookupTables.GetString(393196218)
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Yellow
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font(App.Lookup.LookupTables.GetString(393197437), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(192, 72)
        Me.Button9.Name = App.Lookup.LookupTables3.GetString(393197256)
        Me.Button9.Size = New System.Drawing.Size(80, 24)
        Me.Button9.TabIndex = 64
        Me.Button9.Text = App.Lookup.LookupTables7.GetString(393196494)
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Yellow
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font(App.Lookup.LookupTables7.GetString(393197395), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(104, 72)
        Me.Button8.Name = App.Lookup.LookupTables6.GetString(393197250)
        Me.Button8.Size = New System.Drawing.Size(72, 24)
        Me.Button8.TabIndex = 63
        Me.Button8.Text = App.Lookup.LookupTables2.GetText(393196080)
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(328, 16)
        Me.CheckBox1.Name = App.Lookup.LookupTables5.GetString(393197324)
        Me.CheckBox1.Size = New System.Drawing.Size(248, 24)
        Me.CheckBox1.TabIndex = 62
        Me.CheckBox1.Text = App.Lookup.Lexicon.GetString(393196178)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(504, 80)
        Me.Label13.Name = App.Lookup.LookupTables.GetString(393197143)
        Me.Label13.Size = New System.Drawing.Size(16, 24)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = App.Lookup.StringTable.GetString(393197358)
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SALESMANPERCENTAGEBOX
        '
        Me.SALESMANPERCENTAGEBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SALESMANPERCENTAGEBOX.Enabled = False
        Me.SALESMANPERCENTAGEBOX.Font = New System.Drawing.Font(App.Lookup.LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SALESMANPERCENTAGEBOX.Location = New System.Drawing.Point(456, 80)
        Me.SALESMANPERCENTAGEBOX.Name = App.Lookup.LookupTables.GetString(393196217)
        Me.SALESMANPERCENTAGEBOX.Size = New System.Drawing.Size(48, 22)
        Me.SALESMANPERCENTAGEBOX.TabIndex = 60
        Me.SALESMANPERCENTAGEBOX.Text = App.Lookup.StringTable.GetString(393197363)
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font(App.Lookup.LookupTables.GetString(393197437), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(328, 40)
        Me.Button5.Name = App.Lookup.LookupTables3.GetString(393196089)
        Me.Button5.Size = New System.Drawing.Size(72, 24)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = App.Lookup.LookupTables7.GetString(393196796)
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.Location = New System.Drawing.Point(408, 40)
        Me.ComboBox5.Name = App.Lookup.LookupTables5.GetString(393196527)
        Me.ComboBox5.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox5.TabIndex = 15
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Location = New System.Drawing.Point(112, 104)
        Me.ComboBox4.Name = App.Lookup.LookupTables5.GetString(393196058)
        Me.ComboBox4.Size = New System.Drawing.Size(192, 21)
        Me.ComboBox4.TabIndex = 13
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font(App.Lookup.LookupTables.GetString(393197437), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(16, 40)
        Me.Button3.Name = App.Lookup.StringTable.GetString(393197486)
        Me.Button3.Size = New System.Drawing.Size(72, 24)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = App.Lookup.LookupTables4.GetString(393196525)
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font(App.Lookup.StringTable.GetString(393197356), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(16, 16)
        Me.Button2.Name = App.Lookup.LookupTables4.GetString(393196177)
        Me.Button2.Size = New System.Drawing.Size(72, 24)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = Global.Messages.StringTables.GetString(1577520494)
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Location = New System.Drawing.Point(96, 40)
        Me.ComboBox3.Name = App.Lookup.LookupTables7.GetString(393196493)
        Me.ComboBox3.Size = New System.Drawing.Size(208, 21)
        Me.ComboBox3.TabIndex = 10
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Location = New System.Drawing.Point(96, 16)
        Me.ComboBox2.Name = App.Lookup.LookupTables7.GetString(393197008)
        Me.ComboBox2.Size = New System.Drawing.Size(208, 21)
        Me.ComboBox2.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font(App.Lookup.StringTable.GetString(393197356), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(328, 88)
        Me.Label16.Name = App.Lookup.LookupTables7.GetString(393196848)
        Me.Label16.Size = New System.Drawing.Size(120, 16)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = App.Lookup.Lexicon.GetString(393196177)
        '
        'CheckBox2
        '
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Font = New System.Drawing.Font(App.Lookup.Lexicon.GetString(393197434), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(24, 536)
        Me.CheckBox2.Name = App.Lookup.LookupTables5.GetString(393197377)
        Me.CheckBox2.Size = New System.Drawing.Size(320, 24)
        Me.CheckBox2.TabIndex = 104
        Me.CheckBox2.Text = App.Lookup.Lexicon.GetString(393196176)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(App.Lookup.LookupTables6.GetString(393197407)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(328, 592)
        Me.ImageButton2.Name = App.Lookup.LookupTables4.GetString(393197394)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(App.Lookup.LookupTables2.GetText(393197499)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(App.Lookup.Lexicon.GetString(393197376)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 106
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(App.Lookup.LookupTables5.GetString(393197432)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(216, 592)
        Me.ImageButton1.Name = App.Lookup.Lexicon.GetString(393197418)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(App.Lookup.LookupTables3.GetString(393197393)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(App.Lookup.StringTable.GetString(393197419)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 105
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'Timer2
        '
        Me.Timer2.Interval = 300
        '
        'Timer3
        '
        Me.Timer3.Interval = 300
        '
        'CheckBox5
        '
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Font = New System.Drawing.Font(App.Lookup.LookupTables4.GetString(393197433), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(24, 560)
        Me.CheckBox5.Name = App.Lookup.LookupTables6.GetString(393197559)
        Me.CheckBox5.Size = New System.Drawing.Size(392, 24)
        Me.CheckBox5.TabIndex = 107
        Me.CheckBox5.Text = App.Lookup.LookupTables4.GetString(393196176)
        '
        'DataContext
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(642, 632)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.MAKEPAYABLETOZIPBOX)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MAKEPAYABLETOSTATEBOX)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.MAKEPAYABLETOCITYBOX)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.MAKEPAYABLETOADDRESSBOX)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.MAKEPAYABLETONAMEBOX)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CONTINGENCYAMOUNTBOX)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = App.Lookup.LookupTables7.GetString(393196492)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Lookup.LookupTables3.GetString(393196088)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
