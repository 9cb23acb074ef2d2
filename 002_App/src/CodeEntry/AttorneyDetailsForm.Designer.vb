Namespace CodeEntry
Partial Class AttorneyDetailsForm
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
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents Address2Label As System.Windows.Forms.Label
    Friend WithEvents ZipLabel As System.Windows.Forms.Label
    Friend WithEvents CellPhoneLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents CellButton As System.Windows.Forms.Button
    Friend WithEvents FaxButton As System.Windows.Forms.Button
    Friend WithEvents BeeperLabel As System.Windows.Forms.Label
    Friend WithEvents BeeperTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneButton As System.Windows.Forms.Button
    Friend WithEvents CellPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BeeperButton As System.Windows.Forms.Button
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents SameAddressCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttorneyDetailsForm))
        Me.StateLabel = New System.Windows.Forms.Label
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.ZipLabel = New System.Windows.Forms.Label
        Me.CityLabel = New System.Windows.Forms.Label
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.BeeperTextBox = New System.Windows.Forms.TextBox
        Me.BeeperLabel = New System.Windows.Forms.Label
        Me.FaxLabel = New System.Windows.Forms.Label
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.CellPhoneLabel = New System.Windows.Forms.Label
        Me.CellPhoneTextBox = New System.Windows.Forms.TextBox
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.PhoneButton = New System.Windows.Forms.Button
        Me.CellButton = New System.Windows.Forms.Button
        Me.BeeperButton = New System.Windows.Forms.Button
        Me.FaxButton = New System.Windows.Forms.Button
        Me.Address2Label = New System.Windows.Forms.Label
        Me.Address2TextBox = New System.Windows.Forms.TextBox
        Me.SameAddressCheckBox = New System.Windows.Forms.CheckBox
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'StateLabel
        '
        Me.StateLabel.BackColor = System.Drawing.Color.Transparent
        Me.StateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.Location = New System.Drawing.Point(16, 176)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(128, 23)
        Me.StateLabel.TabIndex = 326
        Me.StateLabel.Text = "STATE"
        '
        'StateTextBox
        '
        Me.StateTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.StateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTextBox.Location = New System.Drawing.Point(144, 176)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(192, 22)
        Me.StateTextBox.TabIndex = 329
        Me.StateTextBox.Text = ""
        '
        'ZipLabel
        '
        Me.ZipLabel.BackColor = System.Drawing.Color.Transparent
        Me.ZipLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipLabel.Location = New System.Drawing.Point(16, 208)
        Me.ZipLabel.Name = "ZipLabel"
        Me.ZipLabel.Size = New System.Drawing.Size(128, 23)
        Me.ZipLabel.TabIndex = 328
        Me.ZipLabel.Text = "ZIP"
        '
        'CityLabel
        '
        Me.CityLabel.BackColor = System.Drawing.Color.Transparent
        Me.CityLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityLabel.Location = New System.Drawing.Point(16, 144)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.Size = New System.Drawing.Size(128, 23)
        Me.CityLabel.TabIndex = 324
        Me.CityLabel.Text = "CITY"
        '
        'AddressLabel
        '
        Me.AddressLabel.BackColor = System.Drawing.Color.Transparent
        Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(16, 80)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(128, 23)
        Me.AddressLabel.TabIndex = 322
        Me.AddressLabel.Text = "ADDRESS"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AddressTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextBox.Location = New System.Drawing.Point(144, 80)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(192, 22)
        Me.AddressTextBox.TabIndex = 323
        Me.AddressTextBox.Text = ""
        '
        'ZipTextBox
        '
        Me.ZipTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTextBox.Location = New System.Drawing.Point(144, 208)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(120, 22)
        Me.ZipTextBox.TabIndex = 331
        Me.ZipTextBox.Text = ""
        '
        'CityTextBox
        '
        Me.CityTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CityTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityTextBox.Location = New System.Drawing.Point(144, 144)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(192, 22)
        Me.CityTextBox.TabIndex = 327
        Me.CityTextBox.Text = ""
        '
        'NameTextBox
        '
        Me.NameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTextBox.Location = New System.Drawing.Point(144, 48)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(192, 22)
        Me.NameTextBox.TabIndex = 321
        Me.NameTextBox.Text = ""
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(16, 48)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(128, 23)
        Me.NameLabel.TabIndex = 320
        Me.NameLabel.Text = "NAME"
        '
        'BeeperTextBox
        '
        Me.BeeperTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeeperTextBox.Location = New System.Drawing.Point(480, 112)
        Me.BeeperTextBox.Name = "BeeperTextBox"
        Me.BeeperTextBox.ReadOnly = True
        Me.BeeperTextBox.Size = New System.Drawing.Size(128, 22)
        Me.BeeperTextBox.TabIndex = 338
        Me.BeeperTextBox.Text = ""
        '
        'BeeperLabel
        '
        Me.BeeperLabel.BackColor = System.Drawing.Color.Transparent
        Me.BeeperLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BeeperLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeeperLabel.Location = New System.Drawing.Point(352, 112)
        Me.BeeperLabel.Name = "BeeperLabel"
        Me.BeeperLabel.Size = New System.Drawing.Size(128, 23)
        Me.BeeperLabel.TabIndex = 337
        Me.BeeperLabel.Text = "BEEPER NUMBER"
        '
        'FaxLabel
        '
        Me.FaxLabel.BackColor = System.Drawing.Color.Transparent
        Me.FaxLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxLabel.Location = New System.Drawing.Point(352, 144)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(128, 23)
        Me.FaxLabel.TabIndex = 341
        Me.FaxLabel.Text = "FAX NUMBER"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxTextBox.Location = New System.Drawing.Point(480, 144)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.ReadOnly = True
        Me.FaxTextBox.Size = New System.Drawing.Size(128, 22)
        Me.FaxTextBox.TabIndex = 342
        Me.FaxTextBox.Text = ""
        '
        'CellPhoneLabel
        '
        Me.CellPhoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.CellPhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellPhoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellPhoneLabel.Location = New System.Drawing.Point(352, 80)
        Me.CellPhoneLabel.Name = "CellPhoneLabel"
        Me.CellPhoneLabel.Size = New System.Drawing.Size(128, 23)
        Me.CellPhoneLabel.TabIndex = 335
        Me.CellPhoneLabel.Text = "CELL PHONE"
        '
        'CellPhoneTextBox
        '
        Me.CellPhoneTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellPhoneTextBox.Location = New System.Drawing.Point(480, 80)
        Me.CellPhoneTextBox.Name = "CellPhoneTextBox"
        Me.CellPhoneTextBox.ReadOnly = True
        Me.CellPhoneTextBox.Size = New System.Drawing.Size(128, 22)
        Me.CellPhoneTextBox.TabIndex = 336
        Me.CellPhoneTextBox.Text = ""
        '
        'PhoneLabel
        '
        Me.PhoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(352, 48)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(128, 23)
        Me.PhoneLabel.TabIndex = 333
        Me.PhoneLabel.Text = "PHONE NUMBER"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTextBox.Location = New System.Drawing.Point(480, 176)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(176, 22)
        Me.EmailTextBox.TabIndex = 340
        Me.EmailTextBox.Text = ""
        '
        'EmailLabel
        '
        Me.EmailLabel.BackColor = System.Drawing.Color.Transparent
        Me.EmailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(352, 176)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(128, 23)
        Me.EmailLabel.TabIndex = 339
        Me.EmailLabel.Text = "EMAILADDRESS"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneTextBox.Location = New System.Drawing.Point(480, 48)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.ReadOnly = True
        Me.PhoneTextBox.Size = New System.Drawing.Size(128, 22)
        Me.PhoneTextBox.TabIndex = 334
        Me.PhoneTextBox.Text = ""
        '
        'PhoneButton
        '
        Me.PhoneButton.BackColor = System.Drawing.Color.Cyan
        Me.PhoneButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PhoneButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PhoneButton.Location = New System.Drawing.Point(608, 48)
        Me.PhoneButton.Name = "PhoneButton"
        Me.PhoneButton.Size = New System.Drawing.Size(48, 24)
        Me.PhoneButton.TabIndex = 381
        Me.PhoneButton.Text = "GO"
        '
        'CellButton
        '
        Me.CellButton.BackColor = System.Drawing.Color.Cyan
        Me.CellButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CellButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CellButton.Location = New System.Drawing.Point(608, 80)
        Me.CellButton.Name = "CellButton"
        Me.CellButton.Size = New System.Drawing.Size(48, 24)
        Me.CellButton.TabIndex = 382
        Me.CellButton.Text = "GO"
        '
        'BeeperButton
        '
        Me.BeeperButton.BackColor = System.Drawing.Color.Cyan
        Me.BeeperButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BeeperButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BeeperButton.Location = New System.Drawing.Point(608, 112)
        Me.BeeperButton.Name = "BeeperButton"
        Me.BeeperButton.Size = New System.Drawing.Size(48, 24)
        Me.BeeperButton.TabIndex = 383
        Me.BeeperButton.Text = "GO"
        '
        'FaxButton
        '
        Me.FaxButton.BackColor = System.Drawing.Color.Cyan
        Me.FaxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FaxButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FaxButton.Location = New System.Drawing.Point(608, 144)
        Me.FaxButton.Name = "FaxButton"
        Me.FaxButton.Size = New System.Drawing.Size(48, 24)
        Me.FaxButton.TabIndex = 384
        Me.FaxButton.Text = "GO"
        '
        'Address2Label
        '
        Me.Address2Label.BackColor = System.Drawing.Color.Transparent
        Me.Address2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Address2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address2Label.Location = New System.Drawing.Point(16, 112)
        Me.Address2Label.Name = "Address2Label"
        Me.Address2Label.Size = New System.Drawing.Size(128, 23)
        Me.Address2Label.TabIndex = 385
        Me.Address2Label.Text = "ADDRESS 2"
        '
        'Address2TextBox
        '
        Me.Address2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Address2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address2TextBox.Location = New System.Drawing.Point(144, 112)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(192, 22)
        Me.Address2TextBox.TabIndex = 325
        Me.Address2TextBox.Text = ""
        '
        'SameAddressCheckBox
        '
        Me.SameAddressCheckBox.Location = New System.Drawing.Point(352, 208)
        Me.SameAddressCheckBox.Name = "SameAddressCheckBox"
        Me.SameAddressCheckBox.Size = New System.Drawing.Size(304, 24)
        Me.SameAddressCheckBox.TabIndex = 387
        Me.SameAddressCheckBox.Text = "IS ATTORNEY ALSO A FIRM"
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(352, 272)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CancelButton.TabIndex = 422
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(240, 272)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.SaveButton.TabIndex = 421
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'AttorneyDetailsForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(674, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.SameAddressCheckBox)
        Me.Controls.Add(Me.Address2TextBox)
        Me.Controls.Add(Me.BeeperTextBox)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(Me.CellPhoneTextBox)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.Address2Label)
        Me.Controls.Add(Me.FaxButton)
        Me.Controls.Add(Me.BeeperButton)
        Me.Controls.Add(Me.CellButton)
        Me.Controls.Add(Me.PhoneButton)
        Me.Controls.Add(Me.BeeperLabel)
        Me.Controls.Add(Me.FaxLabel)
        Me.Controls.Add(Me.CellPhoneLabel)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.ZipLabel)
        Me.Controls.Add(Me.CityLabel)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "AttorneyDetailsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ATTORNEY INFORMATION"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
