Imports App.Lookup

Namespace App.Forms2
Partial Public NotInheritable Class ConnectionForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DatabaseCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ExtraButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents OkButton As VbPowerPack.ImageButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ConnectionForm))
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.OkButton = New VbPowerPack.ImageButton
        Me.ExtraButton = New System.Windows.Forms.Button
        Me.DatabaseCombo = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject(StringTable.GetString(393197531)), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(152, 80)
        Me.CancelButton.Name = LookupTables4.GetString(393197394)
        Me.CancelButton.NormalImage = CType(resources.GetObject(LookupTables2.Decode(393197499)), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject(Lexicon.GetString(393197376)), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.CancelButton.TabIndex = 52
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject(LookupTables5.GetString(393197432)), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(40, 80)
        Me.OkButton.Name = StringTable.GetString(393197382)
        Me.OkButton.NormalImage = CType(resources.GetObject(LookupTables6.GetString(393197406)), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject(Messages.StringTables.GetString(1577521070)), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.OkButton.TabIndex = 51
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ExtraButton
        '
        Me.ExtraButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExtraButton.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraButton.Location = New System.Drawing.Point(16, 32)
        Me.ExtraButton.Name = LookupTables.GetString(393196609)
        Me.ExtraButton.Size = New System.Drawing.Size(72, 24)
        Me.ExtraButton.TabIndex = 54
        Me.ExtraButton.Text = StringTable.GetString(393196492)
        '
        'DatabaseCombo
        '
        Me.DatabaseCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DatabaseCombo.Location = New System.Drawing.Point(96, 32)
        Me.DatabaseCombo.Name = LookupTables5.GetString(393196527)
        Me.DatabaseCombo.Size = New System.Drawing.Size(184, 21)
        Me.DatabaseCombo.TabIndex = 53
        '
        'ConnectionForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 126)
        Me.ControlBox = False
        Me.Controls.Add(Me.ExtraButton)
        Me.Controls.Add(Me.DatabaseCombo)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = LookupTables5.GetString(393196526)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables2.Decode(393196444)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
