Imports System
Imports System.IO
Imports System.Data
Imports System.Security.Cryptography


Namespace App.Dialogs
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    Private Sub OnCheckBoxChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrimaryCheck.CheckedChanged
        If PrimaryCheck.Checked = True Then
            PrimaryCombo.Enabled = True
        Else
            PrimaryCombo.Enabled = False
        End If
    End Sub

    Private Sub OnRadioChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondaryCheck.CheckedChanged
        If SecondaryCheck.Checked = True Then
            TertiaryCombo.Enabled = True
        Else
            TertiaryCombo.Enabled = False
        End If
    End Sub

    Private Sub OnProcessComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        RefreshTimer.Stop()
        WriteCsv(MainForm.ExportSaveDialog.FileName, MainForm.ResultTable3, -1)
        Cursor = Cursors.Default
        System.Windows.Forms.MessageBox.Show(App.Lookup.StringTable.GetString(393196028), App.Lookup.LookupTables7.GetString(393196812), MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


End Class

End Namespace
