Imports App.Lookup
Imports Messages

Namespace DataEntry
Partial Class ExportForm
    Inherits System.Windows.Forms.Form

    Public Shared DetailTable As New DataTable

#Region " Export To Pricipal Working Excel  "

    Private Sub ExportToExcel2()
        SecondaryProgress.Maximum = CType(BindingContext(DetailTable), System.Windows.Forms.CurrencyManager).Count
        SecondaryProgress.Value = 0

        'Create Execl Object
        Dim excelApplication As New Excel.ApplicationClass
        Dim excelWorkbook As Excel.Workbook = excelApplication.Workbooks.Add(System.Reflection.Missing.Value)
        Dim excelWorksheet As Excel.Worksheet = CType(excelWorkbook.Worksheets(1), Excel.Worksheet)
        With excelWorksheet
            .Columns.ColumnWidth = 30
            .Range(Lexicon.GetString(393197299)).Cells(1, 1) = LookupTables.GetString(393196941)
            .Range(StringTable.GetString(393196940)).Value = StringTable.GetString(393196931)
            .Range(LookupTables4.GetString(393197189)).Font.Bold = True
            .Range(LookupTables7.GetString(393197054)).Value = LookupTables7.GetString(393197053)
            .Range(LookupTables6.GetString(393196943)).Font.Bold = True
            .Range(StringTable.GetString(393197189)).Value = StringTable.GetString(393196930)
            .Range(LookupTables4.GetString(393197188)).Font.Bold = True
            .Range(LookupTables7.GetString(393197295)).Value = LookupTables7.GetString(393197052)
            .Range(LookupTables6.GetString(393197300)).Font.Bold = True
            .Range(StringTable.GetString(393197299)).Value = StringTable.GetString(393196956)
            .Range(LookupTables4.GetString(393197297)).Font.Bold = True
            .Range(LookupTables7.GetString(393197195)).Value = LookupTables7.GetString(393197043)
            .Range(LookupTables6.GetString(393196942)).Font.Bold = True
            .Range(StringTable.GetString(393197217)).Value = StringTable.GetString(393196929)
            .Range(LookupTables4.GetString(393197046)).Font.Bold = True
            .Range(LookupTables7.GetString(393197042)).Value = LookupTables7.GetString(393197041)
            .Range(LookupTables6.GetString(393196941)).Font.Bold = True

            Dim RowIndex As Integer = 2
            For Each row As DataRow In DetailTable.Rows
                .Range(LookupTables2.GetText(393196931) + RowIndex.ToString).Value = row(LookupTables3.GetString(393196938))
                .Range(LookupTables7.GetString(393197040) + RowIndex.ToString).Value = row(LookupTables2.GetText(393196944))
                .Range(LookupTables5.GetString(393196929) + RowIndex.ToString).Value = row(LookupTables7.GetString(393197047))
                .Range(LookupTables6.GetString(393197164) + RowIndex.ToString).Value = row(LookupTables5.GetString(393196928))
                .Range(LookupTables3.GetString(393196937) + RowIndex.ToString).Value = row(LookupTables6.GetString(393196940))
                .Range(LookupTables2.GetText(393197306) + RowIndex.ToString).Value = row(LookupTables3.GetString(393197253))
                .Range(LookupTables7.GetString(393197046) + RowIndex.ToString).Value = row(LookupTables2.GetText(393196951))
                .Range(LookupTables5.GetString(393196935) + RowIndex.ToString).Value = row(LookupTables7.GetString(393197045))

                RowIndex += 1
                SecondaryProgress.Value = SecondaryProgress.Value + 1
            Next

        End With
        excelApplication.Visible = False
        excelWorkbook.SaveAs(Application.StartupPath & LookupTables3.GetString(393197096) & LookupTables.GetString(393196940))
        excelApplication.Workbooks.Close()
        excelApplication.Application.Quit()
        excelWorksheet = Nothing
        excelWorkbook = Nothing
        excelApplication = Nothing
        IdleTimer.Start()
    End Sub
#End Region

    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGrid1.DataSource = MainTable
        ResultsGrid.DataSource = DetailTable
    End Sub

    Private Sub OnStartClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick, Button6.Click
        Timer4.Stop()
        ExportToExcel()
    End Sub

    Private Sub OnExportClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Timer5.Stop()
        ExportToExcel2()
    End Sub

    Private Sub OnLinkLabelClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(StringTables.GetString(1577520411))
    End Sub
End Class
End Namespace
