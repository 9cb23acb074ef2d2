Imports App.Text

Namespace App.Dialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EntryForm))
        Me.FirstPartBox = New System.Windows.Forms.TextBox
        Me.FirstPartLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.SecondPartBox = New System.Windows.Forms.TextBox
        Me.ThirdPartBox = New System.Windows.Forms.TextBox
        Me.FirstSeparatorLabel = New System.Windows.Forms.Label
        Me.SecondSeparatorLabel = New System.Windows.Forms.Label
        Me.AutoSaveCheckBox = New System.Windows.Forms.CheckBox
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'FirstPartBox
        '
        Me.FirstPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstPartBox.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstPartBox.Location = New System.Drawing.Point(152, 64)
        Me.FirstPartBox.MaxLength = 4
        Me.FirstPartBox.Name = StringTable.Decode(41961740)
        Me.FirstPartBox.Size = New System.Drawing.Size(32, 23)
        Me.FirstPartBox.TabIndex = 52
        Me.FirstPartBox.Text = LookupTables2.Decode(41961798)
        '
        'FirstPartLabel
        '
        Me.FirstPartLabel.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstPartLabel.Location = New System.Drawing.Point(80, 64)
        Me.FirstPartLabel.Name = StringTable.Decode(41961741)
        Me.FirstPartLabel.Size = New System.Drawing.Size(64, 16)
        Me.FirstPartLabel.TabIndex = 51
        Me.FirstPartLabel.Text = LookupTables2.Decode(41961854)
        Me.FirstPartLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel.Location = New System.Drawing.Point(152, 24)
        Me.StatusLabel.Name = LookupTables2.Decode(41961855)
        Me.StatusLabel.Size = New System.Drawing.Size(208, 16)
        Me.StatusLabel.TabIndex = 50
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(16, 24)
        Me.HeaderLabel.Name = StringDecoder2.GetString(41961814)
        Me.HeaderLabel.Size = New System.Drawing.Size(128, 16)
        Me.HeaderLabel.TabIndex = 49
        Me.HeaderLabel.Text = LookupTables4.Decode(41961732)
        '
        'SecondPartBox
        '
        Me.SecondPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondPartBox.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondPartBox.Location = New System.Drawing.Point(208, 64)
        Me.SecondPartBox.MaxLength = 3
        Me.SecondPartBox.Name = StringDecoder2.GetString(41961741)
        Me.SecondPartBox.Size = New System.Drawing.Size(32, 23)
        Me.SecondPartBox.TabIndex = 100
        Me.SecondPartBox.Text = StringDecoder.GetString(41961796)
        '
        'ThirdPartBox
        '
        Me.ThirdPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirdPartBox.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdPartBox.Location = New System.Drawing.Point(264, 64)
        Me.ThirdPartBox.MaxLength = 4
        Me.ThirdPartBox.Name = LookupTables.Decode(41961738)
        Me.ThirdPartBox.Size = New System.Drawing.Size(32, 23)
        Me.ThirdPartBox.TabIndex = 101
        Me.ThirdPartBox.Text = StringDecryptor2.GetString(41961846)
        '
        'FirstSeparatorLabel
        '
        Me.FirstSeparatorLabel.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstSeparatorLabel.Location = New System.Drawing.Point(192, 56)
        Me.FirstSeparatorLabel.Name = StringDecoder2.GetString(41961742)
        Me.FirstSeparatorLabel.Size = New System.Drawing.Size(16, 24)
        Me.FirstSeparatorLabel.TabIndex = 102
        Me.FirstSeparatorLabel.Text = StringDecoder.GetString(41961842)
        Me.FirstSeparatorLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SecondSeparatorLabel
        '
        Me.SecondSeparatorLabel.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondSeparatorLabel.Location = New System.Drawing.Point(248, 56)
        Me.SecondSeparatorLabel.Name = StringDecryptor2.GetString(41961759)
        Me.SecondSeparatorLabel.Size = New System.Drawing.Size(16, 24)
        Me.SecondSeparatorLabel.TabIndex = 103
        Me.SecondSeparatorLabel.Text = StringTable.Decode(41961730)
        Me.SecondSeparatorLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'AutoSaveCheckBox
        '
        Me.AutoSaveCheckBox.Checked = True
        Me.AutoSaveCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoSaveCheckBox.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoSaveCheckBox.Location = New System.Drawing.Point(120, 96)
        Me.AutoSaveCheckBox.Name = StringDecryptor2.GetString(41961752)
        Me.AutoSaveCheckBox.Size = New System.Drawing.Size(160, 40)
        Me.AutoSaveCheckBox.TabIndex = 104
        Me.AutoSaveCheckBox.Text = LookupTables3.DecodeString(41961761)
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject(LookupTables4.Decode(41961850)), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(200, 144)
        Me.CloseButton.Name = StringDecoder2.GetString(41961743)
        Me.CloseButton.NormalImage = CType(resources.GetObject(LookupTables.Decode(41961739)), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject(LookupTables3.DecodeString(41961762)), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 457
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject(StringDecoder.GetString(41961729)), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(88, 144)
        Me.SaveButton.Name = LookupTables3.DecodeString(41961748)
        Me.SaveButton.NormalImage = CType(resources.GetObject(StringTable.Decode(41961843)), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject(StringDecoder3.DecodeString(41961845)), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 456
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(392, 184)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.AutoSaveCheckBox)
        Me.Controls.Add(Me.SecondSeparatorLabel)
        Me.Controls.Add(Me.FirstSeparatorLabel)
        Me.Controls.Add(Me.ThirdPartBox)
        Me.Controls.Add(Me.SecondPartBox)
        Me.Controls.Add(Me.FirstPartBox)
        Me.Controls.Add(Me.FirstPartLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.HeaderLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = StringDecryptor2.GetString(41961753)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables.Decode(41961748)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SecondSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents AutoSaveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents ThirdPartBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents FirstPartBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents FirstPartLabel As System.Windows.Forms.Label
    Friend WithEvents SecondPartBox As System.Windows.Forms.TextBox
End Class
End Namespace
