' The start of program 002: its files hold none, and every connection reads the login window's boxes.
Module Program
    <STAThread()>
    Sub Main()
        ' As on .NET, an exception that a window leaves unhandled is reported in the exception
        ' dialog and the window goes on (Mono would dispose the window instead).
        AddHandler Application.ThreadException, AddressOf ReportException
        KeepWindowsEnabled()
        Application.Run(New Dialer.LoginForm)
    End Sub

    ' Mono raises a timer's Tick outside the message loop's guard: one that throws while the dialog is
    ' up ends the dialog's loop and comes out of ShowDialog here. As on .NET, it is reported over the
    ' dialog, which then asks again (its window would stay with no loop: Ignore and Abort did nothing).
    Private Sub ReportException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        Dim dialog As New ThreadExceptionDialog(e.Exception)
        Try
            If dialog.ShowDialog() = DialogResult.Abort Then End
        Catch ex As Exception
            dialog.Hide()
            ReportException(sender, New System.Threading.ThreadExceptionEventArgs(ex))
            ReportException(sender, e)
        End Try
    End Sub

    ' As on .NET, a dialog ended by Me.Hide() gives the windows under it back (Mono 6.8 enables them
    ' again only when the dialog is closed). When idle, and at once when a modal window is hidden (so
    ' that its code can click a button of the window under it right after Me.Hide()): with no modal
    ' window shown, every window is enabled; with modal windows and none of them enabled, the newest.
    Sub KeepWindowsEnabled()
        AddHandler Application.Idle, AddressOf EnableWindows
    End Sub

    Private Sub EnableWindows(ByVal sender As Object, ByVal e As EventArgs)
        Dim forms As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible OrElse Not f.Modal).ToList()
        For Each f As Form In forms.Where(Function(w) w.Modal)
            RemoveHandler f.VisibleChanged, AddressOf EnableWindows
            AddHandler f.VisibleChanged, AddressOf EnableWindows
        Next
        If forms.Any(Function(f) f.Modal AndAlso f.Enabled) Then Exit Sub
        Dim modal As Form = forms.LastOrDefault(Function(f) f.Modal)
        If modal IsNot Nothing Then
            modal.Enabled = True
        Else
            forms.ForEach(Sub(f) f.Enabled = True)
        End If
    End Sub
End Module
