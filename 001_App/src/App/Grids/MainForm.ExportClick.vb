' Handles the export click: blocks one user group, asks for a CSV save path, then shows a busy
' state and starts a timer.
Imports App.Controls

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form


    Private Sub HandleExportClick(ByVal sender As Object, ByVal e As EventArgs) Handles ExportButton.Click
        ' Users in the Collections group get a warning and never see the dialog.
        If AppState.UserGroup = "Collections" Then
            MessageBox.Show("Not Enough Permissions - (Level 4)", "Insufficient Permissions", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        SaveDialog.Filter = "CSV (Comma delimited) File (.csv)|*.csv"
        SaveDialog.OverwritePrompt = False

        ' Cancelling the dialog leaves the button and timer untouched.
        If SaveDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            RefreshButton2.BackColor = Color.Yellow
            RefreshButton2.Text = "Busy..."
            RefreshTimer.Start()
        End If
    End Sub

End Class
End Namespace
