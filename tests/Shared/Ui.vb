' Test helper: runs the programs' own code on this thread and records each window it opens
' (message boxes too), hiding it again so that a modal ShowDialog returns.
Imports System.Reflection
Imports System.Threading

Public Class OpenedForm
    Public TypeName As String
    Public Caption As String
    Public Message As String
    Public Form As Form
End Class

Partial Public Module Ui
    Public Const Server As String = "127.0.0.1"
    Public Const User As String = "root"
    Public Const Password As String = "collect"

    ' Calls a method of the program's class by name, private ones included.
    Public Function Invoke(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Dim t As Type = If(TypeOf target Is Type, CType(target, Type), target.GetType())
        Dim m As MethodInfo = t.GetMethod(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static)
        Return m.Invoke(If(TypeOf target Is Type, Nothing, target), args)
    End Function

    Private _reported As New List(Of Exception)
    Private _handling As Boolean

    ' What the program's start installs besides its exception handler (in each test project's DialogHideTests.vb).
    Partial Private Sub ProgramStart()
    End Sub

    ' As the programs' starts do, an exception a window does not handle is reported (here: recorded)
    ' and the window goes on; without a handler Mono would dispose the window.
    Private Sub Report(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        _reported.Add(e.Exception)
    End Sub

    ' Runs the action, then pumps messages until done() or the timeout; each new window is recorded and hidden (a modal one returns Cancel without closing),
    ' and each exception reported on the way is recorded as a "report" with its message.
    Public Function Run(ByVal action As Action, Optional ByVal done As Func(Of List(Of OpenedForm), Boolean) = Nothing,
                        Optional ByVal timeoutMs As Integer = 10000) As List(Of OpenedForm)
        If Not _handling Then
            AddHandler Application.ThreadException, AddressOf Report
            ProgramStart()
            _handling = True
        End If
        _reported.Clear()
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim seen As New List(Of OpenedForm)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub() Sweep(before, seen)
        timer.Start()
        Try
            action()
            ' With nothing to wait for, a short pump lets the windows that the action opened show.
            Dim until As Date = Now.AddMilliseconds(If(done Is Nothing, 300, timeoutMs))
            While Now < until AndAlso (done Is Nothing OrElse Not done(seen))
                Application.DoEvents()
                Sweep(before, seen)
                Thread.Sleep(10)
            End While
        Finally
            timer.Stop()
            timer.Dispose()
            ' As the program's message loop does once nothing waits.
            Application.RaiseIdle(EventArgs.Empty)
        End Try
        Return seen
    End Function

    Private Sub Sweep(ByVal before As HashSet(Of Form), ByVal seen As List(Of OpenedForm))
        For Each ex As Exception In _reported
            seen.Add(New OpenedForm With {.TypeName = "report", .Message = ex.Message})
        Next
        _reported.Clear()
        Dim newest As Form = Nothing
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse (before.Contains(f) AndAlso Not seen.Any(Function(o) o.Form Is f)) Then Continue For
            newest = f
            If seen.Any(Function(o) o.Form Is f) Then Continue For
            Dim opened As New OpenedForm With {.TypeName = f.GetType().FullName, .Caption = f.Text, .Form = f}
            Dim msg As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If msg IsNot Nothing Then opened.Message = CStr(msg.GetValue(f))
            seen.Add(opened)
        Next
        ' Only the newest window is hidden each time: one below it may still be in its Load.
        If newest IsNot Nothing Then newest.Hide()
    End Sub

    Public Function Opened(ByVal seen As List(Of OpenedForm), ByVal typeName As String) As Boolean
        Return seen.Any(Function(o) o.TypeName = typeName)
    End Function

    ' Runs SQL on the test database (root's own database unless another is named).
    Public Function Sql(ByVal text As String, Optional ByVal database As String = "root") As Object
        Using conn As New MySql.Data.MySqlClient.MySqlConnection("server=" & Server & ";user id=" & User & ";password=" & Password & ";database=" & database)
            conn.Open()
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand(text, conn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
