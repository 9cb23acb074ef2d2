Namespace CodeEntry2
    Partial Friend Class RegistrationForm
        Inherits System.Windows.Forms.Form

        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

        Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(Disposing)
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer
        Friend WithEvents SecondaryPhoneBox As System.Windows.Forms.TextBox
        Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
        Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
        Friend WithEvents Label8Value As System.Windows.Forms.Label
        Friend WithEvents PrimaryPhoneBox As System.Windows.Forms.TextBox
        Friend WithEvents ZipBox As System.Windows.Forms.TextBox
        Friend WithEvents StateBox As System.Windows.Forms.TextBox
        Friend WithEvents ReasonBox As System.Windows.Forms.TextBox
        Friend WithEvents BirthDateBox As System.Windows.Forms.TextBox
        Friend WithEvents Label12Value As System.Windows.Forms.Label
        Friend WithEvents EmployerBox As System.Windows.Forms.TextBox
        Friend WithEvents CityBox As System.Windows.Forms.TextBox
        Friend WithEvents Label2Value As System.Windows.Forms.Label
        Friend WithEvents AddressBox As System.Windows.Forms.TextBox
        Friend WithEvents SubmitImageButton As VbPowerPack.ImageButton
        Friend WithEvents SubmitButtonValue As System.Windows.Forms.Button
        Friend WithEvents Address2Box As System.Windows.Forms.TextBox
        Friend WithEvents CloseButton As System.Windows.Forms.Button
        Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
        Friend WithEvents Label6Value As System.Windows.Forms.Label
        Friend WithEvents CallPrimaryButton As System.Windows.Forms.Button
        Friend WithEvents EmployerAddressBox As System.Windows.Forms.TextBox
        Friend WithEvents Label14Value As System.Windows.Forms.Label
        Friend WithEvents Label5Value As System.Windows.Forms.Label
        Friend WithEvents Label13Value As System.Windows.Forms.Label
        Friend WithEvents Label4Value As System.Windows.Forms.Label
        Friend WithEvents Label11Value As System.Windows.Forms.Label
        Friend WithEvents Label15Value As System.Windows.Forms.Label
        Friend WithEvents EmployerCityBox As System.Windows.Forms.TextBox
        Friend WithEvents Label3Value As System.Windows.Forms.Label
        Friend WithEvents HeaderLabel As System.Windows.Forms.Label
        Friend WithEvents Label7Value As System.Windows.Forms.Label
        Friend WithEvents Label16Value As System.Windows.Forms.Label
        Friend WithEvents TitleLabel As System.Windows.Forms.Label
        Friend WithEvents EmployerStateBox As System.Windows.Forms.TextBox
        Friend WithEvents MiddleNameBox As System.Windows.Forms.TextBox
        Friend WithEvents Label10Value As System.Windows.Forms.Label
        Friend WithEvents SocialBox As System.Windows.Forms.TextBox
        Friend WithEvents EmployerZipBox As System.Windows.Forms.TextBox

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RegistrationForm))
            Me.TitleLabel = New System.Windows.Forms.Label()
            Me.Address2Box = New System.Windows.Forms.TextBox()
            Me.HeaderLabel = New System.Windows.Forms.Label()
            Me.MiddleNameBox = New System.Windows.Forms.TextBox()
            Me.SocialBox = New System.Windows.Forms.TextBox()
            Me.EmployerZipBox = New System.Windows.Forms.TextBox()
            Me.EmployerStateBox = New System.Windows.Forms.TextBox()
            Me.EmployerCityBox = New System.Windows.Forms.TextBox()
            Me.EmployerAddressBox = New System.Windows.Forms.TextBox()
            Me.EmployerBox = New System.Windows.Forms.TextBox()
            Me.BirthDateBox = New System.Windows.Forms.TextBox()
            Me.LastNameBox = New System.Windows.Forms.TextBox()
            Me.FirstNameBox = New System.Windows.Forms.TextBox()
            Me.SecondaryPhoneBox = New System.Windows.Forms.TextBox()
            Me.PrimaryPhoneBox = New System.Windows.Forms.TextBox()
            Me.ZipBox = New System.Windows.Forms.TextBox()
            Me.StateBox = New System.Windows.Forms.TextBox()
            Me.CityBox = New System.Windows.Forms.TextBox()
            Me.AddressBox = New System.Windows.Forms.TextBox()
            Me.Label10Value = New System.Windows.Forms.Label()
            Me.Label11Value = New System.Windows.Forms.Label()
            Me.Label12Value = New System.Windows.Forms.Label()
            Me.Label13Value = New System.Windows.Forms.Label()
            Me.Label14Value = New System.Windows.Forms.Label()
            Me.Label15Value = New System.Windows.Forms.Label()
            Me.Label16Value = New System.Windows.Forms.Label()
            Me.SubmitButtonValue = New System.Windows.Forms.Button()
            Me.CallPrimaryButton = New System.Windows.Forms.Button()
            Me.Label7Value = New System.Windows.Forms.Label()
            Me.Label6Value = New System.Windows.Forms.Label()
            Me.Label5Value = New System.Windows.Forms.Label()
            Me.Label4Value = New System.Windows.Forms.Label()
            Me.Label3Value = New System.Windows.Forms.Label()
            Me.Label2Value = New System.Windows.Forms.Label()
            Me.Label8Value = New System.Windows.Forms.Label()
            Me.CloseButton = New System.Windows.Forms.Button()
            Me.ReasonBox = New System.Windows.Forms.TextBox()
            Me.ButtonPanel = New System.Windows.Forms.Panel()
            Me.SubmitImageButton = New VbPowerPack.ImageButton()
            Me.SuspendLayout()
            '
            'TitleLabel
            '
            Me.TitleLabel.BackColor = System.Drawing.Color.Black
            Me.TitleLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TitleLabel.ForeColor = System.Drawing.Color.Yellow
            Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
            Me.TitleLabel.Name = "TitleLabel"
            Me.TitleLabel.Size = New System.Drawing.Size(1072, 32)
            Me.TitleLabel.TabIndex = 55
            Me.TitleLabel.Text = "APPLICANT DEMOGRAPHICS"
            Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Address2Box
            '
            Me.Address2Box.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Address2Box.Location = New System.Drawing.Point(328, 126)
            Me.Address2Box.Name = "Address2Box"
            Me.Address2Box.ReadOnly = True
            Me.Address2Box.Size = New System.Drawing.Size(192, 22)
            Me.Address2Box.TabIndex = 350
            Me.Address2Box.TabStop = False
            Me.Address2Box.Text = "Last Name"
            '
            'HeaderLabel
            '
            Me.HeaderLabel.BackColor = System.Drawing.Color.LightSteelBlue
            Me.HeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.HeaderLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.HeaderLabel.Location = New System.Drawing.Point(256, 126)
            Me.HeaderLabel.Name = "HeaderLabel"
            Me.HeaderLabel.Size = New System.Drawing.Size(72, 23)
            Me.HeaderLabel.TabIndex = 349
            Me.HeaderLabel.Text = "Last"
            '
            'MiddleNameBox
            '
            Me.MiddleNameBox.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.MiddleNameBox.Location = New System.Drawing.Point(408, 62)
            Me.MiddleNameBox.Name = "MiddleNameBox"
            Me.MiddleNameBox.ReadOnly = True
            Me.MiddleNameBox.Size = New System.Drawing.Size(24, 20)
            Me.MiddleNameBox.TabIndex = 348
            Me.MiddleNameBox.TabStop = False
            Me.MiddleNameBox.Text = ""
            '
            'SocialBox
            '
            Me.SocialBox.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.SocialBox.Location = New System.Drawing.Point(616, 64)
            Me.SocialBox.Name = "SocialBox"
            Me.SocialBox.ReadOnly = True
            Me.SocialBox.Size = New System.Drawing.Size(168, 22)
            Me.SocialBox.TabIndex = 346
            Me.SocialBox.TabStop = False
            Me.SocialBox.Text = "First Name"
            '
            'EmployerZipBox
            '
            Me.EmployerZipBox.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.EmployerZipBox.Location = New System.Drawing.Point(616, 256)
            Me.EmployerZipBox.MaxLength = 20
            Me.EmployerZipBox.Name = "EmployerZipBox"
            Me.EmployerZipBox.ReadOnly = True
            Me.EmployerZipBox.Size = New System.Drawing.Size(120, 22)
            Me.EmployerZipBox.TabIndex = 345
            Me.EmployerZipBox.TabStop = False
            Me.EmployerZipBox.Text = ""
            '
            'EmployerStateBox
            '
            Me.EmployerStateBox.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.EmployerStateBox.Location = New System.Drawing.Point(616, 224)
            Me.EmployerStateBox.MaxLength = 20
            Me.EmployerStateBox.Name = "EmployerStateBox"
            Me.EmployerStateBox.ReadOnly = True
            Me.EmployerStateBox.Size = New System.Drawing.Size(168, 22)
            Me.EmployerStateBox.TabIndex = 344
            Me.EmployerStateBox.TabStop = False
            Me.EmployerStateBox.Text = "City"
            '
            'EmployerCityBox
            '
            Me.EmployerCityBox.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.EmployerCityBox.Location = New System.Drawing.Point(616, 192)
            Me.EmployerCityBox.Name = "EmployerCityBox"
            Me.EmployerCityBox.ReadOnly = True
            Me.EmployerCityBox.Size = New System.Drawing.Size(168, 22)
            Me.EmployerCityBox.TabIndex = 343
            Me.EmployerCityBox.TabStop = False
            Me.EmployerCityBox.Text = "1"
            '
            'EmployerAddressBox
            '
            Me.EmployerAddressBox.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.EmployerAddressBox.Location = New System.Drawing.Point(616, 160)
            Me.EmployerAddressBox.Name = "EmployerAddressBox"
            Me.EmployerAddressBox.ReadOnly = True
            Me.EmployerAddressBox.Size = New System.Drawing.Size(168, 22)
            Me.EmployerAddressBox.TabIndex = 341
            Me.EmployerAddressBox.TabStop = False
            Me.EmployerAddressBox.Text = ""
            '
            'EmployerBox
            '
            Me.EmployerBox.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.EmployerBox.Location = New System.Drawing.Point(616, 128)
            Me.EmployerBox.Name = "EmployerBox"
            Me.EmployerBox.ReadOnly = True
            Me.EmployerBox.Size = New System.Drawing.Size(168, 22)
            Me.EmployerBox.TabIndex = 337
            Me.EmployerBox.TabStop = False
            Me.EmployerBox.Text = "Last Name"
            '
            'BirthDateBox
            '
            Me.BirthDateBox.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.BirthDateBox.Location = New System.Drawing.Point(616, 96)
            Me.BirthDateBox.Name = "BirthDateBox"
            Me.BirthDateBox.ReadOnly = True
            Me.BirthDateBox.Size = New System.Drawing.Size(168, 22)
            Me.BirthDateBox.TabIndex = 335
            Me.BirthDateBox.TabStop = False
            Me.BirthDateBox.Text = ""
            '
            'LastNameBox
            '
            Me.LastNameBox.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LastNameBox.Location = New System.Drawing.Point(432, 62)
            Me.LastNameBox.Name = "LastNameBox"
            Me.LastNameBox.ReadOnly = True
            Me.LastNameBox.Size = New System.Drawing.Size(88, 20)
            Me.LastNameBox.TabIndex = 332
            Me.LastNameBox.TabStop = False
            Me.LastNameBox.Text = ""
            '
            'FirstNameBox
            '
            Me.FirstNameBox.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.FirstNameBox.Location = New System.Drawing.Point(328, 62)
            Me.FirstNameBox.Name = "FirstNameBox"
            Me.FirstNameBox.ReadOnly = True
            Me.FirstNameBox.Size = New System.Drawing.Size(80, 20)
            Me.FirstNameBox.TabIndex = 331
            Me.FirstNameBox.TabStop = False
            Me.FirstNameBox.Text = ""
            '
            'SecondaryPhoneBox
            '
            Me.SecondaryPhoneBox.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.SecondaryPhoneBox.Location = New System.Drawing.Point(376, 286)
            Me.SecondaryPhoneBox.MaxLength = 20
            Me.SecondaryPhoneBox.Name = "SecondaryPhoneBox"
            Me.SecondaryPhoneBox.ReadOnly = True
            Me.SecondaryPhoneBox.Size = New System.Drawing.Size(120, 22)
            Me.SecondaryPhoneBox.TabIndex = 328
            Me.SecondaryPhoneBox.TabStop = False
            Me.SecondaryPhoneBox.Text = "1"
            '
            'PrimaryPhoneBox
            '
            Me.PrimaryPhoneBox.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.PrimaryPhoneBox.Location = New System.Drawing.Point(376, 254)
            Me.PrimaryPhoneBox.MaxLength = 20
            Me.PrimaryPhoneBox.Name = "PrimaryPhoneBox"
            Me.PrimaryPhoneBox.ReadOnly = True
            Me.PrimaryPhoneBox.Size = New System.Drawing.Size(120, 22)
            Me.PrimaryPhoneBox.TabIndex = 327
            Me.PrimaryPhoneBox.TabStop = False
            Me.PrimaryPhoneBox.Text = ""
            '
            'ZipBox
            '
            Me.ZipBox.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ZipBox.Location = New System.Drawing.Point(328, 222)
            Me.ZipBox.Name = "ZipBox"
            Me.ZipBox.ReadOnly = True
            Me.ZipBox.Size = New System.Drawing.Size(96, 22)
            Me.ZipBox.TabIndex = 326
            Me.ZipBox.TabStop = False
            Me.ZipBox.Text = "1"
            '
            'StateBox
            '
            Me.StateBox.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.StateBox.Location = New System.Drawing.Point(328, 190)
            Me.StateBox.Name = "StateBox"
            Me.StateBox.ReadOnly = True
            Me.StateBox.Size = New System.Drawing.Size(192, 22)
            Me.StateBox.TabIndex = 324
            Me.StateBox.TabStop = False
            Me.StateBox.Text = ""
            '
            'CityBox
            '
            Me.CityBox.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CityBox.Location = New System.Drawing.Point(328, 158)
            Me.CityBox.Name = "CityBox"
            Me.CityBox.ReadOnly = True
            Me.CityBox.Size = New System.Drawing.Size(192, 22)
            Me.CityBox.TabIndex = 320
            Me.CityBox.TabStop = False
            Me.CityBox.Text = "Last Name"
            '
            'AddressBox
            '
            Me.AddressBox.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AddressBox.Location = New System.Drawing.Point(328, 94)
            Me.AddressBox.Name = "AddressBox"
            Me.AddressBox.ReadOnly = True
            Me.AddressBox.Size = New System.Drawing.Size(192, 22)
            Me.AddressBox.TabIndex = 318
            Me.AddressBox.TabStop = False
            Me.AddressBox.Text = ""
            '
            'Label10Value
            '
            Me.Label10Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label10Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label10Value.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label10Value.Location = New System.Drawing.Point(536, 256)
            Me.Label10Value.Name = "Label10Value"
            Me.Label10Value.Size = New System.Drawing.Size(80, 23)
            Me.Label10Value.TabIndex = 342
            Me.Label10Value.Text = "ZIP"
            '
            'Label11Value
            '
            Me.Label11Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label11Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label11Value.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label11Value.Location = New System.Drawing.Point(536, 224)
            Me.Label11Value.Name = "Label11Value"
            Me.Label11Value.Size = New System.Drawing.Size(80, 23)
            Me.Label11Value.TabIndex = 340
            Me.Label11Value.Text = "CITY"
            '
            'Label12Value
            '
            Me.Label12Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label12Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label12Value.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label12Value.Location = New System.Drawing.Point(536, 192)
            Me.Label12Value.Name = "Label12Value"
            Me.Label12Value.Size = New System.Drawing.Size(80, 23)
            Me.Label12Value.TabIndex = 339
            Me.Label12Value.Text = "ADDRESS"
            '
            'Label13Value
            '
            Me.Label13Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label13Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label13Value.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label13Value.Location = New System.Drawing.Point(536, 160)
            Me.Label13Value.Name = "Label13Value"
            Me.Label13Value.Size = New System.Drawing.Size(80, 23)
            Me.Label13Value.TabIndex = 338
            Me.Label13Value.Text = "STATE"
            '
            'Label14Value
            '
            Me.Label14Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label14Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label14Value.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label14Value.Location = New System.Drawing.Point(536, 128)
            Me.Label14Value.Name = "Label14Value"
            Me.Label14Value.Size = New System.Drawing.Size(80, 24)
            Me.Label14Value.TabIndex = 336
            Me.Label14Value.Text = "State"
            '
            'Label15Value
            '
            Me.Label15Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label15Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label15Value.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label15Value.Location = New System.Drawing.Point(536, 96)
            Me.Label15Value.Name = "Label15Value"
            Me.Label15Value.Size = New System.Drawing.Size(80, 23)
            Me.Label15Value.TabIndex = 334
            Me.Label15Value.Text = "ZIP"
            '
            'Label16Value
            '
            Me.Label16Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label16Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label16Value.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label16Value.Location = New System.Drawing.Point(536, 64)
            Me.Label16Value.Name = "Label16Value"
            Me.Label16Value.Size = New System.Drawing.Size(80, 23)
            Me.Label16Value.TabIndex = 333
            Me.Label16Value.Text = "MI"
            '
            'SubmitButtonValue
            '
            Me.SubmitButtonValue.BackColor = System.Drawing.Color.Transparent
            Me.SubmitButtonValue.Cursor = System.Windows.Forms.Cursors.Hand
            Me.SubmitButtonValue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.SubmitButtonValue.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
            Me.SubmitButtonValue.Location = New System.Drawing.Point(496, 286)
            Me.SubmitButtonValue.Name = "SubmitButtonValue"
            Me.SubmitButtonValue.Size = New System.Drawing.Size(24, 23)
            Me.SubmitButtonValue.TabIndex = 330
            '
            'CallPrimaryButton
            '
            Me.CallPrimaryButton.BackColor = System.Drawing.Color.Transparent
            Me.CallPrimaryButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.CallPrimaryButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.CallPrimaryButton.Image = CType(resources.GetObject("SECONDARYPHONEBOX.Image"), System.Drawing.Image)
            Me.CallPrimaryButton.Location = New System.Drawing.Point(496, 254)
            Me.CallPrimaryButton.Name = "CallPrimaryButton"
            Me.CallPrimaryButton.Size = New System.Drawing.Size(24, 23)
            Me.CallPrimaryButton.TabIndex = 329
            '
            'Label7Value
            '
            Me.Label7Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label7Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label7Value.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label7Value.Location = New System.Drawing.Point(256, 286)
            Me.Label7Value.Name = "Label7Value"
            Me.Label7Value.Size = New System.Drawing.Size(120, 23)
            Me.Label7Value.TabIndex = 325
            Me.Label7Value.Text = "SOCIAL"
            '
            'Label6Value
            '
            Me.Label6Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label6Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label6Value.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label6Value.Location = New System.Drawing.Point(256, 254)
            Me.Label6Value.Name = "Label6Value"
            Me.Label6Value.Size = New System.Drawing.Size(120, 23)
            Me.Label6Value.TabIndex = 323
            Me.Label6Value.Text = "SECONDARY PHONE"
            '
            'Label5Value
            '
            Me.Label5Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label5Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label5Value.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label5Value.Location = New System.Drawing.Point(256, 222)
            Me.Label5Value.Name = "Label5Value"
            Me.Label5Value.Size = New System.Drawing.Size(72, 23)
            Me.Label5Value.TabIndex = 322
            Me.Label5Value.Text = "DOB"
            '
            'Label4Value
            '
            Me.Label4Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label4Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label4Value.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label4Value.Location = New System.Drawing.Point(256, 190)
            Me.Label4Value.Name = "Label4Value"
            Me.Label4Value.Size = New System.Drawing.Size(72, 23)
            Me.Label4Value.TabIndex = 321
            Me.Label4Value.Text = "First"
            '
            'Label3Value
            '
            Me.Label3Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label3Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label3Value.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label3Value.Location = New System.Drawing.Point(256, 158)
            Me.Label3Value.Name = "Label3Value"
            Me.Label3Value.Size = New System.Drawing.Size(72, 23)
            Me.Label3Value.TabIndex = 319
            Me.Label3Value.Text = "MI"
            '
            'Label2Value
            '
            Me.Label2Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label2Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label2Value.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label2Value.Location = New System.Drawing.Point(256, 94)
            Me.Label2Value.Name = "Label2Value"
            Me.Label2Value.Size = New System.Drawing.Size(72, 23)
            Me.Label2Value.TabIndex = 317
            Me.Label2Value.Text = "Social"
            '
            'Label8Value
            '
            Me.Label8Value.BackColor = System.Drawing.Color.LightSteelBlue
            Me.Label8Value.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Label8Value.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label8Value.Location = New System.Drawing.Point(256, 62)
            Me.Label8Value.Name = "Label8Value"
            Me.Label8Value.Size = New System.Drawing.Size(72, 23)
            Me.Label8Value.TabIndex = 316
            Me.Label8Value.Text = "Last Name"
            '
            'CloseButton
            '
            Me.CloseButton.BackColor = System.Drawing.Color.WhiteSmoke
            Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.CloseButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CloseButton.Location = New System.Drawing.Point(912, 80)
            Me.CloseButton.Name = "CloseButton"
            Me.CloseButton.Size = New System.Drawing.Size(96, 32)
            Me.CloseButton.TabIndex = 347
            Me.CloseButton.Text = "DATABASE"
            '
            'ReasonBox
            '
            Me.ReasonBox.Location = New System.Drawing.Point(48, 96)
            Me.ReasonBox.Name = "ReasonBox"
            Me.ReasonBox.Size = New System.Drawing.Size(32, 20)
            Me.ReasonBox.TabIndex = 354
            Me.ReasonBox.Text = ""
            '
            'ButtonPanel
            '
            Me.ButtonPanel.Location = New System.Drawing.Point(24, 80)
            Me.ButtonPanel.Name = "ButtonPanel"
            Me.ButtonPanel.Size = New System.Drawing.Size(88, 56)
            Me.ButtonPanel.TabIndex = 355
            '
            'SubmitImageButton
            '
            Me.SubmitImageButton.BackColor = System.Drawing.Color.Transparent
            Me.SubmitImageButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.SubmitImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.SubmitImageButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
            Me.SubmitImageButton.Location = New System.Drawing.Point(912, 40)
            Me.SubmitImageButton.Name = "SubmitImageButton"
            Me.SubmitImageButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
            Me.SubmitImageButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
            Me.SubmitImageButton.Size = New System.Drawing.Size(100, 32)
            Me.SubmitImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
            Me.SubmitImageButton.TabIndex = 356
            Me.SubmitImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'RegistrationForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(1024, 370)
            Me.Controls.Add(Me.SubmitImageButton)
            Me.Controls.Add(Me.ButtonPanel)
            Me.Controls.Add(Me.ReasonBox)
            Me.Controls.Add(Me.Address2Box)
            Me.Controls.Add(Me.HeaderLabel)
            Me.Controls.Add(Me.MiddleNameBox)
            Me.Controls.Add(Me.CloseButton)
            Me.Controls.Add(Me.SocialBox)
            Me.Controls.Add(Me.EmployerZipBox)
            Me.Controls.Add(Me.EmployerStateBox)
            Me.Controls.Add(Me.EmployerCityBox)
            Me.Controls.Add(Me.EmployerAddressBox)
            Me.Controls.Add(Me.EmployerBox)
            Me.Controls.Add(Me.BirthDateBox)
            Me.Controls.Add(Me.LastNameBox)
            Me.Controls.Add(Me.FirstNameBox)
            Me.Controls.Add(Me.SecondaryPhoneBox)
            Me.Controls.Add(Me.PrimaryPhoneBox)
            Me.Controls.Add(Me.ZipBox)
            Me.Controls.Add(Me.StateBox)
            Me.Controls.Add(Me.CityBox)
            Me.Controls.Add(Me.AddressBox)
            Me.Controls.Add(Me.Label10Value)
            Me.Controls.Add(Me.Label11Value)
            Me.Controls.Add(Me.Label12Value)
            Me.Controls.Add(Me.Label13Value)
            Me.Controls.Add(Me.Label14Value)
            Me.Controls.Add(Me.Label15Value)
            Me.Controls.Add(Me.Label16Value)
            Me.Controls.Add(Me.SubmitButtonValue)
            Me.Controls.Add(Me.CallPrimaryButton)
            Me.Controls.Add(Me.Label7Value)
            Me.Controls.Add(Me.Label6Value)
            Me.Controls.Add(Me.Label5Value)
            Me.Controls.Add(Me.Label4Value)
            Me.Controls.Add(Me.Label3Value)
            Me.Controls.Add(Me.Label2Value)
            Me.Controls.Add(Me.Label8Value)
            Me.Controls.Add(Me.TitleLabel)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            Me.Location = New System.Drawing.Point(0, 415)
            Me.Name = "RegistrationForm"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
            Me.ResumeLayout(False)

        End Sub
    End Class
End Namespace
