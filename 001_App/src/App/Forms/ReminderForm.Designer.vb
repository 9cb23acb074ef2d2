Namespace App.Forms
Partial Class ReminderForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReminderForm))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PAYMENTREMINDERLETTERBOX = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.REMINDERBOX = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CALLBACKSDAYSBOX = New System.Windows.Forms.TextBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.BACKUPBOX = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.BROKENPROMISELETTERBOX = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ImageButton2 = New VbPowerPack.ImageButton()
        Me.ImageButton1 = New VbPowerPack.ImageButton()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.PAYMENTREMINDERLETTERBOX)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Controls.Add(Me.REMINDERBOX)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 264)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(344, 264)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ارسال كتب المتابعة"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 24)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "المدة بين الاشعارات لذلك العميل"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(144, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(184, 24)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "5"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PAYMENTREMINDERLETTERBOX
        '
        Me.PAYMENTREMINDERLETTERBOX.Enabled = False
        Me.PAYMENTREMINDERLETTERBOX.Location = New System.Drawing.Point(104, 80)
        Me.PAYMENTREMINDERLETTERBOX.Name = "PAYMENTREMINDERLETTERBOX"
        Me.PAYMENTREMINDERLETTERBOX.Size = New System.Drawing.Size(32, 20)
        Me.PAYMENTREMINDERLETTERBOX.TabIndex = 2
        Me.PAYMENTREMINDERLETTERBOX.Text = "5"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(16, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 24)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "اشعار بعد"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(312, 24)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Text = "ارسال كتب قبل معاد الدفع"
        '
        'REMINDERBOX
        '
        Me.REMINDERBOX.Enabled = False
        Me.REMINDERBOX.Location = New System.Drawing.Point(144, 128)
        Me.REMINDERBOX.Name = "REMINDERBOX"
        Me.REMINDERBOX.ReadOnly = True
        Me.REMINDERBOX.Size = New System.Drawing.Size(176, 20)
        Me.REMINDERBOX.TabIndex = 12
        Me.REMINDERBOX.Text = "...."
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button11.Enabled = False
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Location = New System.Drawing.Point(200, 152)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(56, 24)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "تصفح"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton4)
        Me.GroupBox7.Controls.Add(Me.RadioButton3)
        Me.GroupBox7.Controls.Add(Me.RadioButton2)
        Me.GroupBox7.Controls.Add(Me.RadioButton1)
        Me.GroupBox7.Controls.Add(Me.ComboBox4)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.ComboBox5)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Location = New System.Drawing.Point(376, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(312, 232)
        Me.GroupBox7.TabIndex = 21
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "الوقت والتكرار"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(8, 168)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(280, 24)
        Me.RadioButton4.TabIndex = 14
        Me.RadioButton4.Text = "التكرار الشهري  في يوم معين كل"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(8, 104)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(280, 24)
        Me.RadioButton3.TabIndex = 13
        Me.RadioButton3.Text = "التكرار شهري في يوم معين كل"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(272, 24)
        Me.RadioButton2.TabIndex = 12
        Me.RadioButton2.Text = "التكرار المحدد"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(272, 24)
        Me.RadioButton1.TabIndex = 11
        Me.RadioButton1.Text = "خلال اليوم"
        '
        'ComboBox4
        '
        Me.ComboBox4.Enabled = False
        Me.ComboBox4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.ComboBox4.Location = New System.Drawing.Point(96, 80)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox4.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(184, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 16)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "الاختيار/الايام"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox5
        '
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.Items.AddRange(New Object() {"السبت", "الاحد", "الاثنين", "الثلاثاء", "الاربعاء", "الخميس", "الجمعة"})
        Me.ComboBox5.Location = New System.Drawing.Point(80, 128)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox5.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "الاختيار/ام"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(144, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 16)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "الساعات/الثواني"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 16)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "ابدأ التكرار كل"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(168, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(136, 16)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "الساعات/الثواني"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.CALLBACKSDAYSBOX)
        Me.GroupBox8.Controls.Add(Me.CheckBox14)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(344, 64)
        Me.GroupBox8.TabIndex = 22
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "الاشعارات"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(224, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 24)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "المدة بين الاشعارات لذلك العميل"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CALLBACKSDAYSBOX
        '
        Me.CALLBACKSDAYSBOX.Enabled = False
        Me.CALLBACKSDAYSBOX.Location = New System.Drawing.Point(184, 24)
        Me.CALLBACKSDAYSBOX.Name = "CALLBACKSDAYSBOX"
        Me.CALLBACKSDAYSBOX.Size = New System.Drawing.Size(32, 20)
        Me.CALLBACKSDAYSBOX.TabIndex = 1
        Me.CALLBACKSDAYSBOX.Text = "5"
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(8, 24)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(176, 24)
        Me.CheckBox14.TabIndex = 0
        Me.CheckBox14.Text = "الاشعار قبل معاد الدفع ب"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button13)
        Me.GroupBox9.Controls.Add(Me.BACKUPBOX)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.CheckBox15)
        Me.GroupBox9.Location = New System.Drawing.Point(376, 264)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(312, 176)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "نسخ احتياطي"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button13.Enabled = False
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Location = New System.Drawing.Point(192, 104)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(48, 24)
        Me.Button13.TabIndex = 5
        Me.Button13.Text = "تصفح"
        '
        'BACKUPBOX
        '
        Me.BACKUPBOX.Enabled = False
        Me.BACKUPBOX.Location = New System.Drawing.Point(152, 80)
        Me.BACKUPBOX.Name = "BACKUPBOX"
        Me.BACKUPBOX.ReadOnly = True
        Me.BACKUPBOX.Size = New System.Drawing.Size(136, 20)
        Me.BACKUPBOX.TabIndex = 4
        Me.BACKUPBOX.Text = "...."
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(16, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(144, 24)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "مسار النسخ الاحتياطي"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(216, 24)
        Me.CheckBox15.TabIndex = 0
        Me.CheckBox15.Text = "تفعيل النسخ الاحتياطي"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.BROKENPROMISELETTERBOX)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.CheckBox9)
        Me.GroupBox5.Controls.Add(Me.CheckBox10)
        Me.GroupBox5.Controls.Add(Me.Button12)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 88)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(344, 152)
        Me.GroupBox5.TabIndex = 19
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "المخصص"
        '
        'BROKENPROMISELETTERBOX
        '
        Me.BROKENPROMISELETTERBOX.Location = New System.Drawing.Point(136, 96)
        Me.BROKENPROMISELETTERBOX.Name = "BROKENPROMISELETTERBOX"
        Me.BROKENPROMISELETTERBOX.ReadOnly = True
        Me.BROKENPROMISELETTERBOX.Size = New System.Drawing.Size(200, 20)
        Me.BROKENPROMISELETTERBOX.TabIndex = 3
        Me.BROKENPROMISELETTERBOX.Text = "اختر ملف"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 24)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "مسار الكتاب"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(8, 64)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(280, 24)
        Me.CheckBox9.TabIndex = 1
        Me.CheckBox9.Text = "ارسال اشعار باستخدام ملف نصي"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(312, 24)
        Me.CheckBox10.TabIndex = 0
        Me.CheckBox10.Text = "تفعيل"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button12.Enabled = False
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Location = New System.Drawing.Point(208, 120)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(56, 24)
        Me.Button12.TabIndex = 4
        Me.Button12.Text = "تصفح"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(240, 560)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton2.TabIndex = 205
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(360, 560)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton1.TabIndex = 204
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Preference2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(704, 606)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Preference2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "الاعدادات"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CALLBACKSDAYSBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents BACKUPBOX As System.Windows.Forms.TextBox
    Friend WithEvents REMINDERBOX As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents PAYMENTREMINDERLETTERBOX As System.Windows.Forms.TextBox
    Friend WithEvents BROKENPROMISELETTERBOX As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
End Class
End Namespace
