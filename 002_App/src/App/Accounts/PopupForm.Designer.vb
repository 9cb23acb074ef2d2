Namespace App.Accounts
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PopupForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (Me.components Is Nothing) Then
                Me.components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Caption5 As System.Windows.Forms.Label
    Friend WithEvents Value3 As System.Windows.Forms.TextBox
    Friend WithEvents Caption9 As System.Windows.Forms.Label
    Friend WithEvents Value4 As System.Windows.Forms.TextBox
    Friend WithEvents Caption10 As System.Windows.Forms.Label
    Friend WithEvents Value2 As System.Windows.Forms.TextBox
    Friend WithEvents Caption3 As System.Windows.Forms.Label
    Friend WithEvents Value1 As System.Windows.Forms.TextBox
    Friend WithEvents Caption8 As System.Windows.Forms.Label
    Friend WithEvents Caption2 As System.Windows.Forms.Label
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents Value10 As System.Windows.Forms.TextBox
    Friend WithEvents Value9 As System.Windows.Forms.TextBox
    Friend WithEvents Value8 As System.Windows.Forms.TextBox
    Friend WithEvents Value7 As System.Windows.Forms.TextBox
    Friend WithEvents Value5 As System.Windows.Forms.TextBox
    Friend WithEvents Caption4 As System.Windows.Forms.Label
    Friend WithEvents Caption1 As System.Windows.Forms.Label
    Friend WithEvents Caption7 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PopupForm))
        Me.Value10 = New System.Windows.Forms.TextBox()
        Me.Value9 = New System.Windows.Forms.TextBox()
        Me.Value8 = New System.Windows.Forms.TextBox()
        Me.Value7 = New System.Windows.Forms.TextBox()
        Me.Value5 = New System.Windows.Forms.TextBox()
        Me.Value4 = New System.Windows.Forms.TextBox()
        Me.Caption10 = New System.Windows.Forms.Label()
        Me.Caption9 = New System.Windows.Forms.Label()
        Me.Caption8 = New System.Windows.Forms.Label()
        Me.Caption7 = New System.Windows.Forms.Label()
        Me.Caption5 = New System.Windows.Forms.Label()
        Me.Caption4 = New System.Windows.Forms.Label()
        Me.Value3 = New System.Windows.Forms.TextBox()
        Me.Caption3 = New System.Windows.Forms.Label()
        Me.Value2 = New System.Windows.Forms.TextBox()
        Me.Caption2 = New System.Windows.Forms.Label()
        Me.Value1 = New System.Windows.Forms.TextBox()
        Me.Caption1 = New System.Windows.Forms.Label()
        Me.OkButton = New VbPowerPack.ImageButton()
        Me.SuspendLayout()
        '
        'Value10
        '
        Me.Value10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Value10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value10.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961796), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value10.Location = New System.Drawing.Point(237, 240)
        Me.Value10.Name = App.Text.StringDecoder.GetString(41962474)
        Me.Value10.ReadOnly = True
        Me.Value10.Size = New System.Drawing.Size(200, 23)
        Me.Value10.TabIndex = 54
        Me.Value10.TabStop = False
        Me.Value10.Text = App.Text.StringTable.Decode(41961797)
        '
        'Value9
        '
        Me.Value9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Value9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value9.Font = New System.Drawing.Font(App.Text.LookupTables4.Decode(41961847), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value9.Location = New System.Drawing.Point(237, 216)
        Me.Value9.Name = App.Text.LookupTables2.Decode(41962284)
        Me.Value9.ReadOnly = True
        Me.Value9.Size = New System.Drawing.Size(200, 23)
        Me.Value9.TabIndex = 53
        Me.Value9.TabStop = False
        Me.Value9.Text = App.Text.StringDecoder.GetString(41961796)
        '
        'Value8
        '
        Me.Value8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Value8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value8.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961854), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value8.Location = New System.Drawing.Point(237, 192)
        Me.Value8.Name = App.Text.LookupTables3.DecodeString(41962483)
        Me.Value8.ReadOnly = True
        Me.Value8.Size = New System.Drawing.Size(200, 23)
        Me.Value8.TabIndex = 52
        Me.Value8.TabStop = False
        Me.Value8.Text = App.Text.LookupTables2.Decode(41961798)
        '
        'Value7
        '
        Me.Value7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Value7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value7.Font = New System.Drawing.Font(App.Text.LookupTables.Decode(41961853), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value7.Location = New System.Drawing.Point(237, 168)
        Me.Value7.Name = App.Text.LookupTables4.Decode(41961481)
        Me.Value7.ReadOnly = True
        Me.Value7.Size = New System.Drawing.Size(200, 23)
        Me.Value7.TabIndex = 51
        Me.Value7.TabStop = False
        Me.Value7.Text = App.Text.LookupTables3.DecodeString(41961797)
        '
        'Value5
        '
        Me.Value5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Value5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value5.Font = New System.Drawing.Font(App.Text.StringDecoder3.DecodeString(41961743), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value5.Location = New System.Drawing.Point(165, 120)
        Me.Value5.Name = App.Text.LookupTables2.Decode(41961474)
        Me.Value5.ReadOnly = True
        Me.Value5.Size = New System.Drawing.Size(272, 23)
        Me.Value5.TabIndex = 50
        Me.Value5.TabStop = False
        Me.Value5.Text = App.Text.StringDecoder.GetString(41961796)
        '
        'Value4
        '
        Me.Value4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Value4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value4.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961854), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value4.Location = New System.Drawing.Point(165, 96)
        Me.Value4.Name = App.Text.StringTable.Decode(41961567)
        Me.Value4.ReadOnly = True
        Me.Value4.Size = New System.Drawing.Size(272, 23)
        Me.Value4.TabIndex = 49
        Me.Value4.TabStop = False
        Me.Value4.Text = App.Text.StringDecoder2.GetString(41961792)
        '
        'Caption10
        '
        Me.Caption10.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption10.Location = New System.Drawing.Point(69, 240)
        Me.Caption10.Name = App.Text.StringTable.Decode(41962302)
        Me.Caption10.Size = New System.Drawing.Size(168, 24)
        Me.Caption10.TabIndex = 48
        Me.Caption10.Text = App.Text.StringDecryptor.DecryptString(41962456)
        '
        'Caption9
        '
        Me.Caption9.Font = New System.Drawing.Font(App.Text.StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption9.Location = New System.Drawing.Point(69, 216)
        Me.Caption9.Name = App.Text.LookupTables.Decode(41962285)
        Me.Caption9.Size = New System.Drawing.Size(168, 24)
        Me.Caption9.TabIndex = 47
        Me.Caption9.Text = App.Text.StringDecoder.GetString(41962475)
        '
        'Caption8
        '
        Me.Caption8.Font = New System.Drawing.Font(App.Text.StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption8.Location = New System.Drawing.Point(69, 192)
        Me.Caption8.Name = App.Text.LookupTables2.Decode(41961740)
        Me.Caption8.Size = New System.Drawing.Size(160, 24)
        Me.Caption8.TabIndex = 46
        Me.Caption8.Text = App.Text.StringDecoder3.DecodeString(41962484)
        '
        'Caption7
        '
        Me.Caption7.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption7.Location = New System.Drawing.Point(69, 168)
        Me.Caption7.Name = App.Text.StringDecryptor2.GetString(41962256)
        Me.Caption7.Size = New System.Drawing.Size(160, 24)
        Me.Caption7.TabIndex = 45
        Me.Caption7.Text = App.Text.LookupTables3.DecodeString(41962492)
        '
        'Caption5
        '
        Me.Caption5.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption5.Location = New System.Drawing.Point(69, 120)
        Me.Caption5.Name = App.Text.StringDecoder.GetString(41961847)
        Me.Caption5.Size = New System.Drawing.Size(88, 24)
        Me.Caption5.TabIndex = 44
        Me.Caption5.Text = App.Text.LookupTables3.DecodeString(41962493)
        '
        'Caption4
        '
        Me.Caption4.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption4.Location = New System.Drawing.Point(69, 96)
        Me.Caption4.Name = App.Text.StringDecoder.GetString(41961731)
        Me.Caption4.Size = New System.Drawing.Size(88, 24)
        Me.Caption4.TabIndex = 43
        Me.Caption4.Text = App.Text.LookupTables3.DecodeString(41962494)
        '
        'Value3
        '
        Me.Value3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Value3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value3.Font = New System.Drawing.Font(App.Text.StringDecoder3.DecodeString(41961743), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value3.Location = New System.Drawing.Point(165, 72)
        Me.Value3.Name = App.Text.LookupTables2.Decode(41962285)
        Me.Value3.ReadOnly = True
        Me.Value3.Size = New System.Drawing.Size(272, 23)
        Me.Value3.TabIndex = 42
        Me.Value3.TabStop = False
        Me.Value3.Text = App.Text.StringDecoder.GetString(41961796)
        '
        'Caption3
        '
        Me.Caption3.Font = New System.Drawing.Font(App.Text.StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption3.Location = New System.Drawing.Point(69, 72)
        Me.Caption3.Name = App.Text.StringDecoder2.GetString(41961731)
        Me.Caption3.Size = New System.Drawing.Size(88, 24)
        Me.Caption3.TabIndex = 41
        Me.Caption3.Text = App.Text.StringDecoder.GetString(41962484)
        '
        'Value2
        '
        Me.Value2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Value2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value2.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961854), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value2.Location = New System.Drawing.Point(165, 48)
        Me.Value2.Name = App.Text.StringTable.Decode(41961811)
        Me.Value2.ReadOnly = True
        Me.Value2.Size = New System.Drawing.Size(272, 23)
        Me.Value2.TabIndex = 40
        Me.Value2.TabStop = False
        Me.Value2.Text = App.Text.StringDecoder2.GetString(41961792)
        '
        'Caption2
        '
        Me.Caption2.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption2.Location = New System.Drawing.Point(69, 48)
        Me.Caption2.Name = App.Text.StringDecoder3.DecodeString(41961581)
        Me.Caption2.Size = New System.Drawing.Size(88, 24)
        Me.Caption2.TabIndex = 39
        Me.Caption2.Text = App.Text.StringDecoder2.GetString(41962459)
        '
        'Value1
        '
        Me.Value1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Value1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Value1.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961796), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value1.Location = New System.Drawing.Point(165, 24)
        Me.Value1.Name = App.Text.StringDecryptor2.GetString(41961764)
        Me.Value1.ReadOnly = True
        Me.Value1.Size = New System.Drawing.Size(272, 23)
        Me.Value1.TabIndex = 38
        Me.Value1.TabStop = False
        Me.Value1.Text = App.Text.StringDecoder3.DecodeString(41961823)
        '
        'Caption1
        '
        Me.Caption1.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption1.Location = New System.Drawing.Point(69, 24)
        Me.Caption1.Name = App.Text.StringDecryptor.DecryptString(41961748)
        Me.Caption1.Size = New System.Drawing.Size(48, 24)
        Me.Caption1.TabIndex = 37
        Me.Caption1.Text = App.Text.StringDecoder3.DecodeString(41962485)
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject(App.Text.StringDecryptor2.GetString(41961736)), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(208, 280)
        Me.OkButton.Name = App.Text.LookupTables3.DecodeString(41961748)
        Me.OkButton.NormalImage = CType(resources.GetObject(App.Text.StringTable.Decode(41961843)), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject(App.Text.StringDecoder3.DecodeString(41961845)), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.OkButton.TabIndex = 361
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PopupForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(506, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.Value10)
        Me.Controls.Add(Me.Value9)
        Me.Controls.Add(Me.Value8)
        Me.Controls.Add(Me.Value7)
        Me.Controls.Add(Me.Value5)
        Me.Controls.Add(Me.Value4)
        Me.Controls.Add(Me.Caption10)
        Me.Controls.Add(Me.Caption9)
        Me.Controls.Add(Me.Caption8)
        Me.Controls.Add(Me.Caption7)
        Me.Controls.Add(Me.Caption5)
        Me.Controls.Add(Me.Caption4)
        Me.Controls.Add(Me.Value3)
        Me.Controls.Add(Me.Caption3)
        Me.Controls.Add(Me.Value2)
        Me.Controls.Add(Me.Caption2)
        Me.Controls.Add(Me.Value1)
        Me.Controls.Add(Me.Caption1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = App.Text.LookupTables3.DecodeString(41962495)
        Me.Text = App.Text.LookupTables4.Decode(41961710)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
