Namespace Dialer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartupForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Res As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(StartupForm))
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(Res.GetObject(App.Text.StringDecoder2.GetString(41961815)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(96, 120)
        Me.ImageButton1.Name = App.Text.StringDecryptor2.GetString(41961815)
        Me.ImageButton1.NormalImage = CType(Res.GetObject(App.Text.StringDecryptor.DecryptString(41961803)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(Res.GetObject(App.Text.LookupTables2.Decode(41961807)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton1.TabIndex = 37
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(72, 48)
        Me.CheckBox2.Name = App.Text.StringDecryptor.DecryptString(41961811)
        Me.CheckBox2.Size = New System.Drawing.Size(208, 24)
        Me.CheckBox2.TabIndex = 40
        Me.CheckBox2.Text = App.Text.StringTable.Decode(41962318)
        '
        'StartupForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Lime
        Me.ClientSize = New System.Drawing.Size(296, 168)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.ImageButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = App.Text.StringDecoder.GetString(41962357)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Text.StringDecoder2.GetString(41962338)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
