Imports App.Text

Namespace App.Placeholder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryDialog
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EntryDialog))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(176, 32)
        Me.Label3.Name = LookupTables.Decode(41961757)
        Me.Label3.Size = New System.Drawing.Size(8, 24)
        Me.Label3.TabIndex = 180
        Me.Label3.Text = StringTable.Decode(41962494)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(128, 32)
        Me.Label1.Name = StringDecoder.GetString(41961849)
        Me.Label1.Size = New System.Drawing.Size(8, 24)
        Me.Label1.TabIndex = 179
        Me.Label1.Text = StringDecryptor.DecryptString(41962402)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 32)
        Me.Label2.Name = LookupTables3.DecodeString(41961774)
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 178
        Me.Label2.Text = StringDecryptor2.GetString(41962457)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(248, 24)
        Me.Label5.Name = LookupTables2.Decode(41961738)
        Me.Label5.Size = New System.Drawing.Size(16, 24)
        Me.Label5.TabIndex = 177
        Me.Label5.Text = StringDecoder3.DecodeString(41961854)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(192, 24)
        Me.Label4.Name = LookupTables4.Decode(41961966)
        Me.Label4.Size = New System.Drawing.Size(16, 24)
        Me.Label4.TabIndex = 176
        Me.Label4.Text = StringDecoder2.GetString(41961850)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(264, 32)
        Me.TextBox3.MaxLength = 4
        Me.TextBox3.Name = StringDecoder.GetString(41962423)
        Me.TextBox3.Size = New System.Drawing.Size(32, 20)
        Me.TextBox3.TabIndex = 175
        Me.TextBox3.Text = LookupTables.Decode(41961839)
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(208, 32)
        Me.TextBox2.MaxLength = 3
        Me.TextBox2.Name = LookupTables2.Decode(41961853)
        Me.TextBox2.Size = New System.Drawing.Size(32, 20)
        Me.TextBox2.TabIndex = 174
        Me.TextBox2.Text = StringDecoder3.DecodeString(41961823)
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(144, 32)
        Me.TextBox1.MaxLength = 4
        Me.TextBox1.Name = LookupTables3.DecodeString(41961758)
        Me.TextBox1.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1.TabIndex = 173
        Me.TextBox1.Text = StringDecryptor2.GetString(41961846)
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(96, 72)
        Me.CheckBox1.Name = LookupTables.Decode(41961528)
        Me.CheckBox1.Size = New System.Drawing.Size(160, 40)
        Me.CheckBox1.TabIndex = 185
        Me.CheckBox1.Text = LookupTables4.Decode(41962466)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(StringDecryptor.DecryptString(41961842)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(160, 120)
        Me.ImageButton2.Name = StringDecoder3.DecodeString(41961841)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(LookupTables4.Decode(41961845)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(StringDecoder.GetString(41961844)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton2.TabIndex = 442
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(StringDecoder2.GetString(41961815)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(48, 120)
        Me.ImageButton1.Name = StringDecryptor2.GetString(41961815)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(StringDecryptor.DecryptString(41961803)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(LookupTables2.Decode(41961807)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton1.TabIndex = 441
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EntryDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(314, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = LookupTables2.Decode(41962477)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.Decode(41962495)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
