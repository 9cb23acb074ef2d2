Imports App.Lookup
Imports Messages

Namespace App.Export
Partial Class LetterForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents LetterNameLabel As System.Windows.Forms.Label
    Friend WithEvents InsertModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents UpdateModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents BackgroundPanel As VbPowerPack.BlendPanel
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ReplyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents TypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PathIcon As System.Windows.Forms.PictureBox
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NewLetterRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MemoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents NoticeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ReminderRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LetterNameBox As System.Windows.Forms.TextBox
    Friend WithEvents PathBox As System.Windows.Forms.TextBox
    Friend WithEvents FileIcon As System.Windows.Forms.PictureBox
    Friend WithEvents FolderIcon As System.Windows.Forms.PictureBox
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents PreviewIcon As System.Windows.Forms.PictureBox
    Friend WithEvents DeleteModeRadio As System.Windows.Forms.RadioButton
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LetterForm))
        Me.FileIcon = New System.Windows.Forms.PictureBox
        Me.PathIcon = New System.Windows.Forms.PictureBox
        Me.LetterNameBox = New System.Windows.Forms.TextBox
        Me.LetterNameLabel = New System.Windows.Forms.Label
        Me.PathLabel = New System.Windows.Forms.Label
        Me.PathBox = New System.Windows.Forms.TextBox
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.DescriptionBox = New System.Windows.Forms.TextBox
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog
        Me.BackgroundPanel = New VbPowerPack.BlendPanel
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.TypeGroup = New System.Windows.Forms.GroupBox
        Me.ReminderRadio = New System.Windows.Forms.RadioButton
        Me.NoticeRadio = New System.Windows.Forms.RadioButton
        Me.MemoRadio = New System.Windows.Forms.RadioButton
        Me.ReplyRadio = New System.Windows.Forms.RadioButton
        Me.NewLetterRadio = New System.Windows.Forms.RadioButton
        Me.ModeGroup = New System.Windows.Forms.GroupBox
        Me.DeleteModeRadio = New System.Windows.Forms.RadioButton
        Me.UpdateModeRadio = New System.Windows.Forms.RadioButton
        Me.InsertModeRadio = New System.Windows.Forms.RadioButton
        Me.FolderIcon = New System.Windows.Forms.PictureBox
        Me.PreviewIcon = New System.Windows.Forms.PictureBox
        Me.BackgroundPanel.SuspendLayout()
        Me.TypeGroup.SuspendLayout()
        Me.ModeGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileIcon
        '
        Me.FileIcon.BackColor = System.Drawing.SystemColors.Control
        Me.FileIcon.Image = CType(resources.GetObject(LookupTables5.GetString(393196801)), System.Drawing.Image)
        Me.FileIcon.Location = New System.Drawing.Point(144, 200)
        Me.FileIcon.Name = Lexicon.GetString(393196629)
        Me.FileIcon.Size = New System.Drawing.Size(16, 16)
        Me.FileIcon.TabIndex = 71
        Me.FileIcon.TabStop = False
        '
        'PathIcon
        '
        Me.PathIcon.BackColor = System.Drawing.SystemColors.Control
        Me.PathIcon.Image = CType(resources.GetObject(LookupTables6.GetString(393196562)), System.Drawing.Image)
        Me.PathIcon.Location = New System.Drawing.Point(256, 200)
        Me.PathIcon.Name = LookupTables4.GetString(393196624)
        Me.PathIcon.Size = New System.Drawing.Size(16, 16)
        Me.PathIcon.TabIndex = 72
        Me.PathIcon.TabStop = False
        '
        'LetterNameBox
        '
        Me.LetterNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LetterNameBox.Font = New System.Drawing.Font(LookupTables.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LetterNameBox.Location = New System.Drawing.Point(192, 24)
        Me.LetterNameBox.Name = LookupTables3.GetString(393196663)
        Me.LetterNameBox.Size = New System.Drawing.Size(216, 23)
        Me.LetterNameBox.TabIndex = 186
        Me.LetterNameBox.Text = LookupTables5.GetString(393197341)
        '
        'LetterNameLabel
        '
        Me.LetterNameLabel.BackColor = System.Drawing.Color.Yellow
        Me.LetterNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LetterNameLabel.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LetterNameLabel.Location = New System.Drawing.Point(64, 24)
        Me.LetterNameLabel.Name = LookupTables6.GetString(393197333)
        Me.LetterNameLabel.Size = New System.Drawing.Size(128, 23)
        Me.LetterNameLabel.TabIndex = 185
        Me.LetterNameLabel.Text = LookupTables7.GetString(393196671)
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.Color.Transparent
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Font = New System.Drawing.Font(LookupTables2.GetString(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(16, 288)
        Me.PathLabel.Name = StringTables.GetString(1577520859)
        Me.PathLabel.Size = New System.Drawing.Size(88, 23)
        Me.PathLabel.TabIndex = 216
        Me.PathLabel.Text = LookupTables2.GetString(393196560)
        '
        'PathBox
        '
        Me.PathBox.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathBox.Location = New System.Drawing.Point(104, 288)
        Me.PathBox.Name = StringTable.GetString(393196655)
        Me.PathBox.ReadOnly = True
        Me.PathBox.Size = New System.Drawing.Size(280, 23)
        Me.PathBox.TabIndex = 217
        Me.PathBox.Text = StringTable.GetString(393197363)
        '
        'BrowseButton
        '
        Me.BrowseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseButton.Location = New System.Drawing.Point(384, 288)
        Me.BrowseButton.Name = LookupTables3.GetString(393197068)
        Me.BrowseButton.Size = New System.Drawing.Size(72, 24)
        Me.BrowseButton.TabIndex = 218
        Me.BrowseButton.Text = LookupTables.GetString(393196618)
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel.Location = New System.Drawing.Point(16, 312)
        Me.StatusLabel.Name = Lexicon.GetString(393197377)
        Me.StatusLabel.Size = New System.Drawing.Size(448, 24)
        Me.StatusLabel.TabIndex = 219
        Me.StatusLabel.Text = StringTables.GetString(1577520295)
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(64, 64)
        Me.DescriptionLabel.Name = LookupTables3.GetString(393197091)
        Me.DescriptionLabel.Size = New System.Drawing.Size(128, 23)
        Me.DescriptionLabel.TabIndex = 220
        Me.DescriptionLabel.Text = LookupTables5.GetString(393196669)
        '
        'DescriptionBox
        '
        Me.DescriptionBox.Font = New System.Drawing.Font(LookupTables6.GetString(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionBox.Location = New System.Drawing.Point(192, 64)
        Me.DescriptionBox.Name = LookupTables4.GetString(393196631)
        Me.DescriptionBox.Size = New System.Drawing.Size(216, 23)
        Me.DescriptionBox.TabIndex = 221
        Me.DescriptionBox.Text = StringTable.GetString(393197363)
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SlateGray, System.Drawing.SystemColors.Window)
        Me.BackgroundPanel.Controls.Add(Me.CloseButton)
        Me.BackgroundPanel.Controls.Add(Me.SaveButton)
        Me.BackgroundPanel.Controls.Add(Me.TypeGroup)
        Me.BackgroundPanel.Controls.Add(Me.ModeGroup)
        Me.BackgroundPanel.Controls.Add(Me.StatusLabel)
        Me.BackgroundPanel.Controls.Add(Me.PathLabel)
        Me.BackgroundPanel.Controls.Add(Me.DescriptionLabel)
        Me.BackgroundPanel.Controls.Add(Me.PathBox)
        Me.BackgroundPanel.Controls.Add(Me.BrowseButton)
        Me.BackgroundPanel.Location = New System.Drawing.Point(0, 0)
        Me.BackgroundPanel.Name = LookupTables4.GetString(393196992)
        Me.BackgroundPanel.Size = New System.Drawing.Size(472, 432)
        Me.BackgroundPanel.TabIndex = 222
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject(LookupTables.GetString(393197490)), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(256, 352)
        Me.CloseButton.Name = LookupTables3.GetString(393197478)
        Me.CloseButton.NormalImage = CType(resources.GetObject(StringTable.GetString(393197474)), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject(LookupTables6.GetString(393197379)), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 247
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject(LookupTables7.GetString(393197472)), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(144, 352)
        Me.SaveButton.Name = StringTable.GetString(393197382)
        Me.SaveButton.NormalImage = CType(resources.GetObject(LookupTables6.GetString(393197406)), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject(StringTables.GetString(1577521070)), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 246
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TypeGroup
        '
        Me.TypeGroup.BackColor = System.Drawing.Color.Transparent
        Me.TypeGroup.Controls.Add(Me.ReminderRadio)
        Me.TypeGroup.Controls.Add(Me.NoticeRadio)
        Me.TypeGroup.Controls.Add(Me.MemoRadio)
        Me.TypeGroup.Controls.Add(Me.ReplyRadio)
        Me.TypeGroup.Controls.Add(Me.NewLetterRadio)
        Me.TypeGroup.Location = New System.Drawing.Point(64, 168)
        Me.TypeGroup.Name = LookupTables2.GetString(393196572)
        Me.TypeGroup.Size = New System.Drawing.Size(344, 96)
        Me.TypeGroup.TabIndex = 224
        Me.TypeGroup.TabStop = False
        Me.TypeGroup.Text = LookupTables2.GetString(393196563)
        '
        'ReminderRadio
        '
        Me.ReminderRadio.Location = New System.Drawing.Point(224, 56)
        Me.ReminderRadio.Name = LookupTables5.GetString(393196865)
        Me.ReminderRadio.TabIndex = 5
        Me.ReminderRadio.Text = LookupTables2.GetString(393196562)
        '
        'NoticeRadio
        '
        Me.NoticeRadio.Location = New System.Drawing.Point(120, 56)
        Me.NoticeRadio.Name = LookupTables.GetString(393197423)
        Me.NoticeRadio.TabIndex = 4
        Me.NoticeRadio.Text = Lexicon.GetString(393196626)
        '
        'MemoRadio
        '
        Me.MemoRadio.Location = New System.Drawing.Point(16, 56)
        Me.MemoRadio.Name = LookupTables7.GetString(393197481)
        Me.MemoRadio.TabIndex = 3
        Me.MemoRadio.Text = LookupTables3.GetString(393196666)
        '
        'ReplyRadio
        '
        Me.ReplyRadio.Location = New System.Drawing.Point(192, 16)
        Me.ReplyRadio.Name = LookupTables7.GetString(393197354)
        Me.ReplyRadio.TabIndex = 1
        Me.ReplyRadio.Text = LookupTables3.GetString(393196665)
        '
        'NewLetterRadio
        '
        Me.NewLetterRadio.Checked = True
        Me.NewLetterRadio.Location = New System.Drawing.Point(80, 16)
        Me.NewLetterRadio.Name = StringTables.GetString(1577520315)
        Me.NewLetterRadio.TabIndex = 0
        Me.NewLetterRadio.TabStop = True
        Me.NewLetterRadio.Text = StringTables.GetString(1577520292)
        '
        'ModeGroup
        '
        Me.ModeGroup.BackColor = System.Drawing.Color.Transparent
        Me.ModeGroup.Controls.Add(Me.DeleteModeRadio)
        Me.ModeGroup.Controls.Add(Me.UpdateModeRadio)
        Me.ModeGroup.Controls.Add(Me.InsertModeRadio)
        Me.ModeGroup.Location = New System.Drawing.Point(64, 104)
        Me.ModeGroup.Name = LookupTables7.GetString(393197066)
        Me.ModeGroup.Size = New System.Drawing.Size(344, 48)
        Me.ModeGroup.TabIndex = 223
        Me.ModeGroup.TabStop = False
        Me.ModeGroup.Text = LookupTables7.GetString(393196979)
        '
        'DeleteModeRadio
        '
        Me.DeleteModeRadio.Location = New System.Drawing.Point(232, 16)
        Me.DeleteModeRadio.Name = LookupTables6.GetString(393197161)
        Me.DeleteModeRadio.TabIndex = 2
        Me.DeleteModeRadio.Text = LookupTables7.GetString(393196670)
        '
        'UpdateModeRadio
        '
        Me.UpdateModeRadio.Location = New System.Drawing.Point(128, 16)
        Me.UpdateModeRadio.Name = LookupTables6.GetString(393197339)
        Me.UpdateModeRadio.TabIndex = 1
        Me.UpdateModeRadio.Text = LookupTables7.GetString(393196669)
        '
        'InsertModeRadio
        '
        Me.InsertModeRadio.Checked = True
        Me.InsertModeRadio.Location = New System.Drawing.Point(40, 16)
        Me.InsertModeRadio.Name = Lexicon.GetString(393196921)
        Me.InsertModeRadio.TabIndex = 0
        Me.InsertModeRadio.TabStop = True
        Me.InsertModeRadio.Text = Lexicon.GetString(393196628)
        '
        'FolderIcon
        '
        Me.FolderIcon.BackColor = System.Drawing.SystemColors.Control
        Me.FolderIcon.Image = CType(resources.GetObject(LookupTables2.GetString(393196567)), System.Drawing.Image)
        Me.FolderIcon.Location = New System.Drawing.Point(144, 208)
        Me.FolderIcon.Name = StringTables.GetString(1577520288)
        Me.FolderIcon.Size = New System.Drawing.Size(16, 16)
        Me.FolderIcon.TabIndex = 221
        Me.FolderIcon.TabStop = False
        '
        'PreviewIcon
        '
        Me.PreviewIcon.Image = CType(resources.GetObject(LookupTables4.GetString(393196630)), System.Drawing.Image)
        Me.PreviewIcon.Location = New System.Drawing.Point(256, 200)
        Me.PreviewIcon.Name = LookupTables6.GetString(393196561)
        Me.PreviewIcon.Size = New System.Drawing.Size(16, 16)
        Me.PreviewIcon.TabIndex = 222
        Me.PreviewIcon.TabStop = False
        '
        'LetterForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(472, 392)
        Me.ControlBox = False
        Me.Controls.Add(Me.DescriptionBox)
        Me.Controls.Add(Me.LetterNameBox)
        Me.Controls.Add(Me.LetterNameLabel)
        Me.Controls.Add(Me.BackgroundPanel)
        Me.Controls.Add(Me.FileIcon)
        Me.Controls.Add(Me.PathIcon)
        Me.Controls.Add(Me.FolderIcon)
        Me.Controls.Add(Me.PreviewIcon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = StringTable.GetString(393196654)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables.GetString(393196617)
        Me.BackgroundPanel.ResumeLayout(False)
        Me.TypeGroup.ResumeLayout(False)
        Me.ModeGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
