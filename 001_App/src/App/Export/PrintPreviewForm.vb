' Shows exported results in a print preview: on load the form points its main report's title and
' data at the export form's path and result table, then hands that report's document to the
' preview control.
Namespace App.Export
Partial Public NotInheritable Class PrintPreviewForm

    Private List As ArrayList
    Private Flash As ArrayList

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub REPORT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        List = New ArrayList
        List.Add(SummaryReport)
        List.Add(DetailReport)
        List.Add(TotalsReport)
        Flash = New ArrayList
        Flash.Add(MainReport)
        ' Must run after Flash is filled, because CreateReport reads Flash(0).
        CreateReport()
    End Sub

#Region " CreateReport "

    Private Sub CreateReport()
        MainReport.Fields("Title").Text = ExportForm.ExportPath
        MainReport.DataSource.Recordset = ExportForm.ResultTable
        For Each Report As C1.Win.C1Report.C1Report In Flash
            ' A busy report ends the routine after a message, with title and data source already
            ' set.
            If Report.IsBusy = True Then
                MsgBox("Generating " & Report.ReportName & " report, please wait..")
                Exit Sub
            End If
        Next
        ' Flash(0) is MainReport, added at load.
        Dim All As C1.Win.C1Report.C1Report = CType(Flash(0), C1.Win.C1Report.C1Report)
        Me.Cursor = Cursors.WaitCursor
        Me.PrintPreview.Document = All.Document
        Me.Cursor = Cursors.Default
    End Sub

#End Region

End Class
End Namespace
