' Drives the form's reset and export actions. One button clears the list view; the other picks a
' target file and starts a timer, so the export runs on a later tick after the click handler has
' returned. The tick then exports according to which radio buttons are checked.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form

#Region "Event Handlers"

    Private Sub ResetView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ItemsList.Items.Clear()
        HintLabel.Visible = False
        NormalizeFields()
    End Sub

    Private Sub BrowseFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButton.Click
        ExportDialog.Filter = App.Lookup.LookupTables5.GetString(393196354)
        ' Choosing an existing file brings no confirmation prompt before it is written.
        ExportDialog.OverwritePrompt = False
        If ExportDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        PollTimer.Start()
    End Sub

    Private Sub ImportFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PollTimer.Tick
        ' Stopping first makes each Start produce exactly one export pass.
        PollTimer.Stop()

        If ModeRadio.Checked Then
            ExportGridToExcel()
        End If

        ' The two checks are independent: with both radios checked, both exports run.
        If Not ViewRadio.Checked Then
            Exit Sub
        End If

        Me.WriteTableToFile(ExportDialog.FileName, MainForm3.LoadedData, -1)
        Me.Cursor = Windows.Forms.Cursors.Default
        MessageBox.Show(App.Lookup.LookupTables2.GetString(393196397), Messages.StringTables.GetString(1577520765), MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

#End Region

End Class
End Namespace
