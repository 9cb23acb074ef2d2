Imports App.Lookup
Imports Messages

Namespace DataEntryApp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm2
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
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SecondOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SubCategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ProductComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RecordsGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents ProgressIndicator As System.Windows.Forms.ProgressBar
    Friend WithEvents CurrentBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents OpenEditButton As System.Windows.Forms.Button
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
    Friend WithEvents FireBox As System.Windows.Forms.TextBox
    Friend WithEvents LoadTimer As System.Windows.Forms.Timer
    Friend WithEvents BlendBackgroundPanel As VbPowerPack.BlendPanel
    Friend WithEvents ImageActionButton As VbPowerPack.ImageButton
    Friend WithEvents ReloadButton As System.Windows.Forms.Button
    Friend WithEvents ProgressTimer As System.Windows.Forms.Timer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm2))
        Me.ImageActionButton = New VbPowerPack.ImageButton
        Me.BlendBackgroundPanel = New VbPowerPack.BlendPanel
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.CurrentBalanceBox = New System.Windows.Forms.TextBox
        Me.HintLabel = New System.Windows.Forms.Label
        Me.CalculateButton = New System.Windows.Forms.Button
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.ProgressIndicator = New System.Windows.Forms.ProgressBar
        Me.FireBox = New System.Windows.Forms.TextBox
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.OpenEditButton = New System.Windows.Forms.Button
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.SecondOptionRadio = New System.Windows.Forms.RadioButton
        Me.FirstOptionRadio = New System.Windows.Forms.RadioButton
        Me.ReloadButton = New System.Windows.Forms.Button
        Me.SubCategoryComboBox = New System.Windows.Forms.ComboBox
        Me.ProductComboBox = New System.Windows.Forms.ComboBox
        Me.CategoryComboBox = New System.Windows.Forms.ComboBox
        Me.RecordsGrid = New System.Windows.Forms.DataGrid
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BlendBackgroundPanel.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.RecordsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageActionButton
        '
        Me.ImageActionButton.BackColor = System.Drawing.Color.Transparent
        Me.ImageActionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageActionButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageActionButton.HoverImage = CType(resources.GetObject(LookupTables3.GetString(393197360)), System.Drawing.Image)
        Me.ImageActionButton.Location = New System.Drawing.Point(728, 24)
        Me.ImageActionButton.Name = LookupTables7.GetString(393197372)
        Me.ImageActionButton.NormalImage = CType(resources.GetObject(LookupTables4.GetString(393197365)), System.Drawing.Image)
        Me.ImageActionButton.PressedImage = CType(resources.GetObject(LookupTables2.GetString(393197360)), System.Drawing.Image)
        Me.ImageActionButton.Size = New System.Drawing.Size(100, 32)
        Me.ImageActionButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageActionButton.TabIndex = 38
        Me.ImageActionButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BlendBackgroundPanel
        '
        Me.BlendBackgroundPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SteelBlue, System.Drawing.SystemColors.Window)
        Me.BlendBackgroundPanel.Controls.Add(Me.ContentPanel)
        Me.BlendBackgroundPanel.Controls.Add(Me.CurrentBalanceBox)
        Me.BlendBackgroundPanel.Controls.Add(Me.HintLabel)
        Me.BlendBackgroundPanel.Controls.Add(Me.CalculateButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.IdBox)
        Me.BlendBackgroundPanel.Controls.Add(Me.ProgressIndicator)
        Me.BlendBackgroundPanel.Controls.Add(Me.FireBox)
        Me.BlendBackgroundPanel.Controls.Add(Me.MessageLabel)
        Me.BlendBackgroundPanel.Controls.Add(Me.TitleLabel)
        Me.BlendBackgroundPanel.Controls.Add(Me.DeleteButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.OpenEditButton)
        Me.BlendBackgroundPanel.Controls.Add(Me.OptionsGroup)
        Me.BlendBackgroundPanel.Controls.Add(Me.RecordsGrid)
        Me.BlendBackgroundPanel.Controls.Add(Me.ImageActionButton)
        Me.BlendBackgroundPanel.Location = New System.Drawing.Point(0, 0)
        Me.BlendBackgroundPanel.Name = LookupTables7.GetString(393197036)
        Me.BlendBackgroundPanel.Size = New System.Drawing.Size(848, 752)
        Me.BlendBackgroundPanel.TabIndex = 39
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.ContentPanel.Location = New System.Drawing.Point(472, 704)
        Me.ContentPanel.Name = LookupTables.GetString(393197427)
        Me.ContentPanel.Size = New System.Drawing.Size(328, 40)
        Me.ContentPanel.TabIndex = 54
        '
        'CurrentBalanceBox
        '
        Me.CurrentBalanceBox.Location = New System.Drawing.Point(664, 712)
        Me.CurrentBalanceBox.Name = LookupTables4.GetString(393197057)
        Me.CurrentBalanceBox.Size = New System.Drawing.Size(72, 20)
        Me.CurrentBalanceBox.TabIndex = 53
        Me.CurrentBalanceBox.Text = StringTables.GetString(1577521140)
        '
        'HintLabel
        '
        Me.HintLabel.BackColor = System.Drawing.Color.Transparent
        Me.HintLabel.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel.Location = New System.Drawing.Point(584, 656)
        Me.HintLabel.Name = StringTables.GetString(1577520859)
        Me.HintLabel.Size = New System.Drawing.Size(248, 24)
        Me.HintLabel.TabIndex = 52
        Me.HintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalculateButton
        '
        Me.CalculateButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalculateButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalculateButton.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.Location = New System.Drawing.Point(632, 584)
        Me.CalculateButton.Name = StringTables.GetString(1577520987)
        Me.CalculateButton.Size = New System.Drawing.Size(160, 40)
        Me.CalculateButton.TabIndex = 51
        Me.CalculateButton.Text = LookupTables2.GetString(393195739)
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(616, 712)
        Me.IdBox.Name = StringTables.GetString(1577521117)
        Me.IdBox.Size = New System.Drawing.Size(32, 20)
        Me.IdBox.TabIndex = 50
        Me.IdBox.Text = Lexicon.GetString(393197374)
        '
        'ProgressIndicator
        '
        Me.ProgressIndicator.Location = New System.Drawing.Point(584, 536)
        Me.ProgressIndicator.Name = LookupTables5.GetString(393197545)
        Me.ProgressIndicator.Size = New System.Drawing.Size(248, 24)
        Me.ProgressIndicator.TabIndex = 49
        '
        'FireBox
        '
        Me.FireBox.Location = New System.Drawing.Point(520, 712)
        Me.FireBox.Name = LookupTables7.GetString(393195676)
        Me.FireBox.Size = New System.Drawing.Size(80, 20)
        Me.FireBox.TabIndex = 48
        Me.FireBox.Text = LookupTables6.GetString(393197354)
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.Red
        Me.MessageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessageLabel.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(168, 288)
        Me.MessageLabel.Name = LookupTables2.GetString(393197438)
        Me.MessageLabel.Size = New System.Drawing.Size(272, 144)
        Me.MessageLabel.TabIndex = 47
        Me.MessageLabel.Text = LookupTables6.GetString(393195768)
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MessageLabel.Visible = False
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(592, 344)
        Me.TitleLabel.Name = LookupTables4.GetString(393197485)
        Me.TitleLabel.Size = New System.Drawing.Size(224, 32)
        Me.TitleLabel.TabIndex = 46
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.Fuchsia
        Me.DeleteButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteButton.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Location = New System.Drawing.Point(632, 464)
        Me.DeleteButton.Name = LookupTables4.GetString(393197092)
        Me.DeleteButton.Size = New System.Drawing.Size(160, 40)
        Me.DeleteButton.TabIndex = 45
        Me.DeleteButton.Text = LookupTables6.GetString(393197109)
        '
        'OpenEditButton
        '
        Me.OpenEditButton.BackColor = System.Drawing.Color.LimeGreen
        Me.OpenEditButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenEditButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OpenEditButton.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenEditButton.Location = New System.Drawing.Point(632, 400)
        Me.OpenEditButton.Name = LookupTables7.GetString(393197370)
        Me.OpenEditButton.Size = New System.Drawing.Size(160, 40)
        Me.OpenEditButton.TabIndex = 41
        Me.OpenEditButton.Text = StringTable.GetString(393195656)
        '
        'OptionsGroup
        '
        Me.OptionsGroup.BackColor = System.Drawing.Color.Transparent
        Me.OptionsGroup.Controls.Add(Me.SecondOptionRadio)
        Me.OptionsGroup.Controls.Add(Me.FirstOptionRadio)
        Me.OptionsGroup.Controls.Add(Me.ReloadButton)
        Me.OptionsGroup.Controls.Add(Me.SubCategoryComboBox)
        Me.OptionsGroup.Controls.Add(Me.ProductComboBox)
        Me.OptionsGroup.Controls.Add(Me.CategoryComboBox)
        Me.OptionsGroup.Location = New System.Drawing.Point(584, 72)
        Me.OptionsGroup.Name = StringTable.GetString(393197429)
        Me.OptionsGroup.Size = New System.Drawing.Size(248, 256)
        Me.OptionsGroup.TabIndex = 40
        Me.OptionsGroup.TabStop = False
        '
        'SecondOptionRadio
        '
        Me.SecondOptionRadio.Location = New System.Drawing.Point(16, 120)
        Me.SecondOptionRadio.Name = LookupTables3.GetString(393197498)
        Me.SecondOptionRadio.Size = New System.Drawing.Size(216, 24)
        Me.SecondOptionRadio.TabIndex = 45
        Me.SecondOptionRadio.Text = LookupTables.GetString(393195745)
        '
        'FirstOptionRadio
        '
        Me.FirstOptionRadio.Checked = True
        Me.FirstOptionRadio.Location = New System.Drawing.Point(16, 48)
        Me.FirstOptionRadio.Name = LookupTables2.GetString(393195759)
        Me.FirstOptionRadio.Size = New System.Drawing.Size(216, 16)
        Me.FirstOptionRadio.TabIndex = 44
        Me.FirstOptionRadio.TabStop = True
        Me.FirstOptionRadio.Text = Lexicon.GetString(393195751)
        '
        'ReloadButton
        '
        Me.ReloadButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReloadButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReloadButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ReloadButton.Font = New System.Drawing.Font(Lexicon.GetString(393197373), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReloadButton.Location = New System.Drawing.Point(64, 216)
        Me.ReloadButton.Name = LookupTables5.GetString(393197389)
        Me.ReloadButton.Size = New System.Drawing.Size(120, 32)
        Me.ReloadButton.TabIndex = 43
        Me.ReloadButton.Text = LookupTables3.GetString(393195743)
        '
        'SubCategoryComboBox
        '
        Me.SubCategoryComboBox.Enabled = False
        Me.SubCategoryComboBox.Location = New System.Drawing.Point(8, 184)
        Me.SubCategoryComboBox.Name = Lexicon.GetString(393195750)
        Me.SubCategoryComboBox.Size = New System.Drawing.Size(232, 21)
        Me.SubCategoryComboBox.TabIndex = 40
        '
        'ProductComboBox
        '
        Me.ProductComboBox.Enabled = False
        Me.ProductComboBox.Location = New System.Drawing.Point(8, 160)
        Me.ProductComboBox.Name = LookupTables.GetString(393196061)
        Me.ProductComboBox.Size = New System.Drawing.Size(232, 21)
        Me.ProductComboBox.TabIndex = 39
        '
        'CategoryComboBox
        '
        Me.CategoryComboBox.Location = New System.Drawing.Point(8, 80)
        Me.CategoryComboBox.Name = LookupTables7.GetString(393197008)
        Me.CategoryComboBox.Size = New System.Drawing.Size(232, 21)
        Me.CategoryComboBox.TabIndex = 38
        '
        'RecordsGrid
        '
        Me.RecordsGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.RecordsGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecordsGrid.CaptionBackColor = System.Drawing.Color.Black
        Me.RecordsGrid.CaptionFont = New System.Drawing.Font(StringTables.GetString(1577521108), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordsGrid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.RecordsGrid.CaptionText = LookupTables2.GetString(393195738)
        Me.RecordsGrid.DataMember = LookupTables7.GetString(393197369)
        Me.RecordsGrid.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.RecordsGrid.Location = New System.Drawing.Point(24, 64)
        Me.RecordsGrid.Name = LookupTables2.GetString(393195737)
        Me.RecordsGrid.ReadOnly = True
        Me.RecordsGrid.Size = New System.Drawing.Size(528, 624)
        Me.RecordsGrid.TabIndex = 39
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 200
        '
        'ProgressTimer
        '
        Me.ProgressTimer.Interval = 4000
        '
        'MainForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(846, 744)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendBackgroundPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(180, 28)
        Me.Name = LookupTables2.GetString(393195736)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BlendBackgroundPanel.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        CType(Me.RecordsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
