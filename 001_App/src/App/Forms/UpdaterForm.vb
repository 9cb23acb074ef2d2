Imports System.IO
Imports System.Net
Imports App.Controls
Imports App.Lookup
Imports Messages
Imports DataEntryApp
Namespace App.Forms
Public NotInheritable Class UpdaterForm
    Private _emptyMarker As New EmptyMarker
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    <STAThread()> _
    Public Shared Sub Main()
        ' As on .NET, an exception that a window leaves unhandled is reported in the exception
        ' dialog and the window goes on (Mono would dispose the window instead).
        AddHandler Application.ThreadException, AddressOf ReportException
        KeepWindowsEnabled()
        Application.Run(New UpdaterForm)
    End Sub

    ' As on .NET, a dialog ended by Me.Hide() gives the windows under it back (Mono 6.8 enables them
    ' again only when the dialog is closed). When idle, and at once when a modal window is hidden (so
    ' that its code can click a button of the window under it right after Me.Hide()): with no modal
    ' window shown, every window is enabled; with modal windows and none of them enabled, the newest.
    Public Shared Sub KeepWindowsEnabled()
        AddHandler Application.Idle, AddressOf EnableWindows
    End Sub

    Private Shared Sub EnableWindows(ByVal sender As Object, ByVal e As EventArgs)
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

    ' Mono raises a timer's Tick outside the message loop's guard: one that throws while the dialog is
    ' up ends the dialog's loop and comes out of ShowDialog here. As on .NET, it is reported over the
    ' dialog, which then asks again (its window would stay with no loop: Ignore and Abort did nothing).
    Private Shared Sub ReportException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        Dim dialog As New ThreadExceptionDialog(e.Exception)
        Try
            If dialog.ShowDialog() = DialogResult.Abort Then End
        Catch ex As Exception
            dialog.Hide()
            ReportException(sender, New System.Threading.ThreadExceptionEventArgs(ex))
            ReportException(sender, e)
        End Try
    End Sub

    Public Shared DownloadUrl As String
    Public Shared RemoteVersion As String

    Private Sub UpdaterForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Me.EnsureSingleInstance()
        Call Me.UpdateTimer.Start()
    End Sub

    Private Sub UpdateTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        Call Me.UpdateTimer.Stop()
        Call Me.UpdateTimer.Dispose()
        Dim skipFilePath As String = Application.StartupPath & LookupTables5.Ⴃ(393197396)
        Dim skipFileExists As Boolean = File.Exists(skipFilePath)

        If skipFileExists = True Then
            Me.Hide()

            Dim login As New LoginForm
            login.ShowInTaskbar = False
            login.ShowDialog()
            login.Dispose()
            Exit Sub
        End If

        Dim updateSetting As String = LookupTables4.Ⴃ(393197418)
        DownloadUrl = LookupTables.Ⴃ(393197389)
        Dim versionFilePath As String = Application.StartupPath & LookupTables3.Ⴃ(393197494)
        If updateSetting <> Lexicon.Ⴃ(393197401) Then
            Me.Hide()

            Dim login As New LoginForm
            login.ShowInTaskbar = False
            login.ShowDialog()
            Exit Sub
        End If

        If IsServerReachable() = True Then

            Dim versionFileExists As Boolean = File.Exists(versionFilePath)

            If versionFileExists = True Then

                Dim reader As StreamReader = File.OpenText(versionFilePath)
                RemoteVersion = reader.ReadToEnd()
                reader.Close()

                Try
                    Dim myclient As New WebClient
                    myclient.DownloadFile(DownloadUrl, versionFilePath)
                Catch ex As WebException
                    Me.Hide()
                    Using login As New LoginForm
                        login.ShowInTaskbar = False
                        login.ShowDialog()
                    End Using
                    Exit Sub
                End Try

                CloseTimer.Start()
                Exit Sub
            Else
                Try
                    Dim myclient As New WebClient
                    myclient.DownloadFile(DownloadUrl, versionFilePath)
                Catch ex As WebException
                End Try
                Me.Hide()

                Dim login As New LoginForm
                login.ShowInTaskbar = False
                login.ShowDialog()
                Exit Sub
            End If

        Else
            Me.Hide()

            Dim login As New LoginForm
            login.ShowInTaskbar = False
            login.ShowDialog()
            Exit Sub
        End If


    End Sub

    Private Sub CheckVersion()

        Dim localVersionPath As String = Application.StartupPath & StringTable.Ⴃ(393197496)

        Dim reader As StreamReader = File.OpenText(localVersionPath)
        Dim localVersion As String = reader.ReadToEnd()
        reader.Close()

        If Not IsNumeric(localVersion) Then
            Me.Hide()
            Using login As New LoginForm
                login.ShowInTaskbar = False
                login.ShowDialog()
            End Using
            Exit Sub
        End If

        If IsNumeric(RemoteVersion) Then
            If CInt(localVersion) <= CInt(RemoteVersion) Then
                Me.Hide()

                Dim login As New LoginForm
                login.ShowInTaskbar = False
                login.ShowDialog()
                Exit Sub

            End If

            Dim updaterName As String = LookupTables4.Ⴃ(393197397)

            System.Diagnostics.Process.Start(Application.StartupPath & StringTables.Ⴃ(1577521065) & updaterName)
            End
        End If
        Me.Hide()
        Using login As New LoginForm
            login.ShowInTaskbar = False
            login.ShowDialog()
        End Using
    End Sub

    Private Sub CloseTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseTimer.Tick
        Call CloseTimer.Stop()
        Call CheckVersion()
    End Sub

    Private Sub SplashPictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SplashPictureBox.Click

    End Sub

    Function IsServerReachable() As Boolean
        Dim address As Uri = New Uri(LookupTables.Ⴃ(393197388))
        Dim request As WebRequest = WebRequest.Create(address)
        Dim response As WebResponse
        Try
            response = request.GetResponse()
            response.Close()
            request = Nothing
            Return True
        Catch ex As Exception
            request = Nothing
            Return False
        End Try
    End Function

    Sub EnsureSingleInstance()
        '* Check that an instance has not already '* been started. Somebody might try and have '* multiple instances open and this would lead to '*trouble.
        If System.Diagnostics.Process _
        .GetProcessesByName(System.Diagnostics.Process _
        .GetCurrentProcess.ProcessName).Length > 1 Then

            MessageBox.Show(LookupTables7.Ⴃ(393197477), StringTable.Ⴃ(393197503), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If
    End Sub

End Class
End Namespace
