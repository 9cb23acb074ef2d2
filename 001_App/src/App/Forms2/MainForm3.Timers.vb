Namespace App.Forms2
    Partial Public NotInheritable Class MainForm3
        Inherits Form

        Private Sub OnSwitchViewTick(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshTimer.Tick
            ' Stop first so this runs once; a Forms timer keeps ticking until stopped.
            RefreshTimer.Stop()
            NormalizeFields()
            MainForm.IdleMarker.Visible = True
            MainForm.BusyMarker.Visible = False
        End Sub

        Private Sub HideForm()
            Me.Hide()
        End Sub

        Private Sub OnAutoSaveTimerTick(ByVal sender As Object, ByVal e As EventArgs) Handles AutoSaveTimer.Tick
            ' Same one-shot pattern: one scheduled run per timer start.
            AutoSaveTimer.Stop()
            RunScheduledTask()
        End Sub

    End Class
End Namespace
