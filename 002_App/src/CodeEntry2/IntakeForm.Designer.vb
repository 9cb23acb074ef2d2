Namespace CodeEntry2
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IntakeForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents SpouseNameBox As System.Windows.Forms.TextBox
    Friend WithEvents WorkPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseWorkPhoneCaption As System.Windows.Forms.Label
    Friend WithEvents NameCaption As System.Windows.Forms.Label
    Friend WithEvents EmployerAddressCaption As System.Windows.Forms.Label
    Friend WithEvents LookupEmployerButton As VbPowerPack.ImageButton
    Friend WithEvents SpouseWorkPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseStateCaption As System.Windows.Forms.Label
    Friend WithEvents SpouseLookupButton As System.Windows.Forms.Button
    Friend WithEvents ButtonPanel As VbPowerPack.BlendPanel
    Friend WithEvents StateCaption As System.Windows.Forms.Label
    Friend WithEvents EmployedComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SpouseAddressCaption As System.Windows.Forms.Label
    Friend WithEvents SpouseOccupationBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerSectionCaption As System.Windows.Forms.Label
    Friend WithEvents SpouseEmployerGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EmployerCaption As System.Windows.Forms.Label
    Friend WithEvents EmployerCityCaption As System.Windows.Forms.Label
    Friend WithEvents AddressCaption As System.Windows.Forms.Label
    Friend WithEvents EmployerNameBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerPhoneCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EmployerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerLookupButton As System.Windows.Forms.Button
    Friend WithEvents EmployerGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EmployerStateCaption As System.Windows.Forms.Label
    Friend WithEvents NameBoxCaption As System.Windows.Forms.Label
    Friend WithEvents OccupationBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipCaption As System.Windows.Forms.Label
    Friend WithEvents EmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents LookupSpouseButton As VbPowerPack.ImageButton
    Friend WithEvents SpouseEmployerBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerZipBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerPhoneCaption As System.Windows.Forms.Label
    Friend WithEvents ApplicantGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SpouseEmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseEmployerZipBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseEmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployedCaption As System.Windows.Forms.Label
    Friend WithEvents SpouseEmployerAddressBox As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(IntakeForm))
        Me.ApplicantGroup = New System.Windows.Forms.GroupBox
        Me.EmployedComboBox = New System.Windows.Forms.ComboBox
        Me.EmployerCityBox = New System.Windows.Forms.TextBox
        Me.NameBoxCaption = New System.Windows.Forms.Label
        Me.AddressCaption = New System.Windows.Forms.Label
        Me.EmployerZipBox = New System.Windows.Forms.TextBox
        Me.StateCaption = New System.Windows.Forms.Label
        Me.EmployedCaption = New System.Windows.Forms.Label
        Me.EmployerAddressBox = New System.Windows.Forms.TextBox
        Me.OccupationBox = New System.Windows.Forms.TextBox
        Me.ZipCaption = New System.Windows.Forms.Label
        Me.EmployerCaption = New System.Windows.Forms.Label
        Me.NameCaption = New System.Windows.Forms.Label
        Me.EmployerNameBox = New System.Windows.Forms.TextBox
        Me.EmployerStateBox = New System.Windows.Forms.TextBox
        Me.SpouseEmployerGroup = New System.Windows.Forms.GroupBox
        Me.EmployerPhoneCaption = New System.Windows.Forms.Label
        Me.SpouseNameBox = New System.Windows.Forms.TextBox
        Me.SpouseEmployerCityBox = New System.Windows.Forms.TextBox
        Me.SpouseStateCaption = New System.Windows.Forms.Label
        Me.SpouseWorkPhoneCaption = New System.Windows.Forms.Label
        Me.SpouseEmployerZipBox = New System.Windows.Forms.TextBox
        Me.EmployerAddressCaption = New System.Windows.Forms.Label
        Me.EmployerStateCaption = New System.Windows.Forms.Label
        Me.SpouseEmployerAddressBox = New System.Windows.Forms.TextBox
        Me.SpouseOccupationBox = New System.Windows.Forms.TextBox
        Me.SpouseAddressCaption = New System.Windows.Forms.Label
        Me.EmployerCityCaption = New System.Windows.Forms.Label
        Me.SpouseEmployerBox = New System.Windows.Forms.TextBox
        Me.SpouseEmployerStateBox = New System.Windows.Forms.TextBox
        Me.EmployerGroup = New System.Windows.Forms.GroupBox
        Me.EmployerPhoneCaptionLabel = New System.Windows.Forms.Label
        Me.SpouseWorkPhoneBox = New System.Windows.Forms.TextBox
        Me.EmployerSectionCaption = New System.Windows.Forms.Label
        Me.WorkPhoneBox = New System.Windows.Forms.TextBox
        Me.SpouseLookupButton = New System.Windows.Forms.Button
        Me.EmployerLookupButton = New System.Windows.Forms.Button
        Me.ButtonPanel = New VbPowerPack.BlendPanel
        Me.LookupSpouseButton = New VbPowerPack.ImageButton
        Me.LookupEmployerButton = New VbPowerPack.ImageButton
        Me.ApplicantGroup.SuspendLayout()
        Me.SpouseEmployerGroup.SuspendLayout()
        Me.EmployerGroup.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ApplicantGroup
        '
        Me.ApplicantGroup.BackColor = System.Drawing.Color.Transparent
        Me.ApplicantGroup.Controls.Add(Me.EmployedComboBox)
        Me.ApplicantGroup.Controls.Add(Me.EmployerCityBox)
        Me.ApplicantGroup.Controls.Add(Me.NameBoxCaption)
        Me.ApplicantGroup.Controls.Add(Me.AddressCaption)
        Me.ApplicantGroup.Controls.Add(Me.EmployerZipBox)
        Me.ApplicantGroup.Controls.Add(Me.StateCaption)
        Me.ApplicantGroup.Controls.Add(Me.EmployedCaption)
        Me.ApplicantGroup.Controls.Add(Me.EmployerAddressBox)
        Me.ApplicantGroup.Controls.Add(Me.OccupationBox)
        Me.ApplicantGroup.Controls.Add(Me.ZipCaption)
        Me.ApplicantGroup.Controls.Add(Me.EmployerCaption)
        Me.ApplicantGroup.Controls.Add(Me.NameCaption)
        Me.ApplicantGroup.Controls.Add(Me.EmployerNameBox)
        Me.ApplicantGroup.Controls.Add(Me.EmployerStateBox)
        Me.ApplicantGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplicantGroup.Location = New System.Drawing.Point(16, 32)
        Me.ApplicantGroup.Name = "GroupBox1"
        Me.ApplicantGroup.Size = New System.Drawing.Size(328, 280)
        Me.ApplicantGroup.TabIndex = 268
        Me.ApplicantGroup.TabStop = False
        Me.ApplicantGroup.Text = "Client Information"
        '
        'EmployedComboBox
        '
        Me.EmployedComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployedComboBox.Items.AddRange(New Object() {"YES", "NO", "RETIRED", "DISABLED"})
        Me.EmployedComboBox.Location = New System.Drawing.Point(160, 224)
        Me.EmployedComboBox.Name = "CURRENTLYEMPLOYED"
        Me.EmployedComboBox.Size = New System.Drawing.Size(144, 24)
        Me.EmployedComboBox.TabIndex = 267
        '
        'EmployerCityBox
        '
        Me.EmployerCityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployerCityBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerCityBox.Location = New System.Drawing.Point(104, 128)
        Me.EmployerCityBox.Name = "EMPLOYERCITY"
        Me.EmployerCityBox.Size = New System.Drawing.Size(200, 22)
        Me.EmployerCityBox.TabIndex = 4
        Me.EmployerCityBox.Text = "YES"
        '
        'NameBoxCaption
        '
        Me.NameBoxCaption.BackColor = System.Drawing.Color.Transparent
        Me.NameBoxCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameBoxCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBoxCaption.Location = New System.Drawing.Point(16, 32)
        Me.NameBoxCaption.Name = "Label3"
        Me.NameBoxCaption.Size = New System.Drawing.Size(88, 23)
        Me.NameBoxCaption.TabIndex = 256
        Me.NameBoxCaption.Text = "NAME"
        '
        'AddressCaption
        '
        Me.AddressCaption.BackColor = System.Drawing.Color.Transparent
        Me.AddressCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressCaption.Location = New System.Drawing.Point(16, 128)
        Me.AddressCaption.Name = "Label4"
        Me.AddressCaption.Size = New System.Drawing.Size(88, 23)
        Me.AddressCaption.TabIndex = 258
        Me.AddressCaption.Text = "AGE"
        '
        'EmployerZipBox
        '
        Me.EmployerZipBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerZipBox.Location = New System.Drawing.Point(104, 192)
        Me.EmployerZipBox.Name = "EMPLOYERZIP"
        Me.EmployerZipBox.Size = New System.Drawing.Size(104, 22)
        Me.EmployerZipBox.TabIndex = 6
        Me.EmployerZipBox.Text = "MWF"
        '
        'StateCaption
        '
        Me.StateCaption.BackColor = System.Drawing.Color.Transparent
        Me.StateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCaption.Location = New System.Drawing.Point(16, 192)
        Me.StateCaption.Name = "Label6"
        Me.StateCaption.Size = New System.Drawing.Size(88, 23)
        Me.StateCaption.TabIndex = 262
        Me.StateCaption.Text = "CURRENTLY "
        '
        'EmployedCaption
        '
        Me.EmployedCaption.BackColor = System.Drawing.Color.Transparent
        Me.EmployedCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployedCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployedCaption.Location = New System.Drawing.Point(16, 96)
        Me.EmployedCaption.Name = "Label1"
        Me.EmployedCaption.Size = New System.Drawing.Size(88, 23)
        Me.EmployedCaption.TabIndex = 254
        Me.EmployedCaption.Text = "ADDRESS"
        '
        'EmployerAddressBox
        '
        Me.EmployerAddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployerAddressBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerAddressBox.Location = New System.Drawing.Point(104, 96)
        Me.EmployerAddressBox.Name = "EMPLOYERADDRESS"
        Me.EmployerAddressBox.Size = New System.Drawing.Size(200, 22)
        Me.EmployerAddressBox.TabIndex = 3
        Me.EmployerAddressBox.Text = "YES"
        '
        'OccupationBox
        '
        Me.OccupationBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.OccupationBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OccupationBox.Location = New System.Drawing.Point(104, 32)
        Me.OccupationBox.Name = "OCCUPATION"
        Me.OccupationBox.Size = New System.Drawing.Size(200, 22)
        Me.OccupationBox.TabIndex = 1
        Me.OccupationBox.Text = "YES"
        '
        'ZipCaption
        '
        Me.ZipCaption.BackColor = System.Drawing.Color.Transparent
        Me.ZipCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZipCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipCaption.Location = New System.Drawing.Point(16, 224)
        Me.ZipCaption.Name = "Label7"
        Me.ZipCaption.Size = New System.Drawing.Size(144, 23)
        Me.ZipCaption.TabIndex = 266
        Me.ZipCaption.Text = "CURRENTLY EMPLOYED"
        '
        'EmployerCaption
        '
        Me.EmployerCaption.BackColor = System.Drawing.Color.Transparent
        Me.EmployerCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerCaption.Location = New System.Drawing.Point(16, 160)
        Me.EmployerCaption.Name = "Label5"
        Me.EmployerCaption.Size = New System.Drawing.Size(88, 23)
        Me.EmployerCaption.TabIndex = 260
        Me.EmployerCaption.Text = "SALARY "
        '
        'NameCaption
        '
        Me.NameCaption.BackColor = System.Drawing.Color.Transparent
        Me.NameCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameCaption.Location = New System.Drawing.Point(16, 64)
        Me.NameCaption.Name = "Label2"
        Me.NameCaption.Size = New System.Drawing.Size(88, 23)
        Me.NameCaption.TabIndex = 252
        Me.NameCaption.Text = "OCCUPATION "
        '
        'EmployerNameBox
        '
        Me.EmployerNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployerNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerNameBox.Location = New System.Drawing.Point(104, 64)
        Me.EmployerNameBox.Name = "EMPLOYERNAME"
        Me.EmployerNameBox.Size = New System.Drawing.Size(200, 22)
        Me.EmployerNameBox.TabIndex = 2
        Me.EmployerNameBox.Text = "YES"
        '
        'EmployerStateBox
        '
        Me.EmployerStateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployerStateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerStateBox.Location = New System.Drawing.Point(104, 160)
        Me.EmployerStateBox.Name = "EMPLOYERSTATE"
        Me.EmployerStateBox.Size = New System.Drawing.Size(200, 22)
        Me.EmployerStateBox.TabIndex = 5
        Me.EmployerStateBox.Text = "ST"
        '
        'SpouseEmployerGroup
        '
        Me.SpouseEmployerGroup.BackColor = System.Drawing.Color.Transparent
        Me.SpouseEmployerGroup.Controls.Add(Me.EmployerPhoneCaption)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseNameBox)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseEmployerCityBox)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseStateCaption)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseWorkPhoneCaption)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseEmployerZipBox)
        Me.SpouseEmployerGroup.Controls.Add(Me.EmployerAddressCaption)
        Me.SpouseEmployerGroup.Controls.Add(Me.EmployerStateCaption)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseEmployerAddressBox)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseOccupationBox)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseAddressCaption)
        Me.SpouseEmployerGroup.Controls.Add(Me.EmployerCityCaption)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseEmployerBox)
        Me.SpouseEmployerGroup.Controls.Add(Me.SpouseEmployerStateBox)
        Me.SpouseEmployerGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseEmployerGroup.Location = New System.Drawing.Point(368, 32)
        Me.SpouseEmployerGroup.Name = "GroupBox2"
        Me.SpouseEmployerGroup.Size = New System.Drawing.Size(328, 280)
        Me.SpouseEmployerGroup.TabIndex = 269
        Me.SpouseEmployerGroup.TabStop = False
        Me.SpouseEmployerGroup.Text = "Spouse Infomation"
        '
        'EmployerPhoneCaption
        '
        Me.EmployerPhoneCaption.BackColor = System.Drawing.Color.Transparent
        Me.EmployerPhoneCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerPhoneCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerPhoneCaption.Location = New System.Drawing.Point(16, 32)
        Me.EmployerPhoneCaption.Name = "Label16"
        Me.EmployerPhoneCaption.Size = New System.Drawing.Size(88, 23)
        Me.EmployerPhoneCaption.TabIndex = 276
        Me.EmployerPhoneCaption.Text = "NAME "
        '
        'SpouseNameBox
        '
        Me.SpouseNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SpouseNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseNameBox.Location = New System.Drawing.Point(104, 32)
        Me.SpouseNameBox.Name = "SPOUSENAMEBOX"
        Me.SpouseNameBox.Size = New System.Drawing.Size(200, 22)
        Me.SpouseNameBox.TabIndex = 275
        Me.SpouseNameBox.Text = "YES"
        '
        'SpouseEmployerCityBox
        '
        Me.SpouseEmployerCityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SpouseEmployerCityBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseEmployerCityBox.Location = New System.Drawing.Point(104, 160)
        Me.SpouseEmployerCityBox.Name = "SPOUSEEMPLOYERCITY"
        Me.SpouseEmployerCityBox.Size = New System.Drawing.Size(200, 22)
        Me.SpouseEmployerCityBox.TabIndex = 11
        Me.SpouseEmployerCityBox.Text = "ANYTOWN"
        '
        'SpouseStateCaption
        '
        Me.SpouseStateCaption.BackColor = System.Drawing.Color.Transparent
        Me.SpouseStateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpouseStateCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseStateCaption.Location = New System.Drawing.Point(16, 64)
        Me.SpouseStateCaption.Name = "Label8"
        Me.SpouseStateCaption.Size = New System.Drawing.Size(88, 23)
        Me.SpouseStateCaption.TabIndex = 268
        Me.SpouseStateCaption.Text = "OCCUPATION"
        '
        'SpouseWorkPhoneCaption
        '
        Me.SpouseWorkPhoneCaption.BackColor = System.Drawing.Color.Transparent
        Me.SpouseWorkPhoneCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpouseWorkPhoneCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseWorkPhoneCaption.Location = New System.Drawing.Point(16, 160)
        Me.SpouseWorkPhoneCaption.Name = "Label9"
        Me.SpouseWorkPhoneCaption.Size = New System.Drawing.Size(88, 23)
        Me.SpouseWorkPhoneCaption.TabIndex = 270
        Me.SpouseWorkPhoneCaption.Text = "ADDRESS"
        '
        'SpouseEmployerZipBox
        '
        Me.SpouseEmployerZipBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseEmployerZipBox.Location = New System.Drawing.Point(104, 224)
        Me.SpouseEmployerZipBox.Name = "SPOUSEEMPLOYERZIP"
        Me.SpouseEmployerZipBox.Size = New System.Drawing.Size(104, 22)
        Me.SpouseEmployerZipBox.TabIndex = 13
        Me.SpouseEmployerZipBox.Text = "YES"
        '
        'EmployerAddressCaption
        '
        Me.EmployerAddressCaption.BackColor = System.Drawing.Color.Transparent
        Me.EmployerAddressCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerAddressCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerAddressCaption.Location = New System.Drawing.Point(16, 224)
        Me.EmployerAddressCaption.Name = "Label10"
        Me.EmployerAddressCaption.Size = New System.Drawing.Size(88, 23)
        Me.EmployerAddressCaption.TabIndex = 274
        Me.EmployerAddressCaption.Text = "SALARY"
        '
        'EmployerStateCaption
        '
        Me.EmployerStateCaption.BackColor = System.Drawing.Color.Transparent
        Me.EmployerStateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerStateCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerStateCaption.Location = New System.Drawing.Point(16, 128)
        Me.EmployerStateCaption.Name = "Label11"
        Me.EmployerStateCaption.Size = New System.Drawing.Size(88, 23)
        Me.EmployerStateCaption.TabIndex = 266
        Me.EmployerStateCaption.Text = "ADDRESS"
        '
        'SpouseEmployerAddressBox
        '
        Me.SpouseEmployerAddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SpouseEmployerAddressBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseEmployerAddressBox.Location = New System.Drawing.Point(104, 128)
        Me.SpouseEmployerAddressBox.Name = "SPOUSEEMPLOYERADDRESS"
        Me.SpouseEmployerAddressBox.Size = New System.Drawing.Size(200, 22)
        Me.SpouseEmployerAddressBox.TabIndex = 10
        Me.SpouseEmployerAddressBox.Text = "SILVER"
        '
        'SpouseOccupationBox
        '
        Me.SpouseOccupationBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SpouseOccupationBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseOccupationBox.Location = New System.Drawing.Point(104, 64)
        Me.SpouseOccupationBox.Name = "SPOUSEOCCUPATION"
        Me.SpouseOccupationBox.Size = New System.Drawing.Size(200, 22)
        Me.SpouseOccupationBox.TabIndex = 8
        Me.SpouseOccupationBox.Text = "YES"
        '
        'SpouseAddressCaption
        '
        Me.SpouseAddressCaption.BackColor = System.Drawing.Color.Transparent
        Me.SpouseAddressCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpouseAddressCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseAddressCaption.Location = New System.Drawing.Point(16, 192)
        Me.SpouseAddressCaption.Name = "Label12"
        Me.SpouseAddressCaption.Size = New System.Drawing.Size(88, 23)
        Me.SpouseAddressCaption.TabIndex = 272
        Me.SpouseAddressCaption.Text = "PHONE"
        '
        'EmployerCityCaption
        '
        Me.EmployerCityCaption.BackColor = System.Drawing.Color.Transparent
        Me.EmployerCityCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerCityCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerCityCaption.Location = New System.Drawing.Point(16, 96)
        Me.EmployerCityCaption.Name = "Label13"
        Me.EmployerCityCaption.Size = New System.Drawing.Size(88, 23)
        Me.EmployerCityCaption.TabIndex = 264
        Me.EmployerCityCaption.Text = "NAME"
        '
        'SpouseEmployerBox
        '
        Me.SpouseEmployerBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SpouseEmployerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseEmployerBox.Location = New System.Drawing.Point(104, 96)
        Me.SpouseEmployerBox.Name = "SPOUSEEMPLOYER"
        Me.SpouseEmployerBox.Size = New System.Drawing.Size(200, 22)
        Me.SpouseEmployerBox.TabIndex = 9
        Me.SpouseEmployerBox.Text = "YES"
        '
        'SpouseEmployerStateBox
        '
        Me.SpouseEmployerStateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SpouseEmployerStateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseEmployerStateBox.Location = New System.Drawing.Point(104, 192)
        Me.SpouseEmployerStateBox.Name = "SPOUSEEMPLOYERSTATE"
        Me.SpouseEmployerStateBox.Size = New System.Drawing.Size(200, 22)
        Me.SpouseEmployerStateBox.TabIndex = 12
        Me.SpouseEmployerStateBox.Text = "12345"
        '
        'EmployerGroup
        '
        Me.EmployerGroup.BackColor = System.Drawing.Color.Transparent
        Me.EmployerGroup.Controls.Add(Me.EmployerPhoneCaptionLabel)
        Me.EmployerGroup.Controls.Add(Me.SpouseWorkPhoneBox)
        Me.EmployerGroup.Controls.Add(Me.EmployerSectionCaption)
        Me.EmployerGroup.Controls.Add(Me.WorkPhoneBox)
        Me.EmployerGroup.Controls.Add(Me.SpouseLookupButton)
        Me.EmployerGroup.Controls.Add(Me.EmployerLookupButton)
        Me.EmployerGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerGroup.Location = New System.Drawing.Point(192, 336)
        Me.EmployerGroup.Name = "GroupBox3"
        Me.EmployerGroup.Size = New System.Drawing.Size(328, 112)
        Me.EmployerGroup.TabIndex = 310
        Me.EmployerGroup.TabStop = False
        Me.EmployerGroup.Text = "WHERE OCCUPATION OCCURS"
        '
        'EmployerPhoneCaptionLabel
        '
        Me.EmployerPhoneCaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.EmployerPhoneCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerPhoneCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerPhoneCaptionLabel.Location = New System.Drawing.Point(24, 64)
        Me.EmployerPhoneCaptionLabel.Name = "Label15"
        Me.EmployerPhoneCaptionLabel.Size = New System.Drawing.Size(136, 23)
        Me.EmployerPhoneCaptionLabel.TabIndex = 272
        Me.EmployerPhoneCaptionLabel.Text = "CURRENT ADDRESS"
        '
        'SpouseWorkPhoneBox
        '
        Me.SpouseWorkPhoneBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseWorkPhoneBox.Location = New System.Drawing.Point(160, 64)
        Me.SpouseWorkPhoneBox.Name = "SPOUSEWORKPHONE"
        Me.SpouseWorkPhoneBox.ReadOnly = True
        Me.SpouseWorkPhoneBox.Size = New System.Drawing.Size(104, 22)
        Me.SpouseWorkPhoneBox.TabIndex = 273
        Me.SpouseWorkPhoneBox.Text = "ANYTOWN"
        '
        'EmployerSectionCaption
        '
        Me.EmployerSectionCaption.BackColor = System.Drawing.Color.Transparent
        Me.EmployerSectionCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerSectionCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployerSectionCaption.Location = New System.Drawing.Point(24, 32)
        Me.EmployerSectionCaption.Name = "Label14"
        Me.EmployerSectionCaption.Size = New System.Drawing.Size(88, 23)
        Me.EmployerSectionCaption.TabIndex = 270
        Me.EmployerSectionCaption.Text = "CITY "
        '
        'WorkPhoneBox
        '
        Me.WorkPhoneBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkPhoneBox.Location = New System.Drawing.Point(112, 32)
        Me.WorkPhoneBox.Name = "WORKPHONE"
        Me.WorkPhoneBox.ReadOnly = True
        Me.WorkPhoneBox.Size = New System.Drawing.Size(152, 22)
        Me.WorkPhoneBox.TabIndex = 271
        Me.WorkPhoneBox.Text = "MWF"
        '
        'SpouseLookupButton
        '
        Me.SpouseLookupButton.BackColor = System.Drawing.Color.Cyan
        Me.SpouseLookupButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpouseLookupButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SpouseLookupButton.Location = New System.Drawing.Point(264, 64)
        Me.SpouseLookupButton.Name = "Button4"
        Me.SpouseLookupButton.Size = New System.Drawing.Size(56, 24)
        Me.SpouseLookupButton.TabIndex = 390
        Me.SpouseLookupButton.Text = "XX"
        '
        'EmployerLookupButton
        '
        Me.EmployerLookupButton.BackColor = System.Drawing.Color.Cyan
        Me.EmployerLookupButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EmployerLookupButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.EmployerLookupButton.Location = New System.Drawing.Point(264, 32)
        Me.EmployerLookupButton.Name = "Button1"
        Me.EmployerLookupButton.Size = New System.Drawing.Size(56, 24)
        Me.EmployerLookupButton.TabIndex = 389
        Me.EmployerLookupButton.Text = "XXXXX"
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.LightGray, System.Drawing.SystemColors.Window)
        Me.ButtonPanel.Controls.Add(Me.LookupSpouseButton)
        Me.ButtonPanel.Controls.Add(Me.LookupEmployerButton)
        Me.ButtonPanel.Controls.Add(Me.EmployerGroup)
        Me.ButtonPanel.Controls.Add(Me.ApplicantGroup)
        Me.ButtonPanel.Controls.Add(Me.SpouseEmployerGroup)
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 0)
        Me.ButtonPanel.Name = "BlendPanel1"
        Me.ButtonPanel.Size = New System.Drawing.Size(1032, 752)
        Me.ButtonPanel.TabIndex = 389
        '
        'LookupSpouseButton
        '
        Me.LookupSpouseButton.BackColor = System.Drawing.Color.Transparent
        Me.LookupSpouseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LookupSpouseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.LookupSpouseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.LookupSpouseButton.Location = New System.Drawing.Point(360, 472)
        Me.LookupSpouseButton.Name = "ImageButton2"
        Me.LookupSpouseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.LookupSpouseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.LookupSpouseButton.Size = New System.Drawing.Size(100, 32)
        Me.LookupSpouseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Proportional
        Me.LookupSpouseButton.TabIndex = 312
        Me.LookupSpouseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LookupEmployerButton
        '
        Me.LookupEmployerButton.BackColor = System.Drawing.Color.Transparent
        Me.LookupEmployerButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LookupEmployerButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.LookupEmployerButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.LookupEmployerButton.Location = New System.Drawing.Point(248, 472)
        Me.LookupEmployerButton.Name = "ImageButton1"
        Me.LookupEmployerButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.LookupEmployerButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.LookupEmployerButton.Size = New System.Drawing.Size(100, 32)
        Me.LookupEmployerButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Proportional
        Me.LookupEmployerButton.TabIndex = 311
        Me.LookupEmployerButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'IntakeForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(706, 512)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonPanel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "EMPLOYMENTINFO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EMPLOYMENT INFORMATION"
        Me.ApplicantGroup.ResumeLayout(False)
        Me.SpouseEmployerGroup.ResumeLayout(False)
        Me.EmployerGroup.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
