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

    Private Sub ReportException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        If New ThreadExceptionDialog(e.Exception).ShowDialog() = DialogResult.Abort Then End
    End Sub

    ' As on .NET, a dialog ended by Me.Hide() gives the windows under it back (Mono 6.8 enables them
    ' again only when the dialog is closed). When idle: with no modal window running, every window is
    ' enabled; with modal windows and none of them enabled, the newest one.
    Sub KeepWindowsEnabled()
        AddHandler Application.Idle, AddressOf EnableWindows
    End Sub

    Private Sub EnableWindows(ByVal sender As Object, ByVal e As EventArgs)
        Dim forms As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        If forms.Any(Function(f) f.Modal AndAlso f.Enabled) Then Exit Sub
        Dim modal As Form = forms.LastOrDefault(Function(f) f.Modal)
        If modal IsNot Nothing Then
            modal.Enabled = True
        Else
            forms.ForEach(Sub(f) f.Enabled = True)
        End If
    End Sub
End Module
