Namespace App.Placeholder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CoBorrowerForm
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CoBorrower1Employer As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1EmployerAddress As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1EmployerCity As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1EmployerState As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1Social As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1Address As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1City As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents CoBorrower1State As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1EmployerZip As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CoBorrower1Zip As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1PrimaryPhone As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2LastName As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2MiddleName As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CoBorrower2FirstName As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2Address2 As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2Social As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2EmployerZip As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2EmployerState As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2EmployerCity As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2EmployerAddress As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2Employer As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2Occupation As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1SecondaryPhone As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1ContactInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CoBorrower2Zip As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents CoBorrower2State As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2City As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2Address As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2SecondaryPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CoBorrower2PrimaryPhone As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower2ContactInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CoBorrower1Address2 As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1FirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CoBorrower1MiddleName As System.Windows.Forms.TextBox
    Friend WithEvents CoBorrower1LastName As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CoBorrower1Occupation As System.Windows.Forms.TextBox

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CoBorrowerForm))
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.CoBorrower1ContactInfo = New System.Windows.Forms.TextBox
        Me.CoBorrower1SecondaryPhone = New System.Windows.Forms.TextBox
        Me.CoBorrower1PrimaryPhone = New System.Windows.Forms.TextBox
        Me.CoBorrower1Zip = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.CoBorrower1State = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CoBorrower1City = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CoBorrower1Address = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CoBorrower1LastName = New System.Windows.Forms.TextBox
        Me.CoBorrower1FirstName = New System.Windows.Forms.TextBox
        Me.CoBorrower1Social = New System.Windows.Forms.TextBox
        Me.CoBorrower1EmployerZip = New System.Windows.Forms.TextBox
        Me.CoBorrower1EmployerState = New System.Windows.Forms.TextBox
        Me.CoBorrower1EmployerCity = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.CoBorrower1EmployerAddress = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.CoBorrower1Employer = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CoBorrower1Occupation = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.CoBorrower2Social = New System.Windows.Forms.TextBox
        Me.CoBorrower2EmployerZip = New System.Windows.Forms.TextBox
        Me.CoBorrower2EmployerState = New System.Windows.Forms.TextBox
        Me.CoBorrower2EmployerCity = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.CoBorrower2EmployerAddress = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.CoBorrower2Employer = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.CoBorrower2Occupation = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.CoBorrower2LastName = New System.Windows.Forms.TextBox
        Me.CoBorrower2FirstName = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.CoBorrower2ContactInfo = New System.Windows.Forms.TextBox
        Me.CoBorrower2SecondaryPhone = New System.Windows.Forms.TextBox
        Me.CoBorrower2PrimaryPhone = New System.Windows.Forms.TextBox
        Me.CoBorrower2Zip = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.CoBorrower2State = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.CoBorrower2City = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.CoBorrower2Address = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.CoBorrower1MiddleName = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.CoBorrower1Address2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.CoBorrower2Address2 = New System.Windows.Forms.TextBox
        Me.CoBorrower2MiddleName = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(-8, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(1032, 24)
        Me.Label19.TabIndex = 248
        Me.Label19.Text = "Co-Debtor Information"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(248, 272)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 23)
        Me.Button2.TabIndex = 227
        Me.ToolTip1.SetToolTip(Me.Button2, "Call secondary phone")
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.Location = New System.Drawing.Point(248, 240)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(24, 23)
        Me.Button20.TabIndex = 226
        Me.ToolTip1.SetToolTip(Me.Button20, "Call primary phone")
        '
        'CoBorrower1ContactInfo
        '
        Me.CoBorrower1ContactInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoBorrower1ContactInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1ContactInfo.Location = New System.Drawing.Point(8, 304)
        Me.CoBorrower1ContactInfo.Multiline = True
        Me.CoBorrower1ContactInfo.Name = "CoBorrower1ContactInfo"
        Me.CoBorrower1ContactInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CoBorrower1ContactInfo.Size = New System.Drawing.Size(480, 48)
        Me.CoBorrower1ContactInfo.TabIndex = 224
        Me.CoBorrower1ContactInfo.Text = ""
        '
        'CoBorrower1SecondaryPhone
        '
        Me.CoBorrower1SecondaryPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1SecondaryPhone.Location = New System.Drawing.Point(128, 272)
        Me.CoBorrower1SecondaryPhone.MaxLength = 20
        Me.CoBorrower1SecondaryPhone.Name = "CoBorrower1SecondaryPhone"
        Me.CoBorrower1SecondaryPhone.ReadOnly = True
        Me.CoBorrower1SecondaryPhone.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower1SecondaryPhone.TabIndex = 223
        Me.CoBorrower1SecondaryPhone.Text = ""
        '
        'CoBorrower1PrimaryPhone
        '
        Me.CoBorrower1PrimaryPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1PrimaryPhone.Location = New System.Drawing.Point(128, 240)
        Me.CoBorrower1PrimaryPhone.MaxLength = 20
        Me.CoBorrower1PrimaryPhone.Name = "CoBorrower1PrimaryPhone"
        Me.CoBorrower1PrimaryPhone.ReadOnly = True
        Me.CoBorrower1PrimaryPhone.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower1PrimaryPhone.TabIndex = 222
        Me.CoBorrower1PrimaryPhone.Text = ""
        '
        'CoBorrower1Zip
        '
        Me.CoBorrower1Zip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1Zip.Location = New System.Drawing.Point(80, 208)
        Me.CoBorrower1Zip.Name = "CoBorrower1Zip"
        Me.CoBorrower1Zip.ReadOnly = True
        Me.CoBorrower1Zip.Size = New System.Drawing.Size(96, 22)
        Me.CoBorrower1Zip.TabIndex = 221
        Me.CoBorrower1Zip.Text = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 23)
        Me.Label7.TabIndex = 220
        Me.Label7.Text = "Secondary Phone:"
        '
        'CoBorrower1State
        '
        Me.CoBorrower1State.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1State.Location = New System.Drawing.Point(80, 176)
        Me.CoBorrower1State.Name = "CoBorrower1State"
        Me.CoBorrower1State.ReadOnly = True
        Me.CoBorrower1State.Size = New System.Drawing.Size(192, 22)
        Me.CoBorrower1State.TabIndex = 219
        Me.CoBorrower1State.Text = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 23)
        Me.Label6.TabIndex = 218
        Me.Label6.Text = "Primary Phone:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 23)
        Me.Label5.TabIndex = 217
        Me.Label5.Text = "Zip:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 23)
        Me.Label4.TabIndex = 216
        Me.Label4.Text = "State:"
        '
        'CoBorrower1City
        '
        Me.CoBorrower1City.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1City.Location = New System.Drawing.Point(80, 144)
        Me.CoBorrower1City.Name = "CoBorrower1City"
        Me.CoBorrower1City.ReadOnly = True
        Me.CoBorrower1City.Size = New System.Drawing.Size(192, 22)
        Me.CoBorrower1City.TabIndex = 215
        Me.CoBorrower1City.Text = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 23)
        Me.Label3.TabIndex = 214
        Me.Label3.Text = "City:"
        '
        'CoBorrower1Address
        '
        Me.CoBorrower1Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1Address.Location = New System.Drawing.Point(80, 80)
        Me.CoBorrower1Address.Name = "CoBorrower1Address"
        Me.CoBorrower1Address.ReadOnly = True
        Me.CoBorrower1Address.Size = New System.Drawing.Size(192, 22)
        Me.CoBorrower1Address.TabIndex = 213
        Me.CoBorrower1Address.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 23)
        Me.Label2.TabIndex = 212
        Me.Label2.Text = "Address:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 23)
        Me.Label1.TabIndex = 210
        Me.Label1.Text = "Name:"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(240, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 228
        Me.Label9.Text = "Co-Debtor 1"
        '
        'CoBorrower1LastName
        '
        Me.CoBorrower1LastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1LastName.Location = New System.Drawing.Point(184, 48)
        Me.CoBorrower1LastName.Name = "CoBorrower1LastName"
        Me.CoBorrower1LastName.ReadOnly = True
        Me.CoBorrower1LastName.Size = New System.Drawing.Size(88, 20)
        Me.CoBorrower1LastName.TabIndex = 254
        Me.CoBorrower1LastName.Text = ""
        '
        'CoBorrower1FirstName
        '
        Me.CoBorrower1FirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1FirstName.Location = New System.Drawing.Point(80, 48)
        Me.CoBorrower1FirstName.Name = "CoBorrower1FirstName"
        Me.CoBorrower1FirstName.ReadOnly = True
        Me.CoBorrower1FirstName.Size = New System.Drawing.Size(80, 20)
        Me.CoBorrower1FirstName.TabIndex = 253
        Me.CoBorrower1FirstName.Text = ""
        '
        'CoBorrower1Social
        '
        Me.CoBorrower1Social.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1Social.Location = New System.Drawing.Point(368, 80)
        Me.CoBorrower1Social.Name = "CoBorrower1Social"
        Me.CoBorrower1Social.ReadOnly = True
        Me.CoBorrower1Social.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower1Social.TabIndex = 272
        Me.CoBorrower1Social.Text = ""
        '
        'CoBorrower1EmployerZip
        '
        Me.CoBorrower1EmployerZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1EmployerZip.Location = New System.Drawing.Point(368, 272)
        Me.CoBorrower1EmployerZip.MaxLength = 20
        Me.CoBorrower1EmployerZip.Name = "CoBorrower1EmployerZip"
        Me.CoBorrower1EmployerZip.ReadOnly = True
        Me.CoBorrower1EmployerZip.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower1EmployerZip.TabIndex = 267
        Me.CoBorrower1EmployerZip.Text = ""
        '
        'CoBorrower1EmployerState
        '
        Me.CoBorrower1EmployerState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1EmployerState.Location = New System.Drawing.Point(368, 240)
        Me.CoBorrower1EmployerState.MaxLength = 20
        Me.CoBorrower1EmployerState.Name = "CoBorrower1EmployerState"
        Me.CoBorrower1EmployerState.ReadOnly = True
        Me.CoBorrower1EmployerState.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower1EmployerState.TabIndex = 266
        Me.CoBorrower1EmployerState.Text = ""
        '
        'CoBorrower1EmployerCity
        '
        Me.CoBorrower1EmployerCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1EmployerCity.Location = New System.Drawing.Point(368, 208)
        Me.CoBorrower1EmployerCity.Name = "CoBorrower1EmployerCity"
        Me.CoBorrower1EmployerCity.ReadOnly = True
        Me.CoBorrower1EmployerCity.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower1EmployerCity.TabIndex = 265
        Me.CoBorrower1EmployerCity.Text = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(288, 272)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 23)
        Me.Label10.TabIndex = 264
        Me.Label10.Text = "Zip:"
        '
        'CoBorrower1EmployerAddress
        '
        Me.CoBorrower1EmployerAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1EmployerAddress.Location = New System.Drawing.Point(368, 176)
        Me.CoBorrower1EmployerAddress.Name = "CoBorrower1EmployerAddress"
        Me.CoBorrower1EmployerAddress.ReadOnly = True
        Me.CoBorrower1EmployerAddress.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower1EmployerAddress.TabIndex = 263
        Me.CoBorrower1EmployerAddress.Text = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(288, 240)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 23)
        Me.Label11.TabIndex = 262
        Me.Label11.Text = "State:"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(288, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 23)
        Me.Label12.TabIndex = 261
        Me.Label12.Text = "City:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(288, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 23)
        Me.Label13.TabIndex = 260
        Me.Label13.Text = "Emp. Address:"
        '
        'CoBorrower1Employer
        '
        Me.CoBorrower1Employer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1Employer.Location = New System.Drawing.Point(368, 144)
        Me.CoBorrower1Employer.Name = "CoBorrower1Employer"
        Me.CoBorrower1Employer.ReadOnly = True
        Me.CoBorrower1Employer.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower1Employer.TabIndex = 259
        Me.CoBorrower1Employer.Text = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(288, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 24)
        Me.Label14.TabIndex = 258
        Me.Label14.Text = "Employer:"
        '
        'CoBorrower1Occupation
        '
        Me.CoBorrower1Occupation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1Occupation.Location = New System.Drawing.Point(368, 112)
        Me.CoBorrower1Occupation.Name = "CoBorrower1Occupation"
        Me.CoBorrower1Occupation.ReadOnly = True
        Me.CoBorrower1Occupation.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower1Occupation.TabIndex = 257
        Me.CoBorrower1Occupation.Text = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(288, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 23)
        Me.Label15.TabIndex = 256
        Me.Label15.Text = "Occupation:"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(288, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 23)
        Me.Label16.TabIndex = 255
        Me.Label16.Text = "Social:"
        '
        'CoBorrower2Social
        '
        Me.CoBorrower2Social.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2Social.Location = New System.Drawing.Point(880, 80)
        Me.CoBorrower2Social.Name = "CoBorrower2Social"
        Me.CoBorrower2Social.ReadOnly = True
        Me.CoBorrower2Social.Size = New System.Drawing.Size(136, 22)
        Me.CoBorrower2Social.TabIndex = 306
        Me.CoBorrower2Social.Text = ""
        '
        'CoBorrower2EmployerZip
        '
        Me.CoBorrower2EmployerZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2EmployerZip.Location = New System.Drawing.Point(880, 272)
        Me.CoBorrower2EmployerZip.MaxLength = 20
        Me.CoBorrower2EmployerZip.Name = "CoBorrower2EmployerZip"
        Me.CoBorrower2EmployerZip.ReadOnly = True
        Me.CoBorrower2EmployerZip.Size = New System.Drawing.Size(136, 22)
        Me.CoBorrower2EmployerZip.TabIndex = 305
        Me.CoBorrower2EmployerZip.Text = ""
        '
        'CoBorrower2EmployerState
        '
        Me.CoBorrower2EmployerState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2EmployerState.Location = New System.Drawing.Point(880, 240)
        Me.CoBorrower2EmployerState.MaxLength = 20
        Me.CoBorrower2EmployerState.Name = "CoBorrower2EmployerState"
        Me.CoBorrower2EmployerState.ReadOnly = True
        Me.CoBorrower2EmployerState.Size = New System.Drawing.Size(136, 22)
        Me.CoBorrower2EmployerState.TabIndex = 304
        Me.CoBorrower2EmployerState.Text = ""
        '
        'CoBorrower2EmployerCity
        '
        Me.CoBorrower2EmployerCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2EmployerCity.Location = New System.Drawing.Point(880, 208)
        Me.CoBorrower2EmployerCity.Name = "CoBorrower2EmployerCity"
        Me.CoBorrower2EmployerCity.ReadOnly = True
        Me.CoBorrower2EmployerCity.Size = New System.Drawing.Size(136, 22)
        Me.CoBorrower2EmployerCity.TabIndex = 303
        Me.CoBorrower2EmployerCity.Text = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(800, 272)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 23)
        Me.Label17.TabIndex = 302
        Me.Label17.Text = "Zip:"
        '
        'CoBorrower2EmployerAddress
        '
        Me.CoBorrower2EmployerAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2EmployerAddress.Location = New System.Drawing.Point(880, 176)
        Me.CoBorrower2EmployerAddress.Name = "CoBorrower2EmployerAddress"
        Me.CoBorrower2EmployerAddress.ReadOnly = True
        Me.CoBorrower2EmployerAddress.Size = New System.Drawing.Size(136, 22)
        Me.CoBorrower2EmployerAddress.TabIndex = 301
        Me.CoBorrower2EmployerAddress.Text = ""
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(800, 240)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 23)
        Me.Label18.TabIndex = 300
        Me.Label18.Text = "State:"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(800, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 23)
        Me.Label20.TabIndex = 299
        Me.Label20.Text = "City:"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(800, 176)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 23)
        Me.Label21.TabIndex = 298
        Me.Label21.Text = "Emp. Address:"
        '
        'CoBorrower2Employer
        '
        Me.CoBorrower2Employer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2Employer.Location = New System.Drawing.Point(880, 144)
        Me.CoBorrower2Employer.Name = "CoBorrower2Employer"
        Me.CoBorrower2Employer.ReadOnly = True
        Me.CoBorrower2Employer.Size = New System.Drawing.Size(136, 22)
        Me.CoBorrower2Employer.TabIndex = 297
        Me.CoBorrower2Employer.Text = ""
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(800, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 24)
        Me.Label22.TabIndex = 296
        Me.Label22.Text = "Employer:"
        '
        'CoBorrower2Occupation
        '
        Me.CoBorrower2Occupation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2Occupation.Location = New System.Drawing.Point(880, 112)
        Me.CoBorrower2Occupation.Name = "CoBorrower2Occupation"
        Me.CoBorrower2Occupation.ReadOnly = True
        Me.CoBorrower2Occupation.Size = New System.Drawing.Size(136, 22)
        Me.CoBorrower2Occupation.TabIndex = 295
        Me.CoBorrower2Occupation.Text = ""
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(800, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 23)
        Me.Label23.TabIndex = 294
        Me.Label23.Text = "Occupation:"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(800, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 23)
        Me.Label24.TabIndex = 293
        Me.Label24.Text = "Social:"
        '
        'CoBorrower2LastName
        '
        Me.CoBorrower2LastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2LastName.Location = New System.Drawing.Point(696, 48)
        Me.CoBorrower2LastName.Name = "CoBorrower2LastName"
        Me.CoBorrower2LastName.ReadOnly = True
        Me.CoBorrower2LastName.Size = New System.Drawing.Size(88, 20)
        Me.CoBorrower2LastName.TabIndex = 292
        Me.CoBorrower2LastName.Text = ""
        '
        'CoBorrower2FirstName
        '
        Me.CoBorrower2FirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2FirstName.Location = New System.Drawing.Point(584, 48)
        Me.CoBorrower2FirstName.Name = "CoBorrower2FirstName"
        Me.CoBorrower2FirstName.ReadOnly = True
        Me.CoBorrower2FirstName.Size = New System.Drawing.Size(88, 20)
        Me.CoBorrower2FirstName.TabIndex = 291
        Me.CoBorrower2FirstName.Text = ""
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(760, 272)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 23)
        Me.Button3.TabIndex = 289
        Me.ToolTip1.SetToolTip(Me.Button3, "Call secondary phone")
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(760, 240)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 23)
        Me.Button4.TabIndex = 288
        Me.ToolTip1.SetToolTip(Me.Button4, "Call primary phone")
        '
        'CoBorrower2ContactInfo
        '
        Me.CoBorrower2ContactInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoBorrower2ContactInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2ContactInfo.Location = New System.Drawing.Point(512, 304)
        Me.CoBorrower2ContactInfo.Multiline = True
        Me.CoBorrower2ContactInfo.Name = "CoBorrower2ContactInfo"
        Me.CoBorrower2ContactInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CoBorrower2ContactInfo.Size = New System.Drawing.Size(504, 48)
        Me.CoBorrower2ContactInfo.TabIndex = 286
        Me.CoBorrower2ContactInfo.Text = ""
        '
        'CoBorrower2SecondaryPhone
        '
        Me.CoBorrower2SecondaryPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2SecondaryPhone.Location = New System.Drawing.Point(640, 272)
        Me.CoBorrower2SecondaryPhone.MaxLength = 20
        Me.CoBorrower2SecondaryPhone.Name = "CoBorrower2SecondaryPhone"
        Me.CoBorrower2SecondaryPhone.ReadOnly = True
        Me.CoBorrower2SecondaryPhone.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower2SecondaryPhone.TabIndex = 285
        Me.CoBorrower2SecondaryPhone.Text = ""
        '
        'CoBorrower2PrimaryPhone
        '
        Me.CoBorrower2PrimaryPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2PrimaryPhone.Location = New System.Drawing.Point(640, 240)
        Me.CoBorrower2PrimaryPhone.MaxLength = 20
        Me.CoBorrower2PrimaryPhone.Name = "CoBorrower2PrimaryPhone"
        Me.CoBorrower2PrimaryPhone.ReadOnly = True
        Me.CoBorrower2PrimaryPhone.Size = New System.Drawing.Size(120, 22)
        Me.CoBorrower2PrimaryPhone.TabIndex = 284
        Me.CoBorrower2PrimaryPhone.Text = ""
        '
        'CoBorrower2Zip
        '
        Me.CoBorrower2Zip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2Zip.Location = New System.Drawing.Point(584, 208)
        Me.CoBorrower2Zip.Name = "CoBorrower2Zip"
        Me.CoBorrower2Zip.ReadOnly = True
        Me.CoBorrower2Zip.Size = New System.Drawing.Size(104, 22)
        Me.CoBorrower2Zip.TabIndex = 283
        Me.CoBorrower2Zip.Text = ""
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(512, 272)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 23)
        Me.Label26.TabIndex = 282
        Me.Label26.Text = "Secondary Phone:"
        '
        'CoBorrower2State
        '
        Me.CoBorrower2State.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2State.Location = New System.Drawing.Point(584, 176)
        Me.CoBorrower2State.Name = "CoBorrower2State"
        Me.CoBorrower2State.ReadOnly = True
        Me.CoBorrower2State.Size = New System.Drawing.Size(200, 22)
        Me.CoBorrower2State.TabIndex = 281
        Me.CoBorrower2State.Text = ""
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(512, 240)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(128, 23)
        Me.Label27.TabIndex = 280
        Me.Label27.Text = "Primary Phone:"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(512, 208)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 23)
        Me.Label28.TabIndex = 279
        Me.Label28.Text = "Zip:"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(512, 176)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 23)
        Me.Label29.TabIndex = 278
        Me.Label29.Text = "State:"
        '
        'CoBorrower2City
        '
        Me.CoBorrower2City.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2City.Location = New System.Drawing.Point(584, 144)
        Me.CoBorrower2City.Name = "CoBorrower2City"
        Me.CoBorrower2City.ReadOnly = True
        Me.CoBorrower2City.Size = New System.Drawing.Size(200, 22)
        Me.CoBorrower2City.TabIndex = 277
        Me.CoBorrower2City.Text = ""
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(512, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 23)
        Me.Label30.TabIndex = 276
        Me.Label30.Text = "City:"
        '
        'CoBorrower2Address
        '
        Me.CoBorrower2Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2Address.Location = New System.Drawing.Point(584, 80)
        Me.CoBorrower2Address.Name = "CoBorrower2Address"
        Me.CoBorrower2Address.ReadOnly = True
        Me.CoBorrower2Address.Size = New System.Drawing.Size(200, 22)
        Me.CoBorrower2Address.TabIndex = 275
        Me.CoBorrower2Address.Text = ""
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(512, 80)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 23)
        Me.Label31.TabIndex = 274
        Me.Label31.Text = "Address:"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(512, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 23)
        Me.Label32.TabIndex = 273
        Me.Label32.Text = "Name:"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(752, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 290
        Me.Label33.Text = "Co-Debtor 2"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(288, 48)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 24)
        Me.Button5.TabIndex = 307
        Me.Button5.Text = "Edit Info"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(800, 48)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 24)
        Me.Button6.TabIndex = 308
        Me.Button6.Text = "Edit Info"
        '
        'CoBorrower1MiddleName
        '
        Me.CoBorrower1MiddleName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1MiddleName.Location = New System.Drawing.Point(160, 48)
        Me.CoBorrower1MiddleName.Name = "CoBorrower1MiddleName"
        Me.CoBorrower1MiddleName.ReadOnly = True
        Me.CoBorrower1MiddleName.Size = New System.Drawing.Size(24, 20)
        Me.CoBorrower1MiddleName.TabIndex = 309
        Me.CoBorrower1MiddleName.Text = ""
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 112)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 23)
        Me.Label34.TabIndex = 310
        Me.Label34.Text = "Address 2:"
        '
        'CoBorrower1Address2
        '
        Me.CoBorrower1Address2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower1Address2.Location = New System.Drawing.Point(80, 112)
        Me.CoBorrower1Address2.Name = "CoBorrower1Address2"
        Me.CoBorrower1Address2.ReadOnly = True
        Me.CoBorrower1Address2.Size = New System.Drawing.Size(192, 22)
        Me.CoBorrower1Address2.TabIndex = 311
        Me.CoBorrower1Address2.Text = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(512, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 23)
        Me.Label8.TabIndex = 312
        Me.Label8.Text = "Address 2:"
        '
        'CoBorrower2Address2
        '
        Me.CoBorrower2Address2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2Address2.Location = New System.Drawing.Point(584, 112)
        Me.CoBorrower2Address2.Name = "CoBorrower2Address2"
        Me.CoBorrower2Address2.ReadOnly = True
        Me.CoBorrower2Address2.Size = New System.Drawing.Size(200, 22)
        Me.CoBorrower2Address2.TabIndex = 313
        Me.CoBorrower2Address2.Text = ""
        '
        'CoBorrower2MiddleName
        '
        Me.CoBorrower2MiddleName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrower2MiddleName.Location = New System.Drawing.Point(672, 48)
        Me.CoBorrower2MiddleName.Name = "CoBorrower2MiddleName"
        Me.CoBorrower2MiddleName.ReadOnly = True
        Me.CoBorrower2MiddleName.Size = New System.Drawing.Size(24, 20)
        Me.CoBorrower2MiddleName.TabIndex = 314
        Me.CoBorrower2MiddleName.Text = ""
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Yellow
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(392, 48)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(96, 24)
        Me.Button7.TabIndex = 315
        Me.Button7.Text = "Credit Bureau"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Yellow
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(912, 48)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 24)
        Me.Button8.TabIndex = 316
        Me.Button8.Text = "Credit Bureau"
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(920, 0)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 359
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CoBorrowerForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1022, 390)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.CoBorrower2MiddleName)
        Me.Controls.Add(Me.CoBorrower2Address2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CoBorrower1Address2)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.CoBorrower1MiddleName)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CoBorrower2Social)
        Me.Controls.Add(Me.CoBorrower2EmployerZip)
        Me.Controls.Add(Me.CoBorrower2EmployerState)
        Me.Controls.Add(Me.CoBorrower2EmployerCity)
        Me.Controls.Add(Me.CoBorrower2EmployerAddress)
        Me.Controls.Add(Me.CoBorrower2Employer)
        Me.Controls.Add(Me.CoBorrower2Occupation)
        Me.Controls.Add(Me.CoBorrower2LastName)
        Me.Controls.Add(Me.CoBorrower2FirstName)
        Me.Controls.Add(Me.CoBorrower2ContactInfo)
        Me.Controls.Add(Me.CoBorrower2SecondaryPhone)
        Me.Controls.Add(Me.CoBorrower2PrimaryPhone)
        Me.Controls.Add(Me.CoBorrower2Zip)
        Me.Controls.Add(Me.CoBorrower2State)
        Me.Controls.Add(Me.CoBorrower2City)
        Me.Controls.Add(Me.CoBorrower2Address)
        Me.Controls.Add(Me.CoBorrower1Social)
        Me.Controls.Add(Me.CoBorrower1EmployerZip)
        Me.Controls.Add(Me.CoBorrower1EmployerState)
        Me.Controls.Add(Me.CoBorrower1EmployerCity)
        Me.Controls.Add(Me.CoBorrower1EmployerAddress)
        Me.Controls.Add(Me.CoBorrower1Employer)
        Me.Controls.Add(Me.CoBorrower1Occupation)
        Me.Controls.Add(Me.CoBorrower1LastName)
        Me.Controls.Add(Me.CoBorrower1FirstName)
        Me.Controls.Add(Me.CoBorrower1ContactInfo)
        Me.Controls.Add(Me.CoBorrower1SecondaryPhone)
        Me.Controls.Add(Me.CoBorrower1PrimaryPhone)
        Me.Controls.Add(Me.CoBorrower1Zip)
        Me.Controls.Add(Me.CoBorrower1State)
        Me.Controls.Add(Me.CoBorrower1City)
        Me.Controls.Add(Me.CoBorrower1Address)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(0, 385)
        Me.Name = "CoBorrowerForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
