Namespace AddressLookup
Partial Class OptionsDialog
	Inherits System.Windows.Forms.Form
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents ImageButton13 As VbPowerPack.ImageButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents PHONEBOX As System.Windows.Forms.TextBox
	Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(OptionsDialog))
		Me.ImageButton13 = New VbPowerPack.ImageButton
		Me.DataGrid1 = New System.Windows.Forms.DataGrid
		Me.Button1 = New System.Windows.Forms.Button
		Me.PHONEBOX = New System.Windows.Forms.TextBox
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.CheckBox1 = New System.Windows.Forms.CheckBox
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ImageButton13
		'
		Me.ImageButton13.BackColor = System.Drawing.Color.Transparent
		Me.ImageButton13.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ImageButton13.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.ImageButton13.HoverImage = CType(resources.GetObject("ImageButton13.HoverImage"), System.Drawing.Image)
		Me.ImageButton13.Location = New System.Drawing.Point(192, 280)
		Me.ImageButton13.Name = "ImageButton13"
		Me.ImageButton13.NormalImage = CType(resources.GetObject("ImageButton13.NormalImage"), System.Drawing.Image)
		Me.ImageButton13.PressedImage = CType(resources.GetObject("ImageButton13.PressedImage"), System.Drawing.Image)
		Me.ImageButton13.Size = New System.Drawing.Size(100, 32)
		Me.ImageButton13.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
		Me.ImageButton13.TabIndex = 182
		Me.ImageButton13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'DataGrid1
		'
		Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.ScrollBar
		Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DataGrid1.CaptionFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DataGrid1.CaptionVisible = False
		Me.DataGrid1.DataMember = ""
		Me.DataGrid1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGrid1.Location = New System.Drawing.Point(8, 16)
		Me.DataGrid1.Name = "DataGrid1"
		Me.DataGrid1.ReadOnly = True
		Me.DataGrid1.Size = New System.Drawing.Size(472, 208)
		Me.DataGrid1.TabIndex = 183
		Me.DataGrid1.TabStop = False
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.Color.Lime
		Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button1.Location = New System.Drawing.Point(168, 232)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(152, 32)
		Me.Button1.TabIndex = 184
		Me.Button1.Text = "ADD TO PHONE BOOK"
		'
		'PHONEBOX
		'
		Me.PHONEBOX.Location = New System.Drawing.Point(392, 272)
		Me.PHONEBOX.Name = "PHONEBOX"
		Me.PHONEBOX.Size = New System.Drawing.Size(64, 20)
		Me.PHONEBOX.TabIndex = 185
		Me.PHONEBOX.Text = "5"
		'
		'Panel1
		'
		Me.Panel1.Location = New System.Drawing.Point(376, 256)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(96, 48)
		Me.Panel1.TabIndex = 186
		'
		'CheckBox1
		'
		Me.CheckBox1.Location = New System.Drawing.Point(344, 240)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
		Me.CheckBox1.TabIndex = 187
		Me.CheckBox1.Text = "Email"
		Me.ToolTip1.SetToolTip(Me.CheckBox1, "Add Email to Online Phonebook")
		'
		'OptionsDialog
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(490, 320)
		Me.ControlBox = False
		Me.Controls.Add(Me.CheckBox1)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.PHONEBOX)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.DataGrid1)
		Me.Controls.Add(Me.ImageButton13)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "OptionsDialog"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "COLLECTION MANAGER MAX"
		CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
End Class
End Namespace
