Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ActiveButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents FocusedButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents HoverButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PrintButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ZoomButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents NextButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviousButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SaveButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ExportButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents MailButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SearchButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PageSetupButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents FirstPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents LastPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ZoomInButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ZoomOutButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents DetailsPage As System.Windows.Forms.TabPage
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ItemList As System.Windows.Forms.ListBox
    Friend WithEvents ReportTab As System.Windows.Forms.TabPage
    Friend WithEvents ChartPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents PathBox As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox As System.Windows.Forms.TextBox
    Friend WithEvents LoadProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGrid
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelButton2 As System.Windows.Forms.Button
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents ItemList2 As System.Windows.Forms.ListBox
    Friend WithEvents SummaryPage As System.Windows.Forms.TabPage
    Friend WithEvents FileList As System.Windows.Forms.ListBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents ContentsPage As System.Windows.Forms.TabPage
    Friend WithEvents SelectionList As System.Windows.Forms.ListBox
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ReportView As C1.Win.C1Report.C1Report
    Friend WithEvents PrintReport As C1.Win.C1Report.C1Report
    Friend WithEvents ExportReport As C1.Win.C1Report.C1Report
    Friend WithEvents PreviewReport As C1.Win.C1Report.C1Report
    Friend WithEvents SourceReport As C1.Win.C1Report.C1Report
    Friend WithEvents ThumbnailReport As C1.Win.C1Report.C1Report
    Friend WithEvents MainReport As C1.Win.C1Report.C1Report
    Friend WithEvents SummaryReport As C1.Win.C1Report.C1Report
    Friend WithEvents DetailReport As C1.Win.C1Report.C1Report
    Friend WithEvents ChartReport As C1.Win.C1Report.C1Report
    Friend WithEvents TotalsReport As C1.Win.C1Report.C1Report
    Friend WithEvents FooterReport As C1.Win.C1Report.C1Report
    Friend WithEvents PreviewReport2 As C1.Win.C1Report.C1Report
    Friend WithEvents PrintReport2 As C1.Win.C1Report.C1Report
    Friend WithEvents ExportReport2 As C1.Win.C1Report.C1Report
    Friend WithEvents ArchiveReport As C1.Win.C1Report.C1Report
    Friend WithEvents BackupReport As C1.Win.C1Report.C1Report
    Friend WithEvents HistoryReport As C1.Win.C1Report.C1Report
    Friend WithEvents DraftReport As C1.Win.C1Report.C1Report
    Friend WithEvents ReviewReport As C1.Win.C1Report.C1Report
    Friend WithEvents AuditReport As C1.Win.C1Report.C1Report
    Friend WithEvents NoticeReport As C1.Win.C1Report.C1Report
    Friend WithEvents SignatureReport As C1.Win.C1Report.C1Report
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents OverviewReport As C1.Win.C1Report.C1Report
    Friend WithEvents AppendixReport As C1.Win.C1Report.C1Report
    Friend WithEvents RecapReport As C1.Win.C1Report.C1Report
    Friend WithEvents ListingReport As C1.Win.C1Report.C1Report
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents NotesReport As C1.Win.C1Report.C1Report

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReportForm))
        Me.PrintPreview = New C1.Win.C1PrintPreview.C1PrintPreview
        Me.PreviewButton1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton2 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton3 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton4 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton5 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton6 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton7 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton8 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton9 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton10 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton11 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton12 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton13 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton14 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton15 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton16 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewButton17 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ActiveButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.FocusedButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.HoverButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PrintButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ZoomButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.NextButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviousButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SaveButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ExportButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.MailButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SearchButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PageSetupButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.FirstPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.LastPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ZoomInButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ZoomOutButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.DetailsPage = New System.Windows.Forms.TabPage
        Me.CloseButton = New System.Windows.Forms.Button
        Me.ItemList = New System.Windows.Forms.ListBox
        Me.ReportTab = New System.Windows.Forms.TabPage
        Me.ChartPanel = New System.Windows.Forms.Panel
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.PathBox = New System.Windows.Forms.TextBox
        Me.FilterBox = New System.Windows.Forms.TextBox
        Me.LoadProgress = New System.Windows.Forms.ProgressBar
        Me.ResultGrid = New System.Windows.Forms.DataGrid
        Me.SearchBox = New System.Windows.Forms.TextBox
        Me.CancelButton2 = New System.Windows.Forms.Button
        Me.RunButton = New System.Windows.Forms.Button
        Me.ItemList2 = New System.Windows.Forms.ListBox
        Me.SummaryPage = New System.Windows.Forms.TabPage
        Me.FileList = New System.Windows.Forms.ListBox
        Me.OkButton = New System.Windows.Forms.Button
        Me.ContentsPage = New System.Windows.Forms.TabPage
        Me.SelectionList = New System.Windows.Forms.ListBox
        Me.CancelButton = New System.Windows.Forms.Button
        Me.ReportView = New C1.Win.C1Report.C1Report
        Me.PrintReport = New C1.Win.C1Report.C1Report
        Me.ExportReport = New C1.Win.C1Report.C1Report
        Me.PreviewReport = New C1.Win.C1Report.C1Report
        Me.SourceReport = New C1.Win.C1Report.C1Report
        Me.ThumbnailReport = New C1.Win.C1Report.C1Report
        Me.MainReport = New C1.Win.C1Report.C1Report
        Me.SummaryReport = New C1.Win.C1Report.C1Report
        Me.DetailReport = New C1.Win.C1Report.C1Report
        Me.ChartReport = New C1.Win.C1Report.C1Report
        Me.TotalsReport = New C1.Win.C1Report.C1Report
        Me.FooterReport = New C1.Win.C1Report.C1Report
        Me.PreviewReport2 = New C1.Win.C1Report.C1Report
        Me.PrintReport2 = New C1.Win.C1Report.C1Report
        Me.ExportReport2 = New C1.Win.C1Report.C1Report
        Me.ArchiveReport = New C1.Win.C1Report.C1Report
        Me.BackupReport = New C1.Win.C1Report.C1Report
        Me.HistoryReport = New C1.Win.C1Report.C1Report
        Me.DraftReport = New C1.Win.C1Report.C1Report
        Me.ReviewReport = New C1.Win.C1Report.C1Report
        Me.AuditReport = New C1.Win.C1Report.C1Report
        Me.NoticeReport = New C1.Win.C1Report.C1Report
        Me.SignatureReport = New C1.Win.C1Report.C1Report
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.OverviewReport = New C1.Win.C1Report.C1Report
        Me.AppendixReport = New C1.Win.C1Report.C1Report
        Me.RecapReport = New C1.Win.C1Report.C1Report
        Me.ListingReport = New C1.Win.C1Report.C1Report
        Me.StatusLabel2 = New System.Windows.Forms.Label
        Me.NotesReport = New C1.Win.C1Report.C1Report
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.Collector5 = New C1.Win.C1Report.C1Report
        Me.Collector6 = New C1.Win.C1Report.C1Report
        Me.Collector7 = New C1.Win.C1Report.C1Report
        Me.Collector8 = New C1.Win.C1Report.C1Report
        Me.Accounts9 = New C1.Win.C1Report.C1Report
        Me.MiscStatusOpen = New C1.Win.C1Report.C1Report
        Me.MiscStatusClosed = New C1.Win.C1Report.C1Report
        CType(Me.PrintPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.DetailsPage.SuspendLayout()
        Me.ReportTab.SuspendLayout()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SummaryPage.SuspendLayout()
        Me.ContentsPage.SuspendLayout()
        CType(Me.ReportView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExportReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreviewReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalsReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreviewReport2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintReport2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExportReport2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArchiveReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackupReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DraftReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReviewReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoticeReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignatureReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverviewReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppendixReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecapReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListingReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotesReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Collector5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Collector6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Collector7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Collector8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Accounts9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiscStatusOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiscStatusClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreview
        '
        Me.PrintPreview.C1DPageSettings = "color:True;landscape:False;margins:100,100,100,100;paperkind:Letter"
        Me.PrintPreview.Location = New System.Drawing.Point(0, 0)
        Me.PrintPreview.Name = "PrintPreview"
        Me.PrintPreview.NavigationBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.NavigationBar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.NavigationBar.OutlineView.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.NavigationBar.OutlineView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.NavigationBar.OutlineView.Indent = 19
        Me.PrintPreview.NavigationBar.OutlineView.ItemHeight = 16
        Me.PrintPreview.NavigationBar.OutlineView.TabIndex = 0
        Me.PrintPreview.NavigationBar.OutlineView.Visible = False
        Me.PrintPreview.NavigationBar.Padding = New System.Drawing.Point(6, 3)
        Me.PrintPreview.NavigationBar.TabIndex = 2
        Me.PrintPreview.NavigationBar.ThumbnailsView.AutoArrange = True
        Me.PrintPreview.NavigationBar.ThumbnailsView.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.NavigationBar.ThumbnailsView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.NavigationBar.ThumbnailsView.TabIndex = 0
        Me.PrintPreview.NavigationBar.ThumbnailsView.Visible = True
        Me.PrintPreview.NavigationBar.Width = 160
        Me.PrintPreview.PreviewPane.StartPageIdx = 0
        Me.PrintPreview.PreviewPane.ZoomFactor = 0.6193625!
        Me.PrintPreview.PreviewPane.ZoomPercent = 62
        Me.PrintPreview.PreviewPane.ZoomSteps = New Single() {0.05!, 0.125!, 0.25!, 0.3333!, 0.5!, 0.6667!, 0.75!, 1.0!, 1.25!, 1.5!, 2.0!, 3.0!, 4.0!, 6.0!, 8.0!, 10.0!}
        Me.PrintPreview.Size = New System.Drawing.Size(784, 712)
        Me.PrintPreview.Splitter.Cursor = System.Windows.Forms.Cursors.VSplit
        Me.PrintPreview.Splitter.Width = 3
        Me.PrintPreview.StatusBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.StatusBar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.StatusBar.TabIndex = 4
        Me.PrintPreview.StatusBar.Text = "Customer Statements"
        Me.PrintPreview.TabIndex = 0
        Me.PrintPreview.ToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.PreviewButton1, Me.PreviewButton2, Me.PreviewButton3, Me.PreviewButton4, Me.PreviewButton5, Me.PreviewButton6, Me.PreviewButton7, Me.PreviewButton8, Me.PreviewButton9, Me.PreviewButton10, Me.PreviewButton11, Me.PreviewButton12, Me.PreviewButton13, Me.PreviewButton14, Me.PreviewButton15, Me.PreviewButton16, Me.PreviewButton17, Me.ActiveButton, Me.FocusedButton, Me.HoverButton, Me.PrintButton, Me.ZoomButton, Me.NextButton, Me.PreviousButton, Me.SaveButton, Me.ExportButton, Me.MailButton, Me.SearchButton, Me.PageSetupButton, Me.FirstPageButton, Me.LastPageButton, Me.ZoomInButton, Me.ZoomOutButton})
        Me.PrintPreview.ToolBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.ToolBar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'PreviewButton1
        '
        Me.PreviewButton1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FileOpen
        Me.PreviewButton1.ImageIndex = 0
        Me.PreviewButton1.ToolTipText = "Toggle Multiple Page Preview"
        '
        'PreviewButton2
        '
        Me.PreviewButton2.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FileSave
        Me.PreviewButton2.ImageIndex = 1
        Me.PreviewButton2.ToolTipText = "Page Setup"
        '
        'PreviewButton3
        '
        Me.PreviewButton3.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FilePrint
        Me.PreviewButton3.ImageIndex = 2
        Me.PreviewButton3.ToolTipText = "Print Setup"
        '
        'PreviewButton4
        '
        Me.PreviewButton4.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.PageSetup
        Me.PreviewButton4.ImageIndex = 3
        Me.PreviewButton4.ToolTipText = "Save to disk"
        '
        'PreviewButton5
        '
        Me.PreviewButton5.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.Reflow
        Me.PreviewButton5.ImageIndex = 4
        Me.PreviewButton5.ToolTipText = "Export Report"
        '
        'PreviewButton6
        '
        Me.PreviewButton6.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.Stop
        Me.PreviewButton6.ImageIndex = 5
        Me.PreviewButton6.ToolTipText = "Send Mail"
        Me.PreviewButton6.Visible = False
        '
        'PreviewButton7
        '
        Me.PreviewButton7.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.PreviewButton7.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'PreviewButton8
        '
        Me.PreviewButton8.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ShowNavigationBar
        Me.PreviewButton8.ImageIndex = 6
        Me.PreviewButton8.Pushed = True
        Me.PreviewButton8.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewButton8.ToolTipText = "Auto Page Update"
        '
        'PreviewButton9
        '
        Me.PreviewButton9.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.PreviewButton9.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'PreviewButton10
        '
        Me.PreviewButton10.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseHand
        Me.PreviewButton10.ImageIndex = 7
        Me.PreviewButton10.Pushed = True
        Me.PreviewButton10.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewButton10.ToolTipText = "Cancel preview"
        '
        'PreviewButton11
        '
        Me.PreviewButton11.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseZoom
        Me.PreviewButton11.ImageIndex = 8
        Me.PreviewButton11.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.PreviewButton11.ToolTipText = "First page"
        '
        'PreviewButton12
        '
        Me.PreviewButton12.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseZoomOut
        Me.PreviewButton12.ImageIndex = 25
        Me.PreviewButton12.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.PreviewButton12.ToolTipText = "Previous page"
        Me.PreviewButton12.Visible = False
        '
        'PreviewButton13
        '
        Me.PreviewButton13.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseSelect
        Me.PreviewButton13.Enabled = False
        Me.PreviewButton13.ImageIndex = 9
        Me.PreviewButton13.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewButton13.ToolTipText = "Next page"
        Me.PreviewButton13.Visible = False
        '
        'PreviewButton14
        '
        Me.PreviewButton14.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FindText
        Me.PreviewButton14.ImageIndex = 10
        Me.PreviewButton14.ToolTipText = "Last page"
        '
        'PreviewButton15
        '
        Me.PreviewButton15.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.PreviewButton15.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'PreviewButton16
        '
        Me.PreviewButton16.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoFirst
        Me.PreviewButton16.Enabled = False
        Me.PreviewButton16.ImageIndex = 11
        Me.PreviewButton16.ToolTipText = "Go Back One Page"
        '
        'PreviewButton17
        '
        Me.PreviewButton17.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoPrev
        Me.PreviewButton17.Enabled = False
        Me.PreviewButton17.ImageIndex = 12
        Me.PreviewButton17.ToolTipText = "Go Forward One Page"
        '
        'ActiveButton
        '
        Me.ActiveButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoNext
        Me.ActiveButton.ImageIndex = 13
        Me.ActiveButton.ToolTipText = "Exit Report Preview"
        '
        'FocusedButton
        '
        Me.FocusedButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoLast
        Me.FocusedButton.ImageIndex = 14
        Me.FocusedButton.ToolTipText = "Zoom In/Out"
        '
        'HoverButton
        '
        Me.HoverButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.HoverButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'PrintButton
        '
        Me.PrintButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.HistoryPrev
        Me.PrintButton.Enabled = False
        Me.PrintButton.ImageIndex = 15
        Me.PrintButton.ToolTipText = "Page Margins"
        Me.PrintButton.Visible = False
        '
        'ZoomButton
        '
        Me.ZoomButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.HistoryNext
        Me.ZoomButton.Enabled = False
        Me.ZoomButton.ImageIndex = 16
        Me.ZoomButton.ToolTipText = "Edit Background Color"
        Me.ZoomButton.Visible = False
        '
        'NextButton
        '
        Me.NextButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.NextButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.NextButton.Visible = False
        '
        'PreviousButton
        '
        Me.PreviousButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ZoomOut
        Me.PreviousButton.ImageIndex = 17
        Me.PreviousButton.ToolTipText = "Max Pages"
        Me.PreviousButton.Visible = False
        '
        'SaveButton
        '
        Me.SaveButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ZoomIn
        Me.SaveButton.ImageIndex = 18
        Me.SaveButton.ToolTipText = "Hand Tool"
        Me.SaveButton.Visible = False
        '
        'ExportButton
        '
        Me.ExportButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.ExportButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ExportButton.Visible = False
        '
        'MailButton
        '
        Me.MailButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewActualSize
        Me.MailButton.ImageIndex = 19
        Me.MailButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.MailButton.ToolTipText = "Actual Size"
        '
        'SearchButton
        '
        Me.SearchButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewFullPage
        Me.SearchButton.ImageIndex = 20
        Me.SearchButton.Pushed = True
        Me.SearchButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.SearchButton.ToolTipText = "Select All"
        '
        'PageSetupButton
        '
        Me.PageSetupButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewPageWidth
        Me.PageSetupButton.ImageIndex = 21
        Me.PageSetupButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PageSetupButton.ToolTipText = "Find"
        '
        'FirstPageButton
        '
        Me.FirstPageButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewTwoPages
        Me.FirstPageButton.ImageIndex = 22
        Me.FirstPageButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.FirstPageButton.ToolTipText = "Search Menu"
        '
        'LastPageButton
        '
        Me.LastPageButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewFourPages
        Me.LastPageButton.ImageIndex = 23
        Me.LastPageButton.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.LastPageButton.ToolTipText = "Export Links"
        '
        'ZoomInButton
        '
        Me.ZoomInButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.ZoomInButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ZoomInButton.Visible = False
        '
        'ZoomOutButton
        '
        Me.ZoomOutButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.HelpAbout
        Me.ZoomOutButton.ImageIndex = 24
        Me.ZoomOutButton.ToolTipText = "About"
        Me.ZoomOutButton.Visible = False
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.DetailsPage)
        Me.MainTabs.Controls.Add(Me.ReportTab)
        Me.MainTabs.Controls.Add(Me.SummaryPage)
        Me.MainTabs.Controls.Add(Me.ContentsPage)
        Me.MainTabs.Location = New System.Drawing.Point(784, 64)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(240, 648)
        Me.MainTabs.TabIndex = 24
        '
        'DetailsPage
        '
        Me.DetailsPage.Controls.Add(Me.CloseButton)
        Me.DetailsPage.Controls.Add(Me.ItemList)
        Me.DetailsPage.Location = New System.Drawing.Point(4, 22)
        Me.DetailsPage.Name = "DetailsPage"
        Me.DetailsPage.Size = New System.Drawing.Size(232, 622)
        Me.DetailsPage.TabIndex = 0
        Me.DetailsPage.Text = "Customers"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CloseButton.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.Location = New System.Drawing.Point(16, 536)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(200, 64)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "double-click to generate"
        '
        'ItemList
        '
        Me.ItemList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemList.ItemHeight = 15
        Me.ItemList.Location = New System.Drawing.Point(0, 0)
        Me.ItemList.Name = "ItemList"
        Me.ItemList.ScrollAlwaysVisible = True
        Me.ItemList.Size = New System.Drawing.Size(232, 512)
        Me.ItemList.TabIndex = 0
        '
        'ReportTab
        '
        Me.ReportTab.Controls.Add(Me.ChartPanel)
        Me.ReportTab.Controls.Add(Me.ButtonPanel)
        Me.ReportTab.Controls.Add(Me.PathBox)
        Me.ReportTab.Controls.Add(Me.FilterBox)
        Me.ReportTab.Controls.Add(Me.LoadProgress)
        Me.ReportTab.Controls.Add(Me.ResultGrid)
        Me.ReportTab.Controls.Add(Me.SearchBox)
        Me.ReportTab.Controls.Add(Me.CancelButton2)
        Me.ReportTab.Controls.Add(Me.RunButton)
        Me.ReportTab.Controls.Add(Me.ItemList2)
        Me.ReportTab.Location = New System.Drawing.Point(4, 22)
        Me.ReportTab.Name = "ReportTab"
        Me.ReportTab.Size = New System.Drawing.Size(232, 622)
        Me.ReportTab.TabIndex = 4
        Me.ReportTab.Text = "Processing*"
        '
        'ChartPanel
        '
        Me.ChartPanel.Location = New System.Drawing.Point(8, 392)
        Me.ChartPanel.Name = "ChartPanel"
        Me.ChartPanel.Size = New System.Drawing.Size(48, 40)
        Me.ChartPanel.TabIndex = 12
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Location = New System.Drawing.Point(56, 392)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(160, 32)
        Me.ButtonPanel.TabIndex = 11
        '
        'PathBox
        '
        Me.PathBox.Location = New System.Drawing.Point(192, 400)
        Me.PathBox.Name = "PathBox"
        Me.PathBox.Size = New System.Drawing.Size(8, 20)
        Me.PathBox.TabIndex = 10
        Me.PathBox.Text = "30"
        '
        'FilterBox
        '
        Me.FilterBox.Location = New System.Drawing.Point(184, 400)
        Me.FilterBox.Name = "FilterBox"
        Me.FilterBox.Size = New System.Drawing.Size(8, 20)
        Me.FilterBox.TabIndex = 9
        Me.FilterBox.Text = "860"
        '
        'LoadProgress
        '
        Me.LoadProgress.Location = New System.Drawing.Point(16, 504)
        Me.LoadProgress.Name = "LoadProgress"
        Me.LoadProgress.Size = New System.Drawing.Size(200, 16)
        Me.LoadProgress.TabIndex = 8
        '
        'ResultGrid
        '
        Me.ResultGrid.DataMember = ""
        Me.ResultGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultGrid.Location = New System.Drawing.Point(48, 400)
        Me.ResultGrid.Name = "ResultGrid"
        Me.ResultGrid.Size = New System.Drawing.Size(128, 24)
        Me.ResultGrid.TabIndex = 7
        '
        'SearchBox
        '
        Me.SearchBox.Location = New System.Drawing.Point(8, 400)
        Me.SearchBox.Name = "SearchBox"
        Me.SearchBox.Size = New System.Drawing.Size(8, 20)
        Me.SearchBox.TabIndex = 6
        Me.SearchBox.Text = "TX"
        '
        'CancelButton2
        '
        Me.CancelButton2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CancelButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton2.Font = New System.Drawing.Font("Century Schoolbook", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton2.Location = New System.Drawing.Point(48, 440)
        Me.CancelButton2.Name = "CancelButton2"
        Me.CancelButton2.Size = New System.Drawing.Size(144, 48)
        Me.CancelButton2.TabIndex = 5
        Me.CancelButton2.Text = "Process Files"
        '
        'RunButton
        '
        Me.RunButton.BackColor = System.Drawing.Color.White
        Me.RunButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RunButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunButton.Location = New System.Drawing.Point(16, 536)
        Me.RunButton.Name = "RunButton"
        Me.RunButton.Size = New System.Drawing.Size(200, 64)
        Me.RunButton.TabIndex = 4
        Me.RunButton.Text = "AMEX Retoure Invoice"
        '
        'ItemList2
        '
        Me.ItemList2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemList2.Font = New System.Drawing.Font("Century Schoolbook", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemList2.ItemHeight = 15
        Me.ItemList2.Location = New System.Drawing.Point(0, 0)
        Me.ItemList2.Name = "ItemList2"
        Me.ItemList2.ScrollAlwaysVisible = True
        Me.ItemList2.Size = New System.Drawing.Size(232, 392)
        Me.ItemList2.TabIndex = 3
        '
        'SummaryPage
        '
        Me.SummaryPage.Controls.Add(Me.FileList)
        Me.SummaryPage.Controls.Add(Me.OkButton)
        Me.SummaryPage.Location = New System.Drawing.Point(4, 22)
        Me.SummaryPage.Name = "SummaryPage"
        Me.SummaryPage.Size = New System.Drawing.Size(232, 622)
        Me.SummaryPage.TabIndex = 1
        Me.SummaryPage.Text = "Processing"
        '
        'FileList
        '
        Me.FileList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileList.ItemHeight = 15
        Me.FileList.Location = New System.Drawing.Point(0, 0)
        Me.FileList.Name = "FileList"
        Me.FileList.ScrollAlwaysVisible = True
        Me.FileList.Size = New System.Drawing.Size(232, 512)
        Me.FileList.TabIndex = 1
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.White
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Location = New System.Drawing.Point(16, 536)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(200, 64)
        Me.OkButton.TabIndex = 25
        Me.OkButton.Text = "double-click to open"
        '
        'ContentsPage
        '
        Me.ContentsPage.Controls.Add(Me.SelectionList)
        Me.ContentsPage.Controls.Add(Me.CancelButton)
        Me.ContentsPage.Location = New System.Drawing.Point(4, 22)
        Me.ContentsPage.Name = "ContentsPage"
        Me.ContentsPage.Size = New System.Drawing.Size(232, 622)
        Me.ContentsPage.TabIndex = 3
        Me.ContentsPage.Text = "Options"
        '
        'SelectionList
        '
        Me.SelectionList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectionList.Font = New System.Drawing.Font("Century Schoolbook", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionList.ItemHeight = 15
        Me.SelectionList.Location = New System.Drawing.Point(0, 0)
        Me.SelectionList.Name = "SelectionList"
        Me.SelectionList.ScrollAlwaysVisible = True
        Me.SelectionList.Size = New System.Drawing.Size(232, 512)
        Me.SelectionList.TabIndex = 2
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.White
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton.Font = New System.Drawing.Font("Century Schoolbook", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(16, 536)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(200, 64)
        Me.CancelButton.TabIndex = 26
        Me.CancelButton.Text = "double-click to update"
        '
        'ReportView
        '
        Me.ReportView.ReportDefinition = "CustomerNotes.xml"
        Me.ReportView.ReportName = "notes"
        '
        'PrintReport
        '
        Me.PrintReport.ReportDefinition = "CustomerStatements.xml"
        Me.PrintReport.ReportName = "cstatement"
        '
        'ExportReport
        '
        Me.ExportReport.ReportDefinition = "CustomerEnvelopes.xml"
        Me.ExportReport.ReportName = "cenvelopes"
        '
        'PreviewReport
        '
        Me.PreviewReport.ReportDefinition = "CustomerLabels.xml"
        Me.PreviewReport.ReportName = "customerlabels"
        '
        'SourceReport
        '
        Me.SourceReport.ReportDefinition = "CustomerAgedReports.xml"
        Me.SourceReport.ReportName = "cagedreports"
        '
        'ThumbnailReport
        '
        Me.ThumbnailReport.ReportDefinition = "CustomerStatistics.xml"
        Me.ThumbnailReport.ReportName = "cstats"
        '
        'MainReport
        '
        Me.MainReport.ReportDefinition = "CustomerFeedback.xml"
        Me.MainReport.ReportName = "cfeedback"
        '
        'SummaryReport
        '
        Me.SummaryReport.ReportDefinition = "PhoneBook.xml"
        Me.SummaryReport.ReportName = "phonebook"
        '
        'DetailReport
        '
        Me.DetailReport.ReportDefinition = "CustomerLedgerCards.xml"
        Me.DetailReport.ReportName = "cledgers"
        '
        'ChartReport
        '
        Me.ChartReport.ReportDefinition = "CustomerRemitBottom.xml"
        Me.ChartReport.ReportName = "customercheckstubs"
        '
        'TotalsReport
        '
        Me.TotalsReport.ReportDefinition = "Form1"
        Me.TotalsReport.ReportName = "cinvoice"
        '
        'FooterReport
        '
        Me.FooterReport.ReportDefinition = "CustomerReceipt.xml"
        Me.FooterReport.ReportName = "creceipt"
        '
        'PreviewReport2
        '
        Me.PreviewReport2.ReportDefinition = "CustomerCLS.xml"
        Me.PreviewReport2.ReportName = "customercls"
        '
        'PrintReport2
        '
        Me.PrintReport2.ReportDefinition = "AttorneyMonthlyLedgers.xml"
        Me.PrintReport2.ReportName = "amledgers"
        '
        'ExportReport2
        '
        Me.ExportReport2.ReportDefinition = "AttorneyRemitBottom.xml"
        Me.ExportReport2.ReportName = "attyremit"
        '
        'ArchiveReport
        '
        Me.ArchiveReport.ReportDefinition = "AttorneyCheckstubs.xml"
        Me.ArchiveReport.ReportName = "attycheckstubs"
        '
        'BackupReport
        '
        Me.BackupReport.ReportDefinition = "AttorneyLetterInstructions.xml"
        Me.BackupReport.ReportName = "attyletterinstructions"
        '
        'HistoryReport
        '
        Me.HistoryReport.ReportDefinition = "AttorneyRemitDetail.xml"
        Me.HistoryReport.ReportName = "remitwagesdetail"
        '
        'DraftReport
        '
        Me.DraftReport.ReportDefinition = "AttorneyLetterJob.xml"
        Me.DraftReport.ReportName = "attyletterjob"
        '
        'ReviewReport
        '
        Me.ReviewReport.ReportDefinition = "AttorneyAgedReports.xml"
        Me.ReviewReport.ReportName = "aagedreports"
        '
        'AuditReport
        '
        Me.AuditReport.ReportDefinition = "AttorneyStatistics.xml"
        Me.AuditReport.ReportName = "attorneystats"
        '
        'NoticeReport
        '
        Me.NoticeReport.ReportDefinition = "NoticeReport.xml"
        Me.NoticeReport.ReportName = "notice"
        '
        'SignatureReport
        '
        Me.SignatureReport.ReportDefinition = "SignatureReport.xml"
        Me.SignatureReport.ReportName = "signature"
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 2500
        '
        'OverviewReport
        '
        Me.OverviewReport.ReportDefinition = "AttorneyCollectDeliquent.xml"
        Me.OverviewReport.ReportName = "atty_collect"
        '
        'AppendixReport
        '
        Me.AppendixReport.ReportDefinition = "EmployerAgedReports.xml"
        Me.AppendixReport.ReportName = "empagedledgers"
        '
        'RecapReport
        '
        Me.RecapReport.ReportDefinition = "EmpolyerMonthlyLedgers.xml"
        Me.RecapReport.ReportName = "empmonthly"
        '
        'ListingReport
        '
        Me.ListingReport.ReportDefinition = "EmployerLedgerCards.xml"
        Me.ListingReport.ReportName = "empledgers"
        '
        'StatusLabel2
        '
        Me.StatusLabel2.BackColor = System.Drawing.Color.Blue
        Me.StatusLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.ForeColor = System.Drawing.Color.White
        Me.StatusLabel2.Location = New System.Drawing.Point(280, 288)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(384, 72)
        Me.StatusLabel2.TabIndex = 0
        Me.StatusLabel2.Text = "Merge Attorney Letter Template"
        Me.StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel2.Visible = False
        '
        'NotesReport
        '
        Me.NotesReport.ReportDefinition = "AttorneyCLSInstructions.xml"
        Me.NotesReport.ReportName = "attycls"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(904, 8)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton2.TabIndex = 155
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Collector5
        '
        Me.Collector5.ReportDefinition = "FailedLetterUpdates.xml"
        Me.Collector5.ReportName = "failedattyletters"
        '
        'Collector6
        '
        Me.Collector6.ReportDefinition = "AttorneyLedgerCards.xml"
        Me.Collector6.ReportName = "aledgers"
        '
        'Collector7
        '
        Me.Collector7.ReportDefinition = "EmployerLetters.xml"
        Me.Collector7.ReportName = "employerletters"
        '
        'Collector8
        '
        Me.Collector8.ReportDefinition = "CustomerGroupAged.xml"
        Me.Collector8.ReportName = "grouppaged"
        '
        'Accounts9
        '
        Me.Accounts9.ReportDefinition = "AttorneyGarnishment.xml"
        Me.Accounts9.ReportName = "garnishment"
        '
        'MiscStatusOpen
        '
        Me.MiscStatusOpen.ReportDefinition = "CustomerGroupLedger.xml"
        Me.MiscStatusOpen.ReportName = "grouplcard"
        '
        'MiscStatusClosed
        '
        Me.MiscStatusClosed.ReportDefinition = "CustomerGroupMonthly.xml"
        Me.MiscStatusClosed.ReportName = "groupmonthlylcard"
        '
        'ReportForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.StatusLabel2)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.PrintPreview)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "ReportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CollectionMax Letter(s) Generation Library"
        CType(Me.PrintPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.DetailsPage.ResumeLayout(False)
        Me.ReportTab.ResumeLayout(False)
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SummaryPage.ResumeLayout(False)
        Me.ContentsPage.ResumeLayout(False)
        CType(Me.ReportView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExportReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreviewReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalsReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreviewReport2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintReport2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExportReport2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArchiveReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackupReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DraftReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReviewReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoticeReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignatureReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverviewReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppendixReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecapReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListingReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Collector5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Collector6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Collector7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Collector8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Accounts9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MiscStatusOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MiscStatusClosed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
