Namespace App.Login
Partial Public NotInheritable Class ExcelExportForm
    Inherits System.Windows.Forms.Form

    ' The export runs as the window opens (DetailsForm or FileNumberForm opens it after the import).
    Private Sub OnLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ExportToExcel()
    End Sub

    ''' <summary>
    ''' Runs once the export is saved (ExcelExportForm.ExportToExcel.vb:1404): opens the saved workbook, the
    ''' file the export wrote under the same lookup.
    ''' </summary>
    Private Sub CopyFilesAndLaunch()
        Process.Start(Application.StartupPath & App.Lookup.LookupTables7.GetString(393196642))
    End Sub

End Class
End Namespace
