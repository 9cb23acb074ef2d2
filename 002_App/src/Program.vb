' The start of program 002: its files hold none, and every connection reads the login window's boxes.
Module Program
    <STAThread()>
    Sub Main()
        Application.Run(New Dialer.LoginForm)
    End Sub
End Module
