Imports App.Text

Namespace App.Forms
Partial Class LoginForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LoginForm))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = StringDecoder3.DecodeString(41961581)
        Me.Label2.Size = New System.Drawing.Size(336, 24)
        Me.Label2.TabIndex = 46
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(304, 112)
        Me.Button1.Name = StringDecoder2.GetString(41961797)
        Me.Button1.Size = New System.Drawing.Size(40, 32)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = StringDecoder.GetString(41961514)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(LookupTables2.Decode(41961848)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(184, 112)
        Me.ImageButton2.Name = LookupTables4.Decode(41961733)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(StringDecoder.GetString(41961743)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(StringDecryptor2.GetString(41961754)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.ImageButton2.TabIndex = 44
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(LookupTables3.DecodeString(41961784)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(72, 112)
        Me.ImageButton1.Name = LookupTables2.Decode(41961841)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(StringDecoder2.GetString(41961733)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(LookupTables.Decode(41961729)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.ImageButton1.TabIndex = 43
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(40, 72)
        Me.TextBox1.Name = StringTable.Decode(41961740)
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(304, 26)
        Me.TextBox1.TabIndex = 42
        Me.TextBox1.Text = StringDecryptor2.GetString(41961846)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(LookupTables4.Decode(41961801), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = StringDecoder.GetString(41961849)
        Me.Label1.Size = New System.Drawing.Size(352, 32)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = LookupTables.Decode(41961504)
        '
        'LoginForm
        '
        Me.AcceptButton = Me.ImageButton1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(384, 152)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = StringDecoder3.DecodeString(41961520)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
