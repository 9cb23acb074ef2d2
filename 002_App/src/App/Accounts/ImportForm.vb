' Lets the user name a document and pick a file, then stores the name, the current short date and
' the file path as a new row in accdocuments for the client ID held in MainForm.StatusText. The
' insert and the reload each build their own MySQL connection from the server, user and password
' boxes on LoginForm. After a save, all of that client's document rows are reloaded into
' EditDialog.dshet and the form hides. The cancel button only hides the form.
Imports Dialer

Namespace App.Accounts
Friend NotInheritable Class ImportForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Hiding keeps this instance and its typed values alive, so they are still there when the form
    ''' is shown again.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
        ' A blank FileName leaves PathBox unchanged, so it keeps its placeholder until a file is
        ' picked.
        If OpenFileDialog1.FileName.Trim = "" Then

        Else
            PathBox.Text = OpenFileDialog1.FileName.ToString


        End If
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' A blank name and the designer's placeholder text are rejected, so this string must match
        ' TextBox1.Text in the designer.
        If TextBox1.Text.Trim = "DOCUMENT" OrElse TextBox1.Text.Trim = "" Then
            MessageBox.Show("Enter a valid document name.", "Empty Document Name", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox1.Focus()
        ElseIf PathBox.Text.Trim = "Location of File" Then
            ' PathBox still holding its designer placeholder means no file was picked, so the save
            ' is refused.
            MessageBox.Show("Browse a valid document path", "Empty Directory Path", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            PathBox.Focus()
        Else
            Dim MyConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim MyDA As New MySql.Data.MySqlClient.MySqlDataAdapter

            Dim getTime As String = DateTime.Now.ToShortTimeString
            Dim getDate As String = DateTime.Now.ToShortDateString
            Dim docTitle As String = "N/A"

            ' The password is wrapped in double quotes, with inner quotes doubled, so a ';' or '"'
            ' in it stays inside one value; server and user id are inserted as typed.
            MyConnection.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + _
            ";user id=" + LoginForm.SavedUsernameBox.Text + _
            ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=collectionsmax;Allow User Variables=true"

            MyCommand.Connection = MyConnection

            Dim pathStored As String = PathBox.Text

            Try
                MyConnection.Open()
                MyCommand.CommandText = "INSERT INTO accdocuments (ClientID, DocName, Date_added, DocPath) VALUES (?clientID, ?docTITLE, ?dateADDED, ?pathTEXT)"
                MyCommand.Prepare()
                ' The ?-prefixed names match the markers in the INSERT text, and values are bound
                ' by name.
                MyCommand.Parameters.Add("?clientID", MainForm.StatusText.ToString)
                MyCommand.Parameters.Add("?docTITLE", TextBox1.Text)
                ' The short date is formatted by the current culture, so stored dates follow the
                ' machine's locale.
                MyCommand.Parameters.Add("?dateADDED", getDate)
                MyCommand.Parameters.Add("?pathTEXT", pathStored)

                MyCommand.ExecuteNonQuery()

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                ' Only MySqlException is caught; any other exception leaves the method after
                ' Finally closes the connection.
                MsgBox("Error Adding New Account: " & myerror.Message)
            Finally
                If MyConnection.State <> ConnectionState.Closed Then
                    MyConnection.Close()
                End If
            End Try

            ' The reload runs even when the insert failed.
            getDocuments()

            Me.Hide()

        End If
    End Sub

    Private Sub getDocuments()
        Dim getTime As String = DateTime.Now.ToShortTimeString
        Dim getDate As String = DateTime.Now.ToShortDateString
        Dim clientBio As String = "N/A"
        Dim MyConnection As New MySql.Data.MySqlClient.MySqlConnection
        Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim MyDA As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' Clearing first makes the dataset hold only this client's rows instead of adding them to
        ' earlier results.
        EditDialog.dshet.Clear()
        Dim mcode As String = MainForm.StatusText
        MyConnection.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + _
                ";user id=" + LoginForm.SavedUsernameBox.Text + _
                ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=collectionsmax;Allow User Variables=true"
        Dim sqlnothing As String = ""
        Dim MySqlSelectQuery As String = "SELECT * FROM accdocuments WHERE ClientID = "
        MySqlSelectQuery = MySqlSelectQuery + "?clientID" + sqlnothing

        Try
            MyConnection.Open()

            ' Errors in the query or fill are reported here; the outer Catch reports a failure to
            ' open the connection.
            Try
                MyCommand.Connection = MyConnection
                MyCommand.CommandText = MySqlSelectQuery
                MyCommand.Parameters.Add("?clientID", MainForm.StatusText.ToString)
                MyDA.SelectCommand = MyCommand
                MyDA.Fill(EditDialog.dshet)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("Get Document Stuff: " & myerror.Message)
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error adding new comment: " & myerror.Message)
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try
    End Sub
End Class
End Namespace
