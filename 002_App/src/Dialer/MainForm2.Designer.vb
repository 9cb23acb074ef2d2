Imports MySql.Data.MySqlClient
Namespace Dialer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm2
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm2))
        Me.editLOG = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BlendPanel1 = New VbPowerPack.BlendPanel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.IDBOX = New System.Windows.Forms.TextBox
        Me.REPORTFILENUMBERBOX = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.STATUSBOX = New System.Windows.Forms.TextBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.BlendPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'editLOG
        '
        Me.editLOG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editLOG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editLOG.Location = New System.Drawing.Point(16, 8)
        Me.editLOG.Multiline = True
        Me.editLOG.Name = "editLOG"
        Me.editLOG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editLOG.Size = New System.Drawing.Size(528, 192)
        Me.editLOG.TabIndex = 27
        Me.editLOG.Text = "editLOG"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'BlendPanel1
        '
        Me.BlendPanel1.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SlateGray, System.Drawing.SystemColors.Window)
        Me.BlendPanel1.Controls.Add(Me.CheckBox1)
        Me.BlendPanel1.Controls.Add(Me.Panel1)
        Me.BlendPanel1.Controls.Add(Me.IDBOX)
        Me.BlendPanel1.Controls.Add(Me.REPORTFILENUMBERBOX)
        Me.BlendPanel1.Controls.Add(Me.Button1)
        Me.BlendPanel1.Controls.Add(Me.Label1)
        Me.BlendPanel1.Controls.Add(Me.STATUSBOX)
        Me.BlendPanel1.Controls.Add(Me.ImageButton2)
        Me.BlendPanel1.Controls.Add(Me.ImageButton1)
        Me.BlendPanel1.Controls.Add(Me.editLOG)
        Me.BlendPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BlendPanel1.Name = "BlendPanel1"
        Me.BlendPanel1.Size = New System.Drawing.Size(728, 424)
        Me.BlendPanel1.TabIndex = 33
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Yellow
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(160, 216)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(224, 24)
        Me.CheckBox1.TabIndex = 44
        Me.CheckBox1.Text = "RECORD INFO SAVED"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(16, 328)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(88, 40)
        Me.Panel1.TabIndex = 43
        '
        'IDBOX
        '
        Me.IDBOX.Location = New System.Drawing.Point(64, 336)
        Me.IDBOX.Name = "IDBOX"
        Me.IDBOX.Size = New System.Drawing.Size(32, 20)
        Me.IDBOX.TabIndex = 42
        Me.IDBOX.Text = "Report #"
        '
        'REPORTFILENUMBERBOX
        '
        Me.REPORTFILENUMBERBOX.Location = New System.Drawing.Point(32, 336)
        Me.REPORTFILENUMBERBOX.Name = "REPORTFILENUMBERBOX"
        Me.REPORTFILENUMBERBOX.Size = New System.Drawing.Size(24, 20)
        Me.REPORTFILENUMBERBOX.TabIndex = 40
        Me.REPORTFILENUMBERBOX.Text = "RECORDBOX"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(448, 216)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "SAVE LOG"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "ADDRESS LOGS"
        '
        'STATUSBOX
        '
        Me.STATUSBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.STATUSBOX.Location = New System.Drawing.Point(16, 256)
        Me.STATUSBOX.MaxLength = 255
        Me.STATUSBOX.Multiline = True
        Me.STATUSBOX.Name = "STATUSBOX"
        Me.STATUSBOX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.STATUSBOX.Size = New System.Drawing.Size(528, 64)
        Me.STATUSBOX.TabIndex = 37
        Me.STATUSBOX.Text = "ADDRESS LOGS"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(280, 336)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.ZoomAndCenter
        Me.ImageButton2.TabIndex = 36
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(168, 336)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.ZoomAndCenter
        Me.ImageButton1.TabIndex = 35
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MainForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.ImageButton2
        Me.ClientSize = New System.Drawing.Size(554, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "MainForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EMPLOYEE ACCOUNT INFORMATION"
        Me.BlendPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents REPORTFILENUMBERBOX As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents editLOG As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BlendPanel1 As VbPowerPack.BlendPanel
    Friend WithEvents IDBOX As System.Windows.Forms.TextBox
    Friend WithEvents STATUSBOX As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
End Namespace
