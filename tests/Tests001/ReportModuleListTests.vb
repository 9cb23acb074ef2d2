' Reports2's module list shows what the Date load found, its name box follows the
' chosen row, and Delete All removes the listed modules one by one.
<Collection("ui")>
Public Class ReportModuleListTests

    <Fact>
    Public Sub ReportsDateLoadListsTheModulesAndDeleteAllRemovesThem()
        SignIn()
        Ui.Sql("DELETE FROM accessmodules", "collections")
        Ui.Sql("INSERT INTO accessmodules (Name, ModuleName, DBHeader, lastaccessed) VALUES ('m1', 'm1', 'h', '2026-12-10'), ('m2', 'm2', 'h', '2026-12-12'), ('m3', 'm3', 'h', '2026-12-14'), ('old', 'old', 'h', '2026-11-01')", "collections")
        Dim letters As New App.Export.FirstMenuDialog
        Dim seen = Ui.Run(Sub() Ui.Invoke(letters.ReportsButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Export.ExportForm"))
        Dim reports = CType(seen.First(Function(o) o.TypeName = "App.Export.ExportForm").Form, App.Export.ExportForm)
        reports.Show()
        reports.DateRangeOption.Checked = True
        reports.FromDatePicker.Value = #12/9/2026#
        reports.ToDatePicker.Value = #12/15/2026#
        ' The click on Delete All takes the focus; the report grid that had it throws as it leaves
        ' under Mono (no data source: README, Under Mono), and the window goes on.
        Try : reports._clearButton.Select() : Catch ex As NullReferenceException : End Try
        ' Delete All on the empty list deletes nothing, then runs the Date load.
        Answer(Sub() Ui.Invoke(reports, "ConfirmReload", reports, EventArgs.Empty), DialogResult.Yes)
        Assert.Equal(4, Count("accessmodules", "collections"))
        Assert.Equal(3, reports.BindingContext(reports.ResultGrid.DataSource).Count)
        ' A row chosen in the list moves its position.
        reports.BindingContext(reports.ResultGrid.DataSource).Position = 1
        Assert.Equal("m2", reports.ModuleNameBox.Text)
        Dim asked = Answer(Sub() Ui.Invoke(reports, "ConfirmReload", reports, EventArgs.Empty), DialogResult.Yes)
        Assert.Equal({"Delete All Module Name", "Delete Module Names"}, asked.ToArray())
        Assert.Equal(1, Count("accessmodules", "collections"))
        Assert.Equal(1, Count("accessmodules", "collections", "Name = 'old'"))
        reports.Dispose()
        letters.Dispose()
        Ui.Sql("DELETE FROM accessmodules", "collections")
    End Sub
End Class
