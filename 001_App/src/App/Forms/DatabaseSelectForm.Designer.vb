Imports App.Lookup
Namespace App.Forms
Partial Class DatabaseSelectForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DatabaseSelectForm))
        Me.ServerComboBox = New System.Windows.Forms.ComboBox
        Me.LeftButton = New VbPowerPack.ImageButton
        Me.RightButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'ServerComboBox
        '
        Me.ServerComboBox.Location = New System.Drawing.Point(16, 24)
        Me.ServerComboBox.Name = LookupTables7.Ⴃ(393197440)
        Me.ServerComboBox.Size = New System.Drawing.Size(224, 21)
        Me.ServerComboBox.TabIndex = 203
        '
        'LeftButton
        '
        Me.LeftButton.BackColor = System.Drawing.Color.Transparent
        Me.LeftButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.LeftButton.HoverImage = CType(resources.GetObject(LookupTables4.Ⴃ(393197434)), System.Drawing.Image)
        Me.LeftButton.Location = New System.Drawing.Point(16, 88)
        Me.LeftButton.Name = LookupTables5.Ⴃ(393197395)
        Me.LeftButton.NormalImage = CType(resources.GetObject(LookupTables.Ⴃ(393197396)), System.Drawing.Image)
        Me.LeftButton.PressedImage = CType(resources.GetObject(LookupTables7.Ⴃ(393197484)), System.Drawing.Image)
        Me.LeftButton.Size = New System.Drawing.Size(100, 32)
        Me.LeftButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.LeftButton.TabIndex = 202
        Me.LeftButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RightButton
        '
        Me.RightButton.BackColor = System.Drawing.Color.Transparent
        Me.RightButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.RightButton.HoverImage = CType(resources.GetObject(LookupTables6.Ⴃ(393197414)), System.Drawing.Image)
        Me.RightButton.Location = New System.Drawing.Point(136, 88)
        Me.RightButton.Name = LookupTables2.jip(393197362)
        Me.RightButton.NormalImage = CType(resources.GetObject(Lexicon.Ⴃ(393197363)), System.Drawing.Image)
        Me.RightButton.PressedImage = CType(resources.GetObject(LookupTables3.Ⴃ(393197372)), System.Drawing.Image)
        Me.RightButton.Size = New System.Drawing.Size(100, 32)
        Me.RightButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.RightButton.TabIndex = 201
        Me.RightButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DatabaseSelectForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(248, 134)
        Me.ControlBox = False
        Me.Controls.Add(Me.ServerComboBox)
        Me.Controls.Add(Me.LeftButton)
        Me.Controls.Add(Me.RightButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = LookupTables6.Ⴃ(393197489)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables7.Ⴃ(393197447)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ServerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LeftButton As VbPowerPack.ImageButton
    Friend WithEvents RightButton As VbPowerPack.ImageButton
End Class
End Namespace
