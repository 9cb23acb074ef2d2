' The start of program 002: its files hold none, and every connection reads the login window's boxes.
Module Program
    <STAThread()>
    Sub Main()
        ' As on .NET, an exception that a window leaves unhandled is reported in the exception
        ' dialog and the window goes on (Mono would dispose the window instead).
        AddHandler Application.ThreadException, AddressOf ReportException
        Application.Run(New Dialer.LoginForm)
    End Sub

    Private Sub ReportException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        If New ThreadExceptionDialog(e.Exception).ShowDialog() = DialogResult.Abort Then End
    End Sub
End Module
