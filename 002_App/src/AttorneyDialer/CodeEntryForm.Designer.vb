Imports App.Text

Namespace AttorneyDialer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CodeEntryForm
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CodeEntryForm))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(144, 32)
        Me.Label3.Name = LookupTables3.DecodeString(41961751)
        Me.Label3.Size = New System.Drawing.Size(8, 24)
        Me.Label3.TabIndex = 228
        Me.Label3.Text = StringDecoder3.DecodeString(41961968)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 32)
        Me.Label1.Name = StringDecryptor.DecryptString(41961748)
        Me.Label1.Size = New System.Drawing.Size(8, 24)
        Me.Label1.TabIndex = 227
        Me.Label1.Text = StringDecoder2.GetString(41961595)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(-24, 32)
        Me.Label2.Name = StringDecoder3.DecodeString(41961581)
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = LookupTables2.Decode(41962385)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(216, 24)
        Me.Label5.Name = LookupTables.Decode(41961813)
        Me.Label5.Size = New System.Drawing.Size(16, 24)
        Me.Label5.TabIndex = 225
        Me.Label5.Text = StringDecoder.GetString(41961842)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(160, 24)
        Me.Label4.Name = StringDecryptor2.GetString(41961780)
        Me.Label4.Size = New System.Drawing.Size(16, 24)
        Me.Label4.TabIndex = 224
        Me.Label4.Text = LookupTables3.DecodeString(41961744)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(232, 32)
        Me.TextBox3.MaxLength = 4
        Me.TextBox3.Name = StringDecryptor.DecryptString(41961728)
        Me.TextBox3.Size = New System.Drawing.Size(32, 20)
        Me.TextBox3.TabIndex = 223
        Me.TextBox3.Text = StringTable.Decode(41961797)
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(176, 32)
        Me.TextBox2.MaxLength = 3
        Me.TextBox2.Name = LookupTables.Decode(41961728)
        Me.TextBox2.Size = New System.Drawing.Size(32, 20)
        Me.TextBox2.TabIndex = 222
        Me.TextBox2.Text = StringDecoder.GetString(41961796)
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(112, 32)
        Me.TextBox1.MaxLength = 4
        Me.TextBox1.Name = LookupTables4.Decode(41961809)
        Me.TextBox1.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1.TabIndex = 221
        Me.TextBox1.Text = StringDecoder2.GetString(41961792)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(StringTable.Decode(41961746)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(160, 88)
        Me.ImageButton2.Name = LookupTables2.Decode(41961834)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(StringDecoder2.GetString(41961853)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(LookupTables.Decode(41961855)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton2.TabIndex = 416
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(LookupTables4.Decode(41961840)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(48, 88)
        Me.ImageButton1.Name = LookupTables3.DecodeString(41961748)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(StringTable.Decode(41961843)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(StringDecoder3.DecodeString(41961845)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton1.TabIndex = 415
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CodeEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 136)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = StringTable.Decode(41962420)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringDecryptor2.GetString(41962382)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
