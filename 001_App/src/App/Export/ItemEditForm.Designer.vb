Namespace App.Export
Partial Class ItemEditForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ItemEditForm))
        Me.Canvas = New VbPowerPack.BlendPanel
        Me.SaveImageButton = New VbPowerPack.ImageButton
        Me.CancelImageButton = New VbPowerPack.ImageButton
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.CategoryBox = New System.Windows.Forms.TextBox
        Me.ModeGroup = New System.Windows.Forms.GroupBox
        Me.ModeNine = New System.Windows.Forms.RadioButton
        Me.ModeEight = New System.Windows.Forms.RadioButton
        Me.ModeSeven = New System.Windows.Forms.RadioButton
        Me.ModeFive = New System.Windows.Forms.RadioButton
        Me.ModeSix = New System.Windows.Forms.RadioButton
        Me.TypeBox = New System.Windows.Forms.TextBox
        Me.FormatGroup = New System.Windows.Forms.GroupBox
        Me.OptionThree = New System.Windows.Forms.RadioButton
        Me.OptionTwo = New System.Windows.Forms.RadioButton
        Me.OptionOne = New System.Windows.Forms.RadioButton
        Me.CategoryLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.PathBox = New System.Windows.Forms.TextBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.TypeLabel = New System.Windows.Forms.Label
        Me.DescriptionBox = New System.Windows.Forms.TextBox
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog
        Me.LetterNameBox = New System.Windows.Forms.TextBox
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.Canvas.SuspendLayout()
        Me.ModeGroup.SuspendLayout()
        Me.FormatGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'Canvas
        '
        Me.Canvas.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.SystemColors.Window)
        Me.Canvas.Controls.Add(Me.SaveImageButton)
        Me.Canvas.Controls.Add(Me.CancelImageButton)
        Me.Canvas.Controls.Add(Me.ContentPanel)
        Me.Canvas.Controls.Add(Me.CategoryBox)
        Me.Canvas.Controls.Add(Me.ModeGroup)
        Me.Canvas.Controls.Add(Me.TypeBox)
        Me.Canvas.Controls.Add(Me.FormatGroup)
        Me.Canvas.Controls.Add(Me.CategoryLabel)
        Me.Canvas.Controls.Add(Me.TitleLabel)
        Me.Canvas.Controls.Add(Me.PathBox)
        Me.Canvas.Controls.Add(Me.SaveButton)
        Me.Canvas.Controls.Add(Me.TypeLabel)
        Me.Canvas.Location = New System.Drawing.Point(0, 0)
        Me.Canvas.Name = "Canvas"
        Me.Canvas.Size = New System.Drawing.Size(488, 416)
        Me.Canvas.TabIndex = 0
        '
        'SaveImageButton
        '
        Me.SaveImageButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveImageButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.SaveImageButton.Location = New System.Drawing.Point(256, 352)
        Me.SaveImageButton.Name = "SaveImageButton"
        Me.SaveImageButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.SaveImageButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.SaveImageButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveImageButton.TabIndex = 253
        Me.SaveImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CancelImageButton
        '
        Me.CancelImageButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelImageButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CancelImageButton.Location = New System.Drawing.Point(144, 352)
        Me.CancelImageButton.Name = "CancelImageButton"
        Me.CancelImageButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CancelImageButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CancelImageButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelImageButton.TabIndex = 252
        Me.CancelImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.ContentPanel.Location = New System.Drawing.Point(440, 96)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(40, 40)
        Me.ContentPanel.TabIndex = 251
        '
        'CategoryBox
        '
        Me.CategoryBox.Location = New System.Drawing.Point(464, 104)
        Me.CategoryBox.Name = "CategoryBox"
        Me.CategoryBox.Size = New System.Drawing.Size(8, 20)
        Me.CategoryBox.TabIndex = 250
        Me.CategoryBox.Text = ""
        '
        'ModeGroup
        '
        Me.ModeGroup.BackColor = System.Drawing.Color.Transparent
        Me.ModeGroup.Controls.Add(Me.ModeNine)
        Me.ModeGroup.Controls.Add(Me.ModeEight)
        Me.ModeGroup.Controls.Add(Me.ModeSeven)
        Me.ModeGroup.Controls.Add(Me.ModeFive)
        Me.ModeGroup.Controls.Add(Me.ModeSix)
        Me.ModeGroup.Location = New System.Drawing.Point(72, 176)
        Me.ModeGroup.Name = "ModeGroup"
        Me.ModeGroup.Size = New System.Drawing.Size(344, 96)
        Me.ModeGroup.TabIndex = 249
        Me.ModeGroup.TabStop = False
        Me.ModeGroup.Text = "PAYMENT TYPE"
        '
        'ModeNine
        '
        Me.ModeNine.Location = New System.Drawing.Point(224, 56)
        Me.ModeNine.Name = "ModeNine"
        Me.ModeNine.TabIndex = 5
        Me.ModeNine.Text = "EFT"
        '
        'ModeEight
        '
        Me.ModeEight.Location = New System.Drawing.Point(120, 56)
        Me.ModeEight.Name = "ModeEight"
        Me.ModeEight.TabIndex = 4
        Me.ModeEight.Text = "ACCTRF"
        '
        'ModeSeven
        '
        Me.ModeSeven.Location = New System.Drawing.Point(16, 56)
        Me.ModeSeven.Name = "ModeSeven"
        Me.ModeSeven.TabIndex = 3
        Me.ModeSeven.Text = "CASH"
        '
        'ModeFive
        '
        Me.ModeFive.Location = New System.Drawing.Point(192, 16)
        Me.ModeFive.Name = "ModeFive"
        Me.ModeFive.TabIndex = 1
        Me.ModeFive.Text = "CHK"
        '
        'ModeSix
        '
        Me.ModeSix.Checked = True
        Me.ModeSix.Location = New System.Drawing.Point(80, 16)
        Me.ModeSix.Name = "ModeSix"
        Me.ModeSix.TabIndex = 0
        Me.ModeSix.TabStop = True
        Me.ModeSix.Text = "CRDT"
        '
        'TypeBox
        '
        Me.TypeBox.Location = New System.Drawing.Point(448, 104)
        Me.TypeBox.Name = "TypeBox"
        Me.TypeBox.Size = New System.Drawing.Size(8, 20)
        Me.TypeBox.TabIndex = 246
        Me.TypeBox.Text = ""
        '
        'FormatGroup
        '
        Me.FormatGroup.BackColor = System.Drawing.Color.Transparent
        Me.FormatGroup.Controls.Add(Me.OptionThree)
        Me.FormatGroup.Controls.Add(Me.OptionTwo)
        Me.FormatGroup.Controls.Add(Me.OptionOne)
        Me.FormatGroup.Location = New System.Drawing.Point(72, 112)
        Me.FormatGroup.Name = "FormatGroup"
        Me.FormatGroup.Size = New System.Drawing.Size(344, 48)
        Me.FormatGroup.TabIndex = 245
        Me.FormatGroup.TabStop = False
        Me.FormatGroup.Text = "CATEGORY"
        '
        'OptionThree
        '
        Me.OptionThree.Location = New System.Drawing.Point(224, 16)
        Me.OptionThree.Name = "OptionThree"
        Me.OptionThree.TabIndex = 2
        Me.OptionThree.Text = "DCRS"
        '
        'OptionTwo
        '
        Me.OptionTwo.Location = New System.Drawing.Point(128, 16)
        Me.OptionTwo.Name = "OptionTwo"
        Me.OptionTwo.TabIndex = 1
        Me.OptionTwo.Text = "RCRS"
        '
        'OptionOne
        '
        Me.OptionOne.Checked = True
        Me.OptionOne.Location = New System.Drawing.Point(56, 16)
        Me.OptionOne.Name = "OptionOne"
        Me.OptionOne.TabIndex = 0
        Me.OptionOne.TabStop = True
        Me.OptionOne.Text = "SATL"
        '
        'CategoryLabel
        '
        Me.CategoryLabel.BackColor = System.Drawing.Color.Transparent
        Me.CategoryLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategoryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryLabel.Location = New System.Drawing.Point(72, 72)
        Me.CategoryLabel.Name = "CategoryLabel"
        Me.CategoryLabel.Size = New System.Drawing.Size(128, 23)
        Me.CategoryLabel.TabIndex = 244
        Me.CategoryLabel.Text = "NAME"
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Location = New System.Drawing.Point(32, 312)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(448, 24)
        Me.TitleLabel.TabIndex = 230
        Me.TitleLabel.Text = "Path"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PathBox
        '
        Me.PathBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathBox.Location = New System.Drawing.Point(112, 288)
        Me.PathBox.Name = "PathBox"
        Me.PathBox.ReadOnly = True
        Me.PathBox.Size = New System.Drawing.Size(280, 23)
        Me.PathBox.TabIndex = 228
        Me.PathBox.TabStop = False
        Me.PathBox.Text = "Click On Browse To Select The Path"
        '
        'SaveButton
        '
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveButton.Location = New System.Drawing.Point(392, 288)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(72, 24)
        Me.SaveButton.TabIndex = 229
        Me.SaveButton.Text = "Bro&wse"
        '
        'TypeLabel
        '
        Me.TypeLabel.BackColor = System.Drawing.Color.Transparent
        Me.TypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel.Location = New System.Drawing.Point(24, 288)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(88, 23)
        Me.TypeLabel.TabIndex = 227
        Me.TypeLabel.Text = "Path"
        '
        'DescriptionBox
        '
        Me.DescriptionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionBox.Location = New System.Drawing.Point(200, 72)
        Me.DescriptionBox.Name = "DescriptionBox"
        Me.DescriptionBox.Size = New System.Drawing.Size(216, 23)
        Me.DescriptionBox.TabIndex = 233
        Me.DescriptionBox.Text = ""
        '
        'LetterNameBox
        '
        Me.LetterNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LetterNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LetterNameBox.Location = New System.Drawing.Point(200, 32)
        Me.LetterNameBox.Name = "LetterNameBox"
        Me.LetterNameBox.Size = New System.Drawing.Size(216, 23)
        Me.LetterNameBox.TabIndex = 226
        Me.LetterNameBox.Text = "RECEIPT"
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.Color.Yellow
        Me.NoteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(72, 32)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(128, 23)
        Me.NoteLabel.TabIndex = 225
        Me.NoteLabel.Text = "TYPE"
        '
        'ItemEditForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(488, 392)
        Me.ControlBox = False
        Me.Controls.Add(Me.DescriptionBox)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.LetterNameBox)
        Me.Controls.Add(Me.Canvas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ItemEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Library Wizard"
        Me.Canvas.ResumeLayout(False)
        Me.ModeGroup.ResumeLayout(False)
        Me.FormatGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ModeSix As System.Windows.Forms.RadioButton
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelImageButton As VbPowerPack.ImageButton
    Friend WithEvents SaveImageButton As VbPowerPack.ImageButton
    Friend WithEvents OptionOne As System.Windows.Forms.RadioButton
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents OptionThree As System.Windows.Forms.RadioButton
    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionTwo As System.Windows.Forms.RadioButton
    Friend WithEvents FormatGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Canvas As VbPowerPack.BlendPanel
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ModeSeven As System.Windows.Forms.RadioButton
    Friend WithEvents ModeFive As System.Windows.Forms.RadioButton
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryBox As System.Windows.Forms.TextBox
    Friend WithEvents ModeEight As System.Windows.Forms.RadioButton
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ModeNine As System.Windows.Forms.RadioButton
    Friend WithEvents PathBox As System.Windows.Forms.TextBox
    Friend WithEvents LetterNameBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeBox As System.Windows.Forms.TextBox

End Class
End Namespace
