Namespace DataEntry
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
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
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LoginForm))
        Me.Label2 = New System.Windows.Forms.Label
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(Global.App.Lookup.LookupTables5.Ⴃ(393197497), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = Global.App.Lookup.LookupTables2.jip(393197438)
        Me.Label2.Size = New System.Drawing.Size(336, 24)
        Me.Label2.TabIndex = 46
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(Global.App.Lookup.LookupTables4.Ⴃ(393197434)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(200, 112)
        Me.ImageButton2.Name = Global.Messages.StringTables.Ⴃ(1577521054)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(Global.App.Lookup.LookupTables5.Ⴃ(393197427)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(Global.App.Lookup.LookupTables.Ⴃ(393197426)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 44
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(Global.App.Lookup.LookupTables3.Ⴃ(393197360)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(88, 112)
        Me.ImageButton1.Name = Global.App.Lookup.LookupTables4.Ⴃ(393197319)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(Global.App.Lookup.LookupTables2.jip(393197317)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(Global.App.Lookup.Lexicon.Ⴃ(393197431)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 43
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font(Global.App.Lookup.LookupTables.Ⴃ(393197437), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(40, 72)
        Me.TextBox1.Name = Global.App.Lookup.StringTable.Ⴃ(393196980)
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(304, 26)
        Me.TextBox1.TabIndex = 42
        Me.TextBox1.Text = Global.App.Lookup.LookupTables.Ⴃ(393197369)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(Global.Messages.StringTables.Ⴃ(1577521021), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = Global.App.Lookup.LookupTables5.Ⴃ(393197554)
        Me.Label1.Size = New System.Drawing.Size(352, 32)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = Global.App.Lookup.Lexicon.Ⴃ(393196967)
        '
        'LoginForm
        '
        Me.AcceptButton = Me.ImageButton1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(384, 152)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = Global.App.Lookup.StringTable.Ⴃ(393196971)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
