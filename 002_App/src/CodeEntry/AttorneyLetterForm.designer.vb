Imports App.Text

Namespace CodeEntry
Partial Class AttorneyLetterForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents ContactHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents CaseInfoLabel As System.Windows.Forms.Label
    Friend WithEvents ContactSectionLabel As System.Windows.Forms.Label
    Friend WithEvents DateFiledBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderRightLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PartyFourLabel As System.Windows.Forms.Label
    Friend WithEvents HelpToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents PartyTwoLabel As System.Windows.Forms.Label
    Friend WithEvents AttorneyLettersBox As System.Windows.Forms.TextBox
    Friend WithEvents FilingLabel As System.Windows.Forms.Label
    Friend WithEvents ContactGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LetterLabel As System.Windows.Forms.Label
    Friend WithEvents CourtLabel As System.Windows.Forms.Label
    Friend WithEvents DocketLabel As System.Windows.Forms.Label
    Friend WithEvents DocketNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents ContactLookupButton As System.Windows.Forms.Button
    Friend WithEvents CallAttorneyButton As System.Windows.Forms.Button
    Friend WithEvents CourtCityBox As System.Windows.Forms.TextBox
    Friend WithEvents CourtCityLabel As System.Windows.Forms.Label
    Friend WithEvents AttorneyFaxBox As System.Windows.Forms.TextBox
    Friend WithEvents BankruptcyTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyAddress2Box As System.Windows.Forms.TextBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents CourtStateBox As System.Windows.Forms.TextBox
    Friend WithEvents CallCourtButton As System.Windows.Forms.Button
    Friend WithEvents PartyThreeLabel As System.Windows.Forms.Label
    Friend WithEvents CourtPhoneLabel As System.Windows.Forms.Label
    Friend WithEvents ClientSectionLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents FaxNumberLabel As System.Windows.Forms.Label
    Friend WithEvents AttorneyLabel As System.Windows.Forms.Label
    Friend WithEvents PartyOneLabel As System.Windows.Forms.Label
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Friend WithEvents AttorneyEmailBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CourtFiledBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents AttorneyAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactBeeperBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyCityBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyStateBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyZipBox As System.Windows.Forms.TextBox
    Friend WithEvents VerificationStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyCellBox As System.Windows.Forms.TextBox
    Friend WithEvents CourtAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CourtPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents AttorneyPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttorneyLetterForm))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.BankruptcyTypeBox = New System.Windows.Forms.TextBox
        Me.HeaderRightLabel = New System.Windows.Forms.Label
        Me.DateFiledBox = New System.Windows.Forms.TextBox
        Me.DocketNumberBox = New System.Windows.Forms.TextBox
        Me.CourtFiledBox = New System.Windows.Forms.TextBox
        Me.AttorneyAddressBox = New System.Windows.Forms.TextBox
        Me.AttorneyZipBox = New System.Windows.Forms.TextBox
        Me.AttorneyCityBox = New System.Windows.Forms.TextBox
        Me.CaseInfoLabel = New System.Windows.Forms.Label
        Me.AttorneyStateBox = New System.Windows.Forms.TextBox
        Me.AttorneyNameBox = New System.Windows.Forms.TextBox
        Me.VerificationStatusBox = New System.Windows.Forms.TextBox
        Me.ClientSectionLabel = New System.Windows.Forms.Label
        Me.PartyOneLabel = New System.Windows.Forms.Label
        Me.PartyTwoLabel = New System.Windows.Forms.Label
        Me.PartyThreeLabel = New System.Windows.Forms.Label
        Me.PartyFourLabel = New System.Windows.Forms.Label
        Me.ContactGroupBox = New System.Windows.Forms.GroupBox
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.ContactBeeperBox = New System.Windows.Forms.TextBox
        Me.ContactHeaderLabel = New System.Windows.Forms.Label
        Me.ContactLookupButton = New System.Windows.Forms.Button
        Me.CallCourtButton = New System.Windows.Forms.Button
        Me.CourtPhoneLabel = New System.Windows.Forms.Label
        Me.AttorneyFaxBox = New System.Windows.Forms.TextBox
        Me.FaxNumberLabel = New System.Windows.Forms.Label
        Me.AttorneyCellBox = New System.Windows.Forms.TextBox
        Me.CourtLabel = New System.Windows.Forms.Label
        Me.AttorneyEmailBox = New System.Windows.Forms.TextBox
        Me.AttorneyLabel = New System.Windows.Forms.Label
        Me.AttorneyPhoneBox = New System.Windows.Forms.TextBox
        Me.CallAttorneyButton = New System.Windows.Forms.Button
        Me.LetterLabel = New System.Windows.Forms.Label
        Me.DocketLabel = New System.Windows.Forms.Label
        Me.ContactSectionLabel = New System.Windows.Forms.Label
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.ReferenceLabel = New System.Windows.Forms.Label
        Me.TypeLabel = New System.Windows.Forms.Label
        Me.FilingLabel = New System.Windows.Forms.Label
        Me.CourtAddressBox = New System.Windows.Forms.TextBox
        Me.CourtPhoneBox = New System.Windows.Forms.TextBox
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.CourtCityBox = New System.Windows.Forms.TextBox
        Me.ContactLabel = New System.Windows.Forms.Label
        Me.CourtStateBox = New System.Windows.Forms.TextBox
        Me.CourtCityLabel = New System.Windows.Forms.Label
        Me.AttorneyAddress2Box = New System.Windows.Forms.TextBox
        Me.FaxLabel = New System.Windows.Forms.Label
        Me.AttorneyLettersBox = New System.Windows.Forms.TextBox
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.ContactGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Black
        Me.TitleLabel.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Yellow
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = StringDecoder3.DecodeString(41962076)
        Me.TitleLabel.Size = New System.Drawing.Size(1032, 32)
        Me.TitleLabel.TabIndex = 80
        Me.TitleLabel.Text = LookupTables2.Decode(41962381)
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BankruptcyTypeBox
        '
        Me.BankruptcyTypeBox.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankruptcyTypeBox.Location = New System.Drawing.Point(808, 272)
        Me.BankruptcyTypeBox.Name = StringDecoder2.GetString(41962059)
        Me.BankruptcyTypeBox.ReadOnly = True
        Me.BankruptcyTypeBox.Size = New System.Drawing.Size(200, 22)
        Me.BankruptcyTypeBox.TabIndex = 75
        Me.BankruptcyTypeBox.TabStop = False
        Me.BankruptcyTypeBox.Text = StringDecryptor2.GetString(41961846)
        '
        'HeaderRightLabel
        '
        Me.HeaderRightLabel.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderRightLabel.Location = New System.Drawing.Point(776, 48)
        Me.HeaderRightLabel.Name = StringDecoder2.GetString(41961473)
        Me.HeaderRightLabel.Size = New System.Drawing.Size(168, 24)
        Me.HeaderRightLabel.TabIndex = 78
        Me.HeaderRightLabel.Text = LookupTables4.Decode(41962377)
        Me.HeaderRightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateFiledBox
        '
        Me.DateFiledBox.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateFiledBox.Location = New System.Drawing.Point(808, 112)
        Me.DateFiledBox.Name = StringDecryptor2.GetString(41962495)
        Me.DateFiledBox.ReadOnly = True
        Me.DateFiledBox.Size = New System.Drawing.Size(112, 22)
        Me.DateFiledBox.TabIndex = 71
        Me.DateFiledBox.TabStop = False
        Me.DateFiledBox.Text = LookupTables4.Decode(41961805)
        '
        'DocketNumberBox
        '
        Me.DocketNumberBox.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocketNumberBox.Location = New System.Drawing.Point(808, 80)
        Me.DocketNumberBox.Name = StringDecryptor.DecryptString(41962049)
        Me.DocketNumberBox.ReadOnly = True
        Me.DocketNumberBox.Size = New System.Drawing.Size(200, 22)
        Me.DocketNumberBox.TabIndex = 69
        Me.DocketNumberBox.TabStop = False
        Me.DocketNumberBox.Text = LookupTables4.Decode(41961805)
        '
        'CourtFiledBox
        '
        Me.CourtFiledBox.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourtFiledBox.Location = New System.Drawing.Point(808, 144)
        Me.CourtFiledBox.Name = StringDecryptor2.GetString(41962488)
        Me.CourtFiledBox.ReadOnly = True
        Me.CourtFiledBox.Size = New System.Drawing.Size(200, 22)
        Me.CourtFiledBox.TabIndex = 73
        Me.CourtFiledBox.TabStop = False
        Me.CourtFiledBox.Text = StringDecoder3.DecodeString(41961823)
        '
        'AttorneyAddressBox
        '
        Me.AttorneyAddressBox.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyAddressBox.Location = New System.Drawing.Point(136, 120)
        Me.AttorneyAddressBox.Name = StringDecryptor2.GetString(41962489)
        Me.AttorneyAddressBox.ReadOnly = True
        Me.AttorneyAddressBox.Size = New System.Drawing.Size(192, 22)
        Me.AttorneyAddressBox.TabIndex = 54
        Me.AttorneyAddressBox.TabStop = False
        Me.AttorneyAddressBox.Text = StringDecoder3.DecodeString(41961823)
        '
        'AttorneyZipBox
        '
        Me.AttorneyZipBox.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyZipBox.Location = New System.Drawing.Point(136, 248)
        Me.AttorneyZipBox.Name = StringDecoder.GetString(41962072)
        Me.AttorneyZipBox.ReadOnly = True
        Me.AttorneyZipBox.Size = New System.Drawing.Size(160, 22)
        Me.AttorneyZipBox.TabIndex = 59
        Me.AttorneyZipBox.TabStop = False
        Me.AttorneyZipBox.Text = StringTable.Decode(41961797)
        '
        'AttorneyCityBox
        '
        Me.AttorneyCityBox.Font = New System.Drawing.Font(LookupTables.Decode(41961807), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyCityBox.Location = New System.Drawing.Point(136, 184)
        Me.AttorneyCityBox.Name = LookupTables4.Decode(41962378)
        Me.AttorneyCityBox.ReadOnly = True
        Me.AttorneyCityBox.Size = New System.Drawing.Size(192, 22)
        Me.AttorneyCityBox.TabIndex = 56
        Me.AttorneyCityBox.TabStop = False
        Me.AttorneyCityBox.Text = LookupTables3.DecodeString(41961797)
        '
        'CaseInfoLabel
        '
        Me.CaseInfoLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaseInfoLabel.Location = New System.Drawing.Point(104, 48)
        Me.CaseInfoLabel.Name = StringDecoder.GetString(41961923)
        Me.CaseInfoLabel.Size = New System.Drawing.Size(152, 24)
        Me.CaseInfoLabel.TabIndex = 77
        Me.CaseInfoLabel.Text = LookupTables.Decode(41962383)
        Me.CaseInfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AttorneyStateBox
        '
        Me.AttorneyStateBox.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyStateBox.Location = New System.Drawing.Point(136, 216)
        Me.AttorneyStateBox.Name = LookupTables3.DecodeString(41962093)
        Me.AttorneyStateBox.ReadOnly = True
        Me.AttorneyStateBox.Size = New System.Drawing.Size(192, 22)
        Me.AttorneyStateBox.TabIndex = 58
        Me.AttorneyStateBox.TabStop = False
        Me.AttorneyStateBox.Text = LookupTables2.Decode(41961798)
        '
        'AttorneyNameBox
        '
        Me.AttorneyNameBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyNameBox.Location = New System.Drawing.Point(136, 88)
        Me.AttorneyNameBox.Name = LookupTables3.DecodeString(41962094)
        Me.AttorneyNameBox.ReadOnly = True
        Me.AttorneyNameBox.Size = New System.Drawing.Size(192, 22)
        Me.AttorneyNameBox.TabIndex = 51
        Me.AttorneyNameBox.TabStop = False
        Me.AttorneyNameBox.Text = LookupTables2.Decode(41961798)
        '
        'VerificationStatusBox
        '
        Me.VerificationStatusBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerificationStatusBox.Location = New System.Drawing.Point(808, 304)
        Me.VerificationStatusBox.Name = LookupTables.Decode(41962381)
        Me.VerificationStatusBox.ReadOnly = True
        Me.VerificationStatusBox.Size = New System.Drawing.Size(200, 22)
        Me.VerificationStatusBox.TabIndex = 81
        Me.VerificationStatusBox.TabStop = False
        Me.VerificationStatusBox.Text = StringDecryptor.DecryptString(41961799)
        '
        'ClientSectionLabel
        '
        Me.ClientSectionLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSectionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientSectionLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSectionLabel.Location = New System.Drawing.Point(8, 88)
        Me.ClientSectionLabel.Name = StringTable.Decode(41961853)
        Me.ClientSectionLabel.Size = New System.Drawing.Size(128, 23)
        Me.ClientSectionLabel.TabIndex = 321
        Me.ClientSectionLabel.Text = StringDecryptor2.GetString(41962490)
        '
        'PartyOneLabel
        '
        Me.PartyOneLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PartyOneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PartyOneLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartyOneLabel.Location = New System.Drawing.Point(8, 120)
        Me.PartyOneLabel.Name = LookupTables3.DecodeString(41961751)
        Me.PartyOneLabel.Size = New System.Drawing.Size(128, 23)
        Me.PartyOneLabel.TabIndex = 324
        Me.PartyOneLabel.Text = StringDecoder.GetString(41962073)
        '
        'PartyTwoLabel
        '
        Me.PartyTwoLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PartyTwoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PartyTwoLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartyTwoLabel.Location = New System.Drawing.Point(8, 184)
        Me.PartyTwoLabel.Name = StringDecoder2.GetString(41961492)
        Me.PartyTwoLabel.Size = New System.Drawing.Size(128, 23)
        Me.PartyTwoLabel.TabIndex = 325
        Me.PartyTwoLabel.Text = StringDecoder3.DecodeString(41961980)
        '
        'PartyThreeLabel
        '
        Me.PartyThreeLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PartyThreeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PartyThreeLabel.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartyThreeLabel.Location = New System.Drawing.Point(8, 216)
        Me.PartyThreeLabel.Name = StringDecryptor.DecryptString(41961754)
        Me.PartyThreeLabel.Size = New System.Drawing.Size(128, 23)
        Me.PartyThreeLabel.TabIndex = 326
        Me.PartyThreeLabel.Text = LookupTables3.DecodeString(41962434)
        '
        'PartyFourLabel
        '
        Me.PartyFourLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PartyFourLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PartyFourLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartyFourLabel.Location = New System.Drawing.Point(8, 248)
        Me.PartyFourLabel.Name = StringDecoder.GetString(41961815)
        Me.PartyFourLabel.Size = New System.Drawing.Size(128, 23)
        Me.PartyFourLabel.TabIndex = 327
        Me.PartyFourLabel.Text = StringDecoder2.GetString(41962281)
        '
        'ContactGroupBox
        '
        Me.ContactGroupBox.Controls.Add(Me.BrowseButton)
        Me.ContactGroupBox.Controls.Add(Me.ContactBeeperBox)
        Me.ContactGroupBox.Controls.Add(Me.ContactHeaderLabel)
        Me.ContactGroupBox.Controls.Add(Me.ContactLookupButton)
        Me.ContactGroupBox.Controls.Add(Me.CallCourtButton)
        Me.ContactGroupBox.Controls.Add(Me.CourtPhoneLabel)
        Me.ContactGroupBox.Controls.Add(Me.AttorneyFaxBox)
        Me.ContactGroupBox.Controls.Add(Me.FaxNumberLabel)
        Me.ContactGroupBox.Controls.Add(Me.AttorneyCellBox)
        Me.ContactGroupBox.Controls.Add(Me.CourtLabel)
        Me.ContactGroupBox.Controls.Add(Me.AttorneyEmailBox)
        Me.ContactGroupBox.Controls.Add(Me.AttorneyLabel)
        Me.ContactGroupBox.Controls.Add(Me.AttorneyPhoneBox)
        Me.ContactGroupBox.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactGroupBox.Location = New System.Drawing.Point(360, 128)
        Me.ContactGroupBox.Name = StringDecoder2.GetString(41962442)
        Me.ContactGroupBox.Size = New System.Drawing.Size(288, 200)
        Me.ContactGroupBox.TabIndex = 335
        Me.ContactGroupBox.TabStop = False
        Me.ContactGroupBox.Text = LookupTables2.Decode(41962382)
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrowseButton.Image = CType(resources.GetObject(LookupTables3.DecodeString(41962095)), System.Drawing.Image)
        Me.BrowseButton.Location = New System.Drawing.Point(256, 24)
        Me.BrowseButton.Name = StringDecryptor.DecryptString(41962062)
        Me.BrowseButton.Size = New System.Drawing.Size(24, 24)
        Me.BrowseButton.TabIndex = 322
        Me.BrowseButton.TabStop = False
        Me.HelpToolTip.SetToolTip(Me.BrowseButton, StringDecryptor2.GetString(41962491))
        '
        'ContactBeeperBox
        '
        Me.ContactBeeperBox.Font = New System.Drawing.Font(LookupTables4.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactBeeperBox.Location = New System.Drawing.Point(136, 88)
        Me.ContactBeeperBox.Name = StringDecoder2.GetString(41962048)
        Me.ContactBeeperBox.ReadOnly = True
        Me.ContactBeeperBox.Size = New System.Drawing.Size(120, 22)
        Me.ContactBeeperBox.TabIndex = 327
        Me.ContactBeeperBox.TabStop = False
        Me.ContactBeeperBox.Text = StringDecryptor2.GetString(41961846)
        '
        'ContactHeaderLabel
        '
        Me.ContactHeaderLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ContactHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactHeaderLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactHeaderLabel.Location = New System.Drawing.Point(8, 88)
        Me.ContactHeaderLabel.Name = LookupTables3.DecodeString(41961685)
        Me.ContactHeaderLabel.Size = New System.Drawing.Size(128, 23)
        Me.ContactHeaderLabel.TabIndex = 326
        Me.ContactHeaderLabel.Text = StringDecoder.GetString(41962079)
        '
        'ContactLookupButton
        '
        Me.ContactLookupButton.BackColor = System.Drawing.Color.Transparent
        Me.ContactLookupButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContactLookupButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ContactLookupButton.Image = CType(resources.GetObject(LookupTables2.Decode(41962383)), System.Drawing.Image)
        Me.ContactLookupButton.Location = New System.Drawing.Point(256, 88)
        Me.ContactLookupButton.Name = LookupTables4.Decode(41961638)
        Me.ContactLookupButton.Size = New System.Drawing.Size(24, 24)
        Me.ContactLookupButton.TabIndex = 328
        Me.ContactLookupButton.TabStop = False
        Me.HelpToolTip.SetToolTip(Me.ContactLookupButton, StringDecoder3.DecodeString(41962414))
        '
        'CallCourtButton
        '
        Me.CallCourtButton.BackColor = System.Drawing.Color.Transparent
        Me.CallCourtButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CallCourtButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CallCourtButton.Image = CType(resources.GetObject(StringDecryptor2.GetString(41961530)), System.Drawing.Image)
        Me.CallCourtButton.Location = New System.Drawing.Point(256, 56)
        Me.CallCourtButton.Name = StringTable.Decode(41962407)
        Me.CallCourtButton.Size = New System.Drawing.Size(24, 24)
        Me.CallCourtButton.TabIndex = 325
        Me.CallCourtButton.TabStop = False
        Me.HelpToolTip.SetToolTip(Me.CallCourtButton, LookupTables3.DecodeString(41962411))
        '
        'CourtPhoneLabel
        '
        Me.CourtPhoneLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CourtPhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CourtPhoneLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourtPhoneLabel.Location = New System.Drawing.Point(8, 120)
        Me.CourtPhoneLabel.Name = StringDecryptor2.GetString(41961481)
        Me.CourtPhoneLabel.Size = New System.Drawing.Size(128, 23)
        Me.CourtPhoneLabel.TabIndex = 331
        Me.CourtPhoneLabel.Text = LookupTables.Decode(41962376)
        '
        'AttorneyFaxBox
        '
        Me.AttorneyFaxBox.Font = New System.Drawing.Font(LookupTables2.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyFaxBox.Location = New System.Drawing.Point(136, 120)
        Me.AttorneyFaxBox.Name = StringDecoder3.DecodeString(41962077)
        Me.AttorneyFaxBox.ReadOnly = True
        Me.AttorneyFaxBox.Size = New System.Drawing.Size(120, 22)
        Me.AttorneyFaxBox.TabIndex = 332
        Me.AttorneyFaxBox.TabStop = False
        Me.AttorneyFaxBox.Text = LookupTables.Decode(41961839)
        '
        'FaxNumberLabel
        '
        Me.FaxNumberLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FaxNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FaxNumberLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxNumberLabel.Location = New System.Drawing.Point(8, 56)
        Me.FaxNumberLabel.Name = StringDecoder.GetString(41962074)
        Me.FaxNumberLabel.Size = New System.Drawing.Size(128, 23)
        Me.FaxNumberLabel.TabIndex = 323
        Me.FaxNumberLabel.Text = StringDecoder2.GetString(41961879)
        '
        'AttorneyCellBox
        '
        Me.AttorneyCellBox.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyCellBox.Location = New System.Drawing.Point(136, 56)
        Me.AttorneyCellBox.Name = StringTable.Decode(41962400)
        Me.AttorneyCellBox.ReadOnly = True
        Me.AttorneyCellBox.Size = New System.Drawing.Size(120, 22)
        Me.AttorneyCellBox.TabIndex = 324
        Me.AttorneyCellBox.TabStop = False
        Me.AttorneyCellBox.Text = StringDecoder2.GetString(41961792)
        '
        'CourtLabel
        '
        Me.CourtLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CourtLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CourtLabel.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourtLabel.Location = New System.Drawing.Point(8, 24)
        Me.CourtLabel.Name = LookupTables4.Decode(41961518)
        Me.CourtLabel.Size = New System.Drawing.Size(128, 23)
        Me.CourtLabel.TabIndex = 320
        Me.CourtLabel.Text = LookupTables2.Decode(41961927)
        '
        'AttorneyEmailBox
        '
        Me.AttorneyEmailBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyEmailBox.Location = New System.Drawing.Point(136, 152)
        Me.AttorneyEmailBox.Name = LookupTables.Decode(41962377)
        Me.AttorneyEmailBox.ReadOnly = True
        Me.AttorneyEmailBox.Size = New System.Drawing.Size(144, 22)
        Me.AttorneyEmailBox.TabIndex = 330
        Me.AttorneyEmailBox.TabStop = False
        Me.AttorneyEmailBox.Text = StringDecryptor2.GetString(41961846)
        '
        'AttorneyLabel
        '
        Me.AttorneyLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AttorneyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AttorneyLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyLabel.Location = New System.Drawing.Point(8, 152)
        Me.AttorneyLabel.Name = LookupTables.Decode(41962378)
        Me.AttorneyLabel.Size = New System.Drawing.Size(128, 23)
        Me.AttorneyLabel.TabIndex = 329
        Me.AttorneyLabel.Text = LookupTables4.Decode(41962379)
        '
        'AttorneyPhoneBox
        '
        Me.AttorneyPhoneBox.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyPhoneBox.Location = New System.Drawing.Point(136, 24)
        Me.AttorneyPhoneBox.Name = StringDecryptor.DecryptString(41962063)
        Me.AttorneyPhoneBox.ReadOnly = True
        Me.AttorneyPhoneBox.Size = New System.Drawing.Size(120, 22)
        Me.AttorneyPhoneBox.TabIndex = 321
        Me.AttorneyPhoneBox.TabStop = False
        Me.AttorneyPhoneBox.Text = LookupTables4.Decode(41961805)
        '
        'CallAttorneyButton
        '
        Me.CallAttorneyButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CallAttorneyButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CallAttorneyButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CallAttorneyButton.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CallAttorneyButton.Location = New System.Drawing.Point(424, 80)
        Me.CallAttorneyButton.Name = StringDecoder2.GetString(41962396)
        Me.CallAttorneyButton.Size = New System.Drawing.Size(176, 32)
        Me.CallAttorneyButton.TabIndex = 338
        Me.CallAttorneyButton.TabStop = False
        Me.CallAttorneyButton.Text = StringDecoder2.GetString(41962068)
        '
        'LetterLabel
        '
        Me.LetterLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LetterLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LetterLabel.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LetterLabel.Location = New System.Drawing.Point(680, 80)
        Me.LetterLabel.Name = StringDecryptor2.GetString(41961760)
        Me.LetterLabel.Size = New System.Drawing.Size(128, 23)
        Me.LetterLabel.TabIndex = 339
        Me.LetterLabel.Text = LookupTables.Decode(41962379)
        '
        'DocketLabel
        '
        Me.DocketLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DocketLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocketLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocketLabel.Location = New System.Drawing.Point(680, 112)
        Me.DocketLabel.Name = StringDecryptor.DecryptString(41961907)
        Me.DocketLabel.Size = New System.Drawing.Size(128, 23)
        Me.DocketLabel.TabIndex = 340
        Me.DocketLabel.Text = LookupTables3.DecodeString(41962088)
        '
        'ContactSectionLabel
        '
        Me.ContactSectionLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ContactSectionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactSectionLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactSectionLabel.Location = New System.Drawing.Point(680, 144)
        Me.ContactSectionLabel.Name = StringDecryptor.DecryptString(41961760)
        Me.ContactSectionLabel.Size = New System.Drawing.Size(128, 23)
        Me.ContactSectionLabel.TabIndex = 341
        Me.ContactSectionLabel.Text = LookupTables3.DecodeString(41962089)
        '
        'AddressLabel
        '
        Me.AddressLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(680, 176)
        Me.AddressLabel.Name = StringDecryptor.DecryptString(41961762)
        Me.AddressLabel.Size = New System.Drawing.Size(128, 23)
        Me.AddressLabel.TabIndex = 342
        Me.AddressLabel.Text = LookupTables3.DecodeString(41962090)
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ReferenceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceLabel.Location = New System.Drawing.Point(680, 304)
        Me.ReferenceLabel.Name = StringDecryptor.DecryptString(41961748)
        Me.ReferenceLabel.Size = New System.Drawing.Size(128, 23)
        Me.ReferenceLabel.TabIndex = 343
        Me.ReferenceLabel.Text = LookupTables3.DecodeString(41962091)
        '
        'TypeLabel
        '
        Me.TypeLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TypeLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel.Location = New System.Drawing.Point(680, 272)
        Me.TypeLabel.Name = StringDecryptor.DecryptString(41961920)
        Me.TypeLabel.Size = New System.Drawing.Size(128, 23)
        Me.TypeLabel.TabIndex = 344
        Me.TypeLabel.Text = LookupTables3.DecodeString(41962100)
        '
        'FilingLabel
        '
        Me.FilingLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FilingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilingLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilingLabel.Location = New System.Drawing.Point(680, 240)
        Me.FilingLabel.Name = StringDecryptor.DecryptString(41961550)
        Me.FilingLabel.Size = New System.Drawing.Size(128, 23)
        Me.FilingLabel.TabIndex = 345
        Me.FilingLabel.Text = LookupTables3.DecodeString(41962101)
        '
        'CourtAddressBox
        '
        Me.CourtAddressBox.Font = New System.Drawing.Font(StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourtAddressBox.Location = New System.Drawing.Point(808, 176)
        Me.CourtAddressBox.Name = StringDecoder3.DecodeString(41962078)
        Me.CourtAddressBox.ReadOnly = True
        Me.CourtAddressBox.Size = New System.Drawing.Size(200, 22)
        Me.CourtAddressBox.TabIndex = 346
        Me.CourtAddressBox.TabStop = False
        Me.CourtAddressBox.Text = StringDecoder2.GetString(41961792)
        '
        'CourtPhoneBox
        '
        Me.CourtPhoneBox.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourtPhoneBox.Location = New System.Drawing.Point(808, 240)
        Me.CourtPhoneBox.Name = LookupTables3.DecodeString(41962102)
        Me.CourtPhoneBox.ReadOnly = True
        Me.CourtPhoneBox.Size = New System.Drawing.Size(200, 22)
        Me.CourtPhoneBox.TabIndex = 347
        Me.CourtPhoneBox.TabStop = False
        Me.CourtPhoneBox.Text = StringDecryptor.DecryptString(41961799)
        '
        'PhoneLabel
        '
        Me.PhoneLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(680, 208)
        Me.PhoneLabel.Name = StringDecoder3.DecodeString(41962455)
        Me.PhoneLabel.Size = New System.Drawing.Size(128, 23)
        Me.PhoneLabel.TabIndex = 348
        Me.PhoneLabel.Text = StringDecryptor.DecryptString(41962054)
        '
        'CourtCityBox
        '
        Me.CourtCityBox.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourtCityBox.Location = New System.Drawing.Point(808, 208)
        Me.CourtCityBox.Name = StringDecoder2.GetString(41962069)
        Me.CourtCityBox.ReadOnly = True
        Me.CourtCityBox.Size = New System.Drawing.Size(96, 22)
        Me.CourtCityBox.TabIndex = 349
        Me.CourtCityBox.TabStop = False
        Me.CourtCityBox.Text = StringDecryptor2.GetString(41961846)
        '
        'ContactLabel
        '
        Me.ContactLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ContactLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactLabel.Location = New System.Drawing.Point(888, 208)
        Me.ContactLabel.Name = StringTable.Decode(41962475)
        Me.ContactLabel.Size = New System.Drawing.Size(48, 23)
        Me.ContactLabel.TabIndex = 350
        Me.ContactLabel.Text = StringDecryptor.DecryptString(41961513)
        '
        'CourtStateBox
        '
        Me.CourtStateBox.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourtStateBox.Location = New System.Drawing.Point(936, 208)
        Me.CourtStateBox.Name = StringDecoder2.GetString(41962070)
        Me.CourtStateBox.ReadOnly = True
        Me.CourtStateBox.Size = New System.Drawing.Size(72, 22)
        Me.CourtStateBox.TabIndex = 351
        Me.CourtStateBox.TabStop = False
        Me.CourtStateBox.Text = StringDecryptor2.GetString(41961846)
        '
        'CourtCityLabel
        '
        Me.CourtCityLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CourtCityLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CourtCityLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourtCityLabel.Location = New System.Drawing.Point(8, 152)
        Me.CourtCityLabel.Name = LookupTables.Decode(41962388)
        Me.CourtCityLabel.Size = New System.Drawing.Size(128, 23)
        Me.CourtCityLabel.TabIndex = 352
        Me.CourtCityLabel.Text = LookupTables4.Decode(41961739)
        '
        'AttorneyAddress2Box
        '
        Me.AttorneyAddress2Box.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyAddress2Box.Location = New System.Drawing.Point(136, 152)
        Me.AttorneyAddress2Box.Name = StringDecryptor2.GetString(41962372)
        Me.AttorneyAddress2Box.ReadOnly = True
        Me.AttorneyAddress2Box.Size = New System.Drawing.Size(192, 22)
        Me.AttorneyAddress2Box.TabIndex = 353
        Me.AttorneyAddress2Box.TabStop = False
        Me.AttorneyAddress2Box.Text = StringTable.Decode(41961797)
        '
        'FaxLabel
        '
        Me.FaxLabel.Location = New System.Drawing.Point(8, 288)
        Me.FaxLabel.Name = StringDecoder.GetString(41962075)
        Me.FaxLabel.Size = New System.Drawing.Size(320, 24)
        Me.FaxLabel.TabIndex = 354
        '
        'AttorneyLettersBox
        '
        Me.AttorneyLettersBox.Location = New System.Drawing.Point(312, 248)
        Me.AttorneyLettersBox.Name = StringDecryptor2.GetString(41961679)
        Me.AttorneyLettersBox.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyLettersBox.TabIndex = 355
        Me.AttorneyLettersBox.Text = LookupTables2.Decode(41961798)
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Location = New System.Drawing.Point(304, 248)
        Me.HeaderPanel.Name = StringDecoder3.DecodeString(41961889)
        Me.HeaderPanel.Size = New System.Drawing.Size(32, 24)
        Me.HeaderPanel.TabIndex = 356
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject(StringDecoder3.DecodeString(41961756)), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(464, 40)
        Me.SubmitButton.Name = StringDecoder2.GetString(41961735)
        Me.SubmitButton.NormalImage = CType(resources.GetObject(LookupTables.Decode(41961740)), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject(LookupTables3.DecodeString(41961753)), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SubmitButton.TabIndex = 357
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'AttorneyLetterForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1022, 368)
        Me.ControlBox = False
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.AttorneyLettersBox)
        Me.Controls.Add(Me.FaxLabel)
        Me.Controls.Add(Me.AttorneyAddress2Box)
        Me.Controls.Add(Me.CourtCityLabel)
        Me.Controls.Add(Me.CourtStateBox)
        Me.Controls.Add(Me.ContactLabel)
        Me.Controls.Add(Me.CourtCityBox)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.CourtPhoneBox)
        Me.Controls.Add(Me.CourtAddressBox)
        Me.Controls.Add(Me.FilingLabel)
        Me.Controls.Add(Me.TypeLabel)
        Me.Controls.Add(Me.ReferenceLabel)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.ContactSectionLabel)
        Me.Controls.Add(Me.DocketLabel)
        Me.Controls.Add(Me.LetterLabel)
        Me.Controls.Add(Me.CallAttorneyButton)
        Me.Controls.Add(Me.ContactGroupBox)
        Me.Controls.Add(Me.PartyFourLabel)
        Me.Controls.Add(Me.PartyThreeLabel)
        Me.Controls.Add(Me.PartyTwoLabel)
        Me.Controls.Add(Me.PartyOneLabel)
        Me.Controls.Add(Me.ClientSectionLabel)
        Me.Controls.Add(Me.VerificationStatusBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.BankruptcyTypeBox)
        Me.Controls.Add(Me.HeaderRightLabel)
        Me.Controls.Add(Me.DateFiledBox)
        Me.Controls.Add(Me.DocketNumberBox)
        Me.Controls.Add(Me.CourtFiledBox)
        Me.Controls.Add(Me.AttorneyAddressBox)
        Me.Controls.Add(Me.AttorneyZipBox)
        Me.Controls.Add(Me.AttorneyCityBox)
        Me.Controls.Add(Me.CaseInfoLabel)
        Me.Controls.Add(Me.AttorneyStateBox)
        Me.Controls.Add(Me.AttorneyNameBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(0, 415)
        Me.Name = StringDecoder2.GetString(41962071)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ContactGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
