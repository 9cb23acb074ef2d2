Namespace App.Export
Partial Public NotInheritable Class PrintPreviewForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DocumentMapButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ThumbnailsViewButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorSixButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents FitPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SelectToolButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents HandToolButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorFiveButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PageLayoutButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents FindNextButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents FindButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorFourButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorSevenButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend Shadows WithEvents HelpButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PrintPreview As C1.Win.C1PrintPreview.C1PrintPreview
    Friend WithEvents PrintButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PdfButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PageSetupButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ExportButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents FirstPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviousPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents NextPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorOneButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents FitWidthButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ThumbnailsButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorTwoButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents OutlineButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ZoomButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ZoomModeButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents MailButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents MainReport As C1.Win.C1Report.C1Report
    Friend WithEvents LastPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SummaryReport As C1.Win.C1Report.C1Report
    Friend WithEvents SaveButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PageForwardButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents DetailReport As C1.Win.C1Report.C1Report
    Friend WithEvents SeparatorThreeButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents TotalsReport As C1.Win.C1Report.C1Report
    Friend WithEvents CloseButton As C1.Win.C1PrintPreview.PreviewToolBarButton

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintPreviewForm))
        Me.PrintPreview = New C1.Win.C1PrintPreview.C1PrintPreview
        Me.PrintButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PageSetupButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ExportButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.FirstPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviousPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.NextPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SeparatorOneButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ThumbnailsButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SeparatorTwoButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.OutlineButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ZoomButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ZoomModeButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.LastPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PageForwardButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SeparatorThreeButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.CloseButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SaveButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.MailButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PdfButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SeparatorFourButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.FindButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.FindNextButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SeparatorFiveButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.HandToolButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SelectToolButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SeparatorSixButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.ThumbnailsViewButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.DocumentMapButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.FitWidthButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.FitPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PageLayoutButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SeparatorSevenButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.HelpButton = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.SummaryReport = New C1.Win.C1Report.C1Report
        Me.MainReport = New C1.Win.C1Report.C1Report
        Me.DetailReport = New C1.Win.C1Report.C1Report
        Me.TotalsReport = New C1.Win.C1Report.C1Report
        CType(Me.PrintPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalsReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreview
        '
        Me.PrintPreview.C1DPageSettings = resources.GetString("C1PrintPreview1.C1DPageSettings")
        Me.PrintPreview.Location = New System.Drawing.Point(8, 0)
        Me.PrintPreview.Name = "C1PrintPreview1"
        Me.PrintPreview.NavigationBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.NavigationBar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.NavigationBar.OutlineView.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.NavigationBar.OutlineView.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.NavigationBar.OutlineView.Indent = 19
        Me.PrintPreview.NavigationBar.OutlineView.ItemHeight = 16
        Me.PrintPreview.NavigationBar.OutlineView.TabIndex = 0
        Me.PrintPreview.NavigationBar.OutlineView.Visible = False
        Me.PrintPreview.NavigationBar.Padding = New System.Drawing.Point(6, 3)
        Me.PrintPreview.NavigationBar.TabIndex = 2
        Me.PrintPreview.NavigationBar.ThumbnailsView.AutoArrange = True
        Me.PrintPreview.NavigationBar.ThumbnailsView.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.NavigationBar.ThumbnailsView.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.NavigationBar.ThumbnailsView.TabIndex = 0
        Me.PrintPreview.NavigationBar.ThumbnailsView.Visible = True
        Me.PrintPreview.NavigationBar.Width = 160
        Me.PrintPreview.PreviewPane.StartPageIdx = 0
        Me.PrintPreview.PreviewPane.ZoomFactor = 0.6420914!
        Me.PrintPreview.PreviewPane.ZoomPercent = 64
        Me.PrintPreview.PreviewPane.ZoomSteps = New Single() {0.05!, 0.125!, 0.25!, 0.3333!, 0.5!, 0.6667!, 0.75!, 1.0!, 1.25!, 1.5!, 2.0!, 3.0!, 4.0!, 6.0!, 8.0!, 10.0!}
        Me.PrintPreview.Size = New System.Drawing.Size(1008, 736)
        Me.PrintPreview.Splitter.Cursor = System.Windows.Forms.Cursors.VSplit
        Me.PrintPreview.Splitter.Width = 3
        Me.PrintPreview.StatusBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.StatusBar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.StatusBar.TabIndex = 4
        Me.PrintPreview.StatusBar.Text = ""
        Me.PrintPreview.TabIndex = 0
        Me.PrintPreview.ToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.PrintButton, Me.PageSetupButton, Me.ExportButton, Me.FirstPageButton, Me.PreviousPageButton, Me.NextPageButton, Me.SeparatorOneButton, Me.ThumbnailsButton, Me.SeparatorTwoButton, Me.OutlineButton, Me.ZoomButton, Me.ZoomModeButton, Me.LastPageButton, Me.PageForwardButton, Me.SeparatorThreeButton, Me.CloseButton, Me.SaveButton, Me.MailButton, Me.PdfButton, Me.SeparatorFourButton, Me.FindButton, Me.FindNextButton, Me.SeparatorFiveButton, Me.HandToolButton, Me.SelectToolButton, Me.SeparatorSixButton, Me.ThumbnailsViewButton, Me.DocumentMapButton, Me.FitWidthButton, Me.FitPageButton, Me.PageLayoutButton, Me.SeparatorSevenButton, Me.HelpButton})
        Me.PrintPreview.ToolBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.ToolBar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'PrintButton
        '
        Me.PrintButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FileOpen
        Me.PrintButton.ImageIndex = 0
        Me.PrintButton.ToolTipText = "First Page"
        '
        'PageSetupButton
        '
        Me.PageSetupButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FileSave
        Me.PageSetupButton.ImageIndex = 1
        Me.PageSetupButton.ToolTipText = "Previous Page"
        '
        'ExportButton
        '
        Me.ExportButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FilePrint
        Me.ExportButton.ImageIndex = 2
        Me.ExportButton.ToolTipText = "Next Page"
        '
        'FirstPageButton
        '
        Me.FirstPageButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.PageSetup
        Me.FirstPageButton.ImageIndex = 3
        Me.FirstPageButton.ToolTipText = "Last Page"
        '
        'PreviousPageButton
        '
        Me.PreviousPageButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.Reflow
        Me.PreviousPageButton.ImageIndex = 4
        Me.PreviousPageButton.ToolTipText = "Single Page"
        '
        'NextPageButton
        '
        Me.NextPageButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.[Stop]
        Me.NextPageButton.ImageIndex = 5
        Me.NextPageButton.ToolTipText = "Continuous Page"
        Me.NextPageButton.Visible = False
        '
        'SeparatorOneButton
        '
        Me.SeparatorOneButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.SeparatorOneButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ThumbnailsButton
        '
        Me.ThumbnailsButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ShowNavigationBar
        Me.ThumbnailsButton.ImageIndex = 6
        Me.ThumbnailsButton.Pushed = True
        Me.ThumbnailsButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ThumbnailsButton.ToolTipText = "Toggle Grayscale"
        '
        'SeparatorTwoButton
        '
        Me.SeparatorTwoButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.SeparatorTwoButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'OutlineButton
        '
        Me.OutlineButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseHand
        Me.OutlineButton.ImageIndex = 7
        Me.OutlineButton.Pushed = True
        Me.OutlineButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.OutlineButton.ToolTipText = "Portrait"
        '
        'ZoomButton
        '
        Me.ZoomButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseZoom
        Me.ZoomButton.ImageIndex = 8
        Me.ZoomButton.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.ZoomButton.ToolTipText = "Paper Size"
        '
        'ZoomModeButton
        '
        Me.ZoomModeButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseZoomOut
        Me.ZoomModeButton.ImageIndex = 25
        Me.ZoomModeButton.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.ZoomModeButton.ToolTipText = "Page Settings"
        Me.ZoomModeButton.Visible = False
        '
        'LastPageButton
        '
        Me.LastPageButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseSelect
        Me.LastPageButton.Enabled = False
        Me.LastPageButton.ImageIndex = 9
        Me.LastPageButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.LastPageButton.ToolTipText = "Toggle Header/Footer"
        Me.LastPageButton.Visible = False
        '
        'PageForwardButton
        '
        Me.PageForwardButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FindText
        Me.PageForwardButton.ImageIndex = 10
        Me.PageForwardButton.ToolTipText = "Print Setup"
        '
        'SeparatorThreeButton
        '
        Me.SeparatorThreeButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.SeparatorThreeButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'CloseButton
        '
        Me.CloseButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoFirst
        Me.CloseButton.Enabled = False
        Me.CloseButton.ImageIndex = 11
        Me.CloseButton.ToolTipText = "Page Setup"
        '
        'SaveButton
        '
        Me.SaveButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoPrev
        Me.SaveButton.Enabled = False
        Me.SaveButton.ImageIndex = 12
        Me.SaveButton.ToolTipText = "Export"
        '
        'MailButton
        '
        Me.MailButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoNext
        Me.MailButton.ImageIndex = 13
        Me.MailButton.ToolTipText = "Print"
        '
        'PdfButton
        '
        Me.PdfButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoLast
        Me.PdfButton.ImageIndex = 14
        Me.PdfButton.ToolTipText = "Find"
        '
        'SeparatorFourButton
        '
        Me.SeparatorFourButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.SeparatorFourButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'FindButton
        '
        Me.FindButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.HistoryPrev
        Me.FindButton.Enabled = False
        Me.FindButton.ImageIndex = 15
        Me.FindButton.ToolTipText = "Find Next"
        Me.FindButton.Visible = False
        '
        'FindNextButton
        '
        Me.FindNextButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.HistoryNext
        Me.FindNextButton.Enabled = False
        Me.FindNextButton.ImageIndex = 16
        Me.FindNextButton.ToolTipText = "Actual Size"
        Me.FindNextButton.Visible = False
        '
        'SeparatorFiveButton
        '
        Me.SeparatorFiveButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.SeparatorFiveButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.SeparatorFiveButton.Visible = False
        '
        'HandToolButton
        '
        Me.HandToolButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ZoomOut
        Me.HandToolButton.ImageIndex = 17
        Me.HandToolButton.ToolTipText = "Zoom"
        Me.HandToolButton.Visible = False
        '
        'SelectToolButton
        '
        Me.SelectToolButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ZoomIn
        Me.SelectToolButton.ImageIndex = 18
        Me.SelectToolButton.ToolTipText = "Toggle Page View"
        Me.SelectToolButton.Visible = False
        '
        'SeparatorSixButton
        '
        Me.SeparatorSixButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.SeparatorSixButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.SeparatorSixButton.Visible = False
        '
        'ThumbnailsViewButton
        '
        Me.ThumbnailsViewButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewActualSize
        Me.ThumbnailsViewButton.ImageIndex = 19
        Me.ThumbnailsViewButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ThumbnailsViewButton.ToolTipText = "Toggle Thumbnails"
        '
        'DocumentMapButton
        '
        Me.DocumentMapButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewFullPage
        Me.DocumentMapButton.ImageIndex = 20
        Me.DocumentMapButton.Pushed = True
        Me.DocumentMapButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.DocumentMapButton.ToolTipText = "Toggle Document Outline"
        '
        'FitWidthButton
        '
        Me.FitWidthButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewPageWidth
        Me.FitWidthButton.ImageIndex = 21
        Me.FitWidthButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.FitWidthButton.ToolTipText = "Toggle Page Shadow"
        '
        'FitPageButton
        '
        Me.FitPageButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewTwoPages
        Me.FitPageButton.ImageIndex = 22
        Me.FitPageButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.FitPageButton.ToolTipText = "Toggle Color"
        '
        'PageLayoutButton
        '
        Me.PageLayoutButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewFourPages
        Me.PageLayoutButton.ImageIndex = 23
        Me.PageLayoutButton.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.PageLayoutButton.ToolTipText = "Watermark"
        '
        'SeparatorSevenButton
        '
        Me.SeparatorSevenButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.SeparatorSevenButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.SeparatorSevenButton.Visible = False
        '
        'HelpButton
        '
        Me.HelpButton.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.Help
        Me.HelpButton.ImageIndex = 24
        Me.HelpButton.ToolTipText = "Document Map"
        Me.HelpButton.Visible = False
        '
        'SummaryReport
        '
        Me.SummaryReport.ReportDefinition = resources.GetString("DM1.ReportDefinition")
        Me.SummaryReport.ReportName = "OPERATIONS"
        '
        'MainReport
        '
        Me.MainReport.ReportDefinition = resources.GetString("REPORT.ReportDefinition")
        Me.MainReport.ReportName = "AMOUNT DUE PER AGENT"
        '
        'DetailReport
        '
        Me.DetailReport.ReportDefinition = resources.GetString("DM2.ReportDefinition")
        Me.DetailReport.ReportName = "AMOUNT DUE PER DM"
        '
        'TotalsReport
        '
        Me.TotalsReport.ReportDefinition = resources.GetString("DM3.ReportDefinition")
        Me.TotalsReport.ReportName = "DILEQUENCY REPORT"
        '
        'PrintPreviewForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.PrintPreview)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "REPORT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "REPORTS"
        CType(Me.PrintPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalsReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
