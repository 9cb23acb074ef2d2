Imports System
Imports System.IO
Imports System.Data
Imports System.Security.Cryptography


Namespace App.Dialogs
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    Private Sub OnCheckBoxChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If GetPrimaryCheck.Checked = True Then
            GetPrimaryCombo.Enabled = True
        Else
            GetPrimaryCombo.Enabled = False
        End If
    End Sub

    Private Sub OnRadioChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If GetSecondaryCheck.Checked = True Then
            GetTertiaryCombo.Enabled = True
        Else
            GetTertiaryCombo.Enabled = False
        End If
    End Sub

    Private Sub OnProcessComplete(ByVal sender As Object, ByVal e As System.EventArgs)
        GetRefreshTimer.Stop()
        WriteCsv(MainForm.ExportSaveDialog.FileName, MainForm.ResultTable3, -1)
        Cursor = Cursors.Default
        System.Windows.Forms.MessageBox.Show(App.Lookup.StringTable.GetString(393196028), App.Lookup.LookupTables7.GetString(393196812), MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


End Class

End Namespace
