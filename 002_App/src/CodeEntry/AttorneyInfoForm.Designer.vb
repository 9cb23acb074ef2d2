Imports App.Text

Namespace CodeEntry
    Partial Class AttorneyInfoForm
        Inherits System.Windows.Forms.Form

        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
        Friend WithEvents AttorneyFaxBox As System.Windows.Forms.TextBox
        Friend WithEvents EmailLabel As System.Windows.Forms.Label
        Friend WithEvents AttorneyEmailBox As System.Windows.Forms.TextBox
        Friend WithEvents AttorneyBeeperBox As System.Windows.Forms.TextBox
        Friend WithEvents AttorneyCellBox As System.Windows.Forms.TextBox
        Friend WithEvents TitleLabel As System.Windows.Forms.Label
        Friend WithEvents ConfirmCheck As System.Windows.Forms.CheckBox
        Friend WithEvents BankruptcyLabel As System.Windows.Forms.Label
        Friend WithEvents VerificationLabel As System.Windows.Forms.Label
        Friend WithEvents DocketLabel As System.Windows.Forms.Label
        Friend WithEvents DateLabel As System.Windows.Forms.Label
        Friend WithEvents CourtAddressLabel As System.Windows.Forms.Label
        Friend WithEvents AttorneyPhoneBox As System.Windows.Forms.TextBox
        Friend WithEvents AttorneyNameLabel As System.Windows.Forms.Label
        Friend WithEvents AttorneyZipBox As System.Windows.Forms.TextBox
        Friend WithEvents PhoneSearchButton As System.Windows.Forms.Button
        Friend WithEvents AttorneyStateBox As System.Windows.Forms.TextBox
        Friend WithEvents CancelImageButton As VbPowerPack.ImageButton
        Friend WithEvents AttorneyCityBox As System.Windows.Forms.TextBox
        Friend WithEvents AttorneyAddressBox As System.Windows.Forms.TextBox
        Friend WithEvents AttorneyNameBox As System.Windows.Forms.TextBox
        Friend WithEvents NoteLabel As System.Windows.Forms.Label
        Friend WithEvents BankruptcyTypeBox As System.Windows.Forms.TextBox
        Friend WithEvents ZipSearchButton As System.Windows.Forms.Button
        Friend WithEvents DateFiledBox As System.Windows.Forms.TextBox
        Friend WithEvents DocketNumberBox As System.Windows.Forms.TextBox
        Friend WithEvents CourtFiledBox As System.Windows.Forms.TextBox
        Friend WithEvents VerificationStatusBox As System.Windows.Forms.TextBox
        Friend WithEvents CourtAddressBox As System.Windows.Forms.TextBox
        Friend WithEvents CourtPhoneBox As System.Windows.Forms.TextBox
        Friend WithEvents CourtPhoneLabel As System.Windows.Forms.Label
        Friend WithEvents CourtCityLabel As System.Windows.Forms.Label
        Friend WithEvents CourtCityBox As System.Windows.Forms.TextBox
        Friend WithEvents CourtStateLabel As System.Windows.Forms.Label
        Friend WithEvents CourtStateBox As System.Windows.Forms.TextBox
        Friend WithEvents AttorneyFaxLabel As System.Windows.Forms.Label
        Friend WithEvents CourtNameLabel As System.Windows.Forms.Label
        Friend WithEvents CaseNumberLabel As System.Windows.Forms.Label
        Friend WithEvents ApplyButton As System.Windows.Forms.Button
        Friend WithEvents AttorneyLabel As System.Windows.Forms.Label
        Friend WithEvents StatusLabel As System.Windows.Forms.Label
        Friend WithEvents AttorneyGroup As System.Windows.Forms.GroupBox
        Friend WithEvents AttorneyAddress2Box As System.Windows.Forms.TextBox
        Friend WithEvents AddressLabel As System.Windows.Forms.Label
        Friend WithEvents OkImageButton As VbPowerPack.ImageButton
        Friend WithEvents FiledLabel As System.Windows.Forms.Label
        Friend WithEvents CourtLabel As System.Windows.Forms.Label
        Friend WithEvents CellEditButton As System.Windows.Forms.Button
        Friend WithEvents CourtEditButton As System.Windows.Forms.Button

        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttorneyInfoForm))
            Me.CourtPhoneLabel = New System.Windows.Forms.Label
            Me.AttorneyFaxLabel = New System.Windows.Forms.Label
            Me.DateLabel = New System.Windows.Forms.Label
            Me.AttorneyLabel = New System.Windows.Forms.Label
            Me.CaseNumberLabel = New System.Windows.Forms.Label
            Me.AttorneyAddressBox = New System.Windows.Forms.TextBox
            Me.AttorneyZipBox = New System.Windows.Forms.TextBox
            Me.AttorneyCityBox = New System.Windows.Forms.TextBox
            Me.BankruptcyLabel = New System.Windows.Forms.Label
            Me.AttorneyStateBox = New System.Windows.Forms.TextBox
            Me.AttorneyNameBox = New System.Windows.Forms.TextBox
            Me.AttorneyGroup = New System.Windows.Forms.GroupBox
            Me.PhoneSearchButton = New System.Windows.Forms.Button
            Me.ZipSearchButton = New System.Windows.Forms.Button
            Me.CellEditButton = New System.Windows.Forms.Button
            Me.ApplyButton = New System.Windows.Forms.Button
            Me.AttorneyBeeperBox = New System.Windows.Forms.TextBox
            Me.VerificationLabel = New System.Windows.Forms.Label
            Me.CourtAddressLabel = New System.Windows.Forms.Label
            Me.AttorneyFaxBox = New System.Windows.Forms.TextBox
            Me.AttorneyNameLabel = New System.Windows.Forms.Label
            Me.AttorneyCellBox = New System.Windows.Forms.TextBox
            Me.BankruptcyCaseLabel = New System.Windows.Forms.Label
            Me.AttorneyEmailBox = New System.Windows.Forms.TextBox
            Me.NoteLabel = New System.Windows.Forms.Label
            Me.AttorneyPhoneBox = New System.Windows.Forms.TextBox
            Me.CourtStateBox = New System.Windows.Forms.TextBox
            Me.CourtStateLabel = New System.Windows.Forms.Label
            Me.CourtCityBox = New System.Windows.Forms.TextBox
            Me.CourtCityLabel = New System.Windows.Forms.Label
            Me.CourtPhoneBox = New System.Windows.Forms.TextBox
            Me.CourtAddressBox = New System.Windows.Forms.TextBox
            Me.DocketLabel = New System.Windows.Forms.Label
            Me.EmailLabel = New System.Windows.Forms.Label
            Me.CourtNameLabel = New System.Windows.Forms.Label
            Me.FiledLabel = New System.Windows.Forms.Label
            Me.StatusLabel = New System.Windows.Forms.Label
            Me.AddressLabel = New System.Windows.Forms.Label
            Me.CourtLabel = New System.Windows.Forms.Label
            Me.VerificationStatusBox = New System.Windows.Forms.TextBox
            Me.BankruptcyTypeBox = New System.Windows.Forms.TextBox
            Me.TitleLabel = New System.Windows.Forms.Label
            Me.DateFiledBox = New System.Windows.Forms.TextBox
            Me.DocketNumberBox = New System.Windows.Forms.TextBox
            Me.CourtFiledBox = New System.Windows.Forms.TextBox
            Me.CourtEditButton = New System.Windows.Forms.Button
            Me.ReferenceLabel = New System.Windows.Forms.Label
            Me.AttorneyAddress2Box = New System.Windows.Forms.TextBox
            Me.ConfirmCheck = New System.Windows.Forms.CheckBox
            Me.OkImageButton = New VbPowerPack.ImageButton
            Me.CancelImageButton = New VbPowerPack.ImageButton
            Me.AttorneyGroup.SuspendLayout()
            Me.SuspendLayout()
            '
            'CourtPhoneLabel
            '
            Me.CourtPhoneLabel.BackColor = System.Drawing.Color.Transparent
            Me.CourtPhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CourtPhoneLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtPhoneLabel.Location = New System.Drawing.Point(8, 216)
            Me.CourtPhoneLabel.Name = LookupTables4.Decode(41961747)
            Me.CourtPhoneLabel.Size = New System.Drawing.Size(128, 23)
            Me.CourtPhoneLabel.TabIndex = 365
            Me.CourtPhoneLabel.Text = LookupTables2.Decode(41962459)
            '
            'AttorneyFaxLabel
            '
            Me.AttorneyFaxLabel.BackColor = System.Drawing.Color.Transparent
            Me.AttorneyFaxLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.AttorneyFaxLabel.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyFaxLabel.Location = New System.Drawing.Point(8, 184)
            Me.AttorneyFaxLabel.Name = StringTable.Decode(41962312)
            Me.AttorneyFaxLabel.Size = New System.Drawing.Size(128, 23)
            Me.AttorneyFaxLabel.TabIndex = 364
            Me.AttorneyFaxLabel.Text = StringDecryptor2.GetString(41961775)
            '
            'DateLabel
            '
            Me.DateLabel.BackColor = System.Drawing.Color.Transparent
            Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.DateLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DateLabel.Location = New System.Drawing.Point(8, 152)
            Me.DateLabel.Name = LookupTables.Decode(41962370)
            Me.DateLabel.Size = New System.Drawing.Size(128, 23)
            Me.DateLabel.TabIndex = 363
            Me.DateLabel.Text = LookupTables4.Decode(41961738)
            '
            'AttorneyLabel
            '
            Me.AttorneyLabel.BackColor = System.Drawing.Color.Transparent
            Me.AttorneyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.AttorneyLabel.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyLabel.Location = New System.Drawing.Point(8, 88)
            Me.AttorneyLabel.Name = StringDecoder2.GetString(41961731)
            Me.AttorneyLabel.Size = New System.Drawing.Size(128, 23)
            Me.AttorneyLabel.TabIndex = 362
            Me.AttorneyLabel.Text = StringDecoder3.DecodeString(41962301)
            '
            'CaseNumberLabel
            '
            Me.CaseNumberLabel.BackColor = System.Drawing.Color.Transparent
            Me.CaseNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CaseNumberLabel.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CaseNumberLabel.Location = New System.Drawing.Point(8, 56)
            Me.CaseNumberLabel.Name = LookupTables2.Decode(41961852)
            Me.CaseNumberLabel.Size = New System.Drawing.Size(128, 23)
            Me.CaseNumberLabel.TabIndex = 361
            Me.CaseNumberLabel.Text = StringTable.Decode(41962393)
            '
            'AttorneyAddressBox
            '
            Me.AttorneyAddressBox.Font = New System.Drawing.Font(LookupTables.Decode(41961807), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyAddressBox.Location = New System.Drawing.Point(136, 88)
            Me.AttorneyAddressBox.Name = StringDecoder.GetString(41962062)
            Me.AttorneyAddressBox.Size = New System.Drawing.Size(192, 22)
            Me.AttorneyAddressBox.TabIndex = 356
            Me.AttorneyAddressBox.Text = StringDecoder2.GetString(41961792)
            '
            'AttorneyZipBox
            '
            Me.AttorneyZipBox.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyZipBox.Location = New System.Drawing.Point(136, 216)
            Me.AttorneyZipBox.Name = LookupTables3.DecodeString(41962073)
            Me.AttorneyZipBox.Size = New System.Drawing.Size(160, 22)
            Me.AttorneyZipBox.TabIndex = 359
            Me.AttorneyZipBox.Text = StringDecoder.GetString(41961796)
            '
            'AttorneyCityBox
            '
            Me.AttorneyCityBox.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961813), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyCityBox.Location = New System.Drawing.Point(136, 152)
            Me.AttorneyCityBox.Name = StringDecryptor.DecryptString(41962052)
            Me.AttorneyCityBox.Size = New System.Drawing.Size(192, 22)
            Me.AttorneyCityBox.TabIndex = 357
            Me.AttorneyCityBox.Text = LookupTables3.DecodeString(41961797)
            '
            'BankruptcyLabel
            '
            Me.BankruptcyLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.BankruptcyLabel.Location = New System.Drawing.Point(112, 16)
            Me.BankruptcyLabel.Name = StringDecoder.GetString(41961923)
            Me.BankruptcyLabel.Size = New System.Drawing.Size(152, 24)
            Me.BankruptcyLabel.TabIndex = 360
            Me.BankruptcyLabel.Text = StringDecoder2.GetString(41962055)
            Me.BankruptcyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'AttorneyStateBox
            '
            Me.AttorneyStateBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyStateBox.Location = New System.Drawing.Point(136, 184)
            Me.AttorneyStateBox.Name = LookupTables.Decode(41962371)
            Me.AttorneyStateBox.Size = New System.Drawing.Size(192, 22)
            Me.AttorneyStateBox.TabIndex = 358
            Me.AttorneyStateBox.Text = LookupTables4.Decode(41961805)
            '
            'AttorneyNameBox
            '
            Me.AttorneyNameBox.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyNameBox.Location = New System.Drawing.Point(136, 56)
            Me.AttorneyNameBox.Name = StringDecryptor.DecryptString(41962053)
            Me.AttorneyNameBox.Size = New System.Drawing.Size(192, 22)
            Me.AttorneyNameBox.TabIndex = 355
            Me.AttorneyNameBox.Text = LookupTables3.DecodeString(41961797)
            '
            'AttorneyGroup
            '
            Me.AttorneyGroup.Controls.Add(Me.PhoneSearchButton)
            Me.AttorneyGroup.Controls.Add(Me.ZipSearchButton)
            Me.AttorneyGroup.Controls.Add(Me.CellEditButton)
            Me.AttorneyGroup.Controls.Add(Me.ApplyButton)
            Me.AttorneyGroup.Controls.Add(Me.AttorneyBeeperBox)
            Me.AttorneyGroup.Controls.Add(Me.VerificationLabel)
            Me.AttorneyGroup.Controls.Add(Me.CourtAddressLabel)
            Me.AttorneyGroup.Controls.Add(Me.AttorneyFaxBox)
            Me.AttorneyGroup.Controls.Add(Me.AttorneyNameLabel)
            Me.AttorneyGroup.Controls.Add(Me.AttorneyCellBox)
            Me.AttorneyGroup.Controls.Add(Me.BankruptcyCaseLabel)
            Me.AttorneyGroup.Controls.Add(Me.AttorneyEmailBox)
            Me.AttorneyGroup.Controls.Add(Me.NoteLabel)
            Me.AttorneyGroup.Controls.Add(Me.AttorneyPhoneBox)
            Me.AttorneyGroup.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyGroup.Location = New System.Drawing.Point(8, 248)
            Me.AttorneyGroup.Name = StringDecoder.GetString(41962063)
            Me.AttorneyGroup.Size = New System.Drawing.Size(304, 200)
            Me.AttorneyGroup.TabIndex = 366
            Me.AttorneyGroup.TabStop = False
            Me.AttorneyGroup.Text = LookupTables4.Decode(41962469)
            '
            'PhoneSearchButton
            '
            Me.PhoneSearchButton.BackColor = System.Drawing.Color.Cyan
            Me.PhoneSearchButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.PhoneSearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.PhoneSearchButton.Location = New System.Drawing.Point(240, 120)
            Me.PhoneSearchButton.Name = StringTable.Decode(41961501)
            Me.PhoneSearchButton.Size = New System.Drawing.Size(56, 24)
            Me.PhoneSearchButton.TabIndex = 346
            Me.PhoneSearchButton.Text = StringDecryptor.DecryptString(41962400)
            '
            'ZipSearchButton
            '
            Me.ZipSearchButton.BackColor = System.Drawing.Color.Cyan
            Me.ZipSearchButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ZipSearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ZipSearchButton.Location = New System.Drawing.Point(240, 88)
            Me.ZipSearchButton.Name = StringDecoder.GetString(41961941)
            Me.ZipSearchButton.Size = New System.Drawing.Size(56, 24)
            Me.ZipSearchButton.TabIndex = 345
            Me.ZipSearchButton.Text = LookupTables.Decode(41962380)
            '
            'CellEditButton
            '
            Me.CellEditButton.BackColor = System.Drawing.Color.Cyan
            Me.CellEditButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.CellEditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.CellEditButton.Location = New System.Drawing.Point(240, 56)
            Me.CellEditButton.Name = LookupTables2.Decode(41961926)
            Me.CellEditButton.Size = New System.Drawing.Size(56, 24)
            Me.CellEditButton.TabIndex = 344
            Me.CellEditButton.Text = StringDecoder3.DecodeString(41962298)
            '
            'ApplyButton
            '
            Me.ApplyButton.BackColor = System.Drawing.Color.Cyan
            Me.ApplyButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ApplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ApplyButton.Location = New System.Drawing.Point(240, 24)
            Me.ApplyButton.Name = LookupTables3.DecodeString(41961953)
            Me.ApplyButton.Size = New System.Drawing.Size(56, 24)
            Me.ApplyButton.TabIndex = 343
            Me.ApplyButton.Text = StringDecryptor2.GetString(41961488)
            '
            'AttorneyBeeperBox
            '
            Me.AttorneyBeeperBox.Font = New System.Drawing.Font(LookupTables4.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyBeeperBox.Location = New System.Drawing.Point(136, 88)
            Me.AttorneyBeeperBox.Name = StringDecoder2.GetString(41962048)
            Me.AttorneyBeeperBox.ReadOnly = True
            Me.AttorneyBeeperBox.Size = New System.Drawing.Size(104, 22)
            Me.AttorneyBeeperBox.TabIndex = 327
            Me.AttorneyBeeperBox.Text = LookupTables.Decode(41961839)
            '
            'VerificationLabel
            '
            Me.VerificationLabel.BackColor = System.Drawing.Color.Transparent
            Me.VerificationLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.VerificationLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.VerificationLabel.Location = New System.Drawing.Point(8, 88)
            Me.VerificationLabel.Name = StringDecoder.GetString(41962056)
            Me.VerificationLabel.Size = New System.Drawing.Size(128, 23)
            Me.VerificationLabel.TabIndex = 326
            Me.VerificationLabel.Text = StringDecoder2.GetString(41962049)
            '
            'CourtAddressLabel
            '
            Me.CourtAddressLabel.BackColor = System.Drawing.Color.Transparent
            Me.CourtAddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CourtAddressLabel.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtAddressLabel.Location = New System.Drawing.Point(8, 120)
            Me.CourtAddressLabel.Name = LookupTables4.Decode(41961492)
            Me.CourtAddressLabel.Size = New System.Drawing.Size(128, 23)
            Me.CourtAddressLabel.TabIndex = 331
            Me.CourtAddressLabel.Text = LookupTables2.Decode(41962373)
            '
            'AttorneyFaxBox
            '
            Me.AttorneyFaxBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyFaxBox.Location = New System.Drawing.Point(136, 120)
            Me.AttorneyFaxBox.Name = LookupTables3.DecodeString(41962074)
            Me.AttorneyFaxBox.ReadOnly = True
            Me.AttorneyFaxBox.Size = New System.Drawing.Size(104, 22)
            Me.AttorneyFaxBox.TabIndex = 332
            Me.AttorneyFaxBox.Text = StringTable.Decode(41961797)
            '
            'AttorneyNameLabel
            '
            Me.AttorneyNameLabel.BackColor = System.Drawing.Color.Transparent
            Me.AttorneyNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.AttorneyNameLabel.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyNameLabel.Location = New System.Drawing.Point(8, 56)
            Me.AttorneyNameLabel.Name = StringDecryptor.DecryptString(41961549)
            Me.AttorneyNameLabel.Size = New System.Drawing.Size(128, 23)
            Me.AttorneyNameLabel.TabIndex = 323
            Me.AttorneyNameLabel.Text = LookupTables3.DecodeString(41961910)
            '
            'AttorneyCellBox
            '
            Me.AttorneyCellBox.Font = New System.Drawing.Font(StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyCellBox.Location = New System.Drawing.Point(136, 56)
            Me.AttorneyCellBox.Name = LookupTables4.Decode(41962368)
            Me.AttorneyCellBox.ReadOnly = True
            Me.AttorneyCellBox.Size = New System.Drawing.Size(104, 22)
            Me.AttorneyCellBox.TabIndex = 324
            Me.AttorneyCellBox.Text = StringDecoder.GetString(41961796)
            '
            'BankruptcyCaseLabel
            '
            Me.BankruptcyCaseLabel.BackColor = System.Drawing.Color.Transparent
            Me.BankruptcyCaseLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.BankruptcyCaseLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.BankruptcyCaseLabel.Location = New System.Drawing.Point(8, 24)
            Me.BankruptcyCaseLabel.Name = LookupTables.Decode(41961546)
            Me.BankruptcyCaseLabel.Size = New System.Drawing.Size(128, 23)
            Me.BankruptcyCaseLabel.TabIndex = 320
            Me.BankruptcyCaseLabel.Text = LookupTables4.Decode(41961864)
            '
            'AttorneyEmailBox
            '
            Me.AttorneyEmailBox.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyEmailBox.Location = New System.Drawing.Point(136, 152)
            Me.AttorneyEmailBox.Name = StringDecryptor2.GetString(41962483)
            Me.AttorneyEmailBox.Size = New System.Drawing.Size(152, 22)
            Me.AttorneyEmailBox.TabIndex = 330
            Me.AttorneyEmailBox.Text = LookupTables.Decode(41961839)
            '
            'NoteLabel
            '
            Me.NoteLabel.BackColor = System.Drawing.Color.Transparent
            Me.NoteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.NoteLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NoteLabel.Location = New System.Drawing.Point(8, 152)
            Me.NoteLabel.Name = LookupTables4.Decode(41962369)
            Me.NoteLabel.Size = New System.Drawing.Size(128, 23)
            Me.NoteLabel.TabIndex = 329
            Me.NoteLabel.Text = LookupTables2.Decode(41962374)
            '
            'AttorneyPhoneBox
            '
            Me.AttorneyPhoneBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyPhoneBox.Location = New System.Drawing.Point(136, 24)
            Me.AttorneyPhoneBox.Name = LookupTables3.DecodeString(41962075)
            Me.AttorneyPhoneBox.ReadOnly = True
            Me.AttorneyPhoneBox.Size = New System.Drawing.Size(104, 22)
            Me.AttorneyPhoneBox.TabIndex = 321
            Me.AttorneyPhoneBox.Text = StringTable.Decode(41961797)
            '
            'CourtStateBox
            '
            Me.CourtStateBox.Font = New System.Drawing.Font(LookupTables.Decode(41961807), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtStateBox.Location = New System.Drawing.Point(608, 184)
            Me.CourtStateBox.Name = LookupTables4.Decode(41962370)
            Me.CourtStateBox.Size = New System.Drawing.Size(72, 22)
            Me.CourtStateBox.TabIndex = 385
            Me.CourtStateBox.Text = StringDecoder2.GetString(41961792)
            '
            'CourtStateLabel
            '
            Me.CourtStateLabel.BackColor = System.Drawing.Color.Transparent
            Me.CourtStateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CourtStateLabel.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtStateLabel.Location = New System.Drawing.Point(560, 184)
            Me.CourtStateLabel.Name = StringDecoder.GetString(41962057)
            Me.CourtStateLabel.Size = New System.Drawing.Size(48, 23)
            Me.CourtStateLabel.TabIndex = 384
            Me.CourtStateLabel.Text = LookupTables.Decode(41961808)
            '
            'CourtCityBox
            '
            Me.CourtCityBox.Font = New System.Drawing.Font(LookupTables2.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtCityBox.Location = New System.Drawing.Point(480, 184)
            Me.CourtCityBox.Name = StringTable.Decode(41962394)
            Me.CourtCityBox.Size = New System.Drawing.Size(96, 22)
            Me.CourtCityBox.TabIndex = 383
            Me.CourtCityBox.Text = StringDecryptor.DecryptString(41961799)
            '
            'CourtCityLabel
            '
            Me.CourtCityLabel.BackColor = System.Drawing.Color.Transparent
            Me.CourtCityLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CourtCityLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtCityLabel.Location = New System.Drawing.Point(352, 184)
            Me.CourtCityLabel.Name = StringDecoder3.DecodeString(41962455)
            Me.CourtCityLabel.Size = New System.Drawing.Size(128, 23)
            Me.CourtCityLabel.TabIndex = 382
            Me.CourtCityLabel.Text = StringDecryptor.DecryptString(41962054)
            '
            'CourtPhoneBox
            '
            Me.CourtPhoneBox.Font = New System.Drawing.Font(StringDecoder.GetString(41961803), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtPhoneBox.Location = New System.Drawing.Point(480, 216)
            Me.CourtPhoneBox.Name = StringDecoder2.GetString(41962050)
            Me.CourtPhoneBox.ReadOnly = True
            Me.CourtPhoneBox.Size = New System.Drawing.Size(152, 22)
            Me.CourtPhoneBox.TabIndex = 381
            Me.CourtPhoneBox.Text = StringDecoder2.GetString(41961792)
            '
            'CourtAddressBox
            '
            Me.CourtAddressBox.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtAddressBox.Location = New System.Drawing.Point(480, 152)
            Me.CourtAddressBox.Name = LookupTables3.DecodeString(41962084)
            Me.CourtAddressBox.Size = New System.Drawing.Size(200, 22)
            Me.CourtAddressBox.TabIndex = 380
            Me.CourtAddressBox.Text = StringDecoder.GetString(41961796)
            '
            'DocketLabel
            '
            Me.DocketLabel.BackColor = System.Drawing.Color.Transparent
            Me.DocketLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.DocketLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DocketLabel.Location = New System.Drawing.Point(352, 216)
            Me.DocketLabel.Name = LookupTables3.DecodeString(41961590)
            Me.DocketLabel.Size = New System.Drawing.Size(128, 23)
            Me.DocketLabel.TabIndex = 379
            Me.DocketLabel.Text = StringDecoder.GetString(41962058)
            '
            'EmailLabel
            '
            Me.EmailLabel.BackColor = System.Drawing.Color.Transparent
            Me.EmailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.EmailLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.EmailLabel.Location = New System.Drawing.Point(352, 248)
            Me.EmailLabel.Name = LookupTables3.DecodeString(41961923)
            Me.EmailLabel.Size = New System.Drawing.Size(128, 23)
            Me.EmailLabel.TabIndex = 378
            Me.EmailLabel.Text = StringDecoder.GetString(41962059)
            '
            'CourtNameLabel
            '
            Me.CourtNameLabel.BackColor = System.Drawing.Color.Transparent
            Me.CourtNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CourtNameLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtNameLabel.Location = New System.Drawing.Point(352, 280)
            Me.CourtNameLabel.Name = LookupTables3.DecodeString(41961946)
            Me.CourtNameLabel.Size = New System.Drawing.Size(128, 23)
            Me.CourtNameLabel.TabIndex = 377
            Me.CourtNameLabel.Text = StringDecoder.GetString(41962068)
            '
            'FiledLabel
            '
            Me.FiledLabel.BackColor = System.Drawing.Color.Transparent
            Me.FiledLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.FiledLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.FiledLabel.Location = New System.Drawing.Point(352, 152)
            Me.FiledLabel.Name = LookupTables3.DecodeString(41962049)
            Me.FiledLabel.Size = New System.Drawing.Size(128, 23)
            Me.FiledLabel.TabIndex = 376
            Me.FiledLabel.Text = StringDecoder.GetString(41962069)
            '
            'StatusLabel
            '
            Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
            Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.StatusLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.StatusLabel.Location = New System.Drawing.Point(352, 120)
            Me.StatusLabel.Name = StringTable.Decode(41962395)
            Me.StatusLabel.Size = New System.Drawing.Size(128, 23)
            Me.StatusLabel.TabIndex = 375
            Me.StatusLabel.Text = StringDecryptor2.GetString(41962492)
            '
            'AddressLabel
            '
            Me.AddressLabel.BackColor = System.Drawing.Color.Transparent
            Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.AddressLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AddressLabel.Location = New System.Drawing.Point(352, 88)
            Me.AddressLabel.Name = StringDecoder3.DecodeString(41961816)
            Me.AddressLabel.Size = New System.Drawing.Size(128, 23)
            Me.AddressLabel.TabIndex = 374
            Me.AddressLabel.Text = StringDecryptor.DecryptString(41962055)
            '
            'CourtLabel
            '
            Me.CourtLabel.BackColor = System.Drawing.Color.Transparent
            Me.CourtLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CourtLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtLabel.Location = New System.Drawing.Point(352, 56)
            Me.CourtLabel.Name = LookupTables4.Decode(41961669)
            Me.CourtLabel.Size = New System.Drawing.Size(128, 23)
            Me.CourtLabel.TabIndex = 373
            Me.CourtLabel.Text = LookupTables2.Decode(41962375)
            '
            'VerificationStatusBox
            '
            Me.VerificationStatusBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961810), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.VerificationStatusBox.Location = New System.Drawing.Point(480, 280)
            Me.VerificationStatusBox.Name = LookupTables.Decode(41962381)
            Me.VerificationStatusBox.Size = New System.Drawing.Size(200, 22)
            Me.VerificationStatusBox.TabIndex = 372
            Me.VerificationStatusBox.Text = LookupTables4.Decode(41961805)
            '
            'BankruptcyTypeBox
            '
            Me.BankruptcyTypeBox.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.BankruptcyTypeBox.Location = New System.Drawing.Point(480, 248)
            Me.BankruptcyTypeBox.Name = StringDecryptor2.GetString(41962493)
            Me.BankruptcyTypeBox.Size = New System.Drawing.Size(200, 22)
            Me.BankruptcyTypeBox.TabIndex = 370
            Me.BankruptcyTypeBox.Text = LookupTables.Decode(41961839)
            '
            'TitleLabel
            '
            Me.TitleLabel.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TitleLabel.Location = New System.Drawing.Point(448, 16)
            Me.TitleLabel.Name = StringDecoder3.DecodeString(41961554)
            Me.TitleLabel.Size = New System.Drawing.Size(168, 24)
            Me.TitleLabel.TabIndex = 371
            Me.TitleLabel.Text = StringDecryptor.DecryptString(41962048)
            Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'DateFiledBox
            '
            Me.DateFiledBox.Font = New System.Drawing.Font(LookupTables4.Decode(41961801), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DateFiledBox.Location = New System.Drawing.Point(480, 88)
            Me.DateFiledBox.Name = StringDecoder2.GetString(41962051)
            Me.DateFiledBox.Size = New System.Drawing.Size(112, 22)
            Me.DateFiledBox.TabIndex = 368
            Me.DateFiledBox.Text = LookupTables4.Decode(41961805)
            '
            'DocketNumberBox
            '
            Me.DocketNumberBox.Font = New System.Drawing.Font(StringTable.Decode(41961815), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DocketNumberBox.Location = New System.Drawing.Point(480, 56)
            Me.DocketNumberBox.Name = StringDecryptor.DecryptString(41962049)
            Me.DocketNumberBox.Size = New System.Drawing.Size(200, 22)
            Me.DocketNumberBox.TabIndex = 367
            Me.DocketNumberBox.Text = LookupTables3.DecodeString(41961797)
            '
            'CourtFiledBox
            '
            Me.CourtFiledBox.Font = New System.Drawing.Font(StringDecoder2.GetString(41961811), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CourtFiledBox.Location = New System.Drawing.Point(480, 120)
            Me.CourtFiledBox.Name = LookupTables4.Decode(41962371)
            Me.CourtFiledBox.Size = New System.Drawing.Size(200, 22)
            Me.CourtFiledBox.TabIndex = 369
            Me.CourtFiledBox.Text = LookupTables2.Decode(41961798)
            '
            'CourtEditButton
            '
            Me.CourtEditButton.BackColor = System.Drawing.Color.Cyan
            Me.CourtEditButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.CourtEditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.CourtEditButton.Location = New System.Drawing.Point(632, 216)
            Me.CourtEditButton.Name = StringDecoder.GetString(41962296)
            Me.CourtEditButton.Size = New System.Drawing.Size(48, 24)
            Me.CourtEditButton.TabIndex = 386
            Me.CourtEditButton.Text = LookupTables.Decode(41962380)
            '
            'ReferenceLabel
            '
            Me.ReferenceLabel.BackColor = System.Drawing.Color.Transparent
            Me.ReferenceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.ReferenceLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ReferenceLabel.Location = New System.Drawing.Point(8, 120)
            Me.ReferenceLabel.Name = StringDecoder.GetString(41961760)
            Me.ReferenceLabel.Size = New System.Drawing.Size(128, 23)
            Me.ReferenceLabel.TabIndex = 387
            Me.ReferenceLabel.Text = StringDecoder2.GetString(41962060)
            '
            'AttorneyAddress2Box
            '
            Me.AttorneyAddress2Box.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961797), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AttorneyAddress2Box.Location = New System.Drawing.Point(136, 120)
            Me.AttorneyAddress2Box.Name = StringTable.Decode(41962404)
            Me.AttorneyAddress2Box.Size = New System.Drawing.Size(192, 22)
            Me.AttorneyAddress2Box.TabIndex = 388
            Me.AttorneyAddress2Box.Text = StringDecryptor2.GetString(41961846)
            '
            'ConfirmCheck
            '
            Me.ConfirmCheck.Location = New System.Drawing.Point(352, 344)
            Me.ConfirmCheck.Name = LookupTables3.DecodeString(41961804)
            Me.ConfirmCheck.Size = New System.Drawing.Size(304, 24)
            Me.ConfirmCheck.TabIndex = 389
            Me.ConfirmCheck.Text = StringDecoder.GetString(41962070)
            '
            'OkImageButton
            '
            Me.OkImageButton.BackColor = System.Drawing.Color.Transparent
            Me.OkImageButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.OkImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.OkImageButton.HoverImage = CType(resources.GetObject(LookupTables2.Decode(41961848)), System.Drawing.Image)
            Me.OkImageButton.Location = New System.Drawing.Point(344, 456)
            Me.OkImageButton.Name = StringDecoder3.DecodeString(41961841)
            Me.OkImageButton.NormalImage = CType(resources.GetObject(LookupTables4.Decode(41961845)), System.Drawing.Image)
            Me.OkImageButton.PressedImage = CType(resources.GetObject(StringDecoder.GetString(41961844)), System.Drawing.Image)
            Me.OkImageButton.Size = New System.Drawing.Size(100, 32)
            Me.OkImageButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
            Me.OkImageButton.TabIndex = 434
            Me.OkImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'CancelImageButton
            '
            Me.CancelImageButton.BackColor = System.Drawing.Color.Transparent
            Me.CancelImageButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.CancelImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.CancelImageButton.HoverImage = CType(resources.GetObject(StringDecoder2.GetString(41961815)), System.Drawing.Image)
            Me.CancelImageButton.Location = New System.Drawing.Point(232, 456)
            Me.CancelImageButton.Name = LookupTables4.Decode(41961800)
            Me.CancelImageButton.NormalImage = CType(resources.GetObject(StringDecoder.GetString(41961804)), System.Drawing.Image)
            Me.CancelImageButton.PressedImage = CType(resources.GetObject(StringDecryptor2.GetString(41961805)), System.Drawing.Image)
            Me.CancelImageButton.Size = New System.Drawing.Size(100, 32)
            Me.CancelImageButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
            Me.CancelImageButton.TabIndex = 433
            Me.CancelImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'AttorneyInfoForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(688, 496)
            Me.ControlBox = False
            Me.Controls.Add(Me.OkImageButton)
            Me.Controls.Add(Me.CancelImageButton)
            Me.Controls.Add(Me.ConfirmCheck)
            Me.Controls.Add(Me.AttorneyAddress2Box)
            Me.Controls.Add(Me.ReferenceLabel)
            Me.Controls.Add(Me.CourtEditButton)
            Me.Controls.Add(Me.CourtStateBox)
            Me.Controls.Add(Me.CourtStateLabel)
            Me.Controls.Add(Me.CourtCityBox)
            Me.Controls.Add(Me.CourtCityLabel)
            Me.Controls.Add(Me.CourtPhoneBox)
            Me.Controls.Add(Me.CourtAddressBox)
            Me.Controls.Add(Me.DocketLabel)
            Me.Controls.Add(Me.EmailLabel)
            Me.Controls.Add(Me.CourtNameLabel)
            Me.Controls.Add(Me.FiledLabel)
            Me.Controls.Add(Me.StatusLabel)
            Me.Controls.Add(Me.AddressLabel)
            Me.Controls.Add(Me.CourtLabel)
            Me.Controls.Add(Me.VerificationStatusBox)
            Me.Controls.Add(Me.BankruptcyTypeBox)
            Me.Controls.Add(Me.TitleLabel)
            Me.Controls.Add(Me.DateFiledBox)
            Me.Controls.Add(Me.DocketNumberBox)
            Me.Controls.Add(Me.CourtFiledBox)
            Me.Controls.Add(Me.AttorneyGroup)
            Me.Controls.Add(Me.CourtPhoneLabel)
            Me.Controls.Add(Me.AttorneyFaxLabel)
            Me.Controls.Add(Me.DateLabel)
            Me.Controls.Add(Me.AttorneyLabel)
            Me.Controls.Add(Me.CaseNumberLabel)
            Me.Controls.Add(Me.AttorneyAddressBox)
            Me.Controls.Add(Me.AttorneyZipBox)
            Me.Controls.Add(Me.AttorneyCityBox)
            Me.Controls.Add(Me.BankruptcyLabel)
            Me.Controls.Add(Me.AttorneyStateBox)
            Me.Controls.Add(Me.AttorneyNameBox)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = StringTable.Decode(41962405)
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = StringDecryptor2.GetString(41962494)
            Me.AttorneyGroup.ResumeLayout(False)
            Me.ResumeLayout(False)
        End Sub

        Friend WithEvents BankruptcyCaseLabel As System.Windows.Forms.Label
    End Class
End Namespace
