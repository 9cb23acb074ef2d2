Imports App.Text

Namespace CodeEntry2
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmploymentForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SPOUSEEMPLOYERSTATE As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SPOUSEEMPLOYERCITY As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SPOUSEEMPLOYERZIP As System.Windows.Forms.TextBox
    Friend WithEvents EMPLOYERZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents SPOUSEEMPLOYERADDRESS As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SPOUSEOCCUPATIONBOX As System.Windows.Forms.TextBox
    Friend WithEvents EMPLOYERSTATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents EMPLOYERCITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents OCCUPATION As System.Windows.Forms.TextBox
    Friend WithEvents EMPLOYERADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents EMPLOYERNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SPOUSENAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents WORKPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SPOUSEWORKPHONE As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SPOUSEEMPLOYERBOX As System.Windows.Forms.TextBox
    Friend WithEvents CURRENTLYEMPOYED As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EmploymentForm))
        Me.Label19 = New System.Windows.Forms.Label
        Me.EMPLOYERNAMEBOX = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.EMPLOYERADDRESSBOX = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.OCCUPATION = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.EMPLOYERCITYBOX = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.EMPLOYERSTATEBOX = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.EMPLOYERZIPBOX = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CURRENTLYEMPOYED = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.SPOUSENAMEBOX = New System.Windows.Forms.TextBox
        Me.SPOUSEEMPLOYERCITY = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.SPOUSEEMPLOYERZIP = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.SPOUSEEMPLOYERADDRESS = New System.Windows.Forms.TextBox
        Me.SPOUSEOCCUPATIONBOX = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.SPOUSEEMPLOYERBOX = New System.Windows.Forms.TextBox
        Me.SPOUSEEMPLOYERSTATE = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.SPOUSEWORKPHONE = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.WORKPHONEBOX = New System.Windows.Forms.TextBox
        Me.Button24 = New System.Windows.Forms.Button
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = LookupTables3.DecodeString(41962457)
        Me.Label19.Size = New System.Drawing.Size(1032, 32)
        Me.Label19.TabIndex = 249
        Me.Label19.Text = StringDecoder.GetString(41962461)
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EMPLOYERNAMEBOX
        '
        Me.EMPLOYERNAMEBOX.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMPLOYERNAMEBOX.Location = New System.Drawing.Point(104, 64)
        Me.EMPLOYERNAMEBOX.Name = LookupTables2.Decode(41962255)
        Me.EMPLOYERNAMEBOX.ReadOnly = True
        Me.EMPLOYERNAMEBOX.Size = New System.Drawing.Size(200, 22)
        Me.EMPLOYERNAMEBOX.TabIndex = 3
        Me.EMPLOYERNAMEBOX.Text = StringDecryptor2.GetString(41961846)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = LookupTables4.Decode(41961669)
        Me.Label2.Size = New System.Drawing.Size(88, 23)
        Me.Label2.TabIndex = 252
        Me.Label2.Text = StringDecoder2.GetString(41962280)
        '
        'EMPLOYERADDRESSBOX
        '
        Me.EMPLOYERADDRESSBOX.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMPLOYERADDRESSBOX.Location = New System.Drawing.Point(104, 96)
        Me.EMPLOYERADDRESSBOX.Name = StringDecoder3.DecodeString(41962451)
        Me.EMPLOYERADDRESSBOX.ReadOnly = True
        Me.EMPLOYERADDRESSBOX.Size = New System.Drawing.Size(200, 22)
        Me.EMPLOYERADDRESSBOX.TabIndex = 4
        Me.EMPLOYERADDRESSBOX.Text = LookupTables3.DecodeString(41961797)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 96)
        Me.Label1.Name = StringDecoder2.GetString(41961814)
        Me.Label1.Size = New System.Drawing.Size(88, 23)
        Me.Label1.TabIndex = 254
        Me.Label1.Text = LookupTables4.Decode(41961482)
        '
        'OCCUPATION
        '
        Me.OCCUPATION.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCCUPATION.Location = New System.Drawing.Point(104, 32)
        Me.OCCUPATION.Name = LookupTables2.Decode(41962262)
        Me.OCCUPATION.ReadOnly = True
        Me.OCCUPATION.Size = New System.Drawing.Size(200, 22)
        Me.OCCUPATION.TabIndex = 2
        Me.OCCUPATION.Text = StringDecryptor2.GetString(41961846)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 32)
        Me.Label3.Name = LookupTables4.Decode(41961821)
        Me.Label3.Size = New System.Drawing.Size(88, 23)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = StringDecryptor.DecryptString(41962434)
        '
        'EMPLOYERCITYBOX
        '
        Me.EMPLOYERCITYBOX.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMPLOYERCITYBOX.Location = New System.Drawing.Point(104, 128)
        Me.EMPLOYERCITYBOX.Name = LookupTables.Decode(41962251)
        Me.EMPLOYERCITYBOX.ReadOnly = True
        Me.EMPLOYERCITYBOX.Size = New System.Drawing.Size(200, 22)
        Me.EMPLOYERCITYBOX.TabIndex = 5
        Me.EMPLOYERCITYBOX.Text = LookupTables2.Decode(41961798)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 128)
        Me.Label4.Name = StringDecoder.GetString(41961731)
        Me.Label4.Size = New System.Drawing.Size(88, 23)
        Me.Label4.TabIndex = 258
        Me.Label4.Text = LookupTables.Decode(41961475)
        '
        'EMPLOYERSTATEBOX
        '
        Me.EMPLOYERSTATEBOX.Font = New System.Drawing.Font(LookupTables2.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMPLOYERSTATEBOX.Location = New System.Drawing.Point(104, 160)
        Me.EMPLOYERSTATEBOX.Name = StringDecoder3.DecodeString(41962460)
        Me.EMPLOYERSTATEBOX.ReadOnly = True
        Me.EMPLOYERSTATEBOX.Size = New System.Drawing.Size(200, 22)
        Me.EMPLOYERSTATEBOX.TabIndex = 6
        Me.EMPLOYERSTATEBOX.Text = LookupTables3.DecodeString(41961797)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 160)
        Me.Label5.Name = LookupTables2.Decode(41961738)
        Me.Label5.Size = New System.Drawing.Size(88, 23)
        Me.Label5.TabIndex = 260
        Me.Label5.Text = StringDecoder3.DecodeString(41962263)
        '
        'EMPLOYERZIPBOX
        '
        Me.EMPLOYERZIPBOX.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMPLOYERZIPBOX.Location = New System.Drawing.Point(104, 192)
        Me.EMPLOYERZIPBOX.Name = StringDecryptor2.GetString(41962362)
        Me.EMPLOYERZIPBOX.ReadOnly = True
        Me.EMPLOYERZIPBOX.Size = New System.Drawing.Size(104, 22)
        Me.EMPLOYERZIPBOX.TabIndex = 7
        Me.EMPLOYERZIPBOX.Text = StringDecoder.GetString(41961796)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 192)
        Me.Label6.Name = StringTable.Decode(41961758)
        Me.Label6.Size = New System.Drawing.Size(88, 23)
        Me.Label6.TabIndex = 262
        Me.Label6.Text = StringDecryptor.DecryptString(41961595)
        '
        'CURRENTLYEMPOYED
        '
        Me.CURRENTLYEMPOYED.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CURRENTLYEMPOYED.Location = New System.Drawing.Point(160, 224)
        Me.CURRENTLYEMPOYED.Name = StringDecoder2.GetString(41962441)
        Me.CURRENTLYEMPOYED.ReadOnly = True
        Me.CURRENTLYEMPOYED.Size = New System.Drawing.Size(144, 22)
        Me.CURRENTLYEMPOYED.TabIndex = 8
        Me.CURRENTLYEMPOYED.Text = StringDecryptor.DecryptString(41961799)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 224)
        Me.Label7.Name = LookupTables4.Decode(41961472)
        Me.Label7.Size = New System.Drawing.Size(144, 23)
        Me.Label7.TabIndex = 266
        Me.Label7.Text = LookupTables2.Decode(41962263)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EMPLOYERCITYBOX)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.EMPLOYERZIPBOX)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.EMPLOYERADDRESSBOX)
        Me.GroupBox1.Controls.Add(Me.OCCUPATION)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.CURRENTLYEMPOYED)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.EMPLOYERNAMEBOX)
        Me.GroupBox1.Controls.Add(Me.EMPLOYERSTATEBOX)
        Me.GroupBox1.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox1.Name = StringDecoder3.DecodeString(41962461)
        Me.GroupBox1.Size = New System.Drawing.Size(320, 280)
        Me.GroupBox1.TabIndex = 267
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.Decode(41962285)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.SPOUSENAMEBOX)
        Me.GroupBox2.Controls.Add(Me.SPOUSEEMPLOYERCITY)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.SPOUSEEMPLOYERZIP)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.SPOUSEEMPLOYERADDRESS)
        Me.GroupBox2.Controls.Add(Me.SPOUSEOCCUPATIONBOX)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.SPOUSEEMPLOYERBOX)
        Me.GroupBox2.Controls.Add(Me.SPOUSEEMPLOYERSTATE)
        Me.GroupBox2.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(344, 48)
        Me.GroupBox2.Name = StringDecoder2.GetString(41962442)
        Me.GroupBox2.Size = New System.Drawing.Size(320, 280)
        Me.GroupBox2.TabIndex = 268
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = LookupTables2.Decode(41962256)
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 32)
        Me.Label16.Name = StringDecryptor2.GetString(41962363)
        Me.Label16.Size = New System.Drawing.Size(88, 23)
        Me.Label16.TabIndex = 276
        Me.Label16.Text = LookupTables3.DecodeString(41962288)
        '
        'SPOUSENAMEBOX
        '
        Me.SPOUSENAMEBOX.Font = New System.Drawing.Font(StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPOUSENAMEBOX.Location = New System.Drawing.Point(104, 32)
        Me.SPOUSENAMEBOX.Name = StringDecoder.GetString(41962462)
        Me.SPOUSENAMEBOX.ReadOnly = True
        Me.SPOUSENAMEBOX.Size = New System.Drawing.Size(200, 22)
        Me.SPOUSENAMEBOX.TabIndex = 275
        Me.SPOUSENAMEBOX.Text = StringDecoder.GetString(41961796)
        '
        'SPOUSEEMPLOYERCITY
        '
        Me.SPOUSEEMPLOYERCITY.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961813), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPOUSEEMPLOYERCITY.Location = New System.Drawing.Point(104, 160)
        Me.SPOUSEEMPLOYERCITY.Name = LookupTables2.Decode(41962257)
        Me.SPOUSEEMPLOYERCITY.ReadOnly = True
        Me.SPOUSEEMPLOYERCITY.Size = New System.Drawing.Size(200, 22)
        Me.SPOUSEEMPLOYERCITY.TabIndex = 12
        Me.SPOUSEEMPLOYERCITY.Text = StringDecoder2.GetString(41961792)
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 64)
        Me.Label8.Name = StringDecryptor.DecryptString(41961760)
        Me.Label8.Size = New System.Drawing.Size(88, 23)
        Me.Label8.TabIndex = 268
        Me.Label8.Text = StringTable.Decode(41962286)
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 160)
        Me.Label9.Name = StringDecoder2.GetString(41962443)
        Me.Label9.Size = New System.Drawing.Size(88, 23)
        Me.Label9.TabIndex = 270
        Me.Label9.Text = LookupTables4.Decode(41961738)
        '
        'SPOUSEEMPLOYERZIP
        '
        Me.SPOUSEEMPLOYERZIP.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPOUSEEMPLOYERZIP.Location = New System.Drawing.Point(104, 224)
        Me.SPOUSEEMPLOYERZIP.Name = StringDecryptor.DecryptString(41962435)
        Me.SPOUSEEMPLOYERZIP.ReadOnly = True
        Me.SPOUSEEMPLOYERZIP.Size = New System.Drawing.Size(104, 22)
        Me.SPOUSEEMPLOYERZIP.TabIndex = 14
        Me.SPOUSEEMPLOYERZIP.Text = StringDecoder2.GetString(41961792)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 224)
        Me.Label10.Name = StringDecryptor2.GetString(41961549)
        Me.Label10.Size = New System.Drawing.Size(88, 23)
        Me.Label10.TabIndex = 274
        Me.Label10.Text = LookupTables3.DecodeString(41961777)
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 128)
        Me.Label11.Name = LookupTables2.Decode(41961748)
        Me.Label11.Size = New System.Drawing.Size(88, 23)
        Me.Label11.TabIndex = 266
        Me.Label11.Text = StringDecoder3.DecodeString(41962301)
        '
        'SPOUSEEMPLOYERADDRESS
        '
        Me.SPOUSEEMPLOYERADDRESS.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPOUSEEMPLOYERADDRESS.Location = New System.Drawing.Point(104, 128)
        Me.SPOUSEEMPLOYERADDRESS.Name = StringDecryptor2.GetString(41962244)
        Me.SPOUSEEMPLOYERADDRESS.ReadOnly = True
        Me.SPOUSEEMPLOYERADDRESS.Size = New System.Drawing.Size(200, 22)
        Me.SPOUSEEMPLOYERADDRESS.TabIndex = 11
        Me.SPOUSEEMPLOYERADDRESS.Text = StringDecryptor.DecryptString(41961799)
        '
        'SPOUSEOCCUPATIONBOX
        '
        Me.SPOUSEOCCUPATIONBOX.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPOUSEOCCUPATIONBOX.Location = New System.Drawing.Point(104, 64)
        Me.SPOUSEOCCUPATIONBOX.Name = LookupTables3.DecodeString(41962458)
        Me.SPOUSEOCCUPATIONBOX.ReadOnly = True
        Me.SPOUSEOCCUPATIONBOX.Size = New System.Drawing.Size(200, 22)
        Me.SPOUSEOCCUPATIONBOX.TabIndex = 9
        Me.SPOUSEOCCUPATIONBOX.Text = StringTable.Decode(41961797)
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 192)
        Me.Label12.Name = StringDecoder2.GetString(41961492)
        Me.Label12.Size = New System.Drawing.Size(88, 23)
        Me.Label12.TabIndex = 272
        Me.Label12.Text = LookupTables4.Decode(41961478)
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 96)
        Me.Label13.Name = StringTable.Decode(41962271)
        Me.Label13.Size = New System.Drawing.Size(88, 23)
        Me.Label13.TabIndex = 264
        Me.Label13.Text = StringDecryptor.DecryptString(41962444)
        '
        'SPOUSEEMPLOYERBOX
        '
        Me.SPOUSEEMPLOYERBOX.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPOUSEEMPLOYERBOX.Location = New System.Drawing.Point(104, 96)
        Me.SPOUSEEMPLOYERBOX.Name = LookupTables3.DecodeString(41962459)
        Me.SPOUSEEMPLOYERBOX.ReadOnly = True
        Me.SPOUSEEMPLOYERBOX.Size = New System.Drawing.Size(200, 22)
        Me.SPOUSEEMPLOYERBOX.TabIndex = 10
        Me.SPOUSEEMPLOYERBOX.Text = StringTable.Decode(41961797)
        '
        'SPOUSEEMPLOYERSTATE
        '
        Me.SPOUSEEMPLOYERSTATE.Font = New System.Drawing.Font(LookupTables.Decode(41961807), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPOUSEEMPLOYERSTATE.Location = New System.Drawing.Point(104, 192)
        Me.SPOUSEEMPLOYERSTATE.Name = StringDecoder.GetString(41962463)
        Me.SPOUSEEMPLOYERSTATE.ReadOnly = True
        Me.SPOUSEEMPLOYERSTATE.Size = New System.Drawing.Size(200, 22)
        Me.SPOUSEEMPLOYERSTATE.TabIndex = 13
        Me.SPOUSEEMPLOYERSTATE.Text = StringDecryptor2.GetString(41961846)
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(912, 80)
        Me.Button5.Name = LookupTables3.DecodeString(41961917)
        Me.Button5.Size = New System.Drawing.Size(96, 32)
        Me.Button5.TabIndex = 308
        Me.Button5.Text = StringDecryptor2.GetString(41962245)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.SPOUSEWORKPHONE)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.WORKPHONEBOX)
        Me.GroupBox3.Controls.Add(Me.Button24)
        Me.GroupBox3.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(688, 136)
        Me.GroupBox3.Name = LookupTables4.Decode(41962251)
        Me.GroupBox3.Size = New System.Drawing.Size(320, 192)
        Me.GroupBox3.TabIndex = 309
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = StringDecoder3.DecodeString(41962462)
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Image = CType(resources.GetObject(StringDecryptor2.GetString(41961531)), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(264, 96)
        Me.Button1.Name = StringTable.Decode(41961864)
        Me.Button1.Size = New System.Drawing.Size(24, 23)
        Me.Button1.TabIndex = 311
        Me.ToolTip1.SetToolTip(Me.Button1, StringDecoder.GetString(41962456))
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(24, 96)
        Me.Label15.Name = StringDecoder3.DecodeString(41962463)
        Me.Label15.Size = New System.Drawing.Size(136, 23)
        Me.Label15.TabIndex = 272
        Me.Label15.Text = StringDecryptor.DecryptString(41962445)
        '
        'SPOUSEWORKPHONE
        '
        Me.SPOUSEWORKPHONE.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPOUSEWORKPHONE.Location = New System.Drawing.Point(160, 96)
        Me.SPOUSEWORKPHONE.Name = LookupTables.Decode(41961726)
        Me.SPOUSEWORKPHONE.ReadOnly = True
        Me.SPOUSEWORKPHONE.Size = New System.Drawing.Size(104, 26)
        Me.SPOUSEWORKPHONE.TabIndex = 17
        Me.SPOUSEWORKPHONE.Text = StringTable.Decode(41961797)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(24, 64)
        Me.Label14.Name = LookupTables.Decode(41962258)
        Me.Label14.Size = New System.Drawing.Size(88, 23)
        Me.Label14.TabIndex = 270
        Me.Label14.Text = StringDecoder.GetString(41961873)
        '
        'WORKPHONEBOX
        '
        Me.WORKPHONEBOX.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WORKPHONEBOX.Location = New System.Drawing.Point(112, 64)
        Me.WORKPHONEBOX.Name = StringDecoder2.GetString(41962452)
        Me.WORKPHONEBOX.ReadOnly = True
        Me.WORKPHONEBOX.Size = New System.Drawing.Size(152, 26)
        Me.WORKPHONEBOX.TabIndex = 16
        Me.WORKPHONEBOX.Text = LookupTables.Decode(41961839)
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Transparent
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Image = CType(resources.GetObject(StringDecoder3.DecodeString(41962456)), System.Drawing.Image)
        Me.Button24.Location = New System.Drawing.Point(264, 64)
        Me.Button24.Name = StringDecoder2.GetString(41962453)
        Me.Button24.Size = New System.Drawing.Size(24, 23)
        Me.Button24.TabIndex = 310
        Me.ToolTip1.SetToolTip(Me.Button24, StringTable.Decode(41962287))
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(StringDecoder.GetString(41961729)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(912, 40)
        Me.ImageButton1.Name = LookupTables3.DecodeString(41961748)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(StringTable.Decode(41961843)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(StringDecoder3.DecodeString(41961845)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 310
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EmploymentForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1022, 368)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label19)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(0, 415)
        Me.Name = LookupTables2.Decode(41962254)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
