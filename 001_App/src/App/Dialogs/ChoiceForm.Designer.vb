Namespace App.Dialogs
Partial Class ChoiceForm
    Inherits System.Windows.Forms.Form

    ' Wird vom Windows Form Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Die Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim YourResources As New System.Resources.ResourceManager(GetType(ChoiceForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(56, 16)
        Me.GroupBox1.Name = App.Lookup.Lexicon.GetString(393197142)
        Me.GroupBox1.Size = New System.Drawing.Size(128, 112)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = App.Lookup.LookupTables4.GetString(393195891)
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton2.Name = App.Lookup.StringTable.GetString(393197000)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = App.Lookup.LookupTables.GetString(393195976)
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(8, 40)
        Me.RadioButton1.Name = App.Lookup.LookupTables.GetString(393197377)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = App.Lookup.LookupTables.GetString(393195983)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(YourResources.GetObject(App.Lookup.LookupTables2.GetString(393197422)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(129, 144)
        Me.ImageButton2.Name = Messages.StringTables.GetString(1577521054)
        Me.ImageButton2.NormalImage = CType(YourResources.GetObject(App.Lookup.LookupTables5.GetString(393197427)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(YourResources.GetObject(App.Lookup.LookupTables.GetString(393197426)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.Strech
        Me.ImageButton2.TabIndex = 52
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(YourResources.GetObject(App.Lookup.LookupTables3.GetString(393197360)), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(13, 144)
        Me.ImageButton1.Name = App.Lookup.LookupTables7.GetString(393197372)
        Me.ImageButton1.NormalImage = CType(YourResources.GetObject(App.Lookup.LookupTables4.GetString(393197365)), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(YourResources.GetObject(App.Lookup.LookupTables2.GetString(393197360)), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Strech
        Me.ImageButton1.TabIndex = 51
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ChoiceForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(242, 184)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = App.Lookup.StringTable.GetString(393196019)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Lookup.LookupTables.GetString(393195982)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
