Namespace App.Forms2
Partial Public NotInheritable Class MainForm


    Inherits System.Windows.Forms.Form


#Region " Control Events "

    '**************************************************************************
    '** Control Events
    '**************************************************************************

    Private Sub ShowPickerDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SelectedCombo = SortCombo
        Dim objExecuteQuery As New App.Login.DetailsForm
        objExecuteQuery.ShowInTaskbar = False
        objExecuteQuery.ShowDialog()
        objExecuteQuery.Dispose()
    End Sub

    Private Sub OpenFileAndStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ImportDialog.Filter = App.Lookup.LookupTables3.GetString(393196425)
        ' A cancelled dialog or a name that is blank after trimming starts nothing, leaving the
        ' cursor and timer as they were.
        If ImportDialog.ShowDialog() = DialogResult.OK And ImportDialog.FileName.Trim() <> App.Lookup.LookupTables3.GetString(393197369) Then
            Me.Cursor = Cursors.WaitCursor
            ' The wait cursor is set before the timer is started.
            PollTimer.Start()
        End If
    End Sub

#End Region

#Region " Control Events "

    '**************************************************************************
    '** Control Events
    '**************************************************************************

    Private Sub SaveFileAndStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        SaveDialog.Filter = Messages.StringTables.GetString(1577519773)
        If SaveDialog.ShowDialog() = DialogResult.OK And SaveDialog.FileName.Trim() <> Messages.StringTables.GetString(1577521140) Then
            Me.Cursor = Cursors.WaitCursor
            refreshTimer2.Start()
        End If
    End Sub

#End Region

#Region " Events To Add Codes "

    '**************************************************************************
    '** Events To Add Code
    '**************************************************************************

    Private Sub OnPollTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PollTimer.Tick

        ' Stopped before validating so the file is validated once per pick rather than on every
        ' tick.
        PollTimer.Stop()
        ValidateFile()
    End Sub

    Private Sub OnRefreshTimer2Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles refreshTimer2.Tick

        refreshTimer2.Stop()
        ExportToFile()
    End Sub

#End Region

End Class
End Namespace
