Namespace AttorneyDialer
    Partial Class RegistrationForm

        'Form overrides dispose to clean up the component list.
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
        Friend WithEvents TypeLabel As System.Windows.Forms.Label
        Friend WithEvents TypeCombo As System.Windows.Forms.ComboBox
        Friend WithEvents NameBox As System.Windows.Forms.TextBox
        Friend WithEvents CodeBox As System.Windows.Forms.TextBox
        Friend WithEvents NameLabel As System.Windows.Forms.Label
        Friend WithEvents CategoryCombo As System.Windows.Forms.ComboBox
        Friend WithEvents CodeLabel As System.Windows.Forms.Label
        Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
        Friend WithEvents PhoneLabel As System.Windows.Forms.Label
        Friend WithEvents FullNameBox As System.Windows.Forms.TextBox
        Friend WithEvents AddressLabel As System.Windows.Forms.Label
        Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
        Friend WithEvents CategoryLabel As System.Windows.Forms.Label
        Friend WithEvents SaveButton As VbPowerPack.ImageButton
        Friend WithEvents AddressBox As System.Windows.Forms.TextBox
        Friend WithEvents FullNameLabel As System.Windows.Forms.Label

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RegistrationForm))
            Me.CategoryLabel = New System.Windows.Forms.Label
            Me.CategoryCombo = New System.Windows.Forms.ComboBox
            Me.TypeLabel = New System.Windows.Forms.Label
            Me.TypeCombo = New System.Windows.Forms.ComboBox
            Me.NameBox = New System.Windows.Forms.TextBox
            Me.CodeBox = New System.Windows.Forms.TextBox
            Me.NameLabel = New System.Windows.Forms.Label
            Me.CodeLabel = New System.Windows.Forms.Label
            Me.PhoneBox = New System.Windows.Forms.TextBox
            Me.PhoneLabel = New System.Windows.Forms.Label
            Me.FullNameBox = New System.Windows.Forms.TextBox
            Me.FullNameLabel = New System.Windows.Forms.Label
            Me.AddressLabel = New System.Windows.Forms.Label
            Me.AddressBox = New System.Windows.Forms.TextBox
            Me.CancelButton = New VbPowerPack.ImageButton
            Me.SaveButton = New VbPowerPack.ImageButton
            Me.SuspendLayout()
            '
            'CategoryLabel
            '
            Me.CategoryLabel.BackColor = System.Drawing.Color.Cyan
            Me.CategoryLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CategoryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CategoryLabel.Location = New System.Drawing.Point(104, 248)
            Me.CategoryLabel.Name = "CategoryLabel"
            Me.CategoryLabel.Size = New System.Drawing.Size(72, 23)
            Me.CategoryLabel.TabIndex = 408
            Me.CategoryLabel.Text = "RATE 3 :"
            '
            'CategoryCombo
            '
            Me.CategoryCombo.Items.AddRange(New Object() {"0.50%", "0.75%", "1.00%"})
            Me.CategoryCombo.Location = New System.Drawing.Point(184, 248)
            Me.CategoryCombo.Name = "CategoryCombo"
            Me.CategoryCombo.Size = New System.Drawing.Size(120, 21)
            Me.CategoryCombo.TabIndex = 398
            '
            'TypeLabel
            '
            Me.TypeLabel.BackColor = System.Drawing.Color.Cyan
            Me.TypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.TypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TypeLabel.Location = New System.Drawing.Point(104, 208)
            Me.TypeLabel.Name = "TypeLabel"
            Me.TypeLabel.Size = New System.Drawing.Size(72, 23)
            Me.TypeLabel.TabIndex = 407
            Me.TypeLabel.Text = "RATE 2 :"
            '
            'TypeCombo
            '
            Me.TypeCombo.Items.AddRange(New Object() {"0.50%", "0.75%", "1.00%", "1.25%", "1.50%"})
            Me.TypeCombo.Location = New System.Drawing.Point(184, 208)
            Me.TypeCombo.Name = "TypeCombo"
            Me.TypeCombo.Size = New System.Drawing.Size(120, 21)
            Me.TypeCombo.TabIndex = 397
            '
            'NameBox
            '
            Me.NameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NameBox.Location = New System.Drawing.Point(144, 160)
            Me.NameBox.Name = "NameBox"
            Me.NameBox.Size = New System.Drawing.Size(104, 23)
            Me.NameBox.TabIndex = 396
            Me.NameBox.Text = "99999"
            '
            'CodeBox
            '
            Me.CodeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
            Me.CodeBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CodeBox.Location = New System.Drawing.Point(144, 128)
            Me.CodeBox.Name = "CodeBox"
            Me.CodeBox.Size = New System.Drawing.Size(200, 23)
            Me.CodeBox.TabIndex = 395
            Me.CodeBox.Text = "6655445"
            '
            'NameLabel
            '
            Me.NameLabel.BackColor = System.Drawing.Color.Transparent
            Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NameLabel.Location = New System.Drawing.Point(64, 160)
            Me.NameLabel.Name = "NameLabel"
            Me.NameLabel.Size = New System.Drawing.Size(72, 23)
            Me.NameLabel.TabIndex = 402
            Me.NameLabel.Text = "POSTAL :"
            '
            'CodeLabel
            '
            Me.CodeLabel.BackColor = System.Drawing.Color.Transparent
            Me.CodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.CodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.CodeLabel.Location = New System.Drawing.Point(64, 128)
            Me.CodeLabel.Name = "CodeLabel"
            Me.CodeLabel.Size = New System.Drawing.Size(72, 23)
            Me.CodeLabel.TabIndex = 401
            Me.CodeLabel.Text = "COUNTRY :"
            '
            'PhoneBox
            '
            Me.PhoneBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
            Me.PhoneBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.PhoneBox.Location = New System.Drawing.Point(144, 96)
            Me.PhoneBox.Name = "PhoneBox"
            Me.PhoneBox.Size = New System.Drawing.Size(200, 23)
            Me.PhoneBox.TabIndex = 394
            Me.PhoneBox.Text = "MILTON"
            '
            'PhoneLabel
            '
            Me.PhoneLabel.BackColor = System.Drawing.Color.Transparent
            Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PhoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.PhoneLabel.Location = New System.Drawing.Point(64, 96)
            Me.PhoneLabel.Name = "PhoneLabel"
            Me.PhoneLabel.Size = New System.Drawing.Size(72, 23)
            Me.PhoneLabel.TabIndex = 400
            Me.PhoneLabel.Text = "CITY :"
            '
            'FullNameBox
            '
            Me.FullNameBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
            Me.FullNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.FullNameBox.Location = New System.Drawing.Point(144, 32)
            Me.FullNameBox.Name = "FullNameBox"
            Me.FullNameBox.Size = New System.Drawing.Size(200, 23)
            Me.FullNameBox.TabIndex = 393
            Me.FullNameBox.Text = "003"
            '
            'FullNameLabel
            '
            Me.FullNameLabel.BackColor = System.Drawing.Color.Transparent
            Me.FullNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.FullNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.FullNameLabel.Location = New System.Drawing.Point(64, 32)
            Me.FullNameLabel.Name = "FullNameLabel"
            Me.FullNameLabel.Size = New System.Drawing.Size(72, 23)
            Me.FullNameLabel.TabIndex = 399
            Me.FullNameLabel.Text = "CODE # :"
            Me.FullNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'AddressLabel
            '
            Me.AddressLabel.BackColor = System.Drawing.Color.Transparent
            Me.AddressLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.AddressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AddressLabel.Location = New System.Drawing.Point(64, 64)
            Me.AddressLabel.Name = "AddressLabel"
            Me.AddressLabel.Size = New System.Drawing.Size(72, 23)
            Me.AddressLabel.TabIndex = 409
            Me.AddressLabel.Text = "ADDRESS 1 :"
            Me.AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'AddressBox
            '
            Me.AddressBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
            Me.AddressBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AddressBox.Location = New System.Drawing.Point(144, 64)
            Me.AddressBox.Name = "AddressBox"
            Me.AddressBox.Size = New System.Drawing.Size(200, 23)
            Me.AddressBox.TabIndex = 410
            Me.AddressBox.Text = "6655445"
            '
            'CancelButton
            '
            Me.CancelButton.BackColor = System.Drawing.Color.Transparent
            Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
            Me.CancelButton.Location = New System.Drawing.Point(216, 296)
            Me.CancelButton.Name = "CancelButton"
            Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
            Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
            Me.CancelButton.Size = New System.Drawing.Size(100, 32)
            Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoFit
            Me.CancelButton.TabIndex = 414
            Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'SaveButton
            '
            Me.SaveButton.BackColor = System.Drawing.Color.Transparent
            Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
            Me.SaveButton.Location = New System.Drawing.Point(104, 296)
            Me.SaveButton.Name = "SaveButton"
            Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
            Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
            Me.SaveButton.Size = New System.Drawing.Size(100, 32)
            Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoFit
            Me.SaveButton.TabIndex = 413
            Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'RegistrationForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.BackColor = System.Drawing.Color.LightSteelBlue
            Me.ClientSize = New System.Drawing.Size(408, 344)
            Me.ControlBox = False
            Me.Controls.Add(Me.CancelButton)
            Me.Controls.Add(Me.SaveButton)
            Me.Controls.Add(Me.AddressBox)
            Me.Controls.Add(Me.AddressLabel)
            Me.Controls.Add(Me.CategoryLabel)
            Me.Controls.Add(Me.CategoryCombo)
            Me.Controls.Add(Me.TypeLabel)
            Me.Controls.Add(Me.TypeCombo)
            Me.Controls.Add(Me.NameBox)
            Me.Controls.Add(Me.CodeBox)
            Me.Controls.Add(Me.NameLabel)
            Me.Controls.Add(Me.CodeLabel)
            Me.Controls.Add(Me.PhoneBox)
            Me.Controls.Add(Me.PhoneLabel)
            Me.Controls.Add(Me.FullNameBox)
            Me.Controls.Add(Me.FullNameLabel)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "RegistrationForm"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Contact Manager"
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
