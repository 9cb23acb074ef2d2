Namespace PortfolioApp
Partial Class PortfolioForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PortfolioForm))
        Me.MainGrid = New System.Windows.Forms.DataGrid
        Me.DetailGrid = New System.Windows.Forms.DataGrid
        Me.ReportGrid = New System.Windows.Forms.DataGrid
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.ExportButton = New System.Windows.Forms.Button
        Me.AddButton = New System.Windows.Forms.Button
        Me.ViewButton = New System.Windows.Forms.Button
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.FilterGroup = New System.Windows.Forms.GroupBox
        Me.RemoveButton = New System.Windows.Forms.Button
        Me.MultipleBox = New System.Windows.Forms.TextBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.SearchButton = New System.Windows.Forms.Button
        Me.AssignedBox = New System.Windows.Forms.TextBox
        Me.CollectorNameBox = New System.Windows.Forms.TextBox
        Me.ManagerNameBox = New System.Windows.Forms.TextBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.PortfolioBox = New System.Windows.Forms.TextBox
        Me.FireBox = New System.Windows.Forms.TextBox
        Me.AccountCollectorBox = New System.Windows.Forms.TextBox
        Me.AccountAssignedBox = New System.Windows.Forms.TextBox
        Me.AccountManagerBox = New System.Windows.Forms.TextBox
        Me.AccountIdBox = New System.Windows.Forms.TextBox
        Me.ExitButton = New VbPowerPack.ImageButton
        Me.ClientBox = New System.Windows.Forms.TextBox
        Me.DetailPanel = New System.Windows.Forms.Panel
        Me.TitleBox = New System.Windows.Forms.TextBox
        Me.NewButton = New System.Windows.Forms.Button
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.ActiveCheck = New System.Windows.Forms.CheckBox
        Me.AssignedRadio = New System.Windows.Forms.RadioButton
        Me.CollectorRadio = New System.Windows.Forms.RadioButton
        Me.StatusCombo = New System.Windows.Forms.ComboBox
        Me.ResultPanel = New System.Windows.Forms.Panel
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.SearchTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AllRadio = New System.Windows.Forms.RadioButton
        Me.ClientButton = New System.Windows.Forms.Button
        Me.DebtButton = New System.Windows.Forms.Button
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup.SuspendLayout()
        Me.FilterGroup.SuspendLayout()
        Me.ResultPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainGrid
        '
        Me.MainGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.MainGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainGrid.CaptionBackColor = System.Drawing.Color.Black
        Me.MainGrid.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainGrid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.MainGrid.CaptionText = "COLLECTIONS"
        Me.MainGrid.DataMember = ""
        Me.MainGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.MainGrid.Location = New System.Drawing.Point(8, 16)
        Me.MainGrid.Name = "MainGrid"
        Me.MainGrid.ReadOnly = True
        Me.MainGrid.Size = New System.Drawing.Size(376, 368)
        Me.MainGrid.TabIndex = 0
        Me.MainGrid.TabStop = False
        '
        'DetailGrid
        '
        Me.DetailGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DetailGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailGrid.CaptionBackColor = System.Drawing.Color.Black
        Me.DetailGrid.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailGrid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.DetailGrid.CaptionText = "PORTFOLIOS"
        Me.DetailGrid.DataMember = ""
        Me.DetailGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DetailGrid.Location = New System.Drawing.Point(8, 384)
        Me.DetailGrid.Name = "DetailGrid"
        Me.DetailGrid.Size = New System.Drawing.Size(376, 288)
        Me.DetailGrid.TabIndex = 1
        Me.DetailGrid.TabStop = False
        '
        'ReportGrid
        '
        Me.ReportGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ReportGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReportGrid.CaptionBackColor = System.Drawing.Color.Black
        Me.ReportGrid.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportGrid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.ReportGrid.CaptionText = "ACCOUNTS"
        Me.ReportGrid.DataMember = ""
        Me.ReportGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ReportGrid.Location = New System.Drawing.Point(384, 240)
        Me.ReportGrid.Name = "ReportGrid"
        Me.ReportGrid.ReadOnly = True
        Me.ReportGrid.Size = New System.Drawing.Size(632, 464)
        Me.ReportGrid.TabIndex = 2
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.ExportButton)
        Me.OptionsGroup.Controls.Add(Me.AddButton)
        Me.OptionsGroup.Controls.Add(Me.ViewButton)
        Me.OptionsGroup.Controls.Add(Me.DeleteButton)
        Me.OptionsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroup.Location = New System.Drawing.Point(400, 8)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(200, 200)
        Me.OptionsGroup.TabIndex = 31
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "SIGN ON"
        '
        'ExportButton
        '
        Me.ExportButton.BackColor = System.Drawing.Color.Lime
        Me.ExportButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExportButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExportButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Location = New System.Drawing.Point(16, 160)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(168, 32)
        Me.ExportButton.TabIndex = 3
        Me.ExportButton.Text = "ASSIGN TOOLS"
        '
        'AddButton
        '
        Me.AddButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.AddButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.Location = New System.Drawing.Point(16, 112)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(168, 40)
        Me.AddButton.TabIndex = 2
        Me.AddButton.Text = "ACCOUNTS"
        '
        'ViewButton
        '
        Me.ViewButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ViewButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ViewButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewButton.Location = New System.Drawing.Point(16, 72)
        Me.ViewButton.Name = "ViewButton"
        Me.ViewButton.Size = New System.Drawing.Size(168, 32)
        Me.ViewButton.TabIndex = 1
        Me.ViewButton.Text = "PORTFOLIOS"
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.White
        Me.DeleteButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Location = New System.Drawing.Point(16, 32)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(168, 32)
        Me.DeleteButton.TabIndex = 0
        Me.DeleteButton.Text = "COLLECTIONS"
        '
        'FilterGroup
        '
        Me.FilterGroup.Controls.Add(Me.RemoveButton)
        Me.FilterGroup.Controls.Add(Me.MultipleBox)
        Me.FilterGroup.Controls.Add(Me.SaveButton)
        Me.FilterGroup.Controls.Add(Me.SearchButton)
        Me.FilterGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterGroup.Location = New System.Drawing.Point(608, 8)
        Me.FilterGroup.Name = "FilterGroup"
        Me.FilterGroup.Size = New System.Drawing.Size(208, 176)
        Me.FilterGroup.TabIndex = 32
        Me.FilterGroup.TabStop = False
        Me.FilterGroup.Text = "RECORDS"
        '
        'RemoveButton
        '
        Me.RemoveButton.BackColor = System.Drawing.Color.Red
        Me.RemoveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RemoveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveButton.ForeColor = System.Drawing.Color.White
        Me.RemoveButton.Location = New System.Drawing.Point(16, 120)
        Me.RemoveButton.Name = "RemoveButton"
        Me.RemoveButton.Size = New System.Drawing.Size(168, 40)
        Me.RemoveButton.TabIndex = 6
        Me.RemoveButton.Text = "AUDIT"
        '
        'MultipleBox
        '
        Me.MultipleBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MultipleBox.Location = New System.Drawing.Point(160, 80)
        Me.MultipleBox.Name = "MultipleBox"
        Me.MultipleBox.Size = New System.Drawing.Size(40, 23)
        Me.MultipleBox.TabIndex = 5
        Me.MultipleBox.Text = ""
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Yellow
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(16, 72)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(136, 40)
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Text = "UPDATE RECORDS"
        '
        'SearchButton
        '
        Me.SearchButton.BackColor = System.Drawing.Color.White
        Me.SearchButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SearchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Location = New System.Drawing.Point(16, 32)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(168, 32)
        Me.SearchButton.TabIndex = 3
        Me.SearchButton.Text = "GET RECORDS"
        '
        'AssignedBox
        '
        Me.AssignedBox.Location = New System.Drawing.Point(824, 16)
        Me.AssignedBox.Name = "AssignedBox"
        Me.AssignedBox.Size = New System.Drawing.Size(8, 20)
        Me.AssignedBox.TabIndex = 34
        Me.AssignedBox.Text = ""
        '
        'CollectorNameBox
        '
        Me.CollectorNameBox.Location = New System.Drawing.Point(832, 16)
        Me.CollectorNameBox.Name = "CollectorNameBox"
        Me.CollectorNameBox.Size = New System.Drawing.Size(8, 20)
        Me.CollectorNameBox.TabIndex = 35
        Me.CollectorNameBox.Text = ""
        '
        'ManagerNameBox
        '
        Me.ManagerNameBox.Location = New System.Drawing.Point(840, 16)
        Me.ManagerNameBox.Name = "ManagerNameBox"
        Me.ManagerNameBox.Size = New System.Drawing.Size(8, 20)
        Me.ManagerNameBox.TabIndex = 36
        Me.ManagerNameBox.Text = ""
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel.Location = New System.Drawing.Point(616, 192)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(200, 24)
        Me.StatusLabel.TabIndex = 37
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortfolioBox
        '
        Me.PortfolioBox.Location = New System.Drawing.Point(848, 16)
        Me.PortfolioBox.Name = "PortfolioBox"
        Me.PortfolioBox.Size = New System.Drawing.Size(8, 20)
        Me.PortfolioBox.TabIndex = 38
        Me.PortfolioBox.Text = ""
        '
        'FireBox
        '
        Me.FireBox.Location = New System.Drawing.Point(856, 16)
        Me.FireBox.Name = "FireBox"
        Me.FireBox.Size = New System.Drawing.Size(8, 20)
        Me.FireBox.TabIndex = 39
        Me.FireBox.Text = ""
        '
        'AccountCollectorBox
        '
        Me.AccountCollectorBox.Location = New System.Drawing.Point(864, 16)
        Me.AccountCollectorBox.Name = "AccountCollectorBox"
        Me.AccountCollectorBox.Size = New System.Drawing.Size(8, 20)
        Me.AccountCollectorBox.TabIndex = 40
        Me.AccountCollectorBox.Text = ""
        '
        'AccountAssignedBox
        '
        Me.AccountAssignedBox.Location = New System.Drawing.Point(872, 16)
        Me.AccountAssignedBox.Name = "AccountAssignedBox"
        Me.AccountAssignedBox.Size = New System.Drawing.Size(8, 20)
        Me.AccountAssignedBox.TabIndex = 41
        Me.AccountAssignedBox.Text = ""
        '
        'AccountManagerBox
        '
        Me.AccountManagerBox.Location = New System.Drawing.Point(880, 16)
        Me.AccountManagerBox.Name = "AccountManagerBox"
        Me.AccountManagerBox.Size = New System.Drawing.Size(8, 20)
        Me.AccountManagerBox.TabIndex = 42
        Me.AccountManagerBox.Text = ""
        '
        'AccountIdBox
        '
        Me.AccountIdBox.Location = New System.Drawing.Point(888, 16)
        Me.AccountIdBox.Name = "AccountIdBox"
        Me.AccountIdBox.Size = New System.Drawing.Size(8, 20)
        Me.AccountIdBox.TabIndex = 43
        Me.AccountIdBox.Text = ""
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ExitButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ExitButton.Location = New System.Drawing.Point(912, 8)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ExitButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ExitButton.Size = New System.Drawing.Size(100, 32)
        Me.ExitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ExitButton.TabIndex = 262
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ClientBox
        '
        Me.ClientBox.Location = New System.Drawing.Point(896, 16)
        Me.ClientBox.Name = "ClientBox"
        Me.ClientBox.Size = New System.Drawing.Size(8, 20)
        Me.ClientBox.TabIndex = 263
        Me.ClientBox.Text = ""
        '
        'DetailPanel
        '
        Me.DetailPanel.Location = New System.Drawing.Point(824, 16)
        Me.DetailPanel.Name = "DetailPanel"
        Me.DetailPanel.Size = New System.Drawing.Size(80, 24)
        Me.DetailPanel.TabIndex = 264
        '
        'TitleBox
        '
        Me.TitleBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleBox.Location = New System.Drawing.Point(824, 48)
        Me.TitleBox.Name = "TitleBox"
        Me.TitleBox.Size = New System.Drawing.Size(120, 22)
        Me.TitleBox.TabIndex = 265
        Me.TitleBox.Text = ""
        '
        'NewButton
        '
        Me.NewButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NewButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NewButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NewButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewButton.Location = New System.Drawing.Point(952, 48)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(56, 24)
        Me.NewButton.TabIndex = 266
        Me.NewButton.Text = "FIND"
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(824, 72)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(128, 16)
        Me.HeaderLabel.TabIndex = 267
        Me.HeaderLabel.Text = "PORTFOLIO NAME"
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActiveCheck
        '
        Me.ActiveCheck.Location = New System.Drawing.Point(824, 184)
        Me.ActiveCheck.Name = "ActiveCheck"
        Me.ActiveCheck.Size = New System.Drawing.Size(176, 24)
        Me.ActiveCheck.TabIndex = 268
        Me.ActiveCheck.Text = "ADVANCED SEARCH"
        '
        'AssignedRadio
        '
        Me.AssignedRadio.Checked = True
        Me.AssignedRadio.Location = New System.Drawing.Point(824, 96)
        Me.AssignedRadio.Name = "AssignedRadio"
        Me.AssignedRadio.Size = New System.Drawing.Size(120, 24)
        Me.AssignedRadio.TabIndex = 269
        Me.AssignedRadio.TabStop = True
        Me.AssignedRadio.Text = "ACCOUNTS"
        '
        'CollectorRadio
        '
        Me.CollectorRadio.Location = New System.Drawing.Point(824, 120)
        Me.CollectorRadio.Name = "CollectorRadio"
        Me.CollectorRadio.Size = New System.Drawing.Size(120, 24)
        Me.CollectorRadio.TabIndex = 270
        Me.CollectorRadio.Text = "PORTFOLIOS"
        '
        'StatusCombo
        '
        Me.StatusCombo.Enabled = False
        Me.StatusCombo.Items.AddRange(New Object() {"STARTS WITH", "CONTAINS"})
        Me.StatusCombo.Location = New System.Drawing.Point(824, 208)
        Me.StatusCombo.Name = "StatusCombo"
        Me.StatusCombo.Size = New System.Drawing.Size(184, 21)
        Me.StatusCombo.TabIndex = 271
        '
        'ResultPanel
        '
        Me.ResultPanel.BackColor = System.Drawing.Color.Lime
        Me.ResultPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultPanel.Controls.Add(Me.MessageLabel)
        Me.ResultPanel.Location = New System.Drawing.Point(392, 432)
        Me.ResultPanel.Name = "ResultPanel"
        Me.ResultPanel.Size = New System.Drawing.Size(616, 64)
        Me.ResultPanel.TabIndex = 272
        Me.ResultPanel.Visible = False
        '
        'MessageLabel
        '
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(8, 24)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(600, 24)
        Me.MessageLabel.TabIndex = 0
        Me.MessageLabel.Text = "LOADING RECORDS, PLEASE WAIT"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchTimer
        '
        Me.SearchTimer.Interval = 2000
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 2000
        '
        'AllRadio
        '
        Me.AllRadio.Location = New System.Drawing.Point(824, 144)
        Me.AllRadio.Name = "AllRadio"
        Me.AllRadio.TabIndex = 273
        Me.AllRadio.Text = "EXPORT"
        '
        'ClientButton, DebtButton: the client and debt edit windows of ClientManagement, for the
        'portfolio row chosen in DetailGrid (ClientBox, PortfolioBox), under that grid
        '
        Me.ClientButton.Location = New System.Drawing.Point(8, 676)
        Me.ClientButton.Name = "ClientButton"
        Me.ClientButton.Size = New System.Drawing.Size(184, 24)
        Me.ClientButton.TabIndex = 274
        Me.ClientButton.Text = "EDIT CLIENT INFORMATION"
        Me.DebtButton.Location = New System.Drawing.Point(200, 676)
        Me.DebtButton.Name = "DebtButton"
        Me.DebtButton.Size = New System.Drawing.Size(184, 24)
        Me.DebtButton.TabIndex = 275
        Me.DebtButton.Text = App.Lookup.LookupTables6.GetString(393195701)
        '
        'PortfolioForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.ControlBox = False
        Me.Controls.Add(Me.DebtButton)
        Me.Controls.Add(Me.ClientButton)
        Me.Controls.Add(Me.AllRadio)
        Me.Controls.Add(Me.ResultPanel)
        Me.Controls.Add(Me.StatusCombo)
        Me.Controls.Add(Me.CollectorRadio)
        Me.Controls.Add(Me.AssignedRadio)
        Me.Controls.Add(Me.ActiveCheck)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.NewButton)
        Me.Controls.Add(Me.TitleBox)
        Me.Controls.Add(Me.DetailPanel)
        Me.Controls.Add(Me.ClientBox)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.AccountIdBox)
        Me.Controls.Add(Me.AccountManagerBox)
        Me.Controls.Add(Me.AccountAssignedBox)
        Me.Controls.Add(Me.AccountCollectorBox)
        Me.Controls.Add(Me.FireBox)
        Me.Controls.Add(Me.PortfolioBox)
        Me.Controls.Add(Me.ManagerNameBox)
        Me.Controls.Add(Me.CollectorNameBox)
        Me.Controls.Add(Me.AssignedBox)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.FilterGroup)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.ReportGrid)
        Me.Controls.Add(Me.DetailGrid)
        Me.Controls.Add(Me.MainGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "PortfolioForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PORTFOLIOS"
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        Me.FilterGroup.ResumeLayout(False)
        Me.ResultPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents AllRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ReportGrid As System.Windows.Forms.DataGrid
    Friend WithEvents StatusCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PortfolioBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents MainGrid As System.Windows.Forms.DataGrid
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ResultPanel As System.Windows.Forms.Panel
    Friend WithEvents AssignedBox As System.Windows.Forms.TextBox
    Friend WithEvents CollectorNameBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailGrid As System.Windows.Forms.DataGrid
    Friend WithEvents ClientBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NewButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents AssignedRadio As System.Windows.Forms.RadioButton
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents CollectorRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SearchTimer As System.Windows.Forms.Timer
    Friend WithEvents ActiveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents MultipleBox As System.Windows.Forms.TextBox
    Friend WithEvents FireBox As System.Windows.Forms.TextBox
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents AccountCollectorBox As System.Windows.Forms.TextBox
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents AccountAssignedBox As System.Windows.Forms.TextBox
    Friend WithEvents ExitButton As VbPowerPack.ImageButton
    Friend WithEvents AccountManagerBox As System.Windows.Forms.TextBox
    Friend WithEvents ViewButton As System.Windows.Forms.Button
    Friend WithEvents AccountIdBox As System.Windows.Forms.TextBox
    Friend WithEvents ManagerNameBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientButton As System.Windows.Forms.Button
    Friend WithEvents DebtButton As System.Windows.Forms.Button
End Class
End Namespace
