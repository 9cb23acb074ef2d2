Namespace CodeEntry
Partial Class CodeEntryForm2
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CodeEntryForm2))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font(App.Text.StringDecryptor2.GetString(41961747), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(168, 32)
        Me.Label3.Name = App.Text.LookupTables3.DecodeString(41961751)
        Me.Label3.Size = New System.Drawing.Size(8, 24)
        Me.Label3.TabIndex = 276
        Me.Label3.Text = App.Text.StringDecoder3.DecodeString(41961968)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961796), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(120, 32)
        Me.Label1.Name = App.Text.StringDecryptor.DecryptString(41961748)
        Me.Label1.Size = New System.Drawing.Size(8, 24)
        Me.Label1.TabIndex = 275
        Me.Label1.Text = App.Text.StringDecoder2.GetString(41961595)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961854), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 32)
        Me.Label2.Name = App.Text.LookupTables.Decode(41961800)
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 274
        Me.Label2.Text = App.Text.StringDecoder.GetString(41962079)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font(App.Text.StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(232, 32)
        Me.Label5.Name = App.Text.StringDecryptor.DecryptString(41961754)
        Me.Label5.Size = New System.Drawing.Size(16, 24)
        Me.Label5.TabIndex = 273
        Me.Label5.Text = App.Text.StringTable.Decode(41961730)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font(App.Text.LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(184, 24)
        Me.Label4.Name = App.Text.StringDecoder3.DecodeString(41961809)
        Me.Label4.Size = New System.Drawing.Size(16, 24)
        Me.Label4.TabIndex = 272
        Me.Label4.Text = App.Text.LookupTables2.Decode(41961833)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(248, 32)
        Me.TextBox3.MaxLength = 4
        Me.TextBox3.Name = App.Text.LookupTables4.Decode(41961858)
        Me.TextBox3.Size = New System.Drawing.Size(32, 20)
        Me.TextBox3.TabIndex = 271
        Me.TextBox3.Text = App.Text.StringDecoder2.GetString(41961792)
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(200, 32)
        Me.TextBox2.MaxLength = 3
        Me.TextBox2.Name = App.Text.StringDecryptor.DecryptString(41961749)
        Me.TextBox2.Size = New System.Drawing.Size(32, 20)
        Me.TextBox2.TabIndex = 270
        Me.TextBox2.Text = App.Text.StringTable.Decode(41961797)
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(136, 32)
        Me.TextBox1.MaxLength = 4
        Me.TextBox1.Name = App.Text.LookupTables.Decode(41961759)
        Me.TextBox1.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1.TabIndex = 269
        Me.TextBox1.Text = App.Text.StringDecoder.GetString(41961796)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(App.Text.LookupTables2.Decode(41961848)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(176, 88)
        Me.ImageButton2.Name = App.Text.LookupTables4.Decode(41961733)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(App.Text.StringDecoder.GetString(41961743)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(App.Text.StringDecryptor2.GetString(41961754)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton2.TabIndex = 424
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(App.Text.LookupTables.Decode(41961750)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(64, 88)
        Me.ImageButton1.Name = App.Text.StringDecryptor.DecryptString(41961731)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(App.Text.LookupTables2.Decode(41961849)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(App.Text.StringDecoder2.GetString(41961737)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton1.TabIndex = 423
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CodeEntryForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(314, 136)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = App.Text.LookupTables2.Decode(41962380)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Text.StringTable.Decode(41962406)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
