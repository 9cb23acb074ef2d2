Imports App.Lookup
Imports Messages

Namespace App.LinkEditor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatusEditForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GetPendingOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GetConfirmCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GetSaveButton As VbPowerPack.ImageButton
    Friend WithEvents GetClaimStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents GetRadioThree As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioTwo As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioEleven As System.Windows.Forms.RadioButton
    Friend WithEvents GetSubmitButton As VbPowerPack.ImageButton
    Friend WithEvents GetStatusTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents GetCheckThree As System.Windows.Forms.CheckBox
    Friend WithEvents GetCheckOne As System.Windows.Forms.CheckBox
    Friend WithEvents GetRadioFour As System.Windows.Forms.RadioButton
    Friend WithEvents GetCheckTwo As System.Windows.Forms.CheckBox
    Friend WithEvents GetRadioTen As System.Windows.Forms.RadioButton
    Friend WithEvents GetPanelTwo As System.Windows.Forms.Panel
    Friend WithEvents GetLabelTen As System.Windows.Forms.Label
    Friend WithEvents GetGroupOne As System.Windows.Forms.GroupBox
    Friend WithEvents GetStatusNameBox As System.Windows.Forms.TextBox
    Friend WithEvents GetLabelThree As System.Windows.Forms.Label
    Friend WithEvents GetRadioNine As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioOne As System.Windows.Forms.RadioButton
    Friend WithEvents GetRadioFive As System.Windows.Forms.RadioButton
    Friend WithEvents GetStatusDescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents GetRadioEight As System.Windows.Forms.RadioButton
    Friend WithEvents GetLabelOne As System.Windows.Forms.Label
    Friend WithEvents GetLabelFive As System.Windows.Forms.Label
    Friend WithEvents GetLabelTwo As System.Windows.Forms.Label
    Friend WithEvents GetGroupTwo As System.Windows.Forms.GroupBox
    Friend WithEvents GetRadioSeven As System.Windows.Forms.RadioButton
    Friend WithEvents GetGroupThree As System.Windows.Forms.GroupBox
    Friend WithEvents GetPanelOne As System.Windows.Forms.Panel
    Friend WithEvents GetRadioSix As System.Windows.Forms.RadioButton
    Friend WithEvents GetStatusColorBox As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(StatusEditForm))
        Me.GetStatusDescriptionBox = New System.Windows.Forms.TextBox
        Me.GetGroupThree = New System.Windows.Forms.GroupBox
        Me.GetPendingOptionRadio = New System.Windows.Forms.RadioButton
        Me.GetRadioEleven = New System.Windows.Forms.RadioButton
        Me.GetGroupTwo = New System.Windows.Forms.GroupBox
        Me.GetRadioSix = New System.Windows.Forms.RadioButton
        Me.GetPanelOne = New System.Windows.Forms.Panel
        Me.GetRadioEight = New System.Windows.Forms.RadioButton
        Me.GetRadioSeven = New System.Windows.Forms.RadioButton
        Me.GetRadioFive = New System.Windows.Forms.RadioButton
        Me.GetRadioFour = New System.Windows.Forms.RadioButton
        Me.GetRadioThree = New System.Windows.Forms.RadioButton
        Me.GetRadioTwo = New System.Windows.Forms.RadioButton
        Me.GetRadioOne = New System.Windows.Forms.RadioButton
        Me.GetGroupOne = New System.Windows.Forms.GroupBox
        Me.GetCheckThree = New System.Windows.Forms.CheckBox
        Me.GetCheckTwo = New System.Windows.Forms.CheckBox
        Me.GetCheckOne = New System.Windows.Forms.CheckBox
        Me.GetRadioTen = New System.Windows.Forms.RadioButton
        Me.GetRadioNine = New System.Windows.Forms.RadioButton
        Me.GetLabelOne = New System.Windows.Forms.Label
        Me.GetStatusNameBox = New System.Windows.Forms.TextBox
        Me.GetLabelTen = New System.Windows.Forms.Label
        Me.GetStatusColorBox = New System.Windows.Forms.TextBox
        Me.GetLabelTwo = New System.Windows.Forms.Label
        Me.GetLabelThree = New System.Windows.Forms.Label
        Me.GetLabelFive = New System.Windows.Forms.Label
        Me.GetStatusTypeBox = New System.Windows.Forms.TextBox
        Me.GetSaveButton = New VbPowerPack.ImageButton
        Me.GetSubmitButton = New VbPowerPack.ImageButton
        Me.GetConfirmCheck = New System.Windows.Forms.CheckBox
        Me.GetClaimStatusBox = New System.Windows.Forms.TextBox
        Me.GetPanelTwo = New System.Windows.Forms.Panel
        Me.GetGroupThree.SuspendLayout()
        Me.GetGroupTwo.SuspendLayout()
        Me.GetGroupOne.SuspendLayout()
        Me.SuspendLayout()
        '
        'GetStatusDescriptionBox
        '
        Me.GetStatusDescriptionBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetStatusDescriptionBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.GetStatusDescriptionBox.Font = New System.Drawing.Font(LookupTables2.jip(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetStatusDescriptionBox.Location = New System.Drawing.Point(197, 136)
        Me.GetStatusDescriptionBox.MaxLength = 200
        Me.GetStatusDescriptionBox.Multiline = True
        Me.GetStatusDescriptionBox.Name = LookupTables7.Ⴃ(393197389)
        Me.GetStatusDescriptionBox.Size = New System.Drawing.Size(216, 48)
        Me.GetStatusDescriptionBox.TabIndex = 234
        Me.GetStatusDescriptionBox.TabStop = False
        Me.GetStatusDescriptionBox.Text = LookupTables7.Ⴃ(393197369)
        '
        'GetGroupThree
        '
        Me.GetGroupThree.BackColor = System.Drawing.Color.Transparent
        Me.GetGroupThree.Controls.Add(Me.GetPendingOptionRadio)
        Me.GetGroupThree.Controls.Add(Me.GetRadioEleven)
        Me.GetGroupThree.Font = New System.Drawing.Font(LookupTables5.Ⴃ(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetGroupThree.Location = New System.Drawing.Point(21, 432)
        Me.GetGroupThree.Name = Lexicon.Ⴃ(393197409)
        Me.GetGroupThree.Size = New System.Drawing.Size(488, 112)
        Me.GetGroupThree.TabIndex = 236
        Me.GetGroupThree.TabStop = False
        Me.GetGroupThree.Text = Lexicon.Ⴃ(393197408)
        '
        'GetPendingOptionRadio
        '
        Me.GetPendingOptionRadio.Location = New System.Drawing.Point(56, 72)
        Me.GetPendingOptionRadio.Name = LookupTables7.Ⴃ(393197388)
        Me.GetPendingOptionRadio.Size = New System.Drawing.Size(416, 24)
        Me.GetPendingOptionRadio.TabIndex = 1
        Me.GetPendingOptionRadio.Text = LookupTables2.jip(393197428)
        '
        'GetRadioEleven
        '
        Me.GetRadioEleven.Checked = True
        Me.GetRadioEleven.Location = New System.Drawing.Point(56, 40)
        Me.GetRadioEleven.Name = StringTable.Ⴃ(393197421)
        Me.GetRadioEleven.Size = New System.Drawing.Size(416, 24)
        Me.GetRadioEleven.TabIndex = 0
        Me.GetRadioEleven.TabStop = True
        Me.GetRadioEleven.Text = Lexicon.Ⴃ(393197415)
        '
        'GetGroupTwo
        '
        Me.GetGroupTwo.BackColor = System.Drawing.Color.Transparent
        Me.GetGroupTwo.Controls.Add(Me.GetRadioSix)
        Me.GetGroupTwo.Controls.Add(Me.GetPanelOne)
        Me.GetGroupTwo.Controls.Add(Me.GetRadioEight)
        Me.GetGroupTwo.Controls.Add(Me.GetRadioSeven)
        Me.GetGroupTwo.Controls.Add(Me.GetRadioFive)
        Me.GetGroupTwo.Controls.Add(Me.GetRadioFour)
        Me.GetGroupTwo.Controls.Add(Me.GetRadioThree)
        Me.GetGroupTwo.Controls.Add(Me.GetRadioTwo)
        Me.GetGroupTwo.Controls.Add(Me.GetRadioOne)
        Me.GetGroupTwo.Font = New System.Drawing.Font(Lexicon.Ⴃ(393197373), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetGroupTwo.Location = New System.Drawing.Point(285, 200)
        Me.GetGroupTwo.Name = StringTables.Ⴃ(1577521027)
        Me.GetGroupTwo.Size = New System.Drawing.Size(224, 224)
        Me.GetGroupTwo.TabIndex = 229
        Me.GetGroupTwo.TabStop = False
        Me.GetGroupTwo.Text = LookupTables6.Ⴃ(393197426)
        '
        'GetRadioSix
        '
        Me.GetRadioSix.Location = New System.Drawing.Point(16, 192)
        Me.GetRadioSix.Name = LookupTables2.jip(393197419)
        Me.GetRadioSix.TabIndex = 9
        Me.GetRadioSix.Text = LookupTables.Ⴃ(393197416)
        '
        'GetPanelOne
        '
        Me.GetPanelOne.BackColor = System.Drawing.Color.Transparent
        Me.GetPanelOne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetPanelOne.Location = New System.Drawing.Point(128, 32)
        Me.GetPanelOne.Name = LookupTables.Ⴃ(393197427)
        Me.GetPanelOne.Size = New System.Drawing.Size(80, 176)
        Me.GetPanelOne.TabIndex = 8
        '
        'GetRadioEight
        '
        Me.GetRadioEight.Location = New System.Drawing.Point(16, 168)
        Me.GetRadioEight.Name = LookupTables.Ⴃ(393197423)
        Me.GetRadioEight.TabIndex = 7
        Me.GetRadioEight.Text = Lexicon.Ⴃ(393197414)
        '
        'GetRadioSeven
        '
        Me.GetRadioSeven.Location = New System.Drawing.Point(16, 144)
        Me.GetRadioSeven.Name = LookupTables.Ⴃ(393197422)
        Me.GetRadioSeven.TabIndex = 6
        Me.GetRadioSeven.Text = Lexicon.Ⴃ(393197413)
        '
        'GetRadioFive
        '
        Me.GetRadioFive.Location = New System.Drawing.Point(16, 120)
        Me.GetRadioFive.Name = LookupTables7.Ⴃ(393197354)
        Me.GetRadioFive.TabIndex = 4
        Me.GetRadioFive.Text = LookupTables3.Ⴃ(393197386)
        '
        'GetRadioFour
        '
        Me.GetRadioFour.Location = New System.Drawing.Point(16, 96)
        Me.GetRadioFour.Name = LookupTables4.Ⴃ(393197425)
        Me.GetRadioFour.TabIndex = 3
        Me.GetRadioFour.Text = StringTable.Ⴃ(393197420)
        '
        'GetRadioThree
        '
        Me.GetRadioThree.Location = New System.Drawing.Point(16, 72)
        Me.GetRadioThree.Name = LookupTables2.jip(393197418)
        Me.GetRadioThree.TabIndex = 2
        Me.GetRadioThree.Text = LookupTables6.Ⴃ(393197425)
        '
        'GetRadioTwo
        '
        Me.GetRadioTwo.Location = New System.Drawing.Point(16, 48)
        Me.GetRadioTwo.Name = Lexicon.Ⴃ(393197412)
        Me.GetRadioTwo.TabIndex = 1
        Me.GetRadioTwo.Text = StringTables.Ⴃ(1577521036)
        '
        'GetRadioOne
        '
        Me.GetRadioOne.Checked = True
        Me.GetRadioOne.Location = New System.Drawing.Point(16, 24)
        Me.GetRadioOne.Name = LookupTables7.Ⴃ(393197379)
        Me.GetRadioOne.TabIndex = 0
        Me.GetRadioOne.TabStop = True
        Me.GetRadioOne.Text = LookupTables7.Ⴃ(393197378)
        '
        'GetGroupOne
        '
        Me.GetGroupOne.BackColor = System.Drawing.Color.Transparent
        Me.GetGroupOne.Controls.Add(Me.GetCheckThree)
        Me.GetGroupOne.Controls.Add(Me.GetCheckTwo)
        Me.GetGroupOne.Controls.Add(Me.GetCheckOne)
        Me.GetGroupOne.Controls.Add(Me.GetRadioTen)
        Me.GetGroupOne.Controls.Add(Me.GetRadioNine)
        Me.GetGroupOne.Font = New System.Drawing.Font(LookupTables6.Ⴃ(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetGroupOne.Location = New System.Drawing.Point(21, 200)
        Me.GetGroupOne.Name = LookupTables4.Ⴃ(393197424)
        Me.GetGroupOne.Size = New System.Drawing.Size(256, 224)
        Me.GetGroupOne.TabIndex = 228
        Me.GetGroupOne.TabStop = False
        Me.GetGroupOne.Text = LookupTables7.Ⴃ(393197377)
        '
        'GetCheckThree
        '
        Me.GetCheckThree.Enabled = False
        Me.GetCheckThree.Location = New System.Drawing.Point(8, 184)
        Me.GetCheckThree.Name = LookupTables.Ⴃ(393197421)
        Me.GetCheckThree.Size = New System.Drawing.Size(232, 24)
        Me.GetCheckThree.TabIndex = 4
        Me.GetCheckThree.Text = LookupTables4.Ⴃ(393197431)
        '
        'GetCheckTwo
        '
        Me.GetCheckTwo.Enabled = False
        Me.GetCheckTwo.Location = New System.Drawing.Point(8, 160)
        Me.GetCheckTwo.Name = LookupTables7.Ⴃ(393197376)
        Me.GetCheckTwo.Size = New System.Drawing.Size(248, 24)
        Me.GetCheckTwo.TabIndex = 3
        Me.GetCheckTwo.Text = LookupTables2.jip(393197417)
        '
        'GetCheckOne
        '
        Me.GetCheckOne.Enabled = False
        Me.GetCheckOne.Location = New System.Drawing.Point(8, 136)
        Me.GetCheckOne.Name = LookupTables4.Ⴃ(393197430)
        Me.GetCheckOne.Size = New System.Drawing.Size(248, 24)
        Me.GetCheckOne.TabIndex = 2
        Me.GetCheckOne.Text = Lexicon.Ⴃ(393197403)
        '
        'GetRadioTen
        '
        Me.GetRadioTen.Location = New System.Drawing.Point(8, 88)
        Me.GetRadioTen.Name = StringTables.Ⴃ(1577521037)
        Me.GetRadioTen.Size = New System.Drawing.Size(208, 24)
        Me.GetRadioTen.TabIndex = 1
        Me.GetRadioTen.Text = LookupTables.Ⴃ(393197420)
        '
        'GetRadioNine
        '
        Me.GetRadioNine.Checked = True
        Me.GetRadioNine.Location = New System.Drawing.Point(8, 24)
        Me.GetRadioNine.Name = LookupTables.Ⴃ(393197411)
        Me.GetRadioNine.Size = New System.Drawing.Size(192, 24)
        Me.GetRadioNine.TabIndex = 0
        Me.GetRadioNine.TabStop = True
        Me.GetRadioNine.Text = StringTables.Ⴃ(1577521038)
        '
        'GetLabelOne
        '
        Me.GetLabelOne.BackColor = System.Drawing.Color.Transparent
        Me.GetLabelOne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetLabelOne.Font = New System.Drawing.Font(LookupTables.Ⴃ(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabelOne.Location = New System.Drawing.Point(69, 136)
        Me.GetLabelOne.Name = LookupTables3.Ⴃ(393197400)
        Me.GetLabelOne.Size = New System.Drawing.Size(128, 23)
        Me.GetLabelOne.TabIndex = 233
        Me.GetLabelOne.Text = LookupTables5.Ⴃ(393197416)
        '
        'GetStatusNameBox
        '
        Me.GetStatusNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.GetStatusNameBox.Font = New System.Drawing.Font(LookupTables2.jip(393197372), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetStatusNameBox.Location = New System.Drawing.Point(197, 16)
        Me.GetStatusNameBox.Name = StringTables.Ⴃ(1577521039)
        Me.GetStatusNameBox.Size = New System.Drawing.Size(216, 23)
        Me.GetStatusNameBox.TabIndex = 222
        Me.GetStatusNameBox.TabStop = False
        Me.GetStatusNameBox.Text = StringTables.Ⴃ(1577521140)
        '
        'GetLabelTen
        '
        Me.GetLabelTen.BackColor = System.Drawing.Color.Yellow
        Me.GetLabelTen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetLabelTen.Font = New System.Drawing.Font(LookupTables.Ⴃ(393197370), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabelTen.Location = New System.Drawing.Point(69, 16)
        Me.GetLabelTen.Name = StringTable.Ⴃ(393197411)
        Me.GetLabelTen.Size = New System.Drawing.Size(128, 23)
        Me.GetLabelTen.TabIndex = 221
        Me.GetLabelTen.Text = LookupTables.Ⴃ(393197410)
        '
        'GetStatusColorBox
        '
        Me.GetStatusColorBox.Font = New System.Drawing.Font(StringTables.Ⴃ(1577521108), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetStatusColorBox.Location = New System.Drawing.Point(197, 96)
        Me.GetStatusColorBox.Name = LookupTables2.jip(393197416)
        Me.GetStatusColorBox.ReadOnly = True
        Me.GetStatusColorBox.Size = New System.Drawing.Size(216, 23)
        Me.GetStatusColorBox.TabIndex = 231
        Me.GetStatusColorBox.TabStop = False
        Me.GetStatusColorBox.Text = LookupTables5.Ⴃ(393197341)
        '
        'GetLabelTwo
        '
        Me.GetLabelTwo.BackColor = System.Drawing.Color.Transparent
        Me.GetLabelTwo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetLabelTwo.Font = New System.Drawing.Font(LookupTables7.Ⴃ(393197371), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabelTwo.Location = New System.Drawing.Point(69, 96)
        Me.GetLabelTwo.Name = LookupTables6.Ⴃ(393197338)
        Me.GetLabelTwo.Size = New System.Drawing.Size(128, 23)
        Me.GetLabelTwo.TabIndex = 227
        Me.GetLabelTwo.Text = LookupTables7.Ⴃ(393197383)
        '
        'GetLabelThree
        '
        Me.GetLabelThree.BackColor = System.Drawing.Color.Transparent
        Me.GetLabelThree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetLabelThree.Font = New System.Drawing.Font(LookupTables2.jip(393197372), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabelThree.Location = New System.Drawing.Point(69, 56)
        Me.GetLabelThree.Name = LookupTables5.Ⴃ(393197325)
        Me.GetLabelThree.Size = New System.Drawing.Size(128, 23)
        Me.GetLabelThree.TabIndex = 230
        Me.GetLabelThree.Text = LookupTables2.jip(393197423)
        '
        'GetLabelFive
        '
        Me.GetLabelFive.BackColor = System.Drawing.Color.Transparent
        Me.GetLabelFive.Font = New System.Drawing.Font(LookupTables5.Ⴃ(393197364), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetLabelFive.Location = New System.Drawing.Point(21, 552)
        Me.GetLabelFive.Name = Lexicon.Ⴃ(393197402)
        Me.GetLabelFive.Size = New System.Drawing.Size(488, 24)
        Me.GetLabelFive.TabIndex = 235
        Me.GetLabelFive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GetStatusTypeBox
        '
        Me.GetStatusTypeBox.Font = New System.Drawing.Font(LookupTables6.Ⴃ(393197370), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetStatusTypeBox.Location = New System.Drawing.Point(197, 56)
        Me.GetStatusTypeBox.Name = LookupTables4.Ⴃ(393197429)
        Me.GetStatusTypeBox.ReadOnly = True
        Me.GetStatusTypeBox.Size = New System.Drawing.Size(216, 23)
        Me.GetStatusTypeBox.TabIndex = 232
        Me.GetStatusTypeBox.TabStop = False
        Me.GetStatusTypeBox.Text = StringTables.Ⴃ(1577521140)
        '
        'GetSaveButton
        '
        Me.GetSaveButton.BackColor = System.Drawing.Color.Transparent
        Me.GetSaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.GetSaveButton.HoverImage = CType(resources.GetObject(LookupTables2.jip(393197422)), System.Drawing.Image)
        Me.GetSaveButton.Location = New System.Drawing.Point(280, 616)
        Me.GetSaveButton.Name = StringTables.Ⴃ(1577521054)
        Me.GetSaveButton.NormalImage = CType(resources.GetObject(LookupTables5.Ⴃ(393197427)), System.Drawing.Image)
        Me.GetSaveButton.PressedImage = CType(resources.GetObject(LookupTables.Ⴃ(393197426)), System.Drawing.Image)
        Me.GetSaveButton.Size = New System.Drawing.Size(100, 32)
        Me.GetSaveButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.GetSaveButton.TabIndex = 238
        Me.GetSaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GetSubmitButton
        '
        Me.GetSubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.GetSubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.GetSubmitButton.HoverImage = CType(resources.GetObject(StringTable.Ⴃ(393197431)), System.Drawing.Image)
        Me.GetSubmitButton.Location = New System.Drawing.Point(160, 616)
        Me.GetSubmitButton.Name = LookupTables7.Ⴃ(393197372)
        Me.GetSubmitButton.NormalImage = CType(resources.GetObject(LookupTables4.Ⴃ(393197365)), System.Drawing.Image)
        Me.GetSubmitButton.PressedImage = CType(resources.GetObject(LookupTables2.jip(393197360)), System.Drawing.Image)
        Me.GetSubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.GetSubmitButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.GetSubmitButton.TabIndex = 237
        Me.GetSubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GetConfirmCheck
        '
        Me.GetConfirmCheck.Checked = True
        Me.GetConfirmCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GetConfirmCheck.Location = New System.Drawing.Point(32, 576)
        Me.GetConfirmCheck.Name = LookupTables4.Ⴃ(393197326)
        Me.GetConfirmCheck.Size = New System.Drawing.Size(472, 24)
        Me.GetConfirmCheck.TabIndex = 239
        Me.GetConfirmCheck.Text = StringTable.Ⴃ(393197410)
        '
        'GetClaimStatusBox
        '
        Me.GetClaimStatusBox.Location = New System.Drawing.Point(24, 616)
        Me.GetClaimStatusBox.Name = LookupTables4.Ⴃ(393197428)
        Me.GetClaimStatusBox.Size = New System.Drawing.Size(48, 20)
        Me.GetClaimStatusBox.TabIndex = 240
        Me.GetClaimStatusBox.Text = LookupTables6.Ⴃ(393197354)
        '
        'GetPanelTwo
        '
        Me.GetPanelTwo.Location = New System.Drawing.Point(16, 608)
        Me.GetPanelTwo.Name = LookupTables2.jip(393197421)
        Me.GetPanelTwo.Size = New System.Drawing.Size(64, 40)
        Me.GetPanelTwo.TabIndex = 241
        '
        'StatusEditForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(530, 656)
        Me.ControlBox = False
        Me.Controls.Add(Me.GetPanelTwo)
        Me.Controls.Add(Me.GetClaimStatusBox)
        Me.Controls.Add(Me.GetConfirmCheck)
        Me.Controls.Add(Me.GetSaveButton)
        Me.Controls.Add(Me.GetSubmitButton)
        Me.Controls.Add(Me.GetStatusDescriptionBox)
        Me.Controls.Add(Me.GetGroupThree)
        Me.Controls.Add(Me.GetGroupTwo)
        Me.Controls.Add(Me.GetGroupOne)
        Me.Controls.Add(Me.GetLabelOne)
        Me.Controls.Add(Me.GetStatusNameBox)
        Me.Controls.Add(Me.GetLabelTen)
        Me.Controls.Add(Me.GetStatusColorBox)
        Me.Controls.Add(Me.GetLabelTwo)
        Me.Controls.Add(Me.GetLabelThree)
        Me.Controls.Add(Me.GetLabelFive)
        Me.Controls.Add(Me.GetStatusTypeBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = StringTables.Ⴃ(1577521032)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables4.Ⴃ(393197419)
        Me.GetGroupThree.ResumeLayout(False)
        Me.GetGroupTwo.ResumeLayout(False)
        Me.GetGroupOne.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
