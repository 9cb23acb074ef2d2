Imports App.Text

Namespace App.Login
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class LoginForm
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents FirstNameLabel As System.Windows.Forms.Label
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AgeLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents DayBox As System.Windows.Forms.TextBox
    Friend WithEvents DayLabel As System.Windows.Forms.Label
    Friend WithEvents MonthLabel As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LoginForm))
        Me.FirstNameBox = New System.Windows.Forms.TextBox
        Me.FirstNameLabel = New System.Windows.Forms.Label
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.LastNameBox = New System.Windows.Forms.TextBox
        Me.MonthLabel = New System.Windows.Forms.Label
        Me.AgeLabel = New System.Windows.Forms.Label
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.DayBox = New System.Windows.Forms.TextBox
        Me.DayLabel = New System.Windows.Forms.Label
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.CodeBox = New System.Windows.Forms.TextBox
        Me.OkButton = New VbPowerPack.ImageButton
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'FirstNameBox
        '
        Me.FirstNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FirstNameBox.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNameBox.Location = New System.Drawing.Point(160, 72)
        Me.FirstNameBox.Name = LookupTables.Decode(41961759)
        Me.FirstNameBox.Size = New System.Drawing.Size(88, 23)
        Me.FirstNameBox.TabIndex = 2
        Me.FirstNameBox.Text = StringDecoder3.DecodeString(41961823)
        '
        'FirstNameLabel
        '
        Me.FirstNameLabel.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNameLabel.Location = New System.Drawing.Point(16, 71)
        Me.FirstNameLabel.Name = StringDecryptor.DecryptString(41961737)
        Me.FirstNameLabel.Size = New System.Drawing.Size(64, 16)
        Me.FirstNameLabel.TabIndex = 51
        Me.FirstNameLabel.Text = StringDecoder3.DecodeString(41961752)
        Me.FirstNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(16, 32)
        Me.CaptionLabel.Name = StringDecryptor2.GetString(41961756)
        Me.CaptionLabel.Size = New System.Drawing.Size(88, 16)
        Me.CaptionLabel.TabIndex = 49
        Me.CaptionLabel.Text = StringTable.Decode(41961757)
        '
        'LastNameBox
        '
        Me.LastNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LastNameBox.Font = New System.Drawing.Font(StringTable.Decode(41961823), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastNameBox.Location = New System.Drawing.Point(288, 72)
        Me.LastNameBox.Name = StringDecryptor.DecryptString(41961749)
        Me.LastNameBox.Size = New System.Drawing.Size(120, 23)
        Me.LastNameBox.TabIndex = 4
        Me.LastNameBox.Text = LookupTables.Decode(41961839)
        '
        'MonthLabel
        '
        Me.MonthLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthLabel.Location = New System.Drawing.Point(184, 96)
        Me.MonthLabel.Name = StringDecoder3.DecodeString(41961728)
        Me.MonthLabel.Size = New System.Drawing.Size(32, 16)
        Me.MonthLabel.TabIndex = 59
        Me.MonthLabel.Text = StringDecoder2.GetString(41961751)
        '
        'AgeLabel
        '
        Me.AgeLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeLabel.Location = New System.Drawing.Point(320, 96)
        Me.AgeLabel.Name = StringTable.Decode(41961758)
        Me.AgeLabel.Size = New System.Drawing.Size(40, 16)
        Me.AgeLabel.TabIndex = 60
        Me.AgeLabel.Text = LookupTables2.Decode(41961731)
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Blue
        Me.HeaderLabel.Location = New System.Drawing.Point(112, 32)
        Me.HeaderLabel.Name = LookupTables.Decode(41961800)
        Me.HeaderLabel.Size = New System.Drawing.Size(296, 24)
        Me.HeaderLabel.TabIndex = 61
        '
        'DayBox
        '
        Me.DayBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DayBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DayBox.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayBox.Location = New System.Drawing.Point(256, 72)
        Me.DayBox.Name = StringTable.Decode(41961759)
        Me.DayBox.Size = New System.Drawing.Size(24, 23)
        Me.DayBox.TabIndex = 3
        Me.DayBox.Text = StringDecoder.GetString(41961796)
        '
        'DayLabel
        '
        Me.DayLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayLabel.Location = New System.Drawing.Point(248, 96)
        Me.DayLabel.Name = LookupTables2.Decode(41961852)
        Me.DayLabel.Size = New System.Drawing.Size(48, 16)
        Me.DayLabel.TabIndex = 63
        Me.DayLabel.Text = LookupTables4.Decode(41961741)
        '
        'CodeLabel
        '
        Me.CodeLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(112, 96)
        Me.CodeLabel.Name = LookupTables2.Decode(41961740)
        Me.CodeLabel.Size = New System.Drawing.Size(32, 16)
        Me.CodeLabel.TabIndex = 64
        Me.CodeLabel.Text = LookupTables4.Decode(41961742)
        '
        'CodeBox
        '
        Me.CodeBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeBox.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeBox.Location = New System.Drawing.Point(112, 72)
        Me.CodeBox.Name = LookupTables.Decode(41961752)
        Me.CodeBox.Size = New System.Drawing.Size(32, 23)
        Me.CodeBox.TabIndex = 1
        Me.CodeBox.Text = StringDecoder3.DecodeString(41961823)
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject(StringDecryptor2.GetString(41961804)), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(232, 136)
        Me.OkButton.Name = LookupTables3.DecodeString(41961795)
        Me.OkButton.NormalImage = CType(resources.GetObject(StringTable.Decode(41961806)), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject(StringDecoder3.DecodeString(41961795)), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.OkButton.TabIndex = 439
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject(StringDecryptor.DecryptString(41961796)), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(120, 136)
        Me.CancelButton.Name = StringDecoder3.DecodeString(41961736)
        Me.CancelButton.NormalImage = CType(resources.GetObject(LookupTables4.Decode(41961851)), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject(StringDecoder.GetString(41961733)), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelButton.TabIndex = 438
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LoginForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(458, 176)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.CodeBox)
        Me.Controls.Add(Me.CodeLabel)
        Me.Controls.Add(Me.DayLabel)
        Me.Controls.Add(Me.DayBox)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.AgeLabel)
        Me.Controls.Add(Me.MonthLabel)
        Me.Controls.Add(Me.LastNameBox)
        Me.Controls.Add(Me.FirstNameBox)
        Me.Controls.Add(Me.FirstNameLabel)
        Me.Controls.Add(Me.CaptionLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = LookupTables.Decode(41961753)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables4.Decode(41961743)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
