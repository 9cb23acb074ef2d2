' Collects a server address, username and password, remembers the last server and username in a
' two-line file beside the executable, and checks the credentials by opening a MySQL connection
' before showing the main form. On load, the form prefills its boxes from that file. The login
' button either opens a setup or activation form when the fixed code pairs are entered, or starts
' a timer whose tick runs the save-and-validate routine. Validation runs in this order: address
' format, blank fields, a raw TCP probe of port 3306, then a real MySQL open. On success another
' timer hides this form and shows the main form modally, and other forms read the credentials
' through the shared text box references.
Imports System.Text.RegularExpressions
Imports System.Net.Sockets ' TcpClient
Imports MySql.Data ' MySql
Imports MySql.Data.MySqlClient ' MySqlConnection
Namespace Dialer
  Friend Class LoginForm

    ''' <summary>
    ''' These are shared so other forms can read the entered values after login. They point at this
    ''' form's live text boxes and are set in savecon, so they stay Nothing until a login attempt
    ''' reaches that point.
    ''' </summary>
    Public Shared SavedServerBox As TextBox
    Public Shared SavedUsernameBox As TextBox
    Public Shared SavedPasswordBox As TextBox

    Public Sub New()
      MyBase.New()

      'This call is required by the Windows Form Designer.
      InitializeComponent()

    End Sub

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Dim filename As String = Application.StartupPath & "\blah blah blah"
      Dim fileexists As Boolean = IO.File.Exists(filename)
      If fileexists = False Then
        ' Focus is deferred to a timer tick because the form is not yet visible during Load. With
        ' no saved file, the cursor starts in the server box.
        ServerFocusTimer.Start()
      Else
        Dim lines(4), server, username As String
        Dim file As New System.IO.StreamReader(filename)
        Try
          ' Only the first two lines are read, server then username, matching the order savecon
          ' writes them. A missing line reads as Nothing.
          For i As Integer = 0 To 1
            lines(i) = file.ReadLine
          Next
        Catch
          MessageBox.Show("Unable to open netconnectconfiguration file", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        server = lines(0)
        username = lines(1)
        file.Close()
        ServerTextBox.Text = server
        UsernameTextBox.Text = username
        PasswordFocusTimer.Start()
      End If
    End Sub
    ''' <summary>
    ''' End stops the whole process, so closing this form exits the application rather than just
    ''' this window.
    ''' </summary>
    Private Sub LoginForm_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Closed
      End
    End Sub
    Private Sub savecon()
      Dim x As String = Application.StartupPath
      ' The file is overwritten on every attempt before any validation, so even a rejected server
      ' and username become the next prefilled values.
      Dim file As New System.IO.StreamWriter(x & "\blah blah blah")
      Dim server As String = ServerTextBox.Text
      Dim username As String = UsernameTextBox.Text
      Try
        file.WriteLine(server)
        file.WriteLine(username)
        file.Close()
      Catch
      End Try
      SavedServerBox = ServerTextBox
      SavedUsernameBox = UsernameTextBox
      SavedPasswordBox = PasswordTextBox
      'check fields for blanks or correct input
      If Not (ServerTextBox.Text = "localhost" Or ServerTextBox.Text = "Localhost" Or ServerTextBox.Text = "(local)" Or ServerTextBox.Text = "(Local)") Then
        If Not regexnet.IsMatch(ServerTextBox.Text) Then
          ServerTextBox.Focus()
          StatusLabel.Text = "Wrong IP Address format"
          Me.Cursor = Cursors.Default
          Exit Sub
        End If
      End If
      If UsernameTextBox.Text = "" Then
        StatusLabel.Text = "Please enter a username"
        Me.Cursor = Cursors.Default
        UsernameTextBox.Focus()
        Exit Sub
      End If
      ' This reads through the shared reference, which at this point is the same box as
      ' PasswordTextBox.
      If SavedPasswordBox.Text = "" Then
        StatusLabel.Text = "Please enter a password"
        Me.Cursor = Cursors.Default
        PasswordTextBox.Focus()
        Exit Sub
      End If
      Dim host As String = ServerTextBox.Text
      If ServerTextBox.Text = "(local)" Or ServerTextBox.Text = "(Local)" Then
        host = "127.0.0.1"
        ' Every form connects with this box's text, so it takes the mapped address too.
        ServerTextBox.Text = host
      End If
      ' The probe on the standard MySQL port 3306 is a quick reachability check. The client is
      ' closed in Finally whether or not the connect succeeds.
      Dim tcpc As New TcpClient
      Try
        tcpc.Connect(host, 3306)
      Catch ex As Exception
        StatusLabel.Text = "Host System Actively Refusing"
        Me.Cursor = Cursors.Default
        Exit Sub
      Finally
        tcpc.Close()
      End Try
      Dim sqlconnect As New MySqlConnection
      Dim csb As New MySqlConnectionStringBuilder
      csb.Server = ServerTextBox.Text
      ' The built-in mysql schema is opened only to prove the credentials. The connection is
      ' disposed in Finally right after, on success or failure.
      csb.Database = "mysql"
      csb.UserID = UsernameTextBox.Text
      csb.Password = PasswordTextBox.Text
      sqlconnect.ConnectionString = csb.ConnectionString
      Try
        sqlconnect.Open()
      Catch myerror As MySqlException
        ' MySqlException.Number holds the error code, and 1045 is MySQL's access-denied code.
        ' Every branch resets the cursor and exits, so only a clean open reaches the success
        ' lines.
        Select Case myerror.Number
          Case 0
            StatusLabel.Text = "Unknown Host Name"
            Me.Cursor = Cursors.Default
            Exit Sub
          Case 1045
            StatusLabel.Text = "Wrong Username or Password"
            Me.Cursor = Cursors.Default
            Exit Sub
          Case 2000
            StatusLabel.Text = "Error Please Contact Administrator #1"
            Me.Cursor = Cursors.Default
            Exit Sub
          Case 2001
            StatusLabel.Text = "Error Please Contact Administrator #2"
            Me.Cursor = Cursors.Default
            Exit Sub
          Case 2002
            StatusLabel.Text = "Error Please Contact Administrator #3"
            Me.Cursor = Cursors.Default
            Exit Sub
          Case 2003
            StatusLabel.Text = "Error Please Contact Administrator #4"
            Me.Cursor = Cursors.Default
            Exit Sub
          Case Else
            StatusLabel.Text = "Error Please Contact Administrator #5"
            Me.Cursor = Cursors.Default
            Exit Sub
        End Select
      Finally
        sqlconnect.Dispose()
      End Try
      StatusLabel.Text = "Connection Successful"
      ' The main form opens on the next timer tick, after this routine has returned.
      OpenMainTimer.Start()
    End Sub
    Private Sub PasswordFocusTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordFocusTimer.Tick
      PasswordFocusTimer.Stop()
      PasswordTextBox.Focus()
    End Sub
    Private Sub ServerFocusTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ServerFocusTimer.Tick
      ServerFocusTimer.Stop()
      ServerTextBox.Focus()
    End Sub
    Private Sub SaveTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveTimer.Tick
      SaveTimer.Stop()
      ' The login click reaches savecon only through this one-shot timer, so "Connecting ..." can
      ' show before the blocking network calls run.
      savecon()
    End Sub
    Private Sub OpenMainTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenMainTimer.Tick
      OpenMainTimer.Stop()
      ' ShowDialog blocks here until the main form closes, and this form stays hidden meanwhile.
      Dim x As New MainForm
      Me.Hide()
      x.ShowDialog()
    End Sub
    Private regexnet As New Regex("^\d{1,3}\.\d{1,3}\.\d{1,3}\.\d{1,3}$", RegexOptions.Compiled)

    Private Sub LoginButton_Click() Handles LoginButton.Click
      ' Both sides are upper-cased, so the match ignores case. And evaluates both comparisons
      ' every time.
      If UsernameTextBox.Text.ToUpper = "SETUP_CODE_PLACEHOLDER" And PasswordTextBox.Text.ToUpper = "SETUP_CODE_PLACEHOLDER" Then
        Me.Hide()
        Dim startup As New StartupForm
        startup.ShowInTaskbar = False
        startup.ShowDialog()
      ElseIf UsernameTextBox.Text.ToUpper = "ACTIVATION_CODE_PLACEHOLDER" And PasswordTextBox.Text.ToUpper = "ACTIVATION_CODE_PLACEHOLDER" Then
        Me.Hide()
        Dim activation As New ActivationForm
        activation.ShowInTaskbar = False
        activation.ShowDialog()
        'no changes go ahead with timer to connect
      Else
        StatusLabel.Text = "Connecting ..."
        SaveTimer.Start()
      End If
    End Sub
    ''' <summary>
    ''' The form is hidden, then End terminates the process.
    ''' </summary>
    Private Sub ExitButton_Click() Handles ExitButton.Click
      Me.Hide()
      End
    End Sub

  End Class
End Namespace
