Namespace Reporting
Partial NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Payments5Report As C1.Win.C1Report.C1Report
    Friend WithEvents Payments4Report As C1.Win.C1Report.C1Report
    Friend WithEvents Payments3Report As C1.Win.C1Report.C1Report
    Friend WithEvents Payments2Report As C1.Win.C1Report.C1Report
    Friend WithEvents Payments1Report As C1.Win.C1Report.C1Report
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Accounts6Report As C1.Win.C1Report.C1Report
    Friend WithEvents Payments6Report As C1.Win.C1Report.C1Report
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Accounts5Report As C1.Win.C1Report.C1Report
    Friend WithEvents Accounts4Report As C1.Win.C1Report.C1Report
    Friend WithEvents Accounts3Report As C1.Win.C1Report.C1Report
    Friend WithEvents Accounts2Report As C1.Win.C1Report.C1Report
    Friend WithEvents Accounts1Report As C1.Win.C1Report.C1Report
    Friend WithEvents PreviewButton33 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton32 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton31 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton30 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton29 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Clients1Report As C1.Win.C1Report.C1Report
    Friend WithEvents Clients2Report As C1.Win.C1Report.C1Report
    Friend WithEvents Clients3Report As C1.Win.C1Report.C1Report
    Friend WithEvents PreviewButton28 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton27 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton26 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PaymentsFeesAdvReport As C1.Win.C1Report.C1Report
    Friend WithEvents PreviewButton25 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton24 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton23 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton22 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton21 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PaymentsTrans1Report As C1.Win.C1Report.C1Report
    Friend WithEvents Collector1Report As C1.Win.C1Report.C1Report
    Friend WithEvents Clients4Report As C1.Win.C1Report.C1Report
    Friend WithEvents PreviewButton20 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton19 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton18 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents Collector2Report As C1.Win.C1Report.C1Report
    Friend WithEvents Accounts7Report As C1.Win.C1Report.C1Report
    Friend WithEvents Accounts8Report As C1.Win.C1Report.C1Report
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PreviewButton17 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents Clients5Report As C1.Win.C1Report.C1Report
    Friend WithEvents MiscClientNotesReport As C1.Win.C1Report.C1Report
    Friend WithEvents Collector3Report As C1.Win.C1Report.C1Report
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents AcknowledgementReport As C1.Win.C1Report.C1Report
    Friend WithEvents Clients6Report As C1.Win.C1Report.C1Report
    Friend WithEvents NicknameBox As System.Windows.Forms.TextBox
    Friend WithEvents PreviewButton16 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents Collector4Report As C1.Win.C1Report.C1Report
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Collector5 As C1.Win.C1Report.C1Report
    Friend WithEvents Collector6 As C1.Win.C1Report.C1Report
    Friend WithEvents Collector7 As C1.Win.C1Report.C1Report
    Friend WithEvents Collector8 As C1.Win.C1Report.C1Report
    Friend WithEvents Accounts9 As C1.Win.C1Report.C1Report
    Friend WithEvents MiscStatusOpen As C1.Win.C1Report.C1Report
    Friend WithEvents MiscStatusClosed As C1.Win.C1Report.C1Report
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PreviewButton15 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FireBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ClientNameBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintPreview As C1.Win.C1PrintPreview.C1PrintPreview
    Friend WithEvents PreviewButton14 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton2 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton3 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PreviewButton4 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton5 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton6 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton7 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton8 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton9 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton10 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton11 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton13 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewButton12 As C1.Win.C1PrintPreview.PreviewToolBarButton

    Private _components As System.ComponentModel.IContainer
    Public Shared TextEntryBox As System.Windows.Forms.TextBox
    Public Shared RecordTable As System.Data.DataTable
    Public Shared ActiveFilter As String
    Public Shared CurrentReportName As String
    Public Shared StatusLabel As System.Windows.Forms.Label
    Public Shared SelectedFilter As String
    Private ReportCollection As System.Collections.ArrayList
    Private AlternateReportCollection As System.Collections.ArrayList
    Private _reports As System.Collections.ArrayList
    Private _fileListReports As System.Collections.ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
End Namespace
