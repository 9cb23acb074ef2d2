' Collections closes from its own button; Reports2's module options and the
' report's Agent/Date options are separate choices.
<Collection("ui")>
Public Class CollectionsAndReportOptionsTests

    <Fact>
    Public Sub CollectionsClosesFromItsOwnButton()
        SignIn()
        Dim main As New App.LinkEditor.MainMenuForm
        main.Show()
        Dim seen = Ui.Run(Sub() Ui.Invoke(main, "EighthMenuButton_Click", main, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms.SettingsForm"))
        Dim collections = CType(seen.First(Function(o) o.TypeName = "App.Forms.SettingsForm").Form, App.Forms.SettingsForm)
        collections.Show()
        Ui.Run(Sub() Ui.Invoke(collections.ImageButton1, "OnClick", EventArgs.Empty))
        Assert.False(collections.Visible)
        collections.Dispose()
        main.Close()
    End Sub

    <Fact>
    Public Sub ReportsKeywordOptionLeavesTheReportsOptionChecked()
        SignIn()
        Dim letters As New App.Export.FirstMenuDialog
        Dim seen = Ui.Run(Sub() Ui.Invoke(letters.ReportsButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Export.ExportForm"))
        Dim reports = CType(seen.First(Function(o) o.TypeName = "App.Export.ExportForm").Form, App.Export.ExportForm)
        reports.Show()
        Ui.Invoke(reports.KeywordOption, "OnClick", EventArgs.Empty)
        Assert.True(reports.KeywordOption.Checked)
        Assert.True(reports.RadioButton14.Checked)
        reports.Dispose()
        letters.Dispose()
    End Sub
End Class
