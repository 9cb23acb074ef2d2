Namespace AddressLookup
Partial Class FORMPTPDATE
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FORMPTPDATE))
		Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblCALLBACKDATE = New System.Windows.Forms.Label
		Me.lblCALLBACKTIME = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.editPROMISEAMOUNT = New System.Windows.Forms.TextBox
		Me.editCOMMENTS = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.CheckBox1 = New System.Windows.Forms.CheckBox
		Me.ImageButton2 = New VbPowerPack.ImageButton
		Me.ImageButton1 = New VbPowerPack.ImageButton
		Me.SuspendLayout()
		'
		'DateTimePicker1
		'
		Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.DateTimePicker1.Location = New System.Drawing.Point(160, 23)
		Me.DateTimePicker1.Name = "DateTimePicker1"
		Me.DateTimePicker1.Size = New System.Drawing.Size(128, 20)
		Me.DateTimePicker1.TabIndex = 64
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
		Me.Label2.Location = New System.Drawing.Point(80, 232)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(96, 16)
		Me.Label2.TabIndex = 63
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(136, 200)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(144, 24)
		Me.Label1.TabIndex = 62
		Me.Label1.Text = "JANE DOE"
		'
		'lblCALLBACKDATE
		'
		Me.lblCALLBACKDATE.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCALLBACKDATE.Location = New System.Drawing.Point(24, 23)
		Me.lblCALLBACKDATE.Name = "lblCALLBACKDATE"
		Me.lblCALLBACKDATE.Size = New System.Drawing.Size(136, 23)
		Me.lblCALLBACKDATE.TabIndex = 50
		Me.lblCALLBACKDATE.Text = "PROMISE DATE:"
		'
		'lblCALLBACKTIME
		'
		Me.lblCALLBACKTIME.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCALLBACKTIME.Location = New System.Drawing.Point(48, 71)
		Me.lblCALLBACKTIME.Name = "lblCALLBACKTIME"
		Me.lblCALLBACKTIME.Size = New System.Drawing.Size(112, 23)
		Me.lblCALLBACKTIME.TabIndex = 51
		Me.lblCALLBACKTIME.Text = "STILL OUT"
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(16, 119)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(80, 23)
		Me.Label3.TabIndex = 52
		Me.Label3.Text = "COMMENTS"
		'
		'editPROMISEAMOUNT
		'
		Me.editPROMISEAMOUNT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.editPROMISEAMOUNT.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editPROMISEAMOUNT.Location = New System.Drawing.Point(160, 71)
		Me.editPROMISEAMOUNT.Name = "editPROMISEAMOUNT"
		Me.editPROMISEAMOUNT.Size = New System.Drawing.Size(128, 22)
		Me.editPROMISEAMOUNT.TabIndex = 49
		Me.editPROMISEAMOUNT.Text = "NONE"
		'
		'editCOMMENTS
		'
		Me.editCOMMENTS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.editCOMMENTS.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.editCOMMENTS.Location = New System.Drawing.Point(96, 119)
		Me.editCOMMENTS.Multiline = True
		Me.editCOMMENTS.Name = "editCOMMENTS"
		Me.editCOMMENTS.Size = New System.Drawing.Size(256, 64)
		Me.editCOMMENTS.TabIndex = 57
		Me.editCOMMENTS.Text = ""
		'
		'Label4
		'
		Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
		Me.Label4.Location = New System.Drawing.Point(176, 232)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(136, 16)
		Me.Label4.TabIndex = 65
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'CheckBox1
		'
		Me.CheckBox1.Checked = True
		Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
		Me.CheckBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox1.Location = New System.Drawing.Point(88, 256)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(248, 32)
		Me.CheckBox1.TabIndex = 66
		Me.CheckBox1.Text = "INCLUDE PAYMENT COMMENT"
		'
		'ImageButton2
		'
		Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
		Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
		Me.ImageButton2.Location = New System.Drawing.Point(200, 320)
		Me.ImageButton2.Name = "ImageButton2"
		Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
		Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
		Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
		Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
		Me.ImageButton2.TabIndex = 408
		Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'ImageButton1
		'
		Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
		Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
		Me.ImageButton1.Location = New System.Drawing.Point(88, 320)
		Me.ImageButton1.Name = "ImageButton1"
		Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
		Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
		Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
		Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
		Me.ImageButton1.TabIndex = 407
		Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'FORMPTPDATE
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(400, 360)
		Me.ControlBox = False
		Me.Controls.Add(Me.ImageButton2)
		Me.Controls.Add(Me.ImageButton1)
		Me.Controls.Add(Me.CheckBox1)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.DateTimePicker1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.lblCALLBACKDATE)
		Me.Controls.Add(Me.lblCALLBACKTIME)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.editPROMISEAMOUNT)
		Me.Controls.Add(Me.editCOMMENTS)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "FORMPTPDATE"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "ENTER PROMISE TO PAY DATE"
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
	Friend WithEvents lblCALLBACKDATE As System.Windows.Forms.Label
	Friend WithEvents editCOMMENTS As System.Windows.Forms.TextBox
	Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
	Friend WithEvents editPROMISEAMOUNT As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents lblCALLBACKTIME As System.Windows.Forms.Label
#End Region
End Class
End Namespace
