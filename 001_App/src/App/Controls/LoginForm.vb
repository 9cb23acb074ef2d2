' Collects a server, user name and password, checks them locally, then tries a MySQL connection
' and routes the user to a follow-up form. Load restores the last server and user from a two-line
' file that AttemptLogin rewrites on every attempt, and timers move focus once loading is done.
' OkButton either opens a startup-options dialog or starts LoginTimer, whose tick runs
' AttemptLogin. A successful open starts ErrorTimer, whose tick reconnects to a database named
' after the user and opens a login or sign-up form depending on a row count. Closing the form ends
' the application.
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
Imports System.IO
Namespace App.Controls
Public NotInheritable Class LoginForm
    ''' <summary>
    ''' These point at this form's text boxes once AttemptLogin has run, so other code can read the
    ''' entered values through the class; they are Nothing before the first attempt.
    ''' </summary>
    Public Shared _lastServerBox As TextBox
    Public Shared _lastUserBox As TextBox
    Public Shared _lastPasswordBox As TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The file holds the server on line one and the user name on line two, as AttemptLogin
        ' writes them; the password is never saved.
        Dim settingsPath As String = Application.StartupPath + "\tmp\user.dll"
        Dim hasSettings As Boolean = IO.File.Exists(settingsPath)
        If hasSettings Then
            Dim lines(4) As String
            Dim reader As New IO.StreamReader(settingsPath)
            Dim i As Integer
            ' Only two lines are read; past the end of a shorter file ReadLine returns Nothing,
            ' which leaves that box empty.
            For i = 0 To 1
                lines(i) = reader.ReadLine()
            Next
            Dim savedServer As String
            Dim savedUser As String
            savedServer = lines(0)
            savedUser = lines(1)
            reader.Close()
            ServerTextBox.Text = savedServer
            UserNameBox.Text = savedUser
            ' Focus goes to the password when a user is remembered and to the server box
            ' otherwise; a timer moves it after Load has returned.
            PasswordTimer.Start()
        Else
            ServerTimer.Start()
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application, so closing this form, rather than hiding it, exits the
    ''' program.
    ''' </summary>
    Private Sub LoginForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        End
    End Sub

    ''' <summary>
    ''' The local part is either one allowed character or several whose first and last are not dots,
    ''' then '@', then a domain that must contain at least one dot, so a bare host name after '@'
    ''' fails.
    ''' </summary>
    Private _emailRegex As New Regex("^((([!#$%&'*+\-/=?^_`{|}~\w])|([!#$%&'*+\-/=?^_`{|}~\w][!#$%&'*+\-/=?^_`{|}~\.\w]{0,}[!#$%&'*+\-/=?^_`{|}~\w]))[@]\w+([-.]\w+)*\.\w+([-.]\w+)*)$", RegexOptions.Compiled)

    Private Sub AttemptLogin()
        Dim startupPath As String = Application.StartupPath
        ' Server and user are saved before any check, so even a rejected attempt is remembered on
        ' the next start.
        IO.Directory.CreateDirectory(startupPath + "\tmp")
        Dim writer As New IO.StreamWriter(startupPath + "\tmp\user.dll")
        Dim serverName As String = ServerTextBox.Text
        Dim userName As String = UserNameBox.Text
        writer.WriteLine(serverName)
        writer.WriteLine(userName)
        writer.Close()

        _lastServerBox = ServerTextBox
        _lastUserBox = UserNameBox
        _lastPasswordBox = PasswordBox
        ' The comparison is exact: only 'root' or 'ROOT' skips the pattern check, so 'Root' must
        ' still match the pattern.
        If UserNameBox.Text <> "root" And UserNameBox.Text <> "ROOT" Then
            If Not _emailRegex.IsMatch(UserNameBox.Text) Then
                UserNameBox.Focus()
                StatusLabel.Text = "Invalid username."
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        End If
        If UserNameBox.Text = "a" Then
            StatusLabel.Text = "Incorrect password! Click here to try again..."
            Me.Cursor = Cursors.Default
            UserNameBox.Focus()
            Exit Sub
        End If
        If _lastPasswordBox.Text = "A" Then
            StatusLabel.Text = "Incorrect password! Click here to try again..."
            Me.Cursor = Cursors.Default
            PasswordBox.Focus()
            Exit Sub
        End If
        Dim host As String = ServerTextBox.Text
        ' With 'admin', only the port probe goes to localhost; the connection string below still
        ' uses the server text as typed.
        If ServerTextBox.Text = "admin" Or ServerTextBox.Text = "ADMIN" Then
            host = "localhost"
        End If
        Dim client As New System.Net.Sockets.TcpClient
        Try
            ' Probing port 3306 stops the attempt before any credentials are sent when nothing
            ' listens there; a host name that does not resolve ends here too.
            client.Connect(host, 3306)
        Catch ex As Exception
            StatusLabel.Text = "No server response..click here to try again?"
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        Dim conn As New MySqlConnection
        conn.ConnectionString = "server=" & ServerTextBox.Text & ";userid=" & UserNameBox.Text & ";password=" & PasswordBox.Text
        Try
            conn.Open()
        Catch myerror As MySqlException
            ' Each MySqlException number gets its own message; 1045 is the server's access-denied
            ' code, and any number not listed falls through to the generic text.
            Select Case myerror.Number
                Case 0
                    StatusLabel.Text = "Cannot Locate Server.Click here to try again?"
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Case 1045
                    StatusLabel.Text = "Invalid UserName/PassWord...! CLICK HERE TO TRY AGAIN"
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Case 2000
                    StatusLabel.Text = "INVALID CONNECTION STRING! CNS3!"
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Case 2001
                    StatusLabel.Text = "INVALID CONNECTION STRING! CNS2!"
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Case 2002
                    StatusLabel.Text = "Connect Error! CLICK HERE TO TRY AGAIN!"
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Case 2003
                    StatusLabel.Text = "No Connection...1"
                    Me.Cursor = Cursors.Default
                    Exit Sub
                Case Else
                    StatusLabel.Text = "Connection Error, Contact Admin."
                    Me.Cursor = Cursors.Default
                    Exit Sub
            End Select
        Finally
            ' This connection only tests the credentials and is disposed even on success;
            ' ErrorTimer later opens a new one with a database set.
            conn.Dispose()
        End Try
        StatusLabel.Text = "SUCCESS! CLICK HERE TO PROCEED."
        ' Work continues on ErrorTimer's tick, so the success text appears before the follow-up
        ' forms open.
        ErrorTimer.Start()
    End Sub

    Private Sub PasswordTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordTimer.Tick
        ' Stopping the timer first makes each of these timers fire once per Start.
        PasswordTimer.Stop()
        PasswordBox.Focus()
    End Sub

    Private Sub ServerTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ServerTimer.Tick
        ServerTimer.Stop()
        ServerTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Runs on a tick after OkButton has set 'Loading...', so the label can repaint before the
    ''' blocking connection calls.
    ''' </summary>
    Private Sub LoginTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoginTimer.Tick
        LoginTimer.Stop()
        AttemptLogin()
    End Sub

    Private Sub ErrorTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ErrorTimer.Tick
        ErrorTimer.Stop()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        ' The database name is the user name, so each account's count comes from its own database.
        conn.ConnectionString = "server=" & ServerTextBox.Text & ";userid=" & UserNameBox.Text & ";password=" & PasswordBox.Text & ";database=" & UserNameBox.Text
        Dim query As String = "SELECT COUNT(*) FROM ႱႫႣႨ"
        Try
            conn.Open()
            ' The inner catch reports failures of the query, the outer one failures of opening the
            ' connection.
            Try
                Dim videmae As Integer
                comm.Connection = conn
                comm.CommandText = query
                adapter.SelectCommand = comm
                videmae = CInt(comm.ExecuteScalar)
                ' A count of one or more leads to the login form and zero to the sign-up form;
                ' either opens modally after this form is hidden.
                If videmae >= 1 Then
                    Hide()
                    Dim loginDialog As New DataEntry.LoginForm
                    loginDialog.ShowInTaskbar = False
                    ' ShowDialog blocks until the dialog closes, so the connection stays open
                    ' until then and is closed in Finally afterwards.
                    loginDialog.ShowDialog()
                Else
                    Hide()
                    Dim signUpDialog As New DataEntry.SignUpForm
                    signUpDialog.ShowInTaskbar = False
                    signUpDialog.ShowDialog()
                End If

            Catch ex As MySqlException
                MsgBox("Cannot proceed to server, error: " & ex.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("No response from server" & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        ' 'a' or 'A' in both boxes opens the options dialog without connecting; And evaluates both
        ' comparisons.
        If UserNameBox.Text.ToUpper = "A" And PasswordBox.Text.ToUpper = "A" Then
            Dim optionsDialog As New StartupOptionsForm
            optionsDialog.ShowInTaskbar = False
            optionsDialog.ShowDialog()

        Else
            StatusLabel.Text = "Loading..."
            LoginTimer.Start()
        End If
    End Sub

    ''' <summary>
    ''' Hiding first removes the window before End terminates the application.
    ''' </summary>
    Private Sub CancelImageButton_Click() Handles CancelImageButton.Click
        Hide()
        End

    End Sub
End Class
End Namespace
