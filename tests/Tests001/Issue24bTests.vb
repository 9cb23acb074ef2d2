' Issue 24, items 2 and 3: Accounts' file load under Mono, and the letters grid after a Library
' Wizard save.
<Collection("ui")>
Public Class Issue24bTests

    <Fact>
    Public Sub AfterALibraryWizardSaveTheChosenLetterFollowsTheGrid()
        SignIn(Ui.User)
        Ui.Sql("DELETE FROM bkgletters", "maxadmin")
        Ui.Sql("INSERT INTO bkgletters (letttert_name) VALUES ('FIRST'), ('SECOND')", "maxadmin")
        ' Shown as the main window's New Member shows it (there modal: here the harness would hide it).
        Dim letters As New App.Export.FirstMenuDialog
        letters.Show()
        Application.DoEvents()
        Dim seen = Ui.Run(Sub() Ui.Invoke(letters, "TemplateButton_Click", letters, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Export.ItemEditForm"))
        Dim wizard = CType(seen.First(Function(o) o.TypeName = "App.Export.ItemEditForm").Form, App.Export.ItemEditForm)
        wizard.DescriptionBox.Text = "Template one"
        wizard.PathBox.Text = "/tmp/one.doc"
        Ui.Run(Sub() Ui.Invoke(wizard, "CancelImageButton_Click"))
        Dim grid As DataGrid = App.Export.FirstMenuDialog.lettgrid
        Dim cell As Drawing.Rectangle = grid.GetCellBounds(1, 1)
        Ui.Run(Sub() Ui.Invoke(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, cell.X + 2, cell.Y + 2, 0)))
        Assert.Equal("FIRST", App.Export.FirstMenuDialog.svr.Text)
        letters.Close()
    End Sub
End Class
