' The lookup window's options and searches, opened from the main window's
' menu; the buttons AccountForm hands the supervisor gate, after the gate's success.

<Collection("ui")>
Public Class LookupAndGateTests

    ' Windows shown through Drive, with the start's exception handler: a Load that stops is reported
    ' and the window goes on.
    Private Shared Function Run(ByVal action As Action, ByVal steps As Dictionary(Of String, Action(Of Form))) As List(Of OpenedForm)
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) Return
        AddHandler Application.ThreadException, onError
        Try
            Return Drive(action, steps)
        Finally
            RemoveHandler Application.ThreadException, onError
        End Try
    End Function

    <Fact>
    Public Sub LookupOptionsSetThePanelAndItsButtonsRunTheSearches()
        Login()
        Dim main As New Dialer.MainForm
        Dim lookup = CType(Ui.Run(Sub() main.LookupEntry.PerformClick()).First(Function(o) o.TypeName = "AboutBox.LookupForm").Form, AboutBox.LookupForm)
        Ui.Invoke(lookup.RadioButton2, "OnClick", EventArgs.Empty)
        Assert.True(lookup.TextBox1.Enabled)
        ' Each search runs up to its hidden connection string.
        Dim query = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Ui.Invoke(lookup.ImageButton1, "OnClick", EventArgs.Empty))
        Assert.Contains("RunLookupQuery", query.InnerException.StackTrace)
        Dim search = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Ui.Invoke(lookup.Button1, "OnClick", EventArgs.Empty))
        Assert.Contains("RunSearch", search.InnerException.StackTrace)
    End Sub

    <Fact>
    Public Sub AfterTheGatesSuccessAccountDetailsOpensTheSearchWindow()
        Login()
        Dim main As New Dialer.MainForm
        Dim seen = Run(Sub() Ui.Invoke(main, "OpenOptionsDialog"), New Dictionary(Of String, Action(Of Form)) From {
            {"App.Accounts.AccountForm", Sub(f)
                                             Dim account = CType(f, App.Accounts.AccountForm)
                                             account.ReportButton.PerformClick()
                                             account.DetailsButton.PerformClick()
                                         End Sub},
            {"App.Forms.LoginForm", Sub(gate) Ui.Invoke(gate, "EnableHandedButtons")}})
        Assert.True(Ui.Opened(seen, "Configuration.SearchForm"))
    End Sub
End Class
