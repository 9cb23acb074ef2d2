' Accounts' file load under Mono, and the letters grid after a Library
' Wizard save.
<Collection("ui")>
Public Class FileLoadAndLettersGridTests

    ' Accounts as the main window's Accounts button opens it; its file-load chain from the step
    ' after the file dialog (RecentMenuItem starts Timer03 once a file is chosen).
    <Fact>
    Public Sub AccountsFileLoadGetsPastTheEftColumnsToItsHiddenColumnNames()
        ServerSignIn()
        Dim accounts As New App.Grids.MainForm
        ' Mono's Form.Show throws in SetMenu for this form unless its handle exists first.
        Dim handle As IntPtr = accounts.Handle
        accounts.Show()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "accounts-" & Guid.NewGuid().ToString("N") & ".csv")
        IO.File.WriteAllLines(file, {String.Join(",", Enumerable.Range(1, 106)), String.Join(",", Enumerable.Range(1, 106))})
        App.Grids.MainForm.FileDialog.FileName = file
        ' The load runs in PollTimer's tick; its stop leaves the tick, as Mono lets it.
        Assert.Throws(Of ArgumentException)(Sub() Ui.Run(Sub() accounts.Timer03.Start(), Function(s) False, 3000))
        Dim names = accounts.RecordGrid.TableStyles(0).GridColumnStyles.Cast(Of DataGridColumnStyle)().Select(Function(c) c.MappingName).ToList()
        Assert.Contains("Eft_Id", names)
        ' It stops at col194, whose hidden name reads col122's key (393196772) from another table.
        Assert.Contains("393196772", names)
        accounts.Close()
    End Sub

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
