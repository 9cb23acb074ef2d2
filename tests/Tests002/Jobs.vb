' Helpers of program 002's tests: the login that every job's connection reads, a run that answers
' the windows it opens, and row counts.
Imports System.Reflection

Friend Module Jobs

    ' Logs in as the program does, so every connection reads the login window's boxes.
    Function Login(Optional ByVal server As String = Ui.Server, Optional ByVal user As String = Ui.User,
                   Optional ByVal password As String = Ui.Password) As Dialer.LoginForm
        Dim form As New Dialer.LoginForm
        form.ServerTextBox.Text = server
        form.UsernameTextBox.Text = user
        form.PasswordTextBox.Text = password
        Ui.Invoke(form, "savecon")
        ' The login window would open the main window next; these jobs open their own.
        form.OpenMainTimer.Stop()
        Return form
    End Function

    ' Logs in and shows the main window, as the login does; its Load stops at its hidden connection
    ' string (the error is handed back) and the window stays. Closing it ends the program
    ' (MainForm.CallsAndGrid.vb:238), so the tests only hide it.
    Function OpenMain(Optional ByRef report As Exception = Nothing) As Dialer.MainForm
        Login()
        Dim main As New Dialer.MainForm
        Dim seen As Exception = Nothing
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) seen = e.Exception
        AddHandler Application.ThreadException, onError
        Try
            main.Show()
            Application.DoEvents()
        Finally
            RemoveHandler Application.ThreadException, onError
        End Try
        report = seen
        Return main
    End Function

    ' Shows the main window with its Details tab forward, on the account.
    Function OpenDetails(ByVal account As String) As Dialer.MainForm
        Dim main = OpenMain()
        main.MainTabs.SelectedTab = main.DetailsTab
        main.ZipTextBox.Text = account
        Return main
    End Function

    ' Runs the action; each window that shows is handed once to the step named by its type (if any),
    ' every other one (message boxes too) is recorded and closed, as Ui.Run does.
    Function Drive(ByVal action As Action, ByVal steps As Dictionary(Of String, Action(Of Form))) As List(Of OpenedForm)
        Dim seen As New List(Of OpenedForm)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If before.Contains(f) OrElse Not f.Visible Then Continue For
                                       before.Add(f)
                                       Dim o As New OpenedForm With {.TypeName = f.GetType().FullName, .Caption = f.Text, .Form = f}
                                       Dim msg As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If msg IsNot Nothing Then o.Message = CStr(msg.GetValue(f))
                                       seen.Add(o)
                                       If steps IsNot Nothing AndAlso steps.ContainsKey(o.TypeName) Then
                                           Dim stepFn As Action(Of Form) = steps(o.TypeName)
                                           ' The window's buttons don't close it (ImageButton keeps its DialogResult only): hide it after the step.
                                           f.BeginInvoke(New MethodInvoker(Sub()
                                                                               Try
                                                                                   stepFn(f)
                                                                               Finally
                                                                                   If f.Modal Then
                                                                                       f.DialogResult = DialogResult.Cancel
                                                                                   ElseIf f.Visible Then
                                                                                       f.Hide()
                                                                                   End If
                                                                               End Try
                                                                           End Sub))
                                       ElseIf f.Modal Then
                                           f.DialogResult = DialogResult.Cancel
                                       Else
                                           f.Hide()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
            For i As Integer = 1 To 20
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Next
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ' Drive with one step.
    Function Drive(ByVal action As Action, ByVal typeName As String, ByVal stepFn As Action(Of Form)) As List(Of OpenedForm)
        Return Drive(action, Steps(typeName, stepFn))
    End Function

    Function Steps(ByVal typeName As String, ByVal stepFn As Action(Of Form)) As Dictionary(Of String, Action(Of Form))
        Return New Dictionary(Of String, Action(Of Form)) From {{typeName, stepFn}}
    End Function

    Function Count(ByVal sql As String, Optional ByVal database As String = "root") As Integer
        Return CInt(Ui.Sql(sql, database))
    End Function

    ' As Jobs.Drive, but a window that shows while a message box is open (LetterForm and
    ' ReservationForm report in their Load) is handed to its step once the box is answered and the
    ' Load has gone on to its end, as for a user.
    Function Answer(ByVal action As Action, ByVal steps As Dictionary(Of String, Action(Of Form))) As List(Of OpenedForm)
        Dim seen As New List(Of OpenedForm)
        Dim handed As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim shown = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not handed.Contains(f)).ToList()
                                   Dim boxes = shown.Where(Function(f) f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance) IsNot Nothing).ToList()
                                   If boxes.Count > 0 Then shown = boxes
                                   For Each f As Form In shown
                                       handed.Add(f)
                                       Dim o As New OpenedForm With {.TypeName = f.GetType().FullName, .Caption = f.Text, .Form = f}
                                       If boxes.Contains(f) Then o.Message = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                       seen.Add(o)
                                       Dim stepFn As Action(Of Form) = Nothing
                                       steps.TryGetValue(o.TypeName, stepFn)
                                       Dim target As Form = f
                                       f.BeginInvoke(New MethodInvoker(Sub()
                                                                           Try
                                                                               If stepFn IsNot Nothing Then stepFn(target)
                                                                           Finally
                                                                               If target.Modal Then target.DialogResult = DialogResult.Cancel Else target.Hide()
                                                                           End Try
                                                                       End Sub))
                                   Next
                               End Sub
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) seen.Add(New OpenedForm With {.TypeName = "report", .Message = e.Exception.Message})
        AddHandler Application.ThreadException, onError
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
            RemoveHandler Application.ThreadException, onError
        End Try
        Return seen
    End Function

    ' Presses a main-window button through Answer: an exception is reported and the window goes on.
    Function Press(ByVal main As Dialer.MainForm, ByVal button As Button, ByVal steps As Dictionary(Of String, Action(Of Form))) As List(Of OpenedForm)
        Try
            Return Answer(Sub() button.PerformClick(), steps)
        Finally
            main.Hide()
        End Try
    End Function

    ' An account id no other run has used.
    Function NewId(ByVal prefix As String) As String
        Return prefix & Now.Ticks.ToString()
    End Function
End Module
