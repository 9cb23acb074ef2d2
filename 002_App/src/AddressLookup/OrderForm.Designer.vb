Namespace AddressLookup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrderForm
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

    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents editPHONENUMBER As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents lblPHONENUMBER As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(OrderForm))
        Me.lblPHONENUMBER = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.editPHONENUMBER = New System.Windows.Forms.TextBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPHONENUMBER
        '
        Me.lblPHONENUMBER.Font = New System.Drawing.Font(App.Text.StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPHONENUMBER.Location = New System.Drawing.Point(88, 40)
        Me.lblPHONENUMBER.Name = App.Text.LookupTables2.Decode(41961860)
        Me.lblPHONENUMBER.Size = New System.Drawing.Size(120, 23)
        Me.lblPHONENUMBER.TabIndex = 61
        Me.lblPHONENUMBER.Text = App.Text.LookupTables4.Decode(41961978)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton11)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton9)
        Me.GroupBox1.Font = New System.Drawing.Font(App.Text.LookupTables.Decode(41961853), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 80)
        Me.GroupBox1.Name = App.Text.StringDecryptor2.GetString(41961981)
        Me.GroupBox1.Size = New System.Drawing.Size(216, 200)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = App.Text.StringDecryptor2.GetString(41961872)
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(128, 56)
        Me.RadioButton11.Name = App.Text.StringTable.Decode(41961865)
        Me.RadioButton11.Size = New System.Drawing.Size(80, 24)
        Me.RadioButton11.TabIndex = 6
        Me.RadioButton11.Text = App.Text.StringDecoder.GetString(41961869)
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(80, 152)
        Me.TextBox1.Name = App.Text.StringDecoder3.DecodeString(41961852)
        Me.TextBox1.Size = New System.Drawing.Size(128, 26)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.Text = App.Text.StringDecoder.GetString(41961796)
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(8, 152)
        Me.RadioButton5.Name = App.Text.LookupTables2.Decode(41961861)
        Me.RadioButton5.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = App.Text.LookupTables3.DecodeString(41961897)
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(8, 120)
        Me.RadioButton4.Name = App.Text.StringDecoder.GetString(41961870)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = App.Text.StringDecoder2.GetString(41961879)
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(8, 88)
        Me.RadioButton3.Name = App.Text.StringDecoder3.DecodeString(41961887)
        Me.RadioButton3.Size = New System.Drawing.Size(128, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = App.Text.StringDecoder.GetString(41961871)
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton2.Name = App.Text.StringDecoder2.GetString(41961872)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = App.Text.StringDecoder3.DecodeString(41961880)
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton1.Name = App.Text.StringDecoder3.DecodeString(41961812)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = App.Text.StringDecoder3.DecodeString(41961881)
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(128, 24)
        Me.RadioButton9.Name = App.Text.StringDecoder2.GetString(41961873)
        Me.RadioButton9.Size = New System.Drawing.Size(80, 24)
        Me.RadioButton9.TabIndex = 3
        Me.RadioButton9.Text = App.Text.StringTable.Decode(41961866)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton12)
        Me.GroupBox2.Controls.Add(Me.RadioButton10)
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Font = New System.Drawing.Font(App.Text.StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(233, 80)
        Me.GroupBox2.Name = App.Text.LookupTables3.DecodeString(41961922)
        Me.GroupBox2.Size = New System.Drawing.Size(216, 200)
        Me.GroupBox2.TabIndex = 64
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = App.Text.LookupTables3.DecodeString(41961981)
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(16, 120)
        Me.RadioButton12.Name = App.Text.LookupTables2.Decode(41961862)
        Me.RadioButton12.Size = New System.Drawing.Size(136, 24)
        Me.RadioButton12.TabIndex = 7
        Me.RadioButton12.Text = App.Text.LookupTables.Decode(41961874)
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(16, 152)
        Me.RadioButton10.Name = App.Text.StringDecryptor2.GetString(41961873)
        Me.RadioButton10.Size = New System.Drawing.Size(64, 24)
        Me.RadioButton10.TabIndex = 4
        Me.RadioButton10.Text = App.Text.StringDecoder2.GetString(41961874)
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(16, 88)
        Me.RadioButton8.Name = App.Text.StringDecryptor2.GetString(41961874)
        Me.RadioButton8.Size = New System.Drawing.Size(152, 24)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.Text = App.Text.LookupTables2.Decode(41961863)
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton7.Name = App.Text.StringDecoder.GetString(41961864)
        Me.RadioButton7.Size = New System.Drawing.Size(144, 24)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.Text = App.Text.StringDecryptor.DecryptString(41961859)
        '
        'RadioButton6
        '
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton6.Name = App.Text.LookupTables.Decode(41961875)
        Me.RadioButton6.Size = New System.Drawing.Size(160, 24)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = App.Text.LookupTables2.Decode(41961856)
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(88, 152)
        Me.TextBox2.Name = App.Text.StringDecryptor2.GetString(41961875)
        Me.TextBox2.Size = New System.Drawing.Size(120, 26)
        Me.TextBox2.TabIndex = 6
        Me.TextBox2.Text = App.Text.StringDecoder2.GetString(41961792)
        '
        'editPHONENUMBER
        '
        Me.editPHONENUMBER.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editPHONENUMBER.Location = New System.Drawing.Point(216, 40)
        Me.editPHONENUMBER.Name = App.Text.LookupTables3.DecodeString(41961898)
        Me.editPHONENUMBER.Size = New System.Drawing.Size(160, 20)
        Me.editPHONENUMBER.TabIndex = 62
        Me.editPHONENUMBER.TabStop = False
        Me.editPHONENUMBER.Text = App.Text.StringTable.Decode(41961797)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(App.Text.StringDecoder.GetString(41961835)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(232, 312)
        Me.ImageButton2.Name = App.Text.LookupTables.Decode(41961847)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(App.Text.LookupTables3.DecodeString(41961739)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(App.Text.StringTable.Decode(41961842)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 406
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(App.Text.StringDecryptor2.GetString(41961736)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(120, 312)
        Me.ImageButton1.Name = App.Text.StringTable.Decode(41961796)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(App.Text.StringDecoder3.DecodeString(41961797)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(App.Text.LookupTables4.Decode(41961796)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 405
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'OrderForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(456, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.editPHONENUMBER)
        Me.Controls.Add(Me.lblPHONENUMBER)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = App.Text.StringTable.Decode(41961867)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Text.StringDecryptor2.GetString(41961884)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
