Namespace ClientManagement
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientEntryForm2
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
    Friend WithEvents ClientNameBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents NicknameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents ClientAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientCityBox As System.Windows.Forms.TextBox
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents ClientPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents ContactPersonBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents ClientNotesBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents ClientStateBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents ClientZipBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents NicknameBox As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ClientEntryForm2))
        Me.ClientNameBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.ClientAddressBox = New System.Windows.Forms.TextBox
        Me.CityLabel = New System.Windows.Forms.Label
        Me.ClientCityBox = New System.Windows.Forms.TextBox
        Me.StateLabel = New System.Windows.Forms.Label
        Me.ClientStateBox = New System.Windows.Forms.TextBox
        Me.ZipLabel = New System.Windows.Forms.Label
        Me.ClientZipBox = New System.Windows.Forms.TextBox
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.ClientPhoneBox = New System.Windows.Forms.TextBox
        Me.ContactLabel = New System.Windows.Forms.Label
        Me.ContactPersonBox = New System.Windows.Forms.TextBox
        Me.NotesLabel = New System.Windows.Forms.Label
        Me.ClientNotesBox = New System.Windows.Forms.TextBox
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordBox = New System.Windows.Forms.TextBox
        Me.NicknameLabel = New System.Windows.Forms.Label
        Me.NicknameBox = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ClientNameBox
        '
        Me.ClientNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientNameBox.ForeColor = System.Drawing.Color.Black
        Me.ClientNameBox.Location = New System.Drawing.Point(144, 16)
        Me.ClientNameBox.Name = "ClientNameBox"
        Me.ClientNameBox.Size = New System.Drawing.Size(168, 23)
        Me.ClientNameBox.TabIndex = 1
        Me.ClientNameBox.Text = ""
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.Yellow
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(16, 16)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(128, 23)
        Me.NameLabel.TabIndex = 182
        Me.NameLabel.Text = "Client Name"
        '
        'AddressLabel
        '
        Me.AddressLabel.BackColor = System.Drawing.Color.LightGray
        Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(16, 96)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(128, 23)
        Me.AddressLabel.TabIndex = 183
        Me.AddressLabel.Text = "Address"
        '
        'ClientAddressBox
        '
        Me.ClientAddressBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientAddressBox.ForeColor = System.Drawing.Color.Black
        Me.ClientAddressBox.Location = New System.Drawing.Point(144, 96)
        Me.ClientAddressBox.Name = "ClientAddressBox"
        Me.ClientAddressBox.Size = New System.Drawing.Size(168, 23)
        Me.ClientAddressBox.TabIndex = 2
        Me.ClientAddressBox.Text = ""
        '
        'CityLabel
        '
        Me.CityLabel.BackColor = System.Drawing.Color.LightGray
        Me.CityLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityLabel.Location = New System.Drawing.Point(16, 136)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.Size = New System.Drawing.Size(128, 23)
        Me.CityLabel.TabIndex = 185
        Me.CityLabel.Text = "City"
        '
        'ClientCityBox
        '
        Me.ClientCityBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCityBox.ForeColor = System.Drawing.Color.Black
        Me.ClientCityBox.Location = New System.Drawing.Point(144, 136)
        Me.ClientCityBox.Name = "ClientCityBox"
        Me.ClientCityBox.Size = New System.Drawing.Size(168, 23)
        Me.ClientCityBox.TabIndex = 3
        Me.ClientCityBox.Text = ""
        '
        'StateLabel
        '
        Me.StateLabel.BackColor = System.Drawing.Color.LightGray
        Me.StateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.Location = New System.Drawing.Point(16, 176)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(128, 23)
        Me.StateLabel.TabIndex = 187
        Me.StateLabel.Text = "State"
        '
        'ClientStateBox
        '
        Me.ClientStateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientStateBox.ForeColor = System.Drawing.Color.Black
        Me.ClientStateBox.Location = New System.Drawing.Point(144, 176)
        Me.ClientStateBox.Name = "ClientStateBox"
        Me.ClientStateBox.Size = New System.Drawing.Size(168, 23)
        Me.ClientStateBox.TabIndex = 4
        Me.ClientStateBox.Text = ""
        '
        'ZipLabel
        '
        Me.ZipLabel.BackColor = System.Drawing.Color.LightGray
        Me.ZipLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipLabel.Location = New System.Drawing.Point(16, 216)
        Me.ZipLabel.Name = "ZipLabel"
        Me.ZipLabel.Size = New System.Drawing.Size(128, 23)
        Me.ZipLabel.TabIndex = 189
        Me.ZipLabel.Text = "Zip"
        '
        'ClientZipBox
        '
        Me.ClientZipBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientZipBox.ForeColor = System.Drawing.Color.Black
        Me.ClientZipBox.Location = New System.Drawing.Point(144, 216)
        Me.ClientZipBox.Name = "ClientZipBox"
        Me.ClientZipBox.Size = New System.Drawing.Size(104, 23)
        Me.ClientZipBox.TabIndex = 5
        Me.ClientZipBox.Text = ""
        '
        'PhoneLabel
        '
        Me.PhoneLabel.BackColor = System.Drawing.Color.LightGray
        Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(328, 16)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(88, 23)
        Me.PhoneLabel.TabIndex = 191
        Me.PhoneLabel.Text = "Phone"
        '
        'ClientPhoneBox
        '
        Me.ClientPhoneBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientPhoneBox.ForeColor = System.Drawing.Color.Black
        Me.ClientPhoneBox.Location = New System.Drawing.Point(416, 16)
        Me.ClientPhoneBox.Name = "ClientPhoneBox"
        Me.ClientPhoneBox.Size = New System.Drawing.Size(152, 23)
        Me.ClientPhoneBox.TabIndex = 6
        Me.ClientPhoneBox.Text = ""
        '
        'ContactLabel
        '
        Me.ContactLabel.BackColor = System.Drawing.Color.LightGray
        Me.ContactLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactLabel.Location = New System.Drawing.Point(328, 56)
        Me.ContactLabel.Name = "ContactLabel"
        Me.ContactLabel.Size = New System.Drawing.Size(112, 23)
        Me.ContactLabel.TabIndex = 193
        Me.ContactLabel.Text = "Contact Person"
        '
        'ContactPersonBox
        '
        Me.ContactPersonBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactPersonBox.ForeColor = System.Drawing.Color.Black
        Me.ContactPersonBox.Location = New System.Drawing.Point(440, 56)
        Me.ContactPersonBox.Name = "ContactPersonBox"
        Me.ContactPersonBox.Size = New System.Drawing.Size(128, 23)
        Me.ContactPersonBox.TabIndex = 7
        Me.ContactPersonBox.Text = ""
        '
        'NotesLabel
        '
        Me.NotesLabel.BackColor = System.Drawing.Color.White
        Me.NotesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesLabel.Location = New System.Drawing.Point(384, 144)
        Me.NotesLabel.Name = "NotesLabel"
        Me.NotesLabel.Size = New System.Drawing.Size(112, 23)
        Me.NotesLabel.TabIndex = 195
        Me.NotesLabel.Text = "Notes"
        Me.NotesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClientNotesBox
        '
        Me.ClientNotesBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientNotesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientNotesBox.Location = New System.Drawing.Point(328, 176)
        Me.ClientNotesBox.Multiline = True
        Me.ClientNotesBox.Name = "ClientNotesBox"
        Me.ClientNotesBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ClientNotesBox.Size = New System.Drawing.Size(240, 64)
        Me.ClientNotesBox.TabIndex = 8
        Me.ClientNotesBox.Text = ""
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 400
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("SaveButton.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(304, 264)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.NormalImage = CType(resources.GetObject("SaveButton.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("SaveButton.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 196
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("CancelButton.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(184, 264)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.NormalImage = CType(resources.GetObject("CancelButton.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("CancelButton.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelButton.TabIndex = 197
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.LightGray
        Me.PasswordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(16, 56)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(128, 23)
        Me.PasswordLabel.TabIndex = 198
        Me.PasswordLabel.Text = "Password"
        '
        'PasswordBox
        '
        Me.PasswordBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordBox.ForeColor = System.Drawing.Color.Black
        Me.PasswordBox.Location = New System.Drawing.Point(144, 56)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.Size = New System.Drawing.Size(168, 23)
        Me.PasswordBox.TabIndex = 199
        Me.PasswordBox.Text = ""
        '
        'NicknameLabel
        '
        Me.NicknameLabel.BackColor = System.Drawing.Color.LightGray
        Me.NicknameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NicknameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NicknameLabel.Location = New System.Drawing.Point(328, 96)
        Me.NicknameLabel.Name = "NicknameLabel"
        Me.NicknameLabel.Size = New System.Drawing.Size(136, 23)
        Me.NicknameLabel.TabIndex = 200
        Me.NicknameLabel.Text = "Nickname"
        '
        'NicknameBox
        '
        Me.NicknameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NicknameBox.ForeColor = System.Drawing.Color.Black
        Me.NicknameBox.Location = New System.Drawing.Point(464, 96)
        Me.NicknameBox.Name = "NicknameBox"
        Me.NicknameBox.Size = New System.Drawing.Size(104, 23)
        Me.NicknameBox.TabIndex = 201
        Me.NicknameBox.Text = ""
        '
        'ClientEntryForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(584, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.NicknameBox)
        Me.Controls.Add(Me.NicknameLabel)
        Me.Controls.Add(Me.PasswordBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.ClientNotesBox)
        Me.Controls.Add(Me.NotesLabel)
        Me.Controls.Add(Me.ContactPersonBox)
        Me.Controls.Add(Me.ContactLabel)
        Me.Controls.Add(Me.ClientPhoneBox)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.ClientZipBox)
        Me.Controls.Add(Me.ZipLabel)
        Me.Controls.Add(Me.ClientStateBox)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.ClientCityBox)
        Me.Controls.Add(Me.CityLabel)
        Me.Controls.Add(Me.ClientAddressBox)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.ClientNameBox)
        Me.Controls.Add(Me.NameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ClientEntryForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Information"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
