Namespace App.Grids
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ValueCombo As System.Windows.Forms.ComboBox
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents SearchButton As VbPowerPack.ImageButton
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RadioBottom As System.Windows.Forms.RadioButton
    Friend WithEvents RadioLower As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUpper As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTop As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SearchForm))
        Me.ValueCombo = New System.Windows.Forms.ComboBox
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SearchButton = New VbPowerPack.ImageButton
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.RadioBottom = New System.Windows.Forms.RadioButton
        Me.RadioLower = New System.Windows.Forms.RadioButton
        Me.RadioUpper = New System.Windows.Forms.RadioButton
        Me.RadioTop = New System.Windows.Forms.RadioButton
        Me.OptionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'ValueCombo
        '
        Me.ValueCombo.Location = New System.Drawing.Point(16, 24)
        Me.ValueCombo.Name = "ValueCombo"
        Me.ValueCombo.Size = New System.Drawing.Size(256, 21)
        Me.ValueCombo.TabIndex = 0
        Me.ValueCombo.TabStop = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(144, 232)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 90
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SearchButton
        '
        Me.SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SearchButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SearchButton.Location = New System.Drawing.Point(32, 232)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SearchButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SearchButton.Size = New System.Drawing.Size(100, 32)
        Me.SearchButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SearchButton.TabIndex = 89
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.RadioBottom)
        Me.OptionsGroup.Controls.Add(Me.RadioLower)
        Me.OptionsGroup.Controls.Add(Me.RadioUpper)
        Me.OptionsGroup.Controls.Add(Me.RadioTop)
        Me.OptionsGroup.Location = New System.Drawing.Point(64, 56)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(160, 152)
        Me.OptionsGroup.TabIndex = 91
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "Filter by"
        '
        'RadioBottom
        '
        Me.RadioBottom.Location = New System.Drawing.Point(24, 104)
        Me.RadioBottom.Name = "RadioBottom"
        Me.RadioBottom.Size = New System.Drawing.Size(128, 24)
        Me.RadioBottom.TabIndex = 278
        Me.RadioBottom.Text = "Zip"
        '
        'RadioLower
        '
        Me.RadioLower.Location = New System.Drawing.Point(24, 80)
        Me.RadioLower.Name = "RadioLower"
        Me.RadioLower.Size = New System.Drawing.Size(128, 24)
        Me.RadioLower.TabIndex = 277
        Me.RadioLower.Text = "City"
        '
        'RadioUpper
        '
        Me.RadioUpper.Location = New System.Drawing.Point(24, 56)
        Me.RadioUpper.Name = "RadioUpper"
        Me.RadioUpper.TabIndex = 276
        Me.RadioUpper.Text = "State"
        '
        'RadioTop
        '
        Me.RadioTop.Checked = True
        Me.RadioTop.Location = New System.Drawing.Point(24, 32)
        Me.RadioTop.Name = "RadioTop"
        Me.RadioTop.Size = New System.Drawing.Size(120, 24)
        Me.RadioTop.TabIndex = 275
        Me.RadioTop.TabStop = True
        Me.RadioTop.Text = "Name"
        '
        'SearchForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(282, 272)
        Me.ControlBox = False
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SearchButton)
        Me.Controls.Add(Me.ValueCombo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SearchForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filter Details"
        Me.OptionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
