Namespace App.Login
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordEntryForm2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecordEntryForm2))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font(App.Text.LookupTables.Decode(41961853), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(80, 71)
        Me.Label3.Name = App.Text.StringDecryptor2.GetString(41961750)
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = App.Text.StringTable.Decode(41961850)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961820), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(136, 32)
        Me.Label2.Name = App.Text.StringTable.Decode(41961851)
        Me.Label2.Size = New System.Drawing.Size(208, 16)
        Me.Label2.TabIndex = 50
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961854), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 31)
        Me.Label1.Name = App.Text.StringDecoder3.DecodeString(41961814)
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = App.Text.StringDecoder2.GetString(41961762)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(144, 72)
        Me.DateTimePicker1.Name = App.Text.LookupTables3.DecodeString(41961926)
        Me.DateTimePicker1.Size = New System.Drawing.Size(96, 20)
        Me.DateTimePicker1.TabIndex = 57
        Me.DateTimePicker1.TabStop = False
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(App.Text.LookupTables2.Decode(41961848)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(208, 120)
        Me.ImageButton2.Name = App.Text.LookupTables4.Decode(41961733)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(App.Text.StringDecoder.GetString(41961743)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(App.Text.StringDecryptor2.GetString(41961754)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 431
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject(App.Text.LookupTables.Decode(41961750)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(88, 120)
        Me.ImageButton1.Name = App.Text.StringDecryptor.DecryptString(41961731)
        Me.ImageButton1.NormalImage = CType(resources.GetObject(App.Text.LookupTables2.Decode(41961849)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject(App.Text.StringDecoder2.GetString(41961737)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 430
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RecordEntryForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(392, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = App.Text.StringDecryptor.DecryptString(41961766)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Text.LookupTables3.DecodeString(41961927)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
End Namespace
