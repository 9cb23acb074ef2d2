Imports App.Lookup
Imports Messages

Namespace DataEntryApp
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Chart As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents ToolsMenu As System.Windows.Forms.MenuItem
    Friend WithEvents HiddenMenu As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents ExportMenu As System.Windows.Forms.MenuItem
    Friend WithEvents PeriodMenu As System.Windows.Forms.MenuItem
    Friend WithEvents ReportMenu As System.Windows.Forms.MenuItem
    Friend WithEvents MonthlyMenu As System.Windows.Forms.MenuItem
    Friend WithEvents SalesMenu As System.Windows.Forms.MenuItem
    Friend WithEvents ImportMenu As System.Windows.Forms.MenuItem
    Friend WithEvents StatsMenu As System.Windows.Forms.MenuItem
    Friend WithEvents ExportItem As System.Windows.Forms.MenuItem
    Friend WithEvents HistoryMenu As System.Windows.Forms.MenuItem
    Friend WithEvents DetailMenu As System.Windows.Forms.MenuItem
    Friend WithEvents ExitMenu As System.Windows.Forms.MenuItem
    Friend WithEvents ExitItem As System.Windows.Forms.MenuItem
    Friend WithEvents PrintMenu As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.MainMenu = New System.Windows.Forms.MainMenu
        Me.PeriodMenu = New System.Windows.Forms.MenuItem
        Me.MonthlyMenu = New System.Windows.Forms.MenuItem
        Me.SalesMenu = New System.Windows.Forms.MenuItem
        Me.ExportItem = New System.Windows.Forms.MenuItem
        Me.HistoryMenu = New System.Windows.Forms.MenuItem
        Me.ImportMenu = New System.Windows.Forms.MenuItem
        Me.ReportMenu = New System.Windows.Forms.MenuItem
        Me.ExportMenu = New System.Windows.Forms.MenuItem
        Me.PrintMenu = New System.Windows.Forms.MenuItem
        Me.ToolsMenu = New System.Windows.Forms.MenuItem
        Me.StatsMenu = New System.Windows.Forms.MenuItem
        Me.DetailMenu = New System.Windows.Forms.MenuItem
        Me.HiddenMenu = New System.Windows.Forms.MenuItem
        Me.ExitMenu = New System.Windows.Forms.MenuItem
        Me.ExitItem = New System.Windows.Forms.MenuItem
        Me.Chart = New SoftwareFX.ChartFX.Lite.Chart
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PeriodMenu})
        '
        'PeriodMenu
        '
        Me.PeriodMenu.Index = 0
        Me.PeriodMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MonthlyMenu, Me.ToolsMenu, Me.HiddenMenu, Me.ExitMenu})
        Me.PeriodMenu.Text = LookupTables.GetString(393195654)
        '
        'MonthlyMenu
        '
        Me.MonthlyMenu.Index = 0
        Me.MonthlyMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SalesMenu, Me.ExportItem, Me.HistoryMenu, Me.ImportMenu, Me.ReportMenu, Me.ExportMenu, Me.PrintMenu})
        Me.MonthlyMenu.Text = LookupTables3.GetString(393195770)
        '
        'SalesMenu
        '
        Me.SalesMenu.Index = 0
        Me.SalesMenu.Text = LookupTables5.GetString(393195770)
        '
        'ExportItem
        '
        Me.ExportItem.Index = 1
        Me.ExportItem.Text = LookupTables2.GetText(393195654)
        '
        'HistoryMenu
        '
        Me.HistoryMenu.Index = 2
        Me.HistoryMenu.Text = LookupTables6.GetString(393195675)
        '
        'ImportMenu
        '
        Me.ImportMenu.Index = 3
        Me.ImportMenu.Text = LookupTables7.GetString(393195696)
        '
        'ReportMenu
        '
        Me.ReportMenu.Index = 4
        Me.ReportMenu.Text = LookupTables3.GetString(393195769)
        Me.ReportMenu.Visible = False
        '
        'ExportMenu
        '
        Me.ExportMenu.Index = 5
        Me.ExportMenu.Text = LookupTables3.GetString(393195768)
        Me.ExportMenu.Visible = False
        '
        'PrintMenu
        '
        Me.PrintMenu.Index = 6
        Me.PrintMenu.Text = LookupTables3.GetString(393195775)
        Me.PrintMenu.Visible = False
        '
        'ToolsMenu
        '
        Me.ToolsMenu.Index = 1
        Me.ToolsMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.StatsMenu})
        Me.ToolsMenu.Text = Lexicon.GetString(393195662)
        '
        'StatsMenu
        '
        Me.StatsMenu.Index = 0
        Me.StatsMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.DetailMenu})
        Me.StatsMenu.Text = LookupTables6.GetString(393195674)
        '
        'DetailMenu
        '
        Me.DetailMenu.Index = 0
        Me.DetailMenu.Text = LookupTables7.GetString(393195703)
        '
        'HiddenMenu
        '
        Me.HiddenMenu.Index = 2
        Me.HiddenMenu.Text = LookupTables3.GetString(393195774)
        Me.HiddenMenu.Visible = False
        '
        'ExitMenu
        '
        Me.ExitMenu.Index = 3
        Me.ExitMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ExitItem})
        Me.ExitMenu.Text = Lexicon.GetString(393195661)
        '
        'ExitItem
        '
        Me.ExitItem.Index = 0
        Me.ExitItem.Text = StringTables.GetString(1577519135)
        '
        'Chart
        '
        Me.Chart.Chart3D = True
        Me.Chart.LegendBox = True
        Me.Chart.Location = New System.Drawing.Point(16, 8)
        Me.Chart.Name = "Chart1"
        Me.Chart.SerLegBox = True
        Me.Chart.Size = New System.Drawing.Size(992, 672)
        Me.Chart.TabIndex = 47
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(1018, 727)
        Me.Controls.Add(Me.Chart)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu
        Me.MinimizeBox = False
        Me.Name = LookupTables.GetString(393195654)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Collections Reports"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
