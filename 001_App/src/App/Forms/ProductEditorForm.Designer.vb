Namespace App.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductEditorForm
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

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProductEditorForm))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.STYLE6 = New System.Windows.Forms.TextBox
        Me.STYLE5 = New System.Windows.Forms.TextBox
        Me.STYLE4 = New System.Windows.Forms.TextBox
        Me.STYLE3 = New System.Windows.Forms.TextBox
        Me.STYLE2 = New System.Windows.Forms.TextBox
        Me.SIZE6 = New System.Windows.Forms.TextBox
        Me.SIZE5 = New System.Windows.Forms.TextBox
        Me.SIZE4 = New System.Windows.Forms.TextBox
        Me.SIZE3 = New System.Windows.Forms.TextBox
        Me.SIZE2 = New System.Windows.Forms.TextBox
        Me.FONT6 = New System.Windows.Forms.TextBox
        Me.FONT5 = New System.Windows.Forms.TextBox
        Me.FONT4 = New System.Windows.Forms.TextBox
        Me.FONT3 = New System.Windows.Forms.TextBox
        Me.FONT2 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.STYLE1 = New System.Windows.Forms.TextBox
        Me.SIZE1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.FONT1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.HEADER6 = New System.Windows.Forms.TextBox
        Me.HEADER5 = New System.Windows.Forms.TextBox
        Me.HEADER4 = New System.Windows.Forms.TextBox
        Me.HEADER3 = New System.Windows.Forms.TextBox
        Me.HEADER2 = New System.Windows.Forms.TextBox
        Me.HEADER1 = New System.Windows.Forms.TextBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.STYLE6)
        Me.GroupBox2.Controls.Add(Me.STYLE5)
        Me.GroupBox2.Controls.Add(Me.STYLE4)
        Me.GroupBox2.Controls.Add(Me.STYLE3)
        Me.GroupBox2.Controls.Add(Me.STYLE2)
        Me.GroupBox2.Controls.Add(Me.SIZE6)
        Me.GroupBox2.Controls.Add(Me.SIZE5)
        Me.GroupBox2.Controls.Add(Me.SIZE4)
        Me.GroupBox2.Controls.Add(Me.SIZE3)
        Me.GroupBox2.Controls.Add(Me.SIZE2)
        Me.GroupBox2.Controls.Add(Me.FONT6)
        Me.GroupBox2.Controls.Add(Me.FONT5)
        Me.GroupBox2.Controls.Add(Me.FONT4)
        Me.GroupBox2.Controls.Add(Me.FONT3)
        Me.GroupBox2.Controls.Add(Me.FONT2)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.STYLE1)
        Me.GroupBox2.Controls.Add(Me.SIZE1)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.FONT1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.HEADER6)
        Me.GroupBox2.Controls.Add(Me.HEADER5)
        Me.GroupBox2.Controls.Add(Me.HEADER4)
        Me.GroupBox2.Controls.Add(Me.HEADER3)
        Me.GroupBox2.Controls.Add(Me.HEADER2)
        Me.GroupBox2.Controls.Add(Me.HEADER1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(664, 320)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Yellow
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Location = New System.Drawing.Point(600, 216)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(48, 24)
        Me.Button12.TabIndex = 132
        Me.Button12.Text = ""
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Yellow
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Location = New System.Drawing.Point(600, 184)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(48, 24)
        Me.Button11.TabIndex = 131
        Me.Button11.Text = ""
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Yellow
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Location = New System.Drawing.Point(600, 152)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(48, 24)
        Me.Button10.TabIndex = 130
        Me.Button10.Text = ""
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Yellow
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Location = New System.Drawing.Point(600, 120)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(48, 24)
        Me.Button9.TabIndex = 129
        Me.Button9.Text = ""
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Yellow
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Location = New System.Drawing.Point(600, 88)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(48, 24)
        Me.Button8.TabIndex = 128
        Me.Button8.Text = ""
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(600, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 24)
        Me.Button1.TabIndex = 127
        Me.Button1.Text = ""
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(40, 272)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(272, 24)
        Me.CheckBox2.TabIndex = 126
        Me.CheckBox2.Text = ""
        '
        'STYLE6
        '
        Me.STYLE6.Location = New System.Drawing.Point(464, 216)
        Me.STYLE6.Name = "STYLE6"
        Me.STYLE6.ReadOnly = True
        Me.STYLE6.Size = New System.Drawing.Size(72, 20)
        Me.STYLE6.TabIndex = 125
        Me.STYLE6.Text = ""
        '
        'STYLE5
        '
        Me.STYLE5.Location = New System.Drawing.Point(464, 184)
        Me.STYLE5.Name = "STYLE5"
        Me.STYLE5.ReadOnly = True
        Me.STYLE5.Size = New System.Drawing.Size(72, 20)
        Me.STYLE5.TabIndex = 124
        Me.STYLE5.Text = ""
        '
        'STYLE4
        '
        Me.STYLE4.Location = New System.Drawing.Point(464, 152)
        Me.STYLE4.Name = "STYLE4"
        Me.STYLE4.ReadOnly = True
        Me.STYLE4.Size = New System.Drawing.Size(72, 20)
        Me.STYLE4.TabIndex = 123
        Me.STYLE4.Text = ""
        '
        'STYLE3
        '
        Me.STYLE3.Location = New System.Drawing.Point(464, 120)
        Me.STYLE3.Name = "STYLE3"
        Me.STYLE3.ReadOnly = True
        Me.STYLE3.Size = New System.Drawing.Size(72, 20)
        Me.STYLE3.TabIndex = 122
        Me.STYLE3.Text = ""
        '
        'STYLE2
        '
        Me.STYLE2.Location = New System.Drawing.Point(464, 88)
        Me.STYLE2.Name = "STYLE2"
        Me.STYLE2.ReadOnly = True
        Me.STYLE2.Size = New System.Drawing.Size(72, 20)
        Me.STYLE2.TabIndex = 121
        Me.STYLE2.Text = ""
        '
        'SIZE6
        '
        Me.SIZE6.Location = New System.Drawing.Point(384, 216)
        Me.SIZE6.Name = "SIZE6"
        Me.SIZE6.ReadOnly = True
        Me.SIZE6.Size = New System.Drawing.Size(72, 20)
        Me.SIZE6.TabIndex = 120
        Me.SIZE6.Text = ""
        '
        'SIZE5
        '
        Me.SIZE5.Location = New System.Drawing.Point(384, 184)
        Me.SIZE5.Name = "SIZE5"
        Me.SIZE5.ReadOnly = True
        Me.SIZE5.Size = New System.Drawing.Size(72, 20)
        Me.SIZE5.TabIndex = 119
        Me.SIZE5.Text = ""
        '
        'SIZE4
        '
        Me.SIZE4.Location = New System.Drawing.Point(384, 152)
        Me.SIZE4.Name = "SIZE4"
        Me.SIZE4.ReadOnly = True
        Me.SIZE4.Size = New System.Drawing.Size(72, 20)
        Me.SIZE4.TabIndex = 118
        Me.SIZE4.Text = ""
        '
        'SIZE3
        '
        Me.SIZE3.Location = New System.Drawing.Point(384, 120)
        Me.SIZE3.Name = "SIZE3"
        Me.SIZE3.ReadOnly = True
        Me.SIZE3.Size = New System.Drawing.Size(72, 20)
        Me.SIZE3.TabIndex = 117
        Me.SIZE3.Text = ""
        '
        'SIZE2
        '
        Me.SIZE2.Location = New System.Drawing.Point(384, 88)
        Me.SIZE2.Name = "SIZE2"
        Me.SIZE2.ReadOnly = True
        Me.SIZE2.Size = New System.Drawing.Size(72, 20)
        Me.SIZE2.TabIndex = 116
        Me.SIZE2.Text = ""
        '
        'FONT6
        '
        Me.FONT6.Location = New System.Drawing.Point(272, 216)
        Me.FONT6.Name = "FONT6"
        Me.FONT6.ReadOnly = True
        Me.FONT6.Size = New System.Drawing.Size(104, 20)
        Me.FONT6.TabIndex = 115
        Me.FONT6.Text = ""
        '
        'FONT5
        '
        Me.FONT5.Location = New System.Drawing.Point(272, 184)
        Me.FONT5.Name = "FONT5"
        Me.FONT5.ReadOnly = True
        Me.FONT5.Size = New System.Drawing.Size(104, 20)
        Me.FONT5.TabIndex = 114
        Me.FONT5.Text = ""
        '
        'FONT4
        '
        Me.FONT4.Location = New System.Drawing.Point(272, 152)
        Me.FONT4.Name = "FONT4"
        Me.FONT4.ReadOnly = True
        Me.FONT4.Size = New System.Drawing.Size(104, 20)
        Me.FONT4.TabIndex = 113
        Me.FONT4.Text = ""
        '
        'FONT3
        '
        Me.FONT3.Location = New System.Drawing.Point(272, 120)
        Me.FONT3.Name = "FONT3"
        Me.FONT3.ReadOnly = True
        Me.FONT3.Size = New System.Drawing.Size(104, 20)
        Me.FONT3.TabIndex = 112
        Me.FONT3.Text = ""
        '
        'FONT2
        '
        Me.FONT2.Location = New System.Drawing.Point(272, 88)
        Me.FONT2.Name = "FONT2"
        Me.FONT2.ReadOnly = True
        Me.FONT2.Size = New System.Drawing.Size(104, 20)
        Me.FONT2.TabIndex = 111
        Me.FONT2.Text = ""
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(544, 216)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 24)
        Me.Button7.TabIndex = 110
        Me.Button7.Text = ""
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Location = New System.Drawing.Point(544, 184)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 24)
        Me.Button6.TabIndex = 109
        Me.Button6.Text = ""
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Location = New System.Drawing.Point(544, 152)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 24)
        Me.Button5.TabIndex = 108
        Me.Button5.Text = ""
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(544, 120)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 24)
        Me.Button4.TabIndex = 107
        Me.Button4.Text = ""
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(544, 88)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 24)
        Me.Button3.TabIndex = 106
        Me.Button3.Text = ""
        '
        'STYLE1
        '
        Me.STYLE1.Location = New System.Drawing.Point(464, 56)
        Me.STYLE1.Name = "STYLE1"
        Me.STYLE1.ReadOnly = True
        Me.STYLE1.Size = New System.Drawing.Size(72, 20)
        Me.STYLE1.TabIndex = 105
        Me.STYLE1.Text = ""
        '
        'SIZE1
        '
        Me.SIZE1.Location = New System.Drawing.Point(384, 56)
        Me.SIZE1.Name = "SIZE1"
        Me.SIZE1.ReadOnly = True
        Me.SIZE1.Size = New System.Drawing.Size(72, 20)
        Me.SIZE1.TabIndex = 104
        Me.SIZE1.Text = ""
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(544, 56)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 24)
        Me.Button2.TabIndex = 103
        Me.Button2.Text = ""
        '
        'FONT1
        '
        Me.FONT1.Location = New System.Drawing.Point(272, 56)
        Me.FONT1.Name = "FONT1"
        Me.FONT1.ReadOnly = True
        Me.FONT1.Size = New System.Drawing.Size(104, 20)
        Me.FONT1.TabIndex = 102
        Me.FONT1.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(464, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 101
        Me.Label8.Text = ""
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(384, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(272, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 99
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(80, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 16)
        Me.Label11.TabIndex = 98
        Me.Label11.Text = ""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HEADER6
        '
        Me.HEADER6.Location = New System.Drawing.Point(40, 216)
        Me.HEADER6.Name = "HEADER6"
        Me.HEADER6.Size = New System.Drawing.Size(224, 20)
        Me.HEADER6.TabIndex = 97
        Me.HEADER6.Text = ""
        '
        'HEADER5
        '
        Me.HEADER5.Location = New System.Drawing.Point(40, 184)
        Me.HEADER5.Name = "HEADER5"
        Me.HEADER5.Size = New System.Drawing.Size(224, 20)
        Me.HEADER5.TabIndex = 96
        Me.HEADER5.Text = ""
        '
        'HEADER4
        '
        Me.HEADER4.Location = New System.Drawing.Point(40, 152)
        Me.HEADER4.Name = "HEADER4"
        Me.HEADER4.Size = New System.Drawing.Size(224, 20)
        Me.HEADER4.TabIndex = 95
        Me.HEADER4.Text = ""
        '
        'HEADER3
        '
        Me.HEADER3.Location = New System.Drawing.Point(40, 120)
        Me.HEADER3.Name = "HEADER3"
        Me.HEADER3.Size = New System.Drawing.Size(224, 20)
        Me.HEADER3.TabIndex = 94
        Me.HEADER3.Text = ""
        '
        'HEADER2
        '
        Me.HEADER2.Location = New System.Drawing.Point(40, 88)
        Me.HEADER2.Name = "HEADER2"
        Me.HEADER2.Size = New System.Drawing.Size(224, 20)
        Me.HEADER2.TabIndex = 93
        Me.HEADER2.Text = ""
        '
        'HEADER1
        '
        Me.HEADER1.Location = New System.Drawing.Point(40, 56)
        Me.HEADER1.Name = "HEADER1"
        Me.HEADER1.Size = New System.Drawing.Size(224, 20)
        Me.HEADER1.TabIndex = 92
        Me.HEADER1.Text = ""
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(232, 368)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 203
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(352, 368)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 202
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ProductEditorForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(682, 414)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ProductEditorForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FONT1 As System.Windows.Forms.TextBox
    Friend WithEvents FONT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FONT3 As System.Windows.Forms.TextBox
    Friend WithEvents FONT4 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents FONT5 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents HEADER1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FONT6 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents HEADER2 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE1 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE6 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents STYLE5 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE4 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents STYLE3 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents STYLE2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents STYLE1 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER3 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SIZE6 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER4 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SIZE5 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE4 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER5 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents SIZE2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SIZE3 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER6 As System.Windows.Forms.TextBox
End Class
End Namespace
