Namespace AttorneyDialer
Partial Class AttorneyContactForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyLabel As System.Windows.Forms.Label
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents CallButton As System.Windows.Forms.Button
    Friend WithEvents CellLabel As System.Windows.Forms.Label
    Friend WithEvents CellBox As System.Windows.Forms.TextBox
    Friend WithEvents BeeperBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents FaxBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents Address2Label As System.Windows.Forms.Label
    Friend WithEvents ContactPanel As System.Windows.Forms.Panel
    Friend WithEvents LettersBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTitleLabel As System.Windows.Forms.Label
    Friend WithEvents LettersLabel As System.Windows.Forms.Label
    Friend WithEvents SkypeButton As System.Windows.Forms.Button
    Friend WithEvents ToolTipHelper As System.Windows.Forms.ToolTip
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents OpenEditorButton As System.Windows.Forms.Button
    Friend WithEvents BeeperLabel As System.Windows.Forms.Label
    Friend WithEvents AddressTitleLabel As System.Windows.Forms.Label
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CallImageButton As VbPowerPack.ImageButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttorneyContactForm))
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.OpenEditorButton = New System.Windows.Forms.Button
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.NameBox = New System.Windows.Forms.TextBox
        Me.NameTitleLabel = New System.Windows.Forms.Label
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.AddressTitleLabel = New System.Windows.Forms.Label
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.CityLabel = New System.Windows.Forms.Label
        Me.StateBox = New System.Windows.Forms.TextBox
        Me.StateLabel = New System.Windows.Forms.Label
        Me.ZipBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.CallButton = New System.Windows.Forms.Button
        Me.CompanyLabel = New System.Windows.Forms.Label
        Me.CellBox = New System.Windows.Forms.TextBox
        Me.SkypeButton = New System.Windows.Forms.Button
        Me.ClearButton = New System.Windows.Forms.Button
        Me.CellLabel = New System.Windows.Forms.Label
        Me.BeeperBox = New System.Windows.Forms.TextBox
        Me.BeeperLabel = New System.Windows.Forms.Label
        Me.EmailBox = New System.Windows.Forms.TextBox
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.FaxBox = New System.Windows.Forms.TextBox
        Me.ContactGroupBox = New System.Windows.Forms.GroupBox
        Me.Address2Box = New System.Windows.Forms.TextBox
        Me.Address2Label = New System.Windows.Forms.Label
        Me.LettersBox = New System.Windows.Forms.TextBox
        Me.LettersLabel = New System.Windows.Forms.Label
        Me.ContactPanel = New System.Windows.Forms.Panel
        Me.ToolTipHelper = New System.Windows.Forms.ToolTip(Me.components)
        Me.CallImageButton = New VbPowerPack.ImageButton
        Me.EditButton = New System.Windows.Forms.Button
        Me.ContactGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'HeaderLabel
        '
        Me.HeaderLabel.BackColor = System.Drawing.Color.Black
        Me.HeaderLabel.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Yellow
        Me.HeaderLabel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderLabel.Name = "Label1"
        Me.HeaderLabel.Size = New System.Drawing.Size(1032, 40)
        Me.HeaderLabel.TabIndex = 249
        Me.HeaderLabel.Text = "Add/Edit Attorney Information"
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenEditorButton
        '
        Me.OpenEditorButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OpenEditorButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenEditorButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OpenEditorButton.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenEditorButton.Location = New System.Drawing.Point(832, 96)
        Me.OpenEditorButton.Name = "Button23"
        Me.OpenEditorButton.Size = New System.Drawing.Size(176, 32)
        Me.OpenEditorButton.TabIndex = 309
        Me.OpenEditorButton.Text = "Client/Doctor Page"
        '
        'AddressLabel
        '
        Me.AddressLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(8, 88)
        Me.AddressLabel.Name = "Label3"
        Me.AddressLabel.Size = New System.Drawing.Size(128, 23)
        Me.AddressLabel.TabIndex = 310
        Me.AddressLabel.Text = "Attorney Name:"
        '
        'NameBox
        '
        Me.NameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox.Location = New System.Drawing.Point(136, 88)
        Me.NameBox.Name = "ATTORNEYNAME"
        Me.NameBox.ReadOnly = True
        Me.NameBox.Size = New System.Drawing.Size(192, 22)
        Me.NameBox.TabIndex = 311
        Me.NameBox.Text = ""
        '
        'NameTitleLabel
        '
        Me.NameTitleLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NameTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameTitleLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTitleLabel.Location = New System.Drawing.Point(8, 120)
        Me.NameTitleLabel.Name = "Label6"
        Me.NameTitleLabel.Size = New System.Drawing.Size(128, 23)
        Me.NameTitleLabel.TabIndex = 312
        Me.NameTitleLabel.Text = "City:"
        '
        'AddressBox
        '
        Me.AddressBox.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressBox.Location = New System.Drawing.Point(136, 120)
        Me.AddressBox.Name = "ATTORNEYCITY"
        Me.AddressBox.ReadOnly = True
        Me.AddressBox.Size = New System.Drawing.Size(192, 22)
        Me.AddressBox.TabIndex = 313
        Me.AddressBox.Text = ""
        '
        'AddressTitleLabel
        '
        Me.AddressTitleLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AddressTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressTitleLabel.Font = New System.Drawing.Font("Lucida Calligraphy", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTitleLabel.Location = New System.Drawing.Point(8, 184)
        Me.AddressTitleLabel.Name = "Label2"
        Me.AddressTitleLabel.Size = New System.Drawing.Size(128, 23)
        Me.AddressTitleLabel.TabIndex = 314
        Me.AddressTitleLabel.Text = "Phone Number:"
        '
        'CityBox
        '
        Me.CityBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityBox.Location = New System.Drawing.Point(136, 184)
        Me.CityBox.Name = "ATTORNEYSTATE"
        Me.CityBox.ReadOnly = True
        Me.CityBox.Size = New System.Drawing.Size(192, 22)
        Me.CityBox.TabIndex = 315
        Me.CityBox.Text = ""
        '
        'CityLabel
        '
        Me.CityLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CityLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CityLabel.Font = New System.Drawing.Font("Lucida Calligraphy", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityLabel.Location = New System.Drawing.Point(8, 216)
        Me.CityLabel.Name = "Label4"
        Me.CityLabel.Size = New System.Drawing.Size(128, 23)
        Me.CityLabel.TabIndex = 316
        Me.CityLabel.Text = "State:"
        '
        'StateBox
        '
        Me.StateBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateBox.Location = New System.Drawing.Point(136, 216)
        Me.StateBox.Name = "ATTORNEYZIP"
        Me.StateBox.ReadOnly = True
        Me.StateBox.Size = New System.Drawing.Size(192, 22)
        Me.StateBox.TabIndex = 317
        Me.StateBox.Text = ""
        '
        'StateLabel
        '
        Me.StateLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.StateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateLabel.Font = New System.Drawing.Font("Lucida Calligraphy", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.Location = New System.Drawing.Point(8, 248)
        Me.StateLabel.Name = "Label5"
        Me.StateLabel.Size = New System.Drawing.Size(128, 23)
        Me.StateLabel.TabIndex = 318
        Me.StateLabel.Text = "Zip Code:"
        '
        'ZipBox
        '
        Me.ZipBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipBox.Location = New System.Drawing.Point(136, 248)
        Me.ZipBox.Name = "ATTORNEYPHONENUMBER"
        Me.ZipBox.ReadOnly = True
        Me.ZipBox.Size = New System.Drawing.Size(120, 22)
        Me.ZipBox.TabIndex = 319
        Me.ZipBox.Text = ""
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(8, 24)
        Me.NameLabel.Name = "Label7"
        Me.NameLabel.Size = New System.Drawing.Size(128, 23)
        Me.NameLabel.TabIndex = 320
        Me.NameLabel.Text = "Cell Phone:"
        '
        'PhoneBox
        '
        Me.PhoneBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneBox.Location = New System.Drawing.Point(136, 24)
        Me.PhoneBox.Name = "ATTORNEYCELLPHONE"
        Me.PhoneBox.ReadOnly = True
        Me.PhoneBox.Size = New System.Drawing.Size(176, 22)
        Me.PhoneBox.TabIndex = 321
        Me.PhoneBox.Text = ""
        '
        'CallButton
        '
        Me.CallButton.BackColor = System.Drawing.Color.Transparent
        Me.CallButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CallButton.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.CallButton.Location = New System.Drawing.Point(312, 24)
        Me.CallButton.Name = "Button1"
        Me.CallButton.Size = New System.Drawing.Size(24, 24)
        Me.CallButton.TabIndex = 322
        Me.ToolTipHelper.SetToolTip(Me.CallButton, "Dial Number through Skype")
        '
        'CompanyLabel
        '
        Me.CompanyLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CompanyLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyLabel.Location = New System.Drawing.Point(8, 56)
        Me.CompanyLabel.Name = "Label19"
        Me.CompanyLabel.Size = New System.Drawing.Size(128, 23)
        Me.CompanyLabel.TabIndex = 323
        Me.CompanyLabel.Text = "Address 1:"
        '
        'CellBox
        '
        Me.CellBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellBox.Location = New System.Drawing.Point(136, 56)
        Me.CellBox.Name = "ATTORNEYADDRESS"
        Me.CellBox.ReadOnly = True
        Me.CellBox.Size = New System.Drawing.Size(176, 22)
        Me.CellBox.TabIndex = 324
        Me.CellBox.Text = ""
        '
        'SkypeButton
        '
        Me.SkypeButton.BackColor = System.Drawing.Color.Transparent
        Me.SkypeButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SkypeButton.Image = CType(resources.GetObject("Button42.Image"), System.Drawing.Image)
        Me.SkypeButton.Location = New System.Drawing.Point(312, 56)
        Me.SkypeButton.Name = "Button42"
        Me.SkypeButton.Size = New System.Drawing.Size(24, 24)
        Me.SkypeButton.TabIndex = 325
        Me.ToolTipHelper.SetToolTip(Me.SkypeButton, "Dial Number through Skype")
        '
        'ClearButton
        '
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ClearButton.Image = CType(resources.GetObject("ATTORNEYBEEPERNUMBER.Image"), System.Drawing.Image)
        Me.ClearButton.Location = New System.Drawing.Point(312, 88)
        Me.ClearButton.Name = "ATTORNEYBEEPERNUMBER"
        Me.ClearButton.Size = New System.Drawing.Size(24, 24)
        Me.ClearButton.TabIndex = 328
        Me.ToolTipHelper.SetToolTip(Me.ClearButton, "Dial Number through Skype")
        '
        'CellLabel
        '
        Me.CellLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CellLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellLabel.Location = New System.Drawing.Point(8, 88)
        Me.CellLabel.Name = "Label11"
        Me.CellLabel.Size = New System.Drawing.Size(128, 23)
        Me.CellLabel.TabIndex = 326
        Me.CellLabel.Text = "Fax Number:"
        '
        'BeeperBox
        '
        Me.BeeperBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeeperBox.Location = New System.Drawing.Point(136, 88)
        Me.BeeperBox.Name = "ATTORNEYFAXNUMBER"
        Me.BeeperBox.ReadOnly = True
        Me.BeeperBox.Size = New System.Drawing.Size(176, 22)
        Me.BeeperBox.TabIndex = 327
        Me.BeeperBox.Text = ""
        '
        'BeeperLabel
        '
        Me.BeeperLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BeeperLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BeeperLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeeperLabel.Location = New System.Drawing.Point(8, 152)
        Me.BeeperLabel.Name = "Label8"
        Me.BeeperLabel.Size = New System.Drawing.Size(128, 23)
        Me.BeeperLabel.TabIndex = 329
        Me.BeeperLabel.Text = "Address 2:"
        '
        'EmailBox
        '
        Me.EmailBox.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailBox.Location = New System.Drawing.Point(136, 152)
        Me.EmailBox.Name = "ATTORNEYADDRESS2"
        Me.EmailBox.ReadOnly = True
        Me.EmailBox.Size = New System.Drawing.Size(176, 22)
        Me.EmailBox.TabIndex = 330
        Me.EmailBox.Text = ""
        '
        'EmailLabel
        '
        Me.EmailLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EmailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(8, 120)
        Me.EmailLabel.Name = "Label12"
        Me.EmailLabel.Size = New System.Drawing.Size(128, 23)
        Me.EmailLabel.TabIndex = 331
        Me.EmailLabel.Text = "Email Address:"
        '
        'FaxBox
        '
        Me.FaxBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxBox.Location = New System.Drawing.Point(136, 120)
        Me.FaxBox.Name = "ATTORNEYEMAILADDRESS"
        Me.FaxBox.ReadOnly = True
        Me.FaxBox.Size = New System.Drawing.Size(200, 22)
        Me.FaxBox.TabIndex = 332
        Me.FaxBox.Text = ""
        '
        'ContactGroupBox
        '
        Me.ContactGroupBox.Controls.Add(Me.EditButton)
        Me.ContactGroupBox.Controls.Add(Me.CallButton)
        Me.ContactGroupBox.Controls.Add(Me.BeeperBox)
        Me.ContactGroupBox.Controls.Add(Me.CellLabel)
        Me.ContactGroupBox.Controls.Add(Me.ClearButton)
        Me.ContactGroupBox.Controls.Add(Me.SkypeButton)
        Me.ContactGroupBox.Controls.Add(Me.EmailLabel)
        Me.ContactGroupBox.Controls.Add(Me.FaxBox)
        Me.ContactGroupBox.Controls.Add(Me.CompanyLabel)
        Me.ContactGroupBox.Controls.Add(Me.CellBox)
        Me.ContactGroupBox.Controls.Add(Me.NameLabel)
        Me.ContactGroupBox.Controls.Add(Me.EmailBox)
        Me.ContactGroupBox.Controls.Add(Me.BeeperLabel)
        Me.ContactGroupBox.Controls.Add(Me.PhoneBox)
        Me.ContactGroupBox.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactGroupBox.Location = New System.Drawing.Point(344, 64)
        Me.ContactGroupBox.Name = "GroupBox2"
        Me.ContactGroupBox.Size = New System.Drawing.Size(352, 200)
        Me.ContactGroupBox.TabIndex = 334
        Me.ContactGroupBox.TabStop = False
        Me.ContactGroupBox.Text = "Attorney's Information"
        '
        'Address2Box
        '
        Me.Address2Box.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address2Box.Location = New System.Drawing.Point(136, 152)
        Me.Address2Box.Name = "ATTORNEYADDRESS2"
        Me.Address2Box.ReadOnly = True
        Me.Address2Box.Size = New System.Drawing.Size(192, 22)
        Me.Address2Box.TabIndex = 337
        Me.Address2Box.Text = ""
        '
        'Address2Label
        '
        Me.Address2Label.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Address2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Address2Label.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address2Label.Location = New System.Drawing.Point(8, 152)
        Me.Address2Label.Name = "Label9"
        Me.Address2Label.Size = New System.Drawing.Size(128, 23)
        Me.Address2Label.TabIndex = 336
        Me.Address2Label.Text = "Attorney Title:"
        '
        'LettersBox
        '
        Me.LettersBox.Location = New System.Drawing.Point(272, 248)
        Me.LettersBox.Name = "ATTORNEYLETTERSBOX"
        Me.LettersBox.Size = New System.Drawing.Size(8, 20)
        Me.LettersBox.TabIndex = 338
        Me.LettersBox.Text = ""
        '
        'LettersLabel
        '
        Me.LettersLabel.Location = New System.Drawing.Point(8, 48)
        Me.LettersLabel.Name = "Label10"
        Me.LettersLabel.Size = New System.Drawing.Size(320, 24)
        Me.LettersLabel.TabIndex = 339
        '
        'ContactPanel
        '
        Me.ContactPanel.Location = New System.Drawing.Point(264, 240)
        Me.ContactPanel.Name = "Panel1"
        Me.ContactPanel.Size = New System.Drawing.Size(24, 32)
        Me.ContactPanel.TabIndex = 340
        '
        'CallImageButton
        '
        Me.CallImageButton.BackColor = System.Drawing.Color.Transparent
        Me.CallImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CallImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CallImageButton.HoverImage = CType(resources.GetObject("Button5.HoverImage"), System.Drawing.Image)
        Me.CallImageButton.Location = New System.Drawing.Point(904, 56)
        Me.CallImageButton.Name = "Button5"
        Me.CallImageButton.NormalImage = CType(resources.GetObject("Button5.NormalImage"), System.Drawing.Image)
        Me.CallImageButton.PressedImage = CType(resources.GetObject("Button5.PressedImage"), System.Drawing.Image)
        Me.CallImageButton.Size = New System.Drawing.Size(100, 32)
        Me.CallImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CallImageButton.TabIndex = 341
        Me.CallImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EditButton
        '
        Me.EditButton.BackColor = System.Drawing.Color.Transparent
        Me.EditButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.EditButton.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.EditButton.Location = New System.Drawing.Point(312, 152)
        Me.EditButton.Name = "Button2"
        Me.EditButton.Size = New System.Drawing.Size(24, 23)
        Me.EditButton.TabIndex = 333
        Me.ToolTipHelper.SetToolTip(Me.EditButton, "Dial Number through Skype")
        '
        'AttorneyContactForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1022, 368)
        Me.ControlBox = False
        Me.Controls.Add(Me.CallImageButton)
        Me.Controls.Add(Me.ContactPanel)
        Me.Controls.Add(Me.LettersLabel)
        Me.Controls.Add(Me.LettersBox)
        Me.Controls.Add(Me.Address2Box)
        Me.Controls.Add(Me.Address2Label)
        Me.Controls.Add(Me.ContactGroupBox)
        Me.Controls.Add(Me.OpenEditorButton)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.CityLabel)
        Me.Controls.Add(Me.StateBox)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.AddressTitleLabel)
        Me.Controls.Add(Me.NameTitleLabel)
        Me.Controls.Add(Me.AddressLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(0, 415)
        Me.Name = "AttorneyContactForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ContactGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
