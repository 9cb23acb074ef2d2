Namespace Dialogs
Friend NotInheritable Class PrintPreviewForm

    ''' <summary>
    ''' Shared across all instances, so a value set before the form loads selects which report Load
    ''' shows; each Show method overwrites it with its own report key.
    ''' </summary>
    Public Shared CurrentReportName As String
    ''' <summary>
    ''' Load checks this before CurrentReportName, so a matching value here wins even if
    ''' CurrentReportName names another report; only the PayAdmin and PayPlan paths set it.
    ''' </summary>
    Public Shared StatusText As String

    ''' <summary>
    ''' Built in Load in a fixed order, so position 0 is PayAdminReport, 1 is PayAdminCcReport and 2
    ''' is PayPlanReport; the Show methods pick their report by these positions.
    ''' </summary>
    Private ReportList As System.Collections.ArrayList

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub PrintPreviewForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A new list is built on every load, and the Show methods must run after this because they
        ' read it by index.
        ReportList = New System.Collections.ArrayList
        ReportList.Add(Me.PayAdminReport)
        ReportList.Add(Me.PayAdminCcReport)
        ReportList.Add(Me.PayPlanReport)

        ' Only one branch runs; when neither key matches, no document is assigned to the preview.
        If StatusText = "payadmin" Then
            Call ShowPayAdminReport()

        ElseIf StatusText = "payadminpplan" Then
            Call ShowPayPlanReport()

        ElseIf CurrentReportName = "payadminach" Then
            Call ShowPayAdminAchReport()

        ElseIf CurrentReportName = "payadmincc" Then
            Call ShowPayAdminCcReport()

        End If
    End Sub

    Private Sub ShowPayAdminReport()
        ' Binds the orders data but fills the fields of PayPlanReport, the same report
        ' ShowPayPlanReport uses, so both paths display position 2 with different records.
        Me.PayPlanReport.DataSource.Recordset = MainForm.OrdersTable
        CurrentReportName = "payadmin"
        StatusText = "payadmin"
        Me.PayPlanReport.Fields("lbldate").Text = Dialer.MainForm.DateBox.Text
        Me.PayPlanReport.Fields("lb3f4f99").Text = Dialer.MainForm.CompanyBox.Text & App.Text.LookupTables4.Decode(41961736) & Dialer.MainForm.CompanyBox2.Text
        ' Chr(10) is a line feed, which puts the address text on a line below the email.
        Me.PayPlanReport.Fields("field_1").Text = Dialer.MainForm.EmailBox.Text & Chr(10) & _
        Dialer.MainForm.AddressBox.Text & App.Text.LookupTables3.DecodeString(41961783) & Dialer.MainForm.FaxBox.Text
        Me.PayPlanReport.Fields("field_11").Text = Dialer.MainForm.SharedTextBox31.Text
        Me.PayPlanReport.Fields("field_13").Text = Dialer.MainForm.CodeBox.Text
        Me.PayPlanReport.Fields("field_3").Text = Dialer.MainForm.SharedTextBox28.Text

        Dim r1 As C1.Win.C1Report.C1Report

        ' Any busy report in the list, not only the one about to be shown, stops the display; the
        ' recordset and field texts above are already assigned by then, so only the preview is
        ' left unchanged.
        For Each r1 In ReportList
            If r1.IsBusy = True Then
                MsgBox("Report " & r1.ReportName & " is still being generated please wait for it to finish.")
                Exit Sub
            End If
        Next r1

        Dim r As C1.Win.C1Report.C1Report = ReportList.Item(2)
        ' The wait cursor is shown while the preview takes the report document.
        Me.Cursor = Cursors.WaitCursor
        Me.PrintPreview.Document = r.Document
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ShowPayPlanReport()
        ' Uses the same field setup as ShowPayAdminReport, but binds the check records and joins
        ' the company line with a different decoded text.
        Me.PayPlanReport.DataSource.Recordset = App.Forms.MainForm.CheckRecords
        CurrentReportName = "payadminppland"
        StatusText = "payadminppland"
        Me.PayPlanReport.Fields("lbldate").Text = Dialer.MainForm.DateBox.Text
        Me.PayPlanReport.Fields("lb3f4f99").Text = Dialer.MainForm.CompanyBox.Text & App.Text.StringDecryptor.DecryptString(41961750) & Dialer.MainForm.CompanyBox2.Text
        Me.PayPlanReport.Fields("field_1").Text = Dialer.MainForm.EmailBox.Text & Chr(10) & Dialer.MainForm.AddressBox.Text & App.Text.LookupTables4.Decode(41961736) & Dialer.MainForm.FaxBox.Text
        Me.PayPlanReport.Fields("field_11").Text = Dialer.MainForm.SharedTextBox31.Text
        Me.PayPlanReport.Fields("field_13").Text = Dialer.MainForm.CodeBox.Text
        Me.PayPlanReport.Fields("field_3").Text = Dialer.MainForm.SharedTextBox28.Text


        Dim r1 As C1.Win.C1Report.C1Report

        For Each r1 In ReportList
            If r1.IsBusy = True Then
                MsgBox("Report " & r1.ReportName & " is still being generated please wait for it to finish.")
                Exit Sub
            End If
        Next r1

        Dim r As C1.Win.C1Report.C1Report = ReportList.Item(2)
        Me.Cursor = Cursors.WaitCursor
        Me.PrintPreview.Document = r.Document
        Me.Cursor = Cursors.Default


    End Sub

    Private Sub ShowPayAdminCcReport()
        ' Unlike the PayPlan paths, the email, address and fax go into separate fields with no
        ' joining text.
        Me.PayAdminCcReport.DataSource.Recordset = MainForm.OrdersTable
        CurrentReportName = "payadmincc"
        Me.PayAdminCcReport.Fields("lbldate").Text = Dialer.MainForm.DateBox.Text
        Me.PayAdminCcReport.Fields("lb3f4f99").Text = Dialer.MainForm.CompanyBox.Text
        Me.PayAdminCcReport.Fields("field_1").Text = Dialer.MainForm.EmailBox.Text
        Me.PayAdminCcReport.Fields("field_6").Text = Dialer.MainForm.AddressBox.Text
        Me.PayAdminCcReport.Fields("field_3").Text = Dialer.MainForm.FaxBox.Text

        Dim r1 As C1.Win.C1Report.C1Report

        For Each r1 In ReportList
            If r1.IsBusy = True Then
                MsgBox("Report " & r1.ReportName & " is still being generated please wait for it to finish.")
                Exit Sub
            End If
        Next r1

        ' Position 1 is PayAdminCcReport, which matches the report filled above.
        Dim r As C1.Win.C1Report.C1Report = ReportList.Item(1)
        Me.Cursor = Cursors.WaitCursor
        Me.PrintPreview.Document = r.Document
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ShowPayAdminAchReport()
        ' Only the data source and report key are set; no header fields are filled for this
        ' report, which is shown from position 0.
        Me.PayAdminReport.DataSource.Recordset = App.Forms.MainForm.CheckRecords
        CurrentReportName = "payadminach"

        Dim r1 As C1.Win.C1Report.C1Report

        For Each r1 In ReportList
            If r1.IsBusy = True Then
                MsgBox("Report " & r1.ReportName & " is still being generated please wait for it to finish.")
                Exit Sub
            End If
        Next r1

        Dim r As C1.Win.C1Report.C1Report = ReportList.Item(0)
        Me.Cursor = Cursors.WaitCursor
        Me.PrintPreview.Document = r.Document
        Me.Cursor = Cursors.Default

    End Sub

End Class
End Namespace
