' Lets the user type a note, save it as a row of the CHECKNOTES table and reload that table into
' the shared NoteData.dtNOTES. Server, user name and password come from Dialer.LoginForm, and the
' user name is also used as the database name. Saving inserts the row, calls GetCHECKNOTES to
' refresh the table, copies the user tag and the note into two MainForm boxes, and hides the form.
Imports MySql.Data.MySqlClient

Namespace CodeEntry2
Friend NotInheritable Class NoteEditorForm

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Sub GetCHECKNOTES()

        Dim MysqlConn As MySqlConnection
        MysqlConn = New MySqlConnection
        Dim myCommand As New MySqlCommand

        Dim myDA As New MySqlDataAdapter


        ' Fill adds to any rows already in the table, so the table is emptied first and ends up
        ' holding only the rows just read.
        NoteData.dtNOTES.Clear()

        ' The password is wrapped in double quotes with any inner quotes doubled, so a semicolon
        ' or quote in it stays part of the value and does not split the connection string.
        MysqlConn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & "; user id=" & Dialer.LoginForm.SavedUsernameBox.Text & "; password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
        "; database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Dim SQLEnd As String = ""
        Dim SQLCommand As String = "SELECT * FROM ""CHECKNOTES"" "
        SQLCommand = SQLCommand & QuoteIdentifier(Dialer.LoginForm.SavedUsernameBox.Text) & SQLEnd

        MysqlConn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & "; user id=" & Dialer.LoginForm.SavedUsernameBox.Text & "; password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
        "; database=" & Dialer.LoginForm.SavedUsernameBox.Text


        Try
            MysqlConn.Open()

            ' The inner Catch reports errors from the query itself, and the outer Catch only sees
            ' failures from Open. Finally closes the connection in both cases.
            Try

                myCommand.Connection = MysqlConn
                myCommand.CommandText = SQLCommand

                myDA.SelectCommand = myCommand

                myDA.Fill(NoteData.dtNOTES)

            Catch myerror2 As MySqlException
                MsgBox("Error !!! " & myerror2.Message)
            End Try
        Catch myerror3 As MySqlException
            MessageBox.Show("There was an error connecting to database: " & _
            myerror3.Message)

        Finally
            If MysqlConn.State <> ConnectionState.Closed Then
                MysqlConn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Doubles each embedded quote before wrapping the name in quotes, so ab"c becomes "ab""c" and
    ''' cannot end the quoted name early.
    ''' </summary>
    Private Shared Function QuoteIdentifier(ByVal name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Private Sub NoteEditorForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StatusLabel.Text = Dialer.MainForm.CountryBox.Text & ", " & Dialer.MainForm.QuantityBox.Text
    End Sub

    ''' <summary>
    ''' Hides the form instead of closing it, so the same instance and the text in DescriptionBox
    ''' are still there the next time it is shown.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click

        Dim MysqlConn As MySqlConnection
        MysqlConn = New MySqlConnection
        Dim myCommand As New MySqlCommand

        Dim myDA As New MySqlDataAdapter

        Dim US As String = "TO DO LIST"

        MysqlConn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & "; user id=" & Dialer.LoginForm.SavedUsernameBox.Text & "; password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
        "; database=" & Dialer.LoginForm.SavedUsernameBox.Text


        myCommand.Connection = MysqlConn
        myCommand.CommandText = "INSERT INTO ""CHECKNOTES""(""CHECKNUMBER"", ""USER"", ""NOTES"")" & _
        "VALUES (?CHECKNUMBER, ?USER, ?NOTES)"

        ' The values are bound as named parameters, so the note text is never pasted into the SQL
        ' string.
        myCommand.Parameters.Add("?CHECKNUMBER", Dialer.MainForm.StatusText.ToString())
        myCommand.Parameters.Add("?USER", US)
        myCommand.Parameters.Add("?NOTES", DescriptionBox.Text)


        Try
            MysqlConn.Open()
            myCommand.ExecuteNonQuery()


        Catch myerror As MySqlException
            MsgBox("Error " & myerror.Message)

        Finally
            If MysqlConn.State <> ConnectionState.Closed Then
                MysqlConn.Close()
            End If
        End Try
        ' This runs whether or not the insert worked, because the Catch above only shows the
        ' message.
        GetCHECKNOTES()
        Dialer.MainForm.SharedTextBox69.Text = US

        Dialer.MainForm.SharedTextBox70.Text = DescriptionBox.Text

        Me.Hide()
    End Sub


End Class
End Namespace
