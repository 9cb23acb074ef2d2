Namespace App.Accounts
Partial Class EntryForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents DefaultCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents OverrideCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SubtypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EntryForm))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.ReferenceLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.TypeLabel = New System.Windows.Forms.Label
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker
        Me.TypeComboBox = New System.Windows.Forms.ComboBox
        Me.SubtypeComboBox = New System.Windows.Forms.ComboBox
        Me.DefaultCheckBox = New System.Windows.Forms.CheckBox
        Me.OverrideCheckBox = New System.Windows.Forms.CheckBox
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(132, 16)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(200, 32)
        Me.TitleLabel.TabIndex = 363
        Me.TitleLabel.Text = "Account Terms"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(88, 144)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(144, 23)
        Me.DescriptionLabel.TabIndex = 361
        Me.DescriptionLabel.Text = "Terms Date"
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.BackColor = System.Drawing.Color.Transparent
        Me.ReferenceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceLabel.Location = New System.Drawing.Point(88, 176)
        Me.ReferenceLabel.Name = "ReferenceLabel"
        Me.ReferenceLabel.Size = New System.Drawing.Size(144, 23)
        Me.ReferenceLabel.TabIndex = 359
        Me.ReferenceLabel.Text = "Status"
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(88, 112)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(144, 23)
        Me.StatusLabel.TabIndex = 357
        Me.StatusLabel.Text = "Substatus"
        '
        'TypeLabel
        '
        Me.TypeLabel.BackColor = System.Drawing.Color.Transparent
        Me.TypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel.Location = New System.Drawing.Point(88, 72)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(144, 23)
        Me.TypeLabel.TabIndex = 356
        Me.TypeLabel.Text = "Response Date"
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.StartDatePicker.Location = New System.Drawing.Point(232, 72)
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Size = New System.Drawing.Size(120, 26)
        Me.StartDatePicker.TabIndex = 364
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Enabled = False
        Me.EndDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.EndDatePicker.Location = New System.Drawing.Point(232, 144)
        Me.EndDatePicker.Name = "EndDatePicker"
        Me.EndDatePicker.Size = New System.Drawing.Size(120, 26)
        Me.EndDatePicker.TabIndex = 365
        '
        'TypeComboBox
        '
        Me.TypeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeComboBox.Items.AddRange(New Object() {"Refused", "* Without Descr"})
        Me.TypeComboBox.Location = New System.Drawing.Point(232, 112)
        Me.TypeComboBox.Name = "TypeComboBox"
        Me.TypeComboBox.Size = New System.Drawing.Size(120, 26)
        Me.TypeComboBox.TabIndex = 366
        '
        'SubtypeComboBox
        '
        Me.SubtypeComboBox.Enabled = False
        Me.SubtypeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtypeComboBox.Items.AddRange(New Object() {"Refused", "Relocated", "Not Qualified", "Other"})
        Me.SubtypeComboBox.Location = New System.Drawing.Point(232, 176)
        Me.SubtypeComboBox.Name = "SubtypeComboBox"
        Me.SubtypeComboBox.Size = New System.Drawing.Size(192, 26)
        Me.SubtypeComboBox.TabIndex = 367
        '
        'DefaultCheckBox
        '
        Me.DefaultCheckBox.Checked = True
        Me.DefaultCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DefaultCheckBox.Location = New System.Drawing.Point(112, 224)
        Me.DefaultCheckBox.Name = "DefaultCheckBox"
        Me.DefaultCheckBox.Size = New System.Drawing.Size(240, 24)
        Me.DefaultCheckBox.TabIndex = 368
        Me.DefaultCheckBox.Text = "Update account and save note"
        '
        'OverrideCheckBox
        '
        Me.OverrideCheckBox.Location = New System.Drawing.Point(112, 256)
        Me.OverrideCheckBox.Name = "OverrideCheckBox"
        Me.OverrideCheckBox.Size = New System.Drawing.Size(256, 24)
        Me.OverrideCheckBox.TabIndex = 369
        Me.OverrideCheckBox.Text = "Not Qualified"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("CloseButton.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(232, 296)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.NormalImage = CType(resources.GetObject("CloseButton.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("CloseButton.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 371
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("SaveButton.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(120, 296)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.NormalImage = CType(resources.GetObject("SaveButton.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("SaveButton.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 370
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 344)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.OverrideCheckBox)
        Me.Controls.Add(Me.DefaultCheckBox)
        Me.Controls.Add(Me.SubtypeComboBox)
        Me.Controls.Add(Me.TypeComboBox)
        Me.Controls.Add(Me.EndDatePicker)
        Me.Controls.Add(Me.StartDatePicker)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.ReferenceLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.TypeLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "EntryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Account Terms"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
