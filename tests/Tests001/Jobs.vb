' Helpers of program 001's tests: the login boxes that every job's connection reads, the server
' login, row counts, and a run that records the error a window's Load reports.
Imports System.Threading

Friend Module Jobs

    ' The login boxes as the server login leaves them; every job's connection reads them.
    Sub SignIn(Optional ByVal user As String = Ui.User)
        App.Controls.LoginForm._lastServerBox = New TextBox With {.Text = Ui.Server}
        App.Controls.LoginForm._lastUserBox = New TextBox With {.Text = user}
        App.Controls.LoginForm._lastPasswordBox = New TextBox With {.Text = Ui.Password}
    End Sub

    Function ServerLogin(ByVal server As String, ByVal user As String, ByVal password As String) As App.Controls.LoginForm
        Dim login As New App.Controls.LoginForm
        login.ServerTextBox.Text = server
        login.UserNameBox.Text = user
        login.PasswordBox.Text = password
        Ui.Invoke(login, "AttemptLogin")
        login.ErrorTimer.Stop()
        Return login
    End Function

    ' The program's server login fills the shared login boxes that every job's connection reads.
    Sub ServerSignIn()
        Dim login As App.Controls.LoginForm = ServerLogin(Ui.Server, Ui.User, Ui.Password)
        ' Only the boxes are needed; the login's own timers would go on to the sign-in.
        login.LoginTimer.Stop() : login.ServerTimer.Stop() : login.PasswordTimer.Stop()
    End Sub

    Function Count(ByVal table As String, ByVal database As String, Optional ByVal where As String = "1") As Integer
        Return CInt(Ui.Sql("SELECT COUNT(*) FROM " & table & " WHERE " & where, database))
    End Function

    ' Runs the action like Ui.Run; loadError is the error that reached the thread-exception handling (or Nothing).
    Function RunCatching(ByVal action As Action, ByVal done As Func(Of List(Of OpenedForm), Boolean), ByRef loadError As Exception) As List(Of OpenedForm)
        Dim caught As Exception = Nothing
        Dim handler As ThreadExceptionEventHandler = Sub(o, a) caught = a.Exception
        AddHandler Application.ThreadException, handler
        Try
            Return Ui.Run(action, done)
        Finally
            RemoveHandler Application.ThreadException, handler
            loadError = caught
        End Try
    End Function

    ' Signs in, then shows the window as its opener does.
    Function Open(Of T As Form)(ByVal make As Func(Of T)) As T
        SignIn()
        Dim f As T = Nothing
        Ui.Run(Sub()
                   f = make()
                   ' Mono's Form.Show throws in SetMenu for a form with a menu unless its handle exists first.
                   Dim handle As IntPtr = f.Handle
                   f.Show()
               End Sub)
        Return f
    End Function

    ' Clicks the control and returns the window of that type that it opened.
    Function Click(ByVal control As Control, ByVal typeName As String) As OpenedForm
        Dim seen = Ui.Run(Sub() Ui.Invoke(control, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, typeName))
        Return seen.Single(Function(o) o.TypeName = typeName)
    End Function

    ' Runs the action and answers every question box it asks with the given button.
    Function Answer(ByVal action As Action, ByVal reply As DialogResult) As List(Of String)
        Dim asked As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal AndAlso f.Visible AndAlso f.GetType().FullName.Contains("MessageBox") Then asked.Add(f.Text) : f.DialogResult = reply
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return asked
    End Function
End Module
