Namespace App.Export
    Partial Public NotInheritable Class ExportForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' LoadResults deletes one module name per pass (ExportForm.ModuleRecords.vb:130-134): after each
        ''' delete the list moves on to its next row.
        ''' </summary>
        Private Sub RefreshModuleList()
            Me.BindingContext(ResultTable).Position += 1
        End Sub

        ' The screen report: the preview of ResultTable (PrintPreviewForm).
        Private Sub ShowScreenReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowScreenReport.Click
            Dim preview As New PrintPreviewForm
            preview.ShowInTaskbar = False
            preview.ShowDialog()
        End Sub

        ' The client report: ChoiceForm shows the chosen type in SortLabel and runs the screen report.
        Private Sub PrintClientCollectionReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintClientCollectionReport.Click
            SharedLabel = SortLabel
            SharedButton = ShowScreenReport
            Dim choice As New App.Controls.ChoiceForm
            choice.ShowInTaskbar = False
            choice.ShowDialog()
        End Sub

        ' Rpt: ResultTable to the workbook chosen in SaveFileDialog1.
        Private Sub btnSetUpNACHATransfer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetUpNACHATransfer.Click
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                ThirdPanel.Visible = True
                ExportToExcel()
            End If
        End Sub

        ' Reports (PrintEnrolledClients): the clients' workbook, then the mail merge.
        Private Sub PrintEnrolledClients_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintEnrolledClients.Click
            ThirdPanel.Visible = True
            ExportToExcel2()
        End Sub

        ' Set Up Historical: NumberInputForm writes the payment amount into tbEPayAgent.
        Private Sub qbForceAccept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbForceAccept.Click
            PrimaryTextBox = tbEPayAgent
            Dim amount As New NumberInputForm
            amount.ShowInTaskbar = False
            amount.ShowDialog()
        End Sub

        ' View > Online Query: CustomerGridForm ("View").
        Private Sub FifthMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FifthMenuItem.Click
            Dim view As New CustomerGridForm
            view.ShowInTaskbar = False
            view.ShowDialog()
        End Sub

    End Class
End Namespace
