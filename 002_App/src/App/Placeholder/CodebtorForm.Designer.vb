Namespace App.Placeholder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CodebtorForm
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CodebtorForm))
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.ContactInfoBox = New System.Windows.Forms.TextBox
        Me.SecondaryPhoneBox = New System.Windows.Forms.TextBox
        Me.PrimaryPhoneBox = New System.Windows.Forms.TextBox
        Me.ZipBox = New System.Windows.Forms.TextBox
        Me.LeftLabelRow8 = New System.Windows.Forms.Label
        Me.StateBox = New System.Windows.Forms.TextBox
        Me.LeftLabelRow7 = New System.Windows.Forms.Label
        Me.LeftLabelRow6 = New System.Windows.Forms.Label
        Me.LeftLabelRow5 = New System.Windows.Forms.Label
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.LeftLabelRow4 = New System.Windows.Forms.Label
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.LeftLabelRow2 = New System.Windows.Forms.Label
        Me.LeftLabelRow1 = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.LookupButton = New System.Windows.Forms.Button
        Me.SelectButton = New System.Windows.Forms.Button
        Me.SocialBox = New System.Windows.Forms.TextBox
        Me.EmployerZipBox = New System.Windows.Forms.TextBox
        Me.EmployerStateBox = New System.Windows.Forms.TextBox
        Me.EmployerCityBox = New System.Windows.Forms.TextBox
        Me.RightLabelRow7 = New System.Windows.Forms.Label
        Me.EmployerAddressBox = New System.Windows.Forms.TextBox
        Me.RightLabelRow6 = New System.Windows.Forms.Label
        Me.RightLabelRow5 = New System.Windows.Forms.Label
        Me.RightLabelRow4 = New System.Windows.Forms.Label
        Me.EmployerBox = New System.Windows.Forms.TextBox
        Me.RightLabelRow3 = New System.Windows.Forms.Label
        Me.OccupationBox = New System.Windows.Forms.TextBox
        Me.RightLabelRow2 = New System.Windows.Forms.Label
        Me.RightLabelRow1 = New System.Windows.Forms.Label
        Me.LeftLabelRow3 = New System.Windows.Forms.Label
        Me.Address2Box = New System.Windows.Forms.TextBox
        Me.FirstNameBox = New System.Windows.Forms.TextBox
        Me.MiddleNameBox = New System.Windows.Forms.TextBox
        Me.LastNameBox = New System.Windows.Forms.TextBox
        Me.CancelImageButton = New VbPowerPack.ImageButton
        Me.SaveImageButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'NoteLabel
        '
        Me.NoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(240, 288)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(104, 23)
        Me.NoteLabel.TabIndex = 322
        Me.NoteLabel.Text = "Secondary Phone:"
        '
        'ContactInfoBox
        '
        Me.ContactInfoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactInfoBox.Location = New System.Drawing.Point(40, 320)
        Me.ContactInfoBox.Multiline = True
        Me.ContactInfoBox.Name = "ContactInfoBox"
        Me.ContactInfoBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ContactInfoBox.Size = New System.Drawing.Size(488, 85)
        Me.ContactInfoBox.TabIndex = 16
        Me.ContactInfoBox.Text = "NONE"
        '
        'SecondaryPhoneBox
        '
        Me.SecondaryPhoneBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondaryPhoneBox.Location = New System.Drawing.Point(160, 248)
        Me.SecondaryPhoneBox.MaxLength = 20
        Me.SecondaryPhoneBox.Name = "SecondaryPhoneBox"
        Me.SecondaryPhoneBox.ReadOnly = True
        Me.SecondaryPhoneBox.Size = New System.Drawing.Size(104, 20)
        Me.SecondaryPhoneBox.TabIndex = 320
        Me.SecondaryPhoneBox.Text = "Label13"
        '
        'PrimaryPhoneBox
        '
        Me.PrimaryPhoneBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryPhoneBox.Location = New System.Drawing.Point(160, 224)
        Me.PrimaryPhoneBox.MaxLength = 20
        Me.PrimaryPhoneBox.Name = "PrimaryPhoneBox"
        Me.PrimaryPhoneBox.ReadOnly = True
        Me.PrimaryPhoneBox.Size = New System.Drawing.Size(104, 20)
        Me.PrimaryPhoneBox.TabIndex = 319
        Me.PrimaryPhoneBox.Text = "Label10"
        '
        'ZipBox
        '
        Me.ZipBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipBox.Location = New System.Drawing.Point(112, 192)
        Me.ZipBox.Name = "ZipBox"
        Me.ZipBox.Size = New System.Drawing.Size(104, 20)
        Me.ZipBox.TabIndex = 8
        Me.ZipBox.Text = "NONE"
        '
        'LeftLabelRow8
        '
        Me.LeftLabelRow8.BackColor = System.Drawing.Color.Transparent
        Me.LeftLabelRow8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabelRow8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftLabelRow8.Location = New System.Drawing.Point(40, 248)
        Me.LeftLabelRow8.Name = "LeftLabelRow8"
        Me.LeftLabelRow8.Size = New System.Drawing.Size(120, 21)
        Me.LeftLabelRow8.TabIndex = 317
        Me.LeftLabelRow8.Text = "Employer State:"
        '
        'StateBox
        '
        Me.StateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.StateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateBox.Location = New System.Drawing.Point(112, 160)
        Me.StateBox.Name = "StateBox"
        Me.StateBox.Size = New System.Drawing.Size(200, 20)
        Me.StateBox.TabIndex = 7
        Me.StateBox.Text = "Label17"
        '
        'LeftLabelRow7
        '
        Me.LeftLabelRow7.BackColor = System.Drawing.Color.Transparent
        Me.LeftLabelRow7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabelRow7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftLabelRow7.Location = New System.Drawing.Point(40, 224)
        Me.LeftLabelRow7.Name = "LeftLabelRow7"
        Me.LeftLabelRow7.Size = New System.Drawing.Size(120, 24)
        Me.LeftLabelRow7.TabIndex = 315
        Me.LeftLabelRow7.Text = "Employer City:"
        '
        'LeftLabelRow6
        '
        Me.LeftLabelRow6.BackColor = System.Drawing.Color.Transparent
        Me.LeftLabelRow6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabelRow6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftLabelRow6.Location = New System.Drawing.Point(40, 192)
        Me.LeftLabelRow6.Name = "LeftLabelRow6"
        Me.LeftLabelRow6.Size = New System.Drawing.Size(72, 23)
        Me.LeftLabelRow6.TabIndex = 314
        Me.LeftLabelRow6.Text = "Zip:"
        '
        'LeftLabelRow5
        '
        Me.LeftLabelRow5.BackColor = System.Drawing.Color.Transparent
        Me.LeftLabelRow5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabelRow5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftLabelRow5.Location = New System.Drawing.Point(40, 160)
        Me.LeftLabelRow5.Name = "LeftLabelRow5"
        Me.LeftLabelRow5.Size = New System.Drawing.Size(72, 23)
        Me.LeftLabelRow5.TabIndex = 313
        Me.LeftLabelRow5.Text = "Address:"
        '
        'CityBox
        '
        Me.CityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CityBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityBox.Location = New System.Drawing.Point(112, 128)
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Size = New System.Drawing.Size(200, 20)
        Me.CityBox.TabIndex = 6
        Me.CityBox.Text = "NONE"
        '
        'LeftLabelRow4
        '
        Me.LeftLabelRow4.BackColor = System.Drawing.Color.Transparent
        Me.LeftLabelRow4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabelRow4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftLabelRow4.Location = New System.Drawing.Point(40, 128)
        Me.LeftLabelRow4.Name = "LeftLabelRow4"
        Me.LeftLabelRow4.Size = New System.Drawing.Size(72, 23)
        Me.LeftLabelRow4.TabIndex = 311
        Me.LeftLabelRow4.Text = "Phone:"
        '
        'AddressBox
        '
        Me.AddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AddressBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressBox.Location = New System.Drawing.Point(112, 64)
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Size = New System.Drawing.Size(200, 20)
        Me.AddressBox.TabIndex = 4
        Me.AddressBox.Text = "Label10"
        '
        'LeftLabelRow2
        '
        Me.LeftLabelRow2.BackColor = System.Drawing.Color.Transparent
        Me.LeftLabelRow2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabelRow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftLabelRow2.Location = New System.Drawing.Point(40, 64)
        Me.LeftLabelRow2.Name = "LeftLabelRow2"
        Me.LeftLabelRow2.Size = New System.Drawing.Size(72, 23)
        Me.LeftLabelRow2.TabIndex = 309
        Me.LeftLabelRow2.Text = "State:"
        Me.LeftLabelRow2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LeftLabelRow1
        '
        Me.LeftLabelRow1.BackColor = System.Drawing.Color.Transparent
        Me.LeftLabelRow1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabelRow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftLabelRow1.Location = New System.Drawing.Point(40, 32)
        Me.LeftLabelRow1.Name = "LeftLabelRow1"
        Me.LeftLabelRow1.Size = New System.Drawing.Size(72, 23)
        Me.LeftLabelRow1.TabIndex = 308
        Me.LeftLabelRow1.Text = "City:"
        Me.LeftLabelRow1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(208, 8)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(160, 23)
        Me.TitleLabel.TabIndex = 325
        Me.TitleLabel.Text = "Label3"
        '
        'LookupButton
        '
        Me.LookupButton.BackColor = System.Drawing.Color.Cyan
        Me.LookupButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LookupButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LookupButton.Location = New System.Drawing.Point(264, 224)
        Me.LookupButton.Name = "LookupButton"
        Me.LookupButton.Size = New System.Drawing.Size(48, 24)
        Me.LookupButton.TabIndex = 342
        Me.LookupButton.Text = "..."
        '
        'SelectButton
        '
        Me.SelectButton.BackColor = System.Drawing.Color.Cyan
        Me.SelectButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelectButton.Location = New System.Drawing.Point(264, 248)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(48, 24)
        Me.SelectButton.TabIndex = 347
        Me.SelectButton.Text = "..."
        '
        'SocialBox
        '
        Me.SocialBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SocialBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialBox.Location = New System.Drawing.Point(416, 32)
        Me.SocialBox.Name = "SocialBox"
        Me.SocialBox.Size = New System.Drawing.Size(120, 20)
        Me.SocialBox.TabIndex = 9
        Me.SocialBox.Text = "Label7"
        '
        'EmployerZipBox
        '
        Me.EmployerZipBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerZipBox.Location = New System.Drawing.Point(416, 224)
        Me.EmployerZipBox.MaxLength = 20
        Me.EmployerZipBox.Name = "EmployerZipBox"
        Me.EmployerZipBox.Size = New System.Drawing.Size(120, 20)
        Me.EmployerZipBox.TabIndex = 15
        Me.EmployerZipBox.Text = "Label10"
        '
        'EmployerStateBox
        '
        Me.EmployerStateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployerStateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerStateBox.Location = New System.Drawing.Point(416, 192)
        Me.EmployerStateBox.MaxLength = 20
        Me.EmployerStateBox.Name = "EmployerStateBox"
        Me.EmployerStateBox.Size = New System.Drawing.Size(120, 20)
        Me.EmployerStateBox.TabIndex = 14
        Me.EmployerStateBox.Text = "Label7"
        '
        'EmployerCityBox
        '
        Me.EmployerCityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployerCityBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerCityBox.Location = New System.Drawing.Point(416, 160)
        Me.EmployerCityBox.Name = "EmployerCityBox"
        Me.EmployerCityBox.Size = New System.Drawing.Size(120, 20)
        Me.EmployerCityBox.TabIndex = 13
        Me.EmployerCityBox.Text = "Label12"
        '
        'RightLabelRow7
        '
        Me.RightLabelRow7.BackColor = System.Drawing.Color.Transparent
        Me.RightLabelRow7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightLabelRow7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightLabelRow7.Location = New System.Drawing.Point(336, 224)
        Me.RightLabelRow7.Name = "RightLabelRow7"
        Me.RightLabelRow7.Size = New System.Drawing.Size(80, 23)
        Me.RightLabelRow7.TabIndex = 393
        Me.RightLabelRow7.Text = "City:"
        '
        'EmployerAddressBox
        '
        Me.EmployerAddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployerAddressBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerAddressBox.Location = New System.Drawing.Point(416, 128)
        Me.EmployerAddressBox.Name = "EmployerAddressBox"
        Me.EmployerAddressBox.Size = New System.Drawing.Size(120, 20)
        Me.EmployerAddressBox.TabIndex = 12
        Me.EmployerAddressBox.Text = "NONE"
        '
        'RightLabelRow6
        '
        Me.RightLabelRow6.BackColor = System.Drawing.Color.Transparent
        Me.RightLabelRow6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightLabelRow6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightLabelRow6.Location = New System.Drawing.Point(336, 192)
        Me.RightLabelRow6.Name = "RightLabelRow6"
        Me.RightLabelRow6.Size = New System.Drawing.Size(80, 23)
        Me.RightLabelRow6.TabIndex = 392
        Me.RightLabelRow6.Text = "State:"
        '
        'RightLabelRow5
        '
        Me.RightLabelRow5.BackColor = System.Drawing.Color.Transparent
        Me.RightLabelRow5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightLabelRow5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightLabelRow5.Location = New System.Drawing.Point(336, 160)
        Me.RightLabelRow5.Name = "RightLabelRow5"
        Me.RightLabelRow5.Size = New System.Drawing.Size(80, 23)
        Me.RightLabelRow5.TabIndex = 391
        Me.RightLabelRow5.Text = "Address 2:"
        '
        'RightLabelRow4
        '
        Me.RightLabelRow4.BackColor = System.Drawing.Color.Transparent
        Me.RightLabelRow4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightLabelRow4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightLabelRow4.Location = New System.Drawing.Point(336, 128)
        Me.RightLabelRow4.Name = "RightLabelRow4"
        Me.RightLabelRow4.Size = New System.Drawing.Size(80, 23)
        Me.RightLabelRow4.TabIndex = 390
        Me.RightLabelRow4.Text = "Zip:"
        '
        'EmployerBox
        '
        Me.EmployerBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerBox.Location = New System.Drawing.Point(416, 96)
        Me.EmployerBox.Name = "EmployerBox"
        Me.EmployerBox.Size = New System.Drawing.Size(120, 20)
        Me.EmployerBox.TabIndex = 11
        Me.EmployerBox.Text = "Label10"
        '
        'RightLabelRow3
        '
        Me.RightLabelRow3.BackColor = System.Drawing.Color.Transparent
        Me.RightLabelRow3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightLabelRow3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightLabelRow3.Location = New System.Drawing.Point(336, 96)
        Me.RightLabelRow3.Name = "RightLabelRow3"
        Me.RightLabelRow3.Size = New System.Drawing.Size(80, 24)
        Me.RightLabelRow3.TabIndex = 389
        Me.RightLabelRow3.Text = "Employer:"
        '
        'OccupationBox
        '
        Me.OccupationBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.OccupationBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OccupationBox.Location = New System.Drawing.Point(416, 64)
        Me.OccupationBox.Name = "OccupationBox"
        Me.OccupationBox.Size = New System.Drawing.Size(120, 20)
        Me.OccupationBox.TabIndex = 10
        Me.OccupationBox.Text = "Label12"
        '
        'RightLabelRow2
        '
        Me.RightLabelRow2.BackColor = System.Drawing.Color.Transparent
        Me.RightLabelRow2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightLabelRow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightLabelRow2.Location = New System.Drawing.Point(336, 64)
        Me.RightLabelRow2.Name = "RightLabelRow2"
        Me.RightLabelRow2.Size = New System.Drawing.Size(80, 23)
        Me.RightLabelRow2.TabIndex = 388
        Me.RightLabelRow2.Text = "Address:"
        '
        'RightLabelRow1
        '
        Me.RightLabelRow1.BackColor = System.Drawing.Color.Transparent
        Me.RightLabelRow1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightLabelRow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightLabelRow1.Location = New System.Drawing.Point(336, 32)
        Me.RightLabelRow1.Name = "RightLabelRow1"
        Me.RightLabelRow1.Size = New System.Drawing.Size(80, 23)
        Me.RightLabelRow1.TabIndex = 387
        Me.RightLabelRow1.Text = "City:"
        '
        'LeftLabelRow3
        '
        Me.LeftLabelRow3.BackColor = System.Drawing.Color.Transparent
        Me.LeftLabelRow3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabelRow3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftLabelRow3.Location = New System.Drawing.Point(40, 96)
        Me.LeftLabelRow3.Name = "LeftLabelRow3"
        Me.LeftLabelRow3.Size = New System.Drawing.Size(72, 23)
        Me.LeftLabelRow3.TabIndex = 394
        Me.LeftLabelRow3.Text = "Employer:"
        Me.LeftLabelRow3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Address2Box
        '
        Me.Address2Box.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Address2Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address2Box.Location = New System.Drawing.Point(112, 96)
        Me.Address2Box.Name = "Address2Box"
        Me.Address2Box.Size = New System.Drawing.Size(200, 20)
        Me.Address2Box.TabIndex = 5
        Me.Address2Box.Text = ""
        '
        'FirstNameBox
        '
        Me.FirstNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FirstNameBox.Location = New System.Drawing.Point(112, 32)
        Me.FirstNameBox.Name = "FirstNameBox"
        Me.FirstNameBox.Size = New System.Drawing.Size(80, 20)
        Me.FirstNameBox.TabIndex = 1
        Me.FirstNameBox.Text = "Label2"
        '
        'MiddleNameBox
        '
        Me.MiddleNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MiddleNameBox.Location = New System.Drawing.Point(192, 32)
        Me.MiddleNameBox.Name = "MiddleNameBox"
        Me.MiddleNameBox.Size = New System.Drawing.Size(24, 20)
        Me.MiddleNameBox.TabIndex = 2
        Me.MiddleNameBox.Text = "NONE"
        '
        'LastNameBox
        '
        Me.LastNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LastNameBox.Location = New System.Drawing.Point(216, 32)
        Me.LastNameBox.Name = "LastNameBox"
        Me.LastNameBox.Size = New System.Drawing.Size(96, 20)
        Me.LastNameBox.TabIndex = 3
        Me.LastNameBox.Text = "Label2"
        '
        'CancelImageButton
        '
        Me.CancelImageButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelImageButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelImageButton.Location = New System.Drawing.Point(296, 440)
        Me.CancelImageButton.Name = "CancelImageButton"
        Me.CancelImageButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelImageButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelImageButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CancelImageButton.TabIndex = 438
        Me.CancelImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveImageButton
        '
        Me.SaveImageButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveImageButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveImageButton.Location = New System.Drawing.Point(184, 440)
        Me.SaveImageButton.Name = "SaveImageButton"
        Me.SaveImageButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveImageButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveImageButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.SaveImageButton.TabIndex = 437
        Me.SaveImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CodebtorForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(576, 488)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelImageButton)
        Me.Controls.Add(Me.SaveImageButton)
        Me.Controls.Add(Me.LastNameBox)
        Me.Controls.Add(Me.MiddleNameBox)
        Me.Controls.Add(Me.FirstNameBox)
        Me.Controls.Add(Me.Address2Box)
        Me.Controls.Add(Me.LeftLabelRow3)
        Me.Controls.Add(Me.SocialBox)
        Me.Controls.Add(Me.EmployerZipBox)
        Me.Controls.Add(Me.EmployerStateBox)
        Me.Controls.Add(Me.EmployerCityBox)
        Me.Controls.Add(Me.RightLabelRow7)
        Me.Controls.Add(Me.EmployerAddressBox)
        Me.Controls.Add(Me.RightLabelRow6)
        Me.Controls.Add(Me.RightLabelRow5)
        Me.Controls.Add(Me.RightLabelRow4)
        Me.Controls.Add(Me.EmployerBox)
        Me.Controls.Add(Me.RightLabelRow3)
        Me.Controls.Add(Me.OccupationBox)
        Me.Controls.Add(Me.RightLabelRow2)
        Me.Controls.Add(Me.RightLabelRow1)
        Me.Controls.Add(Me.SelectButton)
        Me.Controls.Add(Me.LookupButton)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.ContactInfoBox)
        Me.Controls.Add(Me.SecondaryPhoneBox)
        Me.Controls.Add(Me.PrimaryPhoneBox)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.LeftLabelRow8)
        Me.Controls.Add(Me.StateBox)
        Me.Controls.Add(Me.LeftLabelRow7)
        Me.Controls.Add(Me.LeftLabelRow6)
        Me.Controls.Add(Me.LeftLabelRow5)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.LeftLabelRow4)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.LeftLabelRow2)
        Me.Controls.Add(Me.LeftLabelRow1)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "CodebtorForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "1ST CO_BORROWER INFORMATION DETAILS"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RightLabelRow2 As System.Windows.Forms.Label
    Friend WithEvents RightLabelRow4 As System.Windows.Forms.Label
    Friend WithEvents SecondaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents RightLabelRow3 As System.Windows.Forms.Label
    Friend WithEvents LeftLabelRow7 As System.Windows.Forms.Label
    Friend WithEvents LeftLabelRow6 As System.Windows.Forms.Label
    Friend WithEvents LeftLabelRow3 As System.Windows.Forms.Label
    Friend WithEvents PrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftLabelRow5 As System.Windows.Forms.Label
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftLabelRow4 As System.Windows.Forms.Label
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftLabelRow8 As System.Windows.Forms.Label
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents SocialBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelImageButton As VbPowerPack.ImageButton
    Friend WithEvents EmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents RightLabelRow7 As System.Windows.Forms.Label
    Friend WithEvents EmployerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerBox As System.Windows.Forms.TextBox
    Friend WithEvents RightLabelRow1 As System.Windows.Forms.Label
    Friend WithEvents OccupationBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerZipBox As System.Windows.Forms.TextBox
    Friend WithEvents RightLabelRow6 As System.Windows.Forms.Label
    Friend WithEvents Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftLabelRow1 As System.Windows.Forms.Label
    Friend WithEvents RightLabelRow5 As System.Windows.Forms.Label
    Friend WithEvents MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents LookupButton As System.Windows.Forms.Button
    Friend WithEvents SelectButton As System.Windows.Forms.Button
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ContactInfoBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftLabelRow2 As System.Windows.Forms.Label
    Friend WithEvents SaveImageButton As VbPowerPack.ImageButton

End Class
End Namespace
