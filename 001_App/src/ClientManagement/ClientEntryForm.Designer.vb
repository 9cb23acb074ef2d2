Namespace ClientManagement
Partial Class ClientEntryForm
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

    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactLabel As System.Windows.Forms.Label
    Friend WithEvents ContactPersonBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents NicknameBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ClientEntryForm))
        Me.NotesBox = New System.Windows.Forms.TextBox
        Me.NotesLabel = New System.Windows.Forms.Label
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.ZipBox = New System.Windows.Forms.TextBox
        Me.StateLabel = New System.Windows.Forms.Label
        Me.StateBox = New System.Windows.Forms.TextBox
        Me.CityLabel = New System.Windows.Forms.Label
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.NameBox = New System.Windows.Forms.TextBox
        Me.ContactLabel = New System.Windows.Forms.Label
        Me.ContactPersonBox = New System.Windows.Forms.TextBox
        Me.ZipLabel = New System.Windows.Forms.Label
        Me.PasswordBox = New System.Windows.Forms.TextBox
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.NicknameBox = New System.Windows.Forms.TextBox
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'NotesBox
        '
        Me.NotesBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesBox.Location = New System.Drawing.Point(328, 176)
        Me.NotesBox.Multiline = True
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesBox.Size = New System.Drawing.Size(240, 64)
        Me.NotesBox.TabIndex = 202
        Me.NotesBox.Text = "TextBox4"
        '
        'NotesLabel
        '
        Me.NotesLabel.BackColor = System.Drawing.Color.Transparent
        Me.NotesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesLabel.Location = New System.Drawing.Point(384, 144)
        Me.NotesLabel.Name = "NotesLabel"
        Me.NotesLabel.Size = New System.Drawing.Size(112, 23)
        Me.NotesLabel.TabIndex = 214
        Me.NotesLabel.Text = "NOTES"
        Me.NotesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PhoneLabel
        '
        Me.PhoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(328, 56)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(112, 23)
        Me.PhoneLabel.TabIndex = 213
        Me.PhoneLabel.Text = "PROGRAM TYPE"
        '
        'PhoneBox
        '
        Me.PhoneBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneBox.ForeColor = System.Drawing.Color.Black
        Me.PhoneBox.Location = New System.Drawing.Point(416, 15)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Size = New System.Drawing.Size(152, 23)
        Me.PhoneBox.TabIndex = 201
        Me.PhoneBox.Text = "TextBox2"
        '
        'AddressLabel
        '
        Me.AddressLabel.BackColor = System.Drawing.Color.Transparent
        Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(328, 15)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(88, 23)
        Me.AddressLabel.TabIndex = 212
        Me.AddressLabel.Text = "STREET"
        '
        'ZipBox
        '
        Me.ZipBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipBox.ForeColor = System.Drawing.Color.Black
        Me.ZipBox.Location = New System.Drawing.Point(160, 216)
        Me.ZipBox.Name = "ZipBox"
        Me.ZipBox.Size = New System.Drawing.Size(88, 23)
        Me.ZipBox.TabIndex = 200
        Me.ZipBox.Text = "TextBox3"
        '
        'StateLabel
        '
        Me.StateLabel.BackColor = System.Drawing.Color.Transparent
        Me.StateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.Location = New System.Drawing.Point(16, 216)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(144, 23)
        Me.StateLabel.TabIndex = 211
        Me.StateLabel.Text = "STATE"
        '
        'StateBox
        '
        Me.StateBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateBox.ForeColor = System.Drawing.Color.Black
        Me.StateBox.Location = New System.Drawing.Point(160, 176)
        Me.StateBox.Name = "StateBox"
        Me.StateBox.Size = New System.Drawing.Size(152, 23)
        Me.StateBox.TabIndex = 199
        Me.StateBox.Text = "TextBox2"
        '
        'CityLabel
        '
        Me.CityLabel.BackColor = System.Drawing.Color.Transparent
        Me.CityLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CityLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityLabel.Location = New System.Drawing.Point(16, 176)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.Size = New System.Drawing.Size(144, 23)
        Me.CityLabel.TabIndex = 210
        Me.CityLabel.Text = "CITY"
        '
        'CityBox
        '
        Me.CityBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityBox.ForeColor = System.Drawing.Color.Black
        Me.CityBox.Location = New System.Drawing.Point(160, 136)
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Size = New System.Drawing.Size(152, 23)
        Me.CityBox.TabIndex = 198
        Me.CityBox.Text = "TextBox1"
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(16, 136)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(144, 23)
        Me.NameLabel.TabIndex = 209
        Me.NameLabel.Text = "ADDRESS"
        '
        'AddressBox
        '
        Me.AddressBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressBox.ForeColor = System.Drawing.Color.Black
        Me.AddressBox.Location = New System.Drawing.Point(160, 96)
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Size = New System.Drawing.Size(152, 23)
        Me.AddressBox.TabIndex = 197
        Me.AddressBox.Text = "TextBox2"
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(16, 96)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(144, 23)
        Me.TitleLabel.TabIndex = 208
        Me.TitleLabel.Text = "CONTACT PERSON"
        '
        'NameBox
        '
        Me.NameBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameBox.ForeColor = System.Drawing.Color.Black
        Me.NameBox.Location = New System.Drawing.Point(160, 15)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.ReadOnly = True
        Me.NameBox.Size = New System.Drawing.Size(152, 23)
        Me.NameBox.TabIndex = 196
        Me.NameBox.Text = "TextBox1"
        '
        'ContactLabel
        '
        Me.ContactLabel.BackColor = System.Drawing.Color.Yellow
        Me.ContactLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactLabel.Location = New System.Drawing.Point(16, 15)
        Me.ContactLabel.Name = "ContactLabel"
        Me.ContactLabel.Size = New System.Drawing.Size(144, 23)
        Me.ContactLabel.TabIndex = 207
        Me.ContactLabel.Text = "CLIENT NAME"
        '
        'ContactPersonBox
        '
        Me.ContactPersonBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactPersonBox.ForeColor = System.Drawing.Color.Black
        Me.ContactPersonBox.Location = New System.Drawing.Point(440, 56)
        Me.ContactPersonBox.Name = "ContactPersonBox"
        Me.ContactPersonBox.Size = New System.Drawing.Size(128, 23)
        Me.ContactPersonBox.TabIndex = 215
        Me.ContactPersonBox.Text = "TextBox1"
        '
        'ZipLabel
        '
        Me.ZipLabel.BackColor = System.Drawing.Color.Transparent
        Me.ZipLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZipLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipLabel.Location = New System.Drawing.Point(16, 56)
        Me.ZipLabel.Name = "ZipLabel"
        Me.ZipLabel.Size = New System.Drawing.Size(144, 23)
        Me.ZipLabel.TabIndex = 216
        Me.ZipLabel.Text = "PHONE"
        '
        'PasswordBox
        '
        Me.PasswordBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordBox.ForeColor = System.Drawing.Color.Black
        Me.PasswordBox.Location = New System.Drawing.Point(160, 56)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.Size = New System.Drawing.Size(152, 23)
        Me.PasswordBox.TabIndex = 217
        Me.PasswordBox.Text = "TextBox2"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.Transparent
        Me.PasswordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(328, 96)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(144, 23)
        Me.PasswordLabel.TabIndex = 218
        Me.PasswordLabel.Text = "ZIP"
        '
        'NicknameBox
        '
        Me.NicknameBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NicknameBox.ForeColor = System.Drawing.Color.Black
        Me.NicknameBox.Location = New System.Drawing.Point(472, 96)
        Me.NicknameBox.Name = "NicknameBox"
        Me.NicknameBox.Size = New System.Drawing.Size(96, 23)
        Me.NicknameBox.TabIndex = 219
        Me.NicknameBox.Text = "TextBox2"
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("SaveButton.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(176, 296)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.NormalImage = CType(resources.GetObject("SaveButton.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("SaveButton.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.SaveButton.TabIndex = 220
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("CancelButton.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(304, 296)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.NormalImage = CType(resources.GetObject("CancelButton.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("CancelButton.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.CancelButton.TabIndex = 221
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ClientEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(584, 336)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.NicknameBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.PasswordBox)
        Me.Controls.Add(Me.ZipLabel)
        Me.Controls.Add(Me.ContactPersonBox)
        Me.Controls.Add(Me.NotesBox)
        Me.Controls.Add(Me.NotesLabel)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.PhoneBox)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.StateBox)
        Me.Controls.Add(Me.CityLabel)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.ContactLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ClientEntryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EDIT CLIENT INFORMATION"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
