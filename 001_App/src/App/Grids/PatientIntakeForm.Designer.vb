Namespace App.Grids
    Partial Public NotInheritable Class PatientIntakeForm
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

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        Friend WithEvents Button6 As System.Windows.Forms.Button
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label9 As System.Windows.Forms.Label
        Friend WithEvents Timer3 As System.Windows.Forms.Timer
        Friend WithEvents ADDRESS2BOX As System.Windows.Forms.TextBox
        Friend WithEvents CITYBOX As System.Windows.Forms.TextBox
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents STATEBOX As System.Windows.Forms.TextBox
        Friend WithEvents MIDDLENAMEBOX As System.Windows.Forms.TextBox
        Friend WithEvents Timer2 As System.Windows.Forms.Timer
        Friend WithEvents Timer1 As System.Windows.Forms.Timer
        Friend WithEvents DATEOFBIRTHBOX As System.Windows.Forms.TextBox
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label11 As System.Windows.Forms.Label
        Friend WithEvents ADDRESSBOX As System.Windows.Forms.TextBox
        Friend WithEvents Button3 As System.Windows.Forms.Button
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents ADDRESSPOINTSBOX As System.Windows.Forms.TextBox
        Friend WithEvents EXACTNAMEPOINTSBOX As System.Windows.Forms.TextBox
        Friend WithEvents LASTNAMEPOINTSBOX As System.Windows.Forms.TextBox
        Friend WithEvents Label10 As System.Windows.Forms.Label
        Friend WithEvents SOCIALSECURITYNUMBERPOINTSBOX As System.Windows.Forms.TextBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents PHONENUMBERPOINTSBOX As System.Windows.Forms.TextBox
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents DATEOFBIRTHPOINTSBOX As System.Windows.Forms.TextBox
        Friend WithEvents LASTNAMEBOX As System.Windows.Forms.TextBox
        Friend WithEvents PRIMARYPHONEBOX As System.Windows.Forms.TextBox
        Friend WithEvents MINIMUMPOINTSBOX As System.Windows.Forms.TextBox
        Friend WithEvents SOCIALSECURITYNUMBERBOX As System.Windows.Forms.TextBox
        Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
        Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents STARTTIMER As System.Windows.Forms.Timer
        Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
        Friend WithEvents FIRSTNAMEBOX As System.Windows.Forms.TextBox
        Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
        Friend WithEvents Label13 As System.Windows.Forms.Label
        Friend WithEvents FILENUMBERBOX As System.Windows.Forms.TextBox
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PatientIntakeForm))
            Me.Label1 = New System.Windows.Forms.Label
            Me.Label2 = New System.Windows.Forms.Label
            Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
            Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
            Me.DataGrid1 = New System.Windows.Forms.DataGrid
            Me.GroupBox1 = New System.Windows.Forms.GroupBox
            Me.MINIMUMPOINTSBOX = New System.Windows.Forms.TextBox
            Me.Label11 = New System.Windows.Forms.Label
            Me.Label10 = New System.Windows.Forms.Label
            Me.Label9 = New System.Windows.Forms.Label
            Me.Label8 = New System.Windows.Forms.Label
            Me.DATEOFBIRTHPOINTSBOX = New System.Windows.Forms.TextBox
            Me.PHONENUMBERPOINTSBOX = New System.Windows.Forms.TextBox
            Me.SOCIALSECURITYNUMBERPOINTSBOX = New System.Windows.Forms.TextBox
            Me.Label7 = New System.Windows.Forms.Label
            Me.Label6 = New System.Windows.Forms.Label
            Me.LASTNAMEPOINTSBOX = New System.Windows.Forms.TextBox
            Me.EXACTNAMEPOINTSBOX = New System.Windows.Forms.TextBox
            Me.Label5 = New System.Windows.Forms.Label
            Me.ADDRESSPOINTSBOX = New System.Windows.Forms.TextBox
            Me.Label4 = New System.Windows.Forms.Label
            Me.Label3 = New System.Windows.Forms.Label
            Me.Button3 = New System.Windows.Forms.Button
            Me.Button6 = New System.Windows.Forms.Button
            Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
            Me.ADDRESSBOX = New System.Windows.Forms.TextBox
            Me.CITYBOX = New System.Windows.Forms.TextBox
            Me.STATEBOX = New System.Windows.Forms.TextBox
            Me.ADDRESS2BOX = New System.Windows.Forms.TextBox
            Me.FIRSTNAMEBOX = New System.Windows.Forms.TextBox
            Me.MIDDLENAMEBOX = New System.Windows.Forms.TextBox
            Me.LASTNAMEBOX = New System.Windows.Forms.TextBox
            Me.SOCIALSECURITYNUMBERBOX = New System.Windows.Forms.TextBox
            Me.PRIMARYPHONEBOX = New System.Windows.Forms.TextBox
            Me.DATEOFBIRTHBOX = New System.Windows.Forms.TextBox
            Me.FILENUMBERBOX = New System.Windows.Forms.TextBox
            Me.Label13 = New System.Windows.Forms.Label
            Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
            Me.Panel1 = New System.Windows.Forms.Panel
            Me.CheckBox1 = New System.Windows.Forms.CheckBox
            Me.ImageButton1 = New VbPowerPack.ImageButton
            Me.STARTTIMER = New System.Windows.Forms.Timer(Me.components)
            CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupBox1.SuspendLayout()
            Me.SuspendLayout()
            '
            'Label1
            '
            Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1.Location = New System.Drawing.Point(0, 8)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(592, 32)
            Me.Label1.TabIndex = 1
            Me.Label1.Text = "Enter Processed Statements"
            Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Label2
            '
            Me.Label2.Location = New System.Drawing.Point(0, 48)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(592, 32)
            Me.Label2.TabIndex = 3
            Me.Label2.Text = "Processed Statement Summary"
            Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Timer1
            '
            Me.Timer1.Interval = 500
            '
            'Timer2
            '
            Me.Timer2.Interval = 500
            '
            'DataGrid1
            '
            Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.Control
            Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.DataGrid1.CaptionVisible = False
            Me.DataGrid1.DataMember = ""
            Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.DataGrid1.Location = New System.Drawing.Point(48, 88)
            Me.DataGrid1.Name = "DataGrid1"
            Me.DataGrid1.Size = New System.Drawing.Size(496, 152)
            Me.DataGrid1.TabIndex = 4
            Me.DataGrid1.TabStop = False
            '
            'GroupBox1
            '
            Me.GroupBox1.Controls.Add(Me.MINIMUMPOINTSBOX)
            Me.GroupBox1.Controls.Add(Me.Label11)
            Me.GroupBox1.Controls.Add(Me.Label10)
            Me.GroupBox1.Controls.Add(Me.Label9)
            Me.GroupBox1.Controls.Add(Me.Label8)
            Me.GroupBox1.Controls.Add(Me.DATEOFBIRTHPOINTSBOX)
            Me.GroupBox1.Controls.Add(Me.PHONENUMBERPOINTSBOX)
            Me.GroupBox1.Controls.Add(Me.SOCIALSECURITYNUMBERPOINTSBOX)
            Me.GroupBox1.Controls.Add(Me.Label7)
            Me.GroupBox1.Controls.Add(Me.Label6)
            Me.GroupBox1.Controls.Add(Me.LASTNAMEPOINTSBOX)
            Me.GroupBox1.Controls.Add(Me.EXACTNAMEPOINTSBOX)
            Me.GroupBox1.Controls.Add(Me.Label5)
            Me.GroupBox1.Controls.Add(Me.ADDRESSPOINTSBOX)
            Me.GroupBox1.Controls.Add(Me.Label4)
            Me.GroupBox1.Controls.Add(Me.Label3)
            Me.GroupBox1.Location = New System.Drawing.Point(48, 248)
            Me.GroupBox1.Name = "GroupBox1"
            Me.GroupBox1.Size = New System.Drawing.Size(496, 208)
            Me.GroupBox1.TabIndex = 5
            Me.GroupBox1.TabStop = False
            Me.GroupBox1.Text = "Name Search Points"
            '
            'MINIMUMPOINTSBOX
            '
            Me.MINIMUMPOINTSBOX.Location = New System.Drawing.Point(328, 176)
            Me.MINIMUMPOINTSBOX.MaxLength = 2
            Me.MINIMUMPOINTSBOX.Name = "MINIMUMPOINTSBOX"
            Me.MINIMUMPOINTSBOX.Size = New System.Drawing.Size(24, 20)
            Me.MINIMUMPOINTSBOX.TabIndex = 15
            Me.MINIMUMPOINTSBOX.TabStop = False
            Me.MINIMUMPOINTSBOX.Text = "0"
            '
            'Label11
            '
            Me.Label11.Location = New System.Drawing.Point(136, 176)
            Me.Label11.Name = "Label11"
            Me.Label11.Size = New System.Drawing.Size(192, 16)
            Me.Label11.TabIndex = 14
            Me.Label11.Text = "Social Security Number"
            '
            'Label10
            '
            Me.Label10.Location = New System.Drawing.Point(264, 104)
            Me.Label10.Name = "Label10"
            Me.Label10.Size = New System.Drawing.Size(88, 16)
            Me.Label10.TabIndex = 13
            Me.Label10.Text = "Phone Number"
            '
            'Label9
            '
            Me.Label9.Location = New System.Drawing.Point(264, 72)
            Me.Label9.Name = "Label9"
            Me.Label9.Size = New System.Drawing.Size(96, 16)
            Me.Label9.TabIndex = 12
            Me.Label9.Text = "Zip Code"
            '
            'Label8
            '
            Me.Label8.Location = New System.Drawing.Point(264, 40)
            Me.Label8.Name = "Label8"
            Me.Label8.Size = New System.Drawing.Size(128, 16)
            Me.Label8.TabIndex = 11
            Me.Label8.Text = "Date of Birth"
            '
            'DATEOFBIRTHPOINTSBOX
            '
            Me.DATEOFBIRTHPOINTSBOX.Location = New System.Drawing.Point(408, 104)
            Me.DATEOFBIRTHPOINTSBOX.MaxLength = 2
            Me.DATEOFBIRTHPOINTSBOX.Name = "DATEOFBIRTHPOINTSBOX"
            Me.DATEOFBIRTHPOINTSBOX.Size = New System.Drawing.Size(24, 20)
            Me.DATEOFBIRTHPOINTSBOX.TabIndex = 10
            Me.DATEOFBIRTHPOINTSBOX.TabStop = False
            Me.DATEOFBIRTHPOINTSBOX.Text = "0"
            '
            'PHONENUMBERPOINTSBOX
            '
            Me.PHONENUMBERPOINTSBOX.Location = New System.Drawing.Point(408, 72)
            Me.PHONENUMBERPOINTSBOX.MaxLength = 2
            Me.PHONENUMBERPOINTSBOX.Name = "PHONENUMBERPOINTSBOX"
            Me.PHONENUMBERPOINTSBOX.Size = New System.Drawing.Size(24, 20)
            Me.PHONENUMBERPOINTSBOX.TabIndex = 9
            Me.PHONENUMBERPOINTSBOX.TabStop = False
            Me.PHONENUMBERPOINTSBOX.Text = "10"
            '
            'SOCIALSECURITYNUMBERPOINTSBOX
            '
            Me.SOCIALSECURITYNUMBERPOINTSBOX.Location = New System.Drawing.Point(408, 40)
            Me.SOCIALSECURITYNUMBERPOINTSBOX.MaxLength = 2
            Me.SOCIALSECURITYNUMBERPOINTSBOX.Name = "SOCIALSECURITYNUMBERPOINTSBOX"
            Me.SOCIALSECURITYNUMBERPOINTSBOX.Size = New System.Drawing.Size(24, 20)
            Me.SOCIALSECURITYNUMBERPOINTSBOX.TabIndex = 8
            Me.SOCIALSECURITYNUMBERPOINTSBOX.TabStop = False
            Me.SOCIALSECURITYNUMBERPOINTSBOX.Text = "10"
            '
            'Label7
            '
            Me.Label7.Location = New System.Drawing.Point(400, 16)
            Me.Label7.Name = "Label7"
            Me.Label7.Size = New System.Drawing.Size(40, 16)
            Me.Label7.TabIndex = 7
            Me.Label7.Text = "Points"
            '
            'Label6
            '
            Me.Label6.Location = New System.Drawing.Point(48, 104)
            Me.Label6.Name = "Label6"
            Me.Label6.Size = New System.Drawing.Size(72, 16)
            Me.Label6.TabIndex = 6
            Me.Label6.Text = "Exact Name"
            '
            'LASTNAMEPOINTSBOX
            '
            Me.LASTNAMEPOINTSBOX.Location = New System.Drawing.Point(152, 104)
            Me.LASTNAMEPOINTSBOX.MaxLength = 2
            Me.LASTNAMEPOINTSBOX.Name = "LASTNAMEPOINTSBOX"
            Me.LASTNAMEPOINTSBOX.Size = New System.Drawing.Size(24, 20)
            Me.LASTNAMEPOINTSBOX.TabIndex = 5
            Me.LASTNAMEPOINTSBOX.TabStop = False
            Me.LASTNAMEPOINTSBOX.Text = "20"
            '
            'EXACTNAMEPOINTSBOX
            '
            Me.EXACTNAMEPOINTSBOX.Location = New System.Drawing.Point(152, 72)
            Me.EXACTNAMEPOINTSBOX.MaxLength = 2
            Me.EXACTNAMEPOINTSBOX.Name = "EXACTNAMEPOINTSBOX"
            Me.EXACTNAMEPOINTSBOX.Size = New System.Drawing.Size(24, 20)
            Me.EXACTNAMEPOINTSBOX.TabIndex = 4
            Me.EXACTNAMEPOINTSBOX.TabStop = False
            Me.EXACTNAMEPOINTSBOX.Text = "10"
            '
            'Label5
            '
            Me.Label5.Location = New System.Drawing.Point(48, 72)
            Me.Label5.Name = "Label5"
            Me.Label5.Size = New System.Drawing.Size(72, 16)
            Me.Label5.TabIndex = 3
            Me.Label5.Text = "Last Name"
            '
            'ADDRESSPOINTSBOX
            '
            Me.ADDRESSPOINTSBOX.Location = New System.Drawing.Point(152, 40)
            Me.ADDRESSPOINTSBOX.MaxLength = 2
            Me.ADDRESSPOINTSBOX.Name = "ADDRESSPOINTSBOX"
            Me.ADDRESSPOINTSBOX.Size = New System.Drawing.Size(24, 20)
            Me.ADDRESSPOINTSBOX.TabIndex = 2
            Me.ADDRESSPOINTSBOX.TabStop = False
            Me.ADDRESSPOINTSBOX.Text = "10"
            '
            'Label4
            '
            Me.Label4.Location = New System.Drawing.Point(48, 40)
            Me.Label4.Name = "Label4"
            Me.Label4.Size = New System.Drawing.Size(64, 16)
            Me.Label4.TabIndex = 1
            Me.Label4.Text = "Last Name"
            '
            'Label3
            '
            Me.Label3.Location = New System.Drawing.Point(144, 16)
            Me.Label3.Name = "Label3"
            Me.Label3.Size = New System.Drawing.Size(40, 16)
            Me.Label3.TabIndex = 0
            Me.Label3.Text = "Points"
            '
            'Button3
            '
            Me.Button3.BackColor = System.Drawing.Color.WhiteSmoke
            Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button3.Font = New System.Drawing.Font("Garamond", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button3.Location = New System.Drawing.Point(304, 496)
            Me.Button3.Name = "Button3"
            Me.Button3.Size = New System.Drawing.Size(104, 40)
            Me.Button3.TabIndex = 233
            Me.Button3.Text = "Search Again"
            '
            'Button6
            '
            Me.Button6.BackColor = System.Drawing.Color.Fuchsia
            Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button6.Font = New System.Drawing.Font("clas9", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button6.Location = New System.Drawing.Point(200, 496)
            Me.Button6.Name = "Button6"
            Me.Button6.Size = New System.Drawing.Size(88, 40)
            Me.Button6.TabIndex = 232
            Me.Button6.Text = "Continue Search"
            '
            'ProgressBar1
            '
            Me.ProgressBar1.Location = New System.Drawing.Point(0, 592)
            Me.ProgressBar1.Name = "ProgressBar1"
            Me.ProgressBar1.Size = New System.Drawing.Size(600, 24)
            Me.ProgressBar1.TabIndex = 234
            '
            'ADDRESSBOX
            '
            Me.ADDRESSBOX.Location = New System.Drawing.Point(16, 528)
            Me.ADDRESSBOX.Name = "ADDRESSBOX"
            Me.ADDRESSBOX.Size = New System.Drawing.Size(8, 20)
            Me.ADDRESSBOX.TabIndex = 235
            Me.ADDRESSBOX.Text = ""
            '
            'CITYBOX
            '
            Me.CITYBOX.Location = New System.Drawing.Point(24, 528)
            Me.CITYBOX.Name = "CITYBOX"
            Me.CITYBOX.Size = New System.Drawing.Size(8, 20)
            Me.CITYBOX.TabIndex = 236
            Me.CITYBOX.Text = "0"
            '
            'STATEBOX
            '
            Me.STATEBOX.Location = New System.Drawing.Point(32, 528)
            Me.STATEBOX.Name = "STATEBOX"
            Me.STATEBOX.Size = New System.Drawing.Size(8, 20)
            Me.STATEBOX.TabIndex = 237
            Me.STATEBOX.Text = "."
            '
            'ADDRESS2BOX
            '
            Me.ADDRESS2BOX.Location = New System.Drawing.Point(40, 528)
            Me.ADDRESS2BOX.Name = "ADDRESS2BOX"
            Me.ADDRESS2BOX.Size = New System.Drawing.Size(8, 20)
            Me.ADDRESS2BOX.TabIndex = 238
            Me.ADDRESS2BOX.Text = "0"
            '
            'FIRSTNAMEBOX
            '
            Me.FIRSTNAMEBOX.Location = New System.Drawing.Point(64, 528)
            Me.FIRSTNAMEBOX.Name = "FIRSTNAMEBOX"
            Me.FIRSTNAMEBOX.Size = New System.Drawing.Size(8, 20)
            Me.FIRSTNAMEBOX.TabIndex = 239
            Me.FIRSTNAMEBOX.Text = "0"
            '
            'MIDDLENAMEBOX
            '
            Me.MIDDLENAMEBOX.Location = New System.Drawing.Point(72, 528)
            Me.MIDDLENAMEBOX.Name = "MIDDLENAMEBOX"
            Me.MIDDLENAMEBOX.Size = New System.Drawing.Size(8, 20)
            Me.MIDDLENAMEBOX.TabIndex = 240
            Me.MIDDLENAMEBOX.Text = ""
            '
            'LASTNAMEBOX
            '
            Me.LASTNAMEBOX.Location = New System.Drawing.Point(80, 528)
            Me.LASTNAMEBOX.Name = "LASTNAMEBOX"
            Me.LASTNAMEBOX.Size = New System.Drawing.Size(8, 20)
            Me.LASTNAMEBOX.TabIndex = 241
            Me.LASTNAMEBOX.Text = "0"
            '
            'SOCIALSECURITYNUMBERBOX
            '
            Me.SOCIALSECURITYNUMBERBOX.Location = New System.Drawing.Point(88, 528)
            Me.SOCIALSECURITYNUMBERBOX.Name = "SOCIALSECURITYNUMBERBOX"
            Me.SOCIALSECURITYNUMBERBOX.Size = New System.Drawing.Size(8, 20)
            Me.SOCIALSECURITYNUMBERBOX.TabIndex = 242
            Me.SOCIALSECURITYNUMBERBOX.Text = "."
            '
            'PRIMARYPHONEBOX
            '
            Me.PRIMARYPHONEBOX.Location = New System.Drawing.Point(112, 528)
            Me.PRIMARYPHONEBOX.Name = "PRIMARYPHONEBOX"
            Me.PRIMARYPHONEBOX.Size = New System.Drawing.Size(8, 20)
            Me.PRIMARYPHONEBOX.TabIndex = 244
            Me.PRIMARYPHONEBOX.Text = "0"
            '
            'DATEOFBIRTHBOX
            '
            Me.DATEOFBIRTHBOX.Location = New System.Drawing.Point(120, 528)
            Me.DATEOFBIRTHBOX.Name = "DATEOFBIRTHBOX"
            Me.DATEOFBIRTHBOX.Size = New System.Drawing.Size(8, 20)
            Me.DATEOFBIRTHBOX.TabIndex = 245
            Me.DATEOFBIRTHBOX.Text = "0"
            '
            'FILENUMBERBOX
            '
            Me.FILENUMBERBOX.Location = New System.Drawing.Point(136, 528)
            Me.FILENUMBERBOX.Name = "FILENUMBERBOX"
            Me.FILENUMBERBOX.Size = New System.Drawing.Size(8, 20)
            Me.FILENUMBERBOX.TabIndex = 246
            Me.FILENUMBERBOX.Text = "."
            '
            'Label13
            '
            Me.Label13.Font = New System.Drawing.Font("Garamond", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label13.Location = New System.Drawing.Point(176, 464)
            Me.Label13.Name = "Label13"
            Me.Label13.Size = New System.Drawing.Size(248, 24)
            Me.Label13.TabIndex = 248
            Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Timer3
            '
            Me.Timer3.Interval = 5000
            '
            'Panel1
            '
            Me.Panel1.Location = New System.Drawing.Point(8, 512)
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(144, 48)
            Me.Panel1.TabIndex = 249
            '
            'CheckBox1
            '
            Me.CheckBox1.Location = New System.Drawing.Point(392, 552)
            Me.CheckBox1.Name = "CheckBox1"
            Me.CheckBox1.Size = New System.Drawing.Size(192, 24)
            Me.CheckBox1.TabIndex = 250
            Me.CheckBox1.Text = "Stop at 1000 Acc?"
            '
            'ImageButton1
            '
            Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
            Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
            Me.ImageButton1.Location = New System.Drawing.Point(248, 544)
            Me.ImageButton1.Name = "ImageButton1"
            Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
            Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
            Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
            Me.ImageButton1.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
            Me.ImageButton1.TabIndex = 251
            Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'STARTTIMER
            '
            Me.STARTTIMER.Interval = 500
            '
            'PatientIntakeForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.BackColor = System.Drawing.Color.WhiteSmoke
            Me.ClientSize = New System.Drawing.Size(594, 624)
            Me.ControlBox = False
            Me.Controls.Add(Me.ImageButton1)
            Me.Controls.Add(Me.CheckBox1)
            Me.Controls.Add(Me.Panel1)
            Me.Controls.Add(Me.Label13)
            Me.Controls.Add(Me.FILENUMBERBOX)
            Me.Controls.Add(Me.DATEOFBIRTHBOX)
            Me.Controls.Add(Me.PRIMARYPHONEBOX)
            Me.Controls.Add(Me.SOCIALSECURITYNUMBERBOX)
            Me.Controls.Add(Me.LASTNAMEBOX)
            Me.Controls.Add(Me.MIDDLENAMEBOX)
            Me.Controls.Add(Me.FIRSTNAMEBOX)
            Me.Controls.Add(Me.ADDRESS2BOX)
            Me.Controls.Add(Me.STATEBOX)
            Me.Controls.Add(Me.CITYBOX)
            Me.Controls.Add(Me.ADDRESSBOX)
            Me.Controls.Add(Me.ProgressBar1)
            Me.Controls.Add(Me.Button3)
            Me.Controls.Add(Me.Button6)
            Me.Controls.Add(Me.GroupBox1)
            Me.Controls.Add(Me.DataGrid1)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.Label1)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "PatientIntakeForm"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Work on Collections_DALNOBEX"
            CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupBox1.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
