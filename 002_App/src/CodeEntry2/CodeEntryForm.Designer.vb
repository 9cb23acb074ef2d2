Namespace CodeEntry2
Partial Class CodeEntryForm
    Inherits System.Windows.Forms.Form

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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CodeEntryForm))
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
        Me.Label3.Location = New System.Drawing.Point(154, 31)
        Me.Label3.Name = App.Text.LookupTables3.DecodeString(41961751)
        Me.Label3.Size = New System.Drawing.Size(8, 24)
        Me.Label3.TabIndex = 204
        Me.Label3.Text = App.Text.StringDecoder3.DecodeString(41961968)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961796), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(106, 31)
        Me.Label1.Name = App.Text.StringDecryptor.DecryptString(41961748)
        Me.Label1.Size = New System.Drawing.Size(8, 24)
        Me.Label1.TabIndex = 203
        Me.Label1.Text = App.Text.StringDecoder2.GetString(41961595)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961854), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 31)
        Me.Label2.Name = App.Text.LookupTables.Decode(41961800)
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 202
        Me.Label2.Text = App.Text.StringDecoder.GetString(41962444)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font(App.Text.StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(226, 23)
        Me.Label5.Name = App.Text.StringDecryptor.DecryptString(41961754)
        Me.Label5.Size = New System.Drawing.Size(16, 24)
        Me.Label5.TabIndex = 201
        Me.Label5.Text = App.Text.StringTable.Decode(41961730)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font(App.Text.LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(170, 23)
        Me.Label4.Name = App.Text.StringDecoder3.DecodeString(41961809)
        Me.Label4.Size = New System.Drawing.Size(16, 24)
        Me.Label4.TabIndex = 200
        Me.Label4.Text = App.Text.LookupTables2.Decode(41961833)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(242, 31)
        Me.TextBox3.MaxLength = 4
        Me.TextBox3.Name = App.Text.LookupTables4.Decode(41961858)
        Me.TextBox3.Size = New System.Drawing.Size(32, 20)
        Me.TextBox3.TabIndex = 199
        Me.TextBox3.Text = App.Text.StringDecoder2.GetString(41961792)
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(186, 31)
        Me.TextBox2.MaxLength = 3
        Me.TextBox2.Name = App.Text.StringDecryptor.DecryptString(41961749)
        Me.TextBox2.Size = New System.Drawing.Size(32, 20)
        Me.TextBox2.TabIndex = 198
        Me.TextBox2.Text = App.Text.StringTable.Decode(41961797)
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(122, 31)
        Me.TextBox1.MaxLength = 4
        Me.TextBox1.Name = App.Text.LookupTables3.DecodeString(41961758)
        Me.TextBox1.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1.TabIndex = 197
        Me.TextBox1.Text = App.Text.StringDecryptor2.GetString(41961846)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(App.Text.StringDecoder2.GetString(41961917)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(152, 104)
        Me.ImageButton2.Name = App.Text.StringDecoder.GetString(41961755)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(App.Text.StringDecryptor2.GetString(41961781)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(App.Text.StringDecryptor.DecryptString(41961755)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton2.TabIndex = 314
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(App.Text.LookupTables3.DecodeString(41961784)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(40, 104)
        Me.ImageButton1.Name = App.Text.LookupTables2.Decode(41961841)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(App.Text.StringDecoder2.GetString(41961733)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(App.Text.LookupTables.Decode(41961729)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton1.TabIndex = 313
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CodeEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 144)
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
        Me.Name = App.Text.StringDecoder2.GetString(41962291)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Text.StringDecoder3.DecodeString(41962435)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
