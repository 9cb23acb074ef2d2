Namespace CodeEntry2
Partial Class PatientIntakeForm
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
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents SocialBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerZipBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerBox As System.Windows.Forms.TextBox
    Friend WithEvents BirthDateBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
	Friend WithEvents SecondaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
	Friend WithEvents CityBox As System.Windows.Forms.TextBox
	Friend WithEvents StateBox As System.Windows.Forms.TextBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PatientIntakeForm))
		Me.Address2Box = New System.Windows.Forms.TextBox
		Me.Label34 = New System.Windows.Forms.Label
		Me.MiddleNameBox = New System.Windows.Forms.TextBox
		Me.SocialBox = New System.Windows.Forms.TextBox
		Me.EmployerZipBox = New System.Windows.Forms.TextBox
		Me.EmployerStateBox = New System.Windows.Forms.TextBox
		Me.EmployerCityBox = New System.Windows.Forms.TextBox
		Me.EmployerAddressBox = New System.Windows.Forms.TextBox
		Me.EmployerBox = New System.Windows.Forms.TextBox
		Me.BirthDateBox = New System.Windows.Forms.TextBox
		Me.LastNameBox = New System.Windows.Forms.TextBox
		Me.FirstNameBox = New System.Windows.Forms.TextBox
		Me.SecondaryPhoneBox = New System.Windows.Forms.TextBox
		Me.PrimaryPhoneBox = New System.Windows.Forms.TextBox
		Me.ZipBox = New System.Windows.Forms.TextBox
		Me.StateBox = New System.Windows.Forms.TextBox
		Me.CityBox = New System.Windows.Forms.TextBox
		Me.AddressBox = New System.Windows.Forms.TextBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Button4 = New System.Windows.Forms.Button
		Me.Button1 = New System.Windows.Forms.Button
		Me.ImageButton2 = New VbPowerPack.ImageButton
		Me.ImageButton1 = New VbPowerPack.ImageButton
		Me.SuspendLayout()
		'
		'Address2Box
		'
		Me.Address2Box.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.Address2Box.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Address2Box.Location = New System.Drawing.Point(104, 104)
		Me.Address2Box.Name = "Address2Box"
		Me.Address2Box.Size = New System.Drawing.Size(192, 22)
		Me.Address2Box.TabIndex = 5
		Me.Address2Box.Text = ""
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.Color.Gainsboro
		Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.Location = New System.Drawing.Point(32, 104)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(72, 23)
		Me.Label34.TabIndex = 385
		Me.Label34.Text = "SSN:"
		'
		'MiddleNameBox
		'
		Me.MiddleNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.MiddleNameBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MiddleNameBox.Location = New System.Drawing.Point(184, 40)
		Me.MiddleNameBox.Name = "MiddleNameBox"
		Me.MiddleNameBox.Size = New System.Drawing.Size(24, 20)
		Me.MiddleNameBox.TabIndex = 2
		Me.MiddleNameBox.Text = ""
		'
		'SocialBox
		'
		Me.SocialBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SocialBox.Location = New System.Drawing.Point(392, 40)
		Me.SocialBox.Name = "SocialBox"
		Me.SocialBox.Size = New System.Drawing.Size(152, 22)
		Me.SocialBox.TabIndex = 9
		Me.SocialBox.Text = ""
		'
		'EmployerZipBox
		'
		Me.EmployerZipBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EmployerZipBox.Location = New System.Drawing.Point(392, 232)
		Me.EmployerZipBox.MaxLength = 20
		Me.EmployerZipBox.Name = "EmployerZipBox"
		Me.EmployerZipBox.Size = New System.Drawing.Size(120, 22)
		Me.EmployerZipBox.TabIndex = 15
		Me.EmployerZipBox.Text = ""
		'
		'EmployerStateBox
		'
		Me.EmployerStateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.EmployerStateBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EmployerStateBox.Location = New System.Drawing.Point(392, 200)
		Me.EmployerStateBox.MaxLength = 20
		Me.EmployerStateBox.Name = "EmployerStateBox"
		Me.EmployerStateBox.Size = New System.Drawing.Size(152, 22)
		Me.EmployerStateBox.TabIndex = 14
		Me.EmployerStateBox.Text = ""
		'
		'EmployerCityBox
		'
		Me.EmployerCityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.EmployerCityBox.Font = New System.Drawing.Font("Lucida Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EmployerCityBox.Location = New System.Drawing.Point(392, 168)
		Me.EmployerCityBox.Name = "EmployerCityBox"
		Me.EmployerCityBox.Size = New System.Drawing.Size(152, 22)
		Me.EmployerCityBox.TabIndex = 13
		Me.EmployerCityBox.Text = ""
		'
		'EmployerAddressBox
		'
		Me.EmployerAddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.EmployerAddressBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EmployerAddressBox.Location = New System.Drawing.Point(392, 136)
		Me.EmployerAddressBox.Name = "EmployerAddressBox"
		Me.EmployerAddressBox.Size = New System.Drawing.Size(152, 22)
		Me.EmployerAddressBox.TabIndex = 12
		Me.EmployerAddressBox.Text = ""
		'
		'EmployerBox
		'
		Me.EmployerBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.EmployerBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EmployerBox.Location = New System.Drawing.Point(392, 104)
		Me.EmployerBox.Name = "EmployerBox"
		Me.EmployerBox.Size = New System.Drawing.Size(152, 22)
		Me.EmployerBox.TabIndex = 11
		Me.EmployerBox.Text = ""
		'
		'BirthDateBox
		'
		Me.BirthDateBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BirthDateBox.Location = New System.Drawing.Point(392, 72)
		Me.BirthDateBox.Name = "BirthDateBox"
		Me.BirthDateBox.Size = New System.Drawing.Size(152, 22)
		Me.BirthDateBox.TabIndex = 10
		Me.BirthDateBox.Text = ""
		'
		'LastNameBox
		'
		Me.LastNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.LastNameBox.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LastNameBox.Location = New System.Drawing.Point(208, 40)
		Me.LastNameBox.Name = "LastNameBox"
		Me.LastNameBox.Size = New System.Drawing.Size(88, 20)
		Me.LastNameBox.TabIndex = 3
		Me.LastNameBox.Text = ""
		'
		'FirstNameBox
		'
		Me.FirstNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.FirstNameBox.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FirstNameBox.Location = New System.Drawing.Point(104, 40)
		Me.FirstNameBox.Name = "FirstNameBox"
		Me.FirstNameBox.Size = New System.Drawing.Size(80, 20)
		Me.FirstNameBox.TabIndex = 1
		Me.FirstNameBox.Text = ""
		'
		'SecondaryPhoneBox
		'
		Me.SecondaryPhoneBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecondaryPhoneBox.Location = New System.Drawing.Point(152, 264)
		Me.SecondaryPhoneBox.MaxLength = 20
		Me.SecondaryPhoneBox.Name = "SecondaryPhoneBox"
		Me.SecondaryPhoneBox.ReadOnly = True
		Me.SecondaryPhoneBox.Size = New System.Drawing.Size(96, 22)
		Me.SecondaryPhoneBox.TabIndex = 364
		Me.SecondaryPhoneBox.Text = ""
		'
		'PrimaryPhoneBox
		'
		Me.PrimaryPhoneBox.Font = New System.Drawing.Font("Swis721 BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PrimaryPhoneBox.Location = New System.Drawing.Point(152, 232)
		Me.PrimaryPhoneBox.MaxLength = 20
		Me.PrimaryPhoneBox.Name = "PrimaryPhoneBox"
		Me.PrimaryPhoneBox.ReadOnly = True
		Me.PrimaryPhoneBox.Size = New System.Drawing.Size(96, 22)
		Me.PrimaryPhoneBox.TabIndex = 363
		Me.PrimaryPhoneBox.Text = ""
		'
		'ZipBox
		'
		Me.ZipBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ZipBox.Location = New System.Drawing.Point(104, 200)
		Me.ZipBox.Name = "ZipBox"
		Me.ZipBox.Size = New System.Drawing.Size(96, 22)
		Me.ZipBox.TabIndex = 8
		Me.ZipBox.Text = ""
		'
		'StateBox
		'
		Me.StateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.StateBox.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StateBox.Location = New System.Drawing.Point(104, 168)
		Me.StateBox.Name = "StateBox"
		Me.StateBox.Size = New System.Drawing.Size(192, 22)
		Me.StateBox.TabIndex = 7
		Me.StateBox.Text = ""
		'
		'CityBox
		'
		Me.CityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.CityBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CityBox.Location = New System.Drawing.Point(104, 136)
		Me.CityBox.Name = "CityBox"
		Me.CityBox.Size = New System.Drawing.Size(192, 22)
		Me.CityBox.TabIndex = 6
		Me.CityBox.Text = ""
		'
		'AddressBox
		'
		Me.AddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.AddressBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AddressBox.Location = New System.Drawing.Point(104, 72)
		Me.AddressBox.Name = "AddressBox"
		Me.AddressBox.Size = New System.Drawing.Size(192, 22)
		Me.AddressBox.TabIndex = 4
		Me.AddressBox.Text = ""
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Gainsboro
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(312, 232)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(80, 23)
		Me.Label10.TabIndex = 378
		Me.Label10.Text = "STATE"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Gainsboro
		Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(312, 200)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(80, 23)
		Me.Label14.TabIndex = 376
		Me.Label14.Text = "CITY"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.Gainsboro
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label12.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.Location = New System.Drawing.Point(312, 168)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(80, 23)
		Me.Label12.TabIndex = 375
		Me.Label12.Text = "ADDRESS"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.Gainsboro
		Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label13.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.Location = New System.Drawing.Point(312, 136)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(80, 23)
		Me.Label13.TabIndex = 374
		Me.Label13.Text = "ZIP"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Gainsboro
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label11.Font = New System.Drawing.Font("Lucida Handwriting", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.Location = New System.Drawing.Point(312, 104)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(80, 24)
		Me.Label11.TabIndex = 372
		Me.Label11.Text = "STATE"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.Gainsboro
		Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(312, 72)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(80, 23)
		Me.Label15.TabIndex = 370
		Me.Label15.Text = "CITY"
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Gainsboro
		Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label16.Font = New System.Drawing.Font("TimesNewRoman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.Location = New System.Drawing.Point(312, 40)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(80, 23)
		Me.Label16.TabIndex = 369
		Me.Label16.Text = "ZIP"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Gainsboro
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(32, 264)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(120, 23)
		Me.Label7.TabIndex = 361
		Me.Label7.Text = "Last Name: "
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Gainsboro
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label6.Font = New System.Drawing.Font("Tempus Sans ITC", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(32, 232)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(120, 23)
		Me.Label6.TabIndex = 359
		Me.Label6.Text = "Birth Date: "
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Gainsboro
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label5.Font = New System.Drawing.Font("Lucida Handwriting", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(32, 200)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(72, 23)
		Me.Label5.TabIndex = 358
		Me.Label5.Text = "SSN:"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Gainsboro
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(32, 168)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(72, 23)
		Me.Label4.TabIndex = 357
		Me.Label4.Text = "Address2"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Gainsboro
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Font = New System.Drawing.Font("TimesNewRoman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(32, 136)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(72, 23)
		Me.Label3.TabIndex = 355
		Me.Label3.Text = "Address1"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Gainsboro
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(32, 72)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(72, 23)
		Me.Label2.TabIndex = 353
		Me.Label2.Text = "Name: "
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Gainsboro
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(32, 40)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(72, 23)
		Me.Label8.TabIndex = 352
		Me.Label8.Text = "Employer"
		'
		'Button4
		'
		Me.Button4.BackColor = System.Drawing.Color.Cyan
		Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Button4.Location = New System.Drawing.Point(248, 232)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(48, 24)
		Me.Button4.TabIndex = 425
		Me.Button4.Text = "EDIT"
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.Color.Cyan
		Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Button1.Location = New System.Drawing.Point(248, 264)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(48, 24)
		Me.Button1.TabIndex = 424
		Me.Button1.Text = "EDIT"
		'
		'ImageButton2
		'
		Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
		Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
		Me.ImageButton2.Location = New System.Drawing.Point(288, 320)
		Me.ImageButton2.Name = "ImageButton2"
		Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
		Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
		Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
		Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
		Me.ImageButton2.TabIndex = 427
		Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'ImageButton1
		'
		Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
		Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
		Me.ImageButton1.Location = New System.Drawing.Point(176, 320)
		Me.ImageButton1.Name = "ImageButton1"
		Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
		Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
		Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
		Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
		Me.ImageButton1.TabIndex = 426
		Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'PatientIntakeForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(562, 360)
		Me.ControlBox = False
		Me.Controls.Add(Me.ImageButton2)
		Me.Controls.Add(Me.ImageButton1)
		Me.Controls.Add(Me.Button4)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.Address2Box)
		Me.Controls.Add(Me.Label34)
		Me.Controls.Add(Me.MiddleNameBox)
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
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label8)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "PatientIntakeForm"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "EMPLOYEE EDIT"
		Me.ResumeLayout(False)

	End Sub
End Class
End Namespace
