Imports App.Lookup
Imports Messages

Namespace ClientManagement
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DebtEntryForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim rev As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DebtEntryForm))
        COMMENTSBOX = New System.Windows.Forms.TextBox()
        Label7 = New System.Windows.Forms.Label()
        TYPEOFDEBTBOX = New System.Windows.Forms.TextBox()
        Label3 = New System.Windows.Forms.Label()
        DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Label2 = New System.Windows.Forms.Label()
        PORTFOLIOBOX = New System.Windows.Forms.TextBox()
        Label1 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        CLIENTNAMEBOX = New System.Windows.Forms.TextBox()
        ImageButton1 = New VbPowerPack.ImageButton()
        ImageButton2 = New VbPowerPack.ImageButton()
        SuspendLayout()
        '
        'COMMENTSBOX
        '
        COMMENTSBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        COMMENTSBOX.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        COMMENTSBOX.Location = New System.Drawing.Point(48, 256)
        COMMENTSBOX.Multiline = True
        COMMENTSBOX.Name = LookupTables.GetString(393195664)
        COMMENTSBOX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        COMMENTSBOX.Size = New System.Drawing.Size(240, 96)
        COMMENTSBOX.TabIndex = 210
        COMMENTSBOX.Text = LookupTables.GetString(393197369)
        '
        'Label7
        '
        Label7.BackColor = System.Drawing.Color.White
        Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label7.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(112, 224)
        Label7.Name = LookupTables6.GetString(393197349)
        Label7.Size = New System.Drawing.Size(112, 23)
        Label7.TabIndex = 211
        Label7.Text = LookupTables4.GetString(393195720)
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TYPEOFDEBTBOX
        '
        TYPEOFDEBTBOX.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TYPEOFDEBTBOX.Location = New System.Drawing.Point(128, 176)
        TYPEOFDEBTBOX.Name = LookupTables2.GetString(393196085)
        TYPEOFDEBTBOX.Size = New System.Drawing.Size(200, 23)
        TYPEOFDEBTBOX.TabIndex = 205
        TYPEOFDEBTBOX.Text = LookupTables6.GetString(393197354)
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.LightGray
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label3.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(8, 176)
        Label3.Name = LookupTables7.GetString(393197162)
        Label3.Size = New System.Drawing.Size(120, 23)
        Label3.TabIndex = 204
        Label3.Text = StringTable.GetString(393195706)
        '
        'DateTimePicker1
        '
        DateTimePicker1.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DateTimePicker1.Location = New System.Drawing.Point(128, 128)
        DateTimePicker1.Name = Lexicon.GetString(393197010)
        DateTimePicker1.Size = New System.Drawing.Size(104, 23)
        DateTimePicker1.TabIndex = 203
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.LightGray
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label2.Font = New System.Drawing.Font(LookupTables2.GetString(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(8, 128)
        Label2.Name = LookupTables3.GetString(393197091)
        Label2.Size = New System.Drawing.Size(120, 23)
        Label2.TabIndex = 202
        Label2.Text = LookupTables.GetString(393195671)
        '
        'PORTFOLIOBOX
        '
        PORTFOLIOBOX.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PORTFOLIOBOX.Location = New System.Drawing.Point(128, 80)
        PORTFOLIOBOX.Name = LookupTables2.GetString(393195676)
        PORTFOLIOBOX.ReadOnly = True
        PORTFOLIOBOX.Size = New System.Drawing.Size(200, 23)
        PORTFOLIOBOX.TabIndex = 201
        PORTFOLIOBOX.Text = LookupTables2.GetString(393197357)
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.LightGray
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label1.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(8, 80)
        Label1.Name = StringTables.GetString(1577520951)
        Label1.Size = New System.Drawing.Size(120, 23)
        Label1.TabIndex = 200
        Label1.Text = LookupTables2.GetString(393195667)
        '
        'Label10
        '
        Label10.BackColor = System.Drawing.Color.Yellow
        Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label10.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(8, 32)
        Label10.Name = StringTables.GetString(1577521097)
        Label10.Size = New System.Drawing.Size(104, 23)
        Label10.TabIndex = 198
        Label10.Text = LookupTables2.GetString(393195666)
        '
        'CLIENTNAMEBOX
        '
        CLIENTNAMEBOX.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CLIENTNAMEBOX.Location = New System.Drawing.Point(112, 32)
        CLIENTNAMEBOX.Name = LookupTables6.GetString(393195702)
        CLIENTNAMEBOX.ReadOnly = True
        CLIENTNAMEBOX.Size = New System.Drawing.Size(216, 23)
        CLIENTNAMEBOX.TabIndex = 212
        CLIENTNAMEBOX.Text = LookupTables6.GetString(393197354)
        '
        'ImageButton1
        '
        ImageButton1.BackColor = System.Drawing.Color.Transparent
        ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        ImageButton1.HoverImage = CType(rev.GetObject(LookupTables.GetString(393197474)), System.Drawing.Image)
        ImageButton1.Location = New System.Drawing.Point(183, 376)
        ImageButton1.Name = LookupTables3.GetString(393197469)
        ImageButton1.NormalImage = CType(rev.GetObject(StringTable.GetString(393197459)), System.Drawing.Image)
        ImageButton1.PressedImage = CType(rev.GetObject(LookupTables6.GetString(393197497)), System.Drawing.Image)
        ImageButton1.Size = New System.Drawing.Size(100, 32)
        ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretched
        ImageButton1.TabIndex = 225
        ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton2
        '
        ImageButton2.BackColor = System.Drawing.Color.Transparent
        ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        ImageButton2.HoverImage = CType(rev.GetObject(LookupTables7.GetString(393197368)), System.Drawing.Image)
        ImageButton2.Location = New System.Drawing.Point(63, 376)
        ImageButton2.Name = LookupTables6.GetString(393196987)
        ImageButton2.NormalImage = CType(rev.GetObject(StringTables.GetString(1577520451)), System.Drawing.Image)
        ImageButton2.PressedImage = CType(rev.GetObject(LookupTables5.GetString(393196979)), System.Drawing.Image)
        ImageButton2.Size = New System.Drawing.Size(100, 32)
        ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretched
        ImageButton2.TabIndex = 224
        ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DebtEntryForm
        '
        AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        BackColor = System.Drawing.Color.LightSteelBlue
        ClientSize = New System.Drawing.Size(346, 416)
        ControlBox = False
        Controls.Add(ImageButton1)
        Controls.Add(ImageButton2)
        Controls.Add(CLIENTNAMEBOX)
        Controls.Add(COMMENTSBOX)
        Controls.Add(Label7)
        Controls.Add(TYPEOFDEBTBOX)
        Controls.Add(Label3)
        Controls.Add(DateTimePicker1)
        Controls.Add(Label2)
        Controls.Add(PORTFOLIOBOX)
        Controls.Add(Label1)
        Controls.Add(Label10)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Name = LookupTables2.GetString(393195665)
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = LookupTables6.GetString(393195701)
        ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PORTFOLIOBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TYPEOFDEBTBOX As System.Windows.Forms.TextBox
    Friend WithEvents COMMENTSBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents CLIENTNAMEBOX As System.Windows.Forms.TextBox
End Class
End Namespace
