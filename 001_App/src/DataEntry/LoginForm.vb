Imports System.Data.SqlClient
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports App.Dialogs
Namespace DataEntry
Public Class LoginForm
#Region "Code and events"
    ''' <summary>
    ''' Hides the form, then End stops the whole application at once rather than only closing this
    ''' window.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
        End
    End Sub
    ''' <summary>
    ''' Counts user_account rows whose userpasswd matches the typed password. A count above zero
    ''' opens the main menu; otherwise the form asks for the password again.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim dtCount As Integer
        Dim MyConnection As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        Dim mycommand As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim strPassword As String = TextBox1.Text
        Dim strDecrPass As String
        Dim encrypmyPassword As TripleDesCipher = New TripleDesCipher(New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24}, New Byte() {8, 7, 6, 5, 4, 3, 2, 1})
        ' The value from Encrypt is what gets compared with userpasswd, so stored passwords must
        ' match what Encrypt gives for the same text with this key and IV.
        strDecrPass = encrypmyPassword.Encrypt(strPassword)
        Dim criteria As String = "SELECT count(*) FROM user_account WHERE userpasswd = @password"
        ' The connection details come from the text boxes of the other LoginForm. Its user box
        ' supplies both the database name and the user ID.
        MyConnection.ConnectionString = "DATABASE=" & Global.App.Controls.LoginForm._lastUserBox.Text & ";PWD=" & Global.App.Controls.LoginForm._lastPasswordBox.Text &
      ";UID=" & Global.App.Controls.LoginForm._lastUserBox.Text & ";SERVER=" & Global.App.Controls.LoginForm._lastServerBox.Text & ";OLD GUIDS = True"
        Try
            MyConnection.Open()
            Try
                mycommand.Connection = MyConnection
                mycommand.CommandText = criteria
                mycommand.Parameters.AddWithValue("@password", strDecrPass)
                sda.SelectCommand = mycommand
                dtCount = CInt(mycommand.ExecuteScalar())
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("MySQL error: " + myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("It was not possible to connect to the Database: " + myerror.Message)
        Finally
            ' This runs in Finally, so the connection is closed whether Open or the query
            ' succeeded or threw.
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try
        ' If connecting or querying failed, dtCount keeps its default of 0, so an error also shows
        ' "Incorrect password."
        If dtCount > 0 Then
            Me.Hide()
            Dim protectedForm As Global.App.LinkEditor.MainMenuForm = New Global.App.LinkEditor.MainMenuForm
            Me.Hide()
            ' ShowDialog blocks until the main menu closes, and this form stays hidden meanwhile.
            protectedForm.ShowDialog()
        Else
            Label2.Text = "Incorrect password."
            TextBox1.Clear()
            TextBox1.Focus()
        End If
    End Sub
#End Region
End Class
End Namespace
