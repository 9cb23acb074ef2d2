Namespace Dialogs
Partial Class PrintPreviewForm
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents PrintPreview As C1.Win.C1PrintPreview.C1PrintPreview
    Friend WithEvents PrintButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PrintSetupButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PageSetupButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ExportButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SaveButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents FirstPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ToggleHandButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorTwoButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ToggleFitButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents DropDownZoomButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents HiddenDropDownButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents DisabledToggleButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviousPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorThreeButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents NextPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents LastPageButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ZoomInButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ZoomOutButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorFourButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents HiddenToggleButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents HiddenButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorFiveButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents HiddenPrintButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorSixButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorSevenButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ToggleGridButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents HiddenCloseButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents HiddenSaveButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ToggleThumbnailButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents DropDownPrintButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SeparatorEightButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents HiddenExitButton As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PayAdminReport As C1.Win.C1Report.C1Report
    Friend WithEvents PayAdminCcReport As C1.Win.C1Report.C1Report
    Friend WithEvents PayPlanReport As C1.Win.C1Report.C1Report

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintPreviewForm))
        Me.PrintPreview = New C1.Win.C1PrintPreview.C1PrintPreview()
        Me.PrintButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.PrintSetupButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.PageSetupButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.ExportButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.SaveButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.FirstPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.SeparatorButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.ToggleHandButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.SeparatorTwoButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.ToggleFitButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.DropDownZoomButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.HiddenDropDownButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.DisabledToggleButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.PreviousPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.SeparatorThreeButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.NextPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.LastPageButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.ZoomInButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.ZoomOutButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.SeparatorFourButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.HiddenToggleButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.HiddenButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.SeparatorFiveButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.HiddenPrintButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.SeparatorSixButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.SeparatorSevenButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.ToggleGridButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.HiddenCloseButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.HiddenSaveButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.ToggleThumbnailButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.DropDownPrintButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.SeparatorEightButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.HiddenExitButton = New C1.Win.C1PrintPreview.PreviewToolBarButton()
        Me.PayAdminReport = New C1.Win.C1Report.C1Report()
        Me.PayAdminCcReport = New C1.Win.C1Report.C1Report()
        Me.PayPlanReport = New C1.Win.C1Report.C1Report()
        CType(Me.PrintPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayAdminReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayAdminCcReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayPlanReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreview
        '
        Me.PrintPreview.C1DPageSettings = App.Text.LookupTables3.DecodeString(41961568)
        Me.PrintPreview.Location = New System.Drawing.Point(0, 0)
        Me.PrintPreview.Name = App.Text.StringTable.Decode(41961550)
        Me.PrintPreview.NavigationBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.NavigationBar.Font = New System.Drawing.Font(App.Text.LookupTables2.Decode(41961846), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.NavigationBar.OutlineView.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.NavigationBar.OutlineView.Font = New System.Drawing.Font(App.Text.StringDecoder3.DecodeString(41961743), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.NavigationBar.OutlineView.Indent = 19
        Me.PrintPreview.NavigationBar.OutlineView.ItemHeight = 16
        Me.PrintPreview.NavigationBar.OutlineView.TabIndex = 0
        Me.PrintPreview.NavigationBar.OutlineView.Visible = False
        Me.PrintPreview.NavigationBar.Padding = New System.Drawing.Point(6, 3)
        Me.PrintPreview.NavigationBar.TabIndex = 2
        Me.PrintPreview.NavigationBar.ThumbnailsView.AutoArrange = True
        Me.PrintPreview.NavigationBar.ThumbnailsView.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.NavigationBar.ThumbnailsView.Font = New System.Drawing.Font(App.Text.StringDecoder3.DecodeString(41961743), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.NavigationBar.ThumbnailsView.TabIndex = 0
        Me.PrintPreview.NavigationBar.ThumbnailsView.Visible = True
        Me.PrintPreview.NavigationBar.Width = 160
        Me.PrintPreview.PreviewPane.StartPageIdx = 0
        Me.PrintPreview.PreviewPane.ZoomFactor = 0.6420914!
        Me.PrintPreview.PreviewPane.ZoomPercent = 64
        Me.PrintPreview.PreviewPane.ZoomSteps = New Single() {0.05!, 0.125!, 0.25!, 0.3333!, 0.5!, 0.6667!, 0.75!, 1.0!, 1.25!, 1.5!, 2.0!, 3.0!, 4.0!, 6.0!, 8.0!, 10.0!}
        Me.PrintPreview.Size = New System.Drawing.Size(1016, 736)
        Me.PrintPreview.Splitter.Cursor = System.Windows.Forms.Cursors.VSplit
        Me.PrintPreview.Splitter.Width = 3
        Me.PrintPreview.StatusBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.StatusBar.Font = New System.Drawing.Font(App.Text.StringTable.Decode(41961823), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreview.StatusBar.TabIndex = 4
        Me.PrintPreview.StatusBar.Text = App.Text.StringDecoder.GetString(41961548)
        Me.PrintPreview.TabIndex = 0
        Me.PrintPreview.ToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.PrintButton, Me.PrintSetupButton, Me.PageSetupButton, Me.ExportButton, Me.SaveButton, Me.FirstPageButton, Me.SeparatorButton, Me.ToggleHandButton, Me.SeparatorTwoButton, Me.ToggleFitButton, Me.DropDownZoomButton, Me.HiddenDropDownButton, Me.DisabledToggleButton, Me.PreviousPageButton, Me.SeparatorThreeButton, Me.NextPageButton, Me.LastPageButton, Me.ZoomInButton, Me.ZoomOutButton, Me.SeparatorFourButton, Me.HiddenToggleButton, Me.HiddenButton, Me.SeparatorFiveButton, Me.HiddenPrintButton, Me.SeparatorSixButton, Me.SeparatorSevenButton, Me.ToggleGridButton, Me.HiddenCloseButton, Me.HiddenSaveButton, Me.ToggleThumbnailButton, Me.DropDownPrintButton, Me.SeparatorEightButton, Me.HiddenExitButton})
        Me.PrintPreview.ToolBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintPreview.ToolBar.Font = New System.Drawing.Font(App.Text.StringDecoder.GetString(41961808), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'PrintButton
        '
        Me.PrintButton.Action = CType(2, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PrintButton.ImageIndex = 0
        Me.PrintButton.ToolTipText = App.Text.LookupTables4.Decode(41961913)
        '
        'PrintSetupButton
        '
        Me.PrintSetupButton.Action = CType(3, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PrintSetupButton.ImageIndex = 1
        Me.PrintSetupButton.ToolTipText = App.Text.LookupTables4.Decode(41961914)
        '
        'PageSetupButton
        '
        Me.PageSetupButton.Action = CType(4, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PageSetupButton.ImageIndex = 2
        Me.PageSetupButton.ToolTipText = App.Text.LookupTables4.Decode(41961915)
        '
        'ExportButton
        '
        Me.ExportButton.Action = CType(5, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.ExportButton.ImageIndex = 3
        Me.ExportButton.ToolTipText = App.Text.LookupTables4.Decode(41961540)
        '
        'SaveButton
        '
        Me.SaveButton.Action = CType(6, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.SaveButton.ImageIndex = 4
        Me.SaveButton.ToolTipText = App.Text.LookupTables4.Decode(41961541)
        '
        'FirstPageButton
        '
        Me.FirstPageButton.Action = CType(7, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.FirstPageButton.ImageIndex = 5
        Me.FirstPageButton.ToolTipText = App.Text.LookupTables4.Decode(41961542)
        Me.FirstPageButton.Visible = False
        '
        'SeparatorButton
        '
        Me.SeparatorButton.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.SeparatorButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToggleHandButton
        '
        Me.ToggleHandButton.Action = CType(8, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.ToggleHandButton.ImageIndex = 6
        Me.ToggleHandButton.Pushed = True
        Me.ToggleHandButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToggleHandButton.ToolTipText = App.Text.LookupTables4.Decode(41961543)
        '
        'SeparatorTwoButton
        '
        Me.SeparatorTwoButton.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.SeparatorTwoButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToggleFitButton
        '
        Me.ToggleFitButton.Action = CType(9, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.ToggleFitButton.ImageIndex = 7
        Me.ToggleFitButton.Pushed = True
        Me.ToggleFitButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToggleFitButton.ToolTipText = App.Text.LookupTables3.DecodeString(41961569)
        '
        'DropDownZoomButton
        '
        Me.DropDownZoomButton.Action = CType(10, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.DropDownZoomButton.ImageIndex = 8
        Me.DropDownZoomButton.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.DropDownZoomButton.ToolTipText = App.Text.LookupTables.Decode(41961536)
        '
        'HiddenDropDownButton
        '
        Me.HiddenDropDownButton.Action = CType(11, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.HiddenDropDownButton.ImageIndex = 25
        Me.HiddenDropDownButton.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.HiddenDropDownButton.ToolTipText = App.Text.StringTable.Decode(41961551)
        Me.HiddenDropDownButton.Visible = False
        '
        'DisabledToggleButton
        '
        Me.DisabledToggleButton.Action = CType(12, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.DisabledToggleButton.Enabled = False
        Me.DisabledToggleButton.ImageIndex = 9
        Me.DisabledToggleButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.DisabledToggleButton.ToolTipText = App.Text.StringDecryptor2.GetString(41961554)
        Me.DisabledToggleButton.Visible = False
        '
        'PreviousPageButton
        '
        Me.PreviousPageButton.Action = CType(13, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviousPageButton.ImageIndex = 10
        Me.PreviousPageButton.ToolTipText = App.Text.LookupTables2.Decode(41961906)
        '
        'SeparatorThreeButton
        '
        Me.SeparatorThreeButton.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.SeparatorThreeButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'NextPageButton
        '
        Me.NextPageButton.Action = CType(14, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.NextPageButton.Enabled = False
        Me.NextPageButton.ImageIndex = 11
        Me.NextPageButton.ToolTipText = App.Text.StringTable.Decode(41961544)
        '
        'LastPageButton
        '
        Me.LastPageButton.Action = CType(15, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.LastPageButton.Enabled = False
        Me.LastPageButton.ImageIndex = 12
        Me.LastPageButton.ToolTipText = App.Text.LookupTables4.Decode(41961536)
        '
        'ZoomInButton
        '
        Me.ZoomInButton.Action = CType(16, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.ZoomInButton.ImageIndex = 13
        Me.ZoomInButton.ToolTipText = App.Text.LookupTables.Decode(41961537)
        '
        'ZoomOutButton
        '
        Me.ZoomOutButton.Action = CType(17, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.ZoomOutButton.ImageIndex = 14
        Me.ZoomOutButton.ToolTipText = App.Text.StringDecryptor2.GetString(41961555)
        '
        'SeparatorFourButton
        '
        Me.SeparatorFourButton.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.SeparatorFourButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'HiddenToggleButton
        '
        Me.HiddenToggleButton.Action = CType(18, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.HiddenToggleButton.Enabled = False
        Me.HiddenToggleButton.ImageIndex = 15
        Me.HiddenToggleButton.ToolTipText = App.Text.LookupTables.Decode(41961538)
        Me.HiddenToggleButton.Visible = False
        '
        'HiddenButton
        '
        Me.HiddenButton.Action = CType(19, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.HiddenButton.Enabled = False
        Me.HiddenButton.ImageIndex = 16
        Me.HiddenButton.ToolTipText = App.Text.LookupTables2.Decode(41961907)
        Me.HiddenButton.Visible = False
        '
        'SeparatorFiveButton
        '
        Me.SeparatorFiveButton.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.SeparatorFiveButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.SeparatorFiveButton.Visible = False
        '
        'HiddenPrintButton
        '
        Me.HiddenPrintButton.Action = CType(20, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.HiddenPrintButton.ImageIndex = 17
        Me.HiddenPrintButton.ToolTipText = App.Text.LookupTables2.Decode(41961916)
        Me.HiddenPrintButton.Visible = False
        '
        'SeparatorSixButton
        '
        Me.SeparatorSixButton.Action = CType(21, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.SeparatorSixButton.ImageIndex = 18
        Me.SeparatorSixButton.ToolTipText = App.Text.LookupTables.Decode(41961539)
        Me.SeparatorSixButton.Visible = False
        '
        'SeparatorSevenButton
        '
        Me.SeparatorSevenButton.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.SeparatorSevenButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.SeparatorSevenButton.Visible = False
        '
        'ToggleGridButton
        '
        Me.ToggleGridButton.Action = CType(22, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.ToggleGridButton.ImageIndex = 19
        Me.ToggleGridButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToggleGridButton.ToolTipText = App.Text.StringDecryptor2.GetString(41961564)
        '
        'HiddenCloseButton
        '
        Me.HiddenCloseButton.Action = CType(23, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.HiddenCloseButton.ImageIndex = 20
        Me.HiddenCloseButton.Pushed = True
        Me.HiddenCloseButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.HiddenCloseButton.ToolTipText = App.Text.LookupTables4.Decode(41961537)
        '
        'HiddenSaveButton
        '
        Me.HiddenSaveButton.Action = CType(24, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.HiddenSaveButton.ImageIndex = 21
        Me.HiddenSaveButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.HiddenSaveButton.ToolTipText = App.Text.StringDecryptor2.GetString(41961565)
        '
        'ToggleThumbnailButton
        '
        Me.ToggleThumbnailButton.Action = CType(25, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.ToggleThumbnailButton.ImageIndex = 22
        Me.ToggleThumbnailButton.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.ToggleThumbnailButton.ToolTipText = App.Text.LookupTables2.Decode(41961917)
        '
        'DropDownPrintButton
        '
        Me.DropDownPrintButton.Action = CType(26, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.DropDownPrintButton.ImageIndex = 23
        Me.DropDownPrintButton.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.DropDownPrintButton.ToolTipText = App.Text.LookupTables.Decode(41961548)
        '
        'SeparatorEightButton
        '
        Me.SeparatorEightButton.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.SeparatorEightButton.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.SeparatorEightButton.Visible = False
        '
        'HiddenExitButton
        '
        Me.HiddenExitButton.Action = CType(28, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.HiddenExitButton.ImageIndex = 24
        Me.HiddenExitButton.ToolTipText = App.Text.LookupTables4.Decode(41961538)
        Me.HiddenExitButton.Visible = False
        '
        'PayAdminReport
        '
        Me.PayAdminReport.ReportDefinition = App.Text.LookupTables2.Decode(41961918)
        Me.PayAdminReport.ReportName = App.Text.StringDecryptor2.GetString(41961566)
        '
        'PayAdminCcReport
        '
        Me.PayAdminCcReport.ReportDefinition = App.Text.LookupTables4.Decode(41961539)
        Me.PayAdminCcReport.ReportName = App.Text.StringTable.Decode(41961545)
        '
        'PayPlanReport
        '
        Me.PayPlanReport.ReportDefinition = App.Text.LookupTables.Decode(41961549)
        Me.PayPlanReport.ReportName = App.Text.LookupTables2.Decode(41961919)
        '
        'PrintPreviewForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.PrintPreview)
        Me.Icon = CType(resources.GetObject(App.Text.LookupTables2.Decode(41961912)), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimizeBox = False
        Me.Name = App.Text.StringDecoder.GetString(41961549)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = App.Text.StringDecoder2.GetString(41961551)
        CType(Me.PrintPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayAdminReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayAdminCcReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayPlanReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
