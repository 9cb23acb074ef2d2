' Lets the user add rows to the MySQL themes table and keeps the shared AppState.LinksTable in
' step with that table. Each database call builds its connection from the server, user and
' password boxes on LoginForm. SaveButton_Click checks the input, inserts a row, reloads the table
' through LOAD_DATAGRID and hides the form. OpenButton_Click hands the typed link to
' Process.Start.
Imports App.Controls

Namespace App.LinkEditor
Public NotInheritable Class LinkEditorForm

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub LinkEditorForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Refills AppState.LinksTable with every row of themes, showing one message when the
    ''' connection fails and a different one when the query fails.
    ''' </summary>
    Private Sub LOAD_DATAGRID()
        Dim CON As New MySql.Data.MySqlClient.MySqlConnection
        Dim CMD As New MySql.Data.MySqlClient.MySqlCommand
        Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter

        ' Emptied first so rows from an earlier load are not kept alongside the fresh ones.
        AppState.LinksTable.Clear()
        Dim QUERY3 As String = "SELECT ID, DATE, DESCRIPTION, PATH from themes"

        Dim SQL As String
        ' The login boxes are read again on each call, so the current credentials are always used.
        SQL = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";Database=COLLECTIONMAX;CHARSET=utf8; Allow Zero Datetime=True;"
        CON.ConnectionString = SQL
        Try
            CON.Open()

            Try
                CMD.Connection = CON
                CMD.CommandText = QUERY3

                DA.SelectCommand = CMD
                DA.Fill(AppState.LinksTable)

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error getting data from table " & myerror.Message)
            End Try

            ' Leaving here still runs the Finally block, which closes the connection.
            Return
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            System.Windows.Forms.MessageBox.Show("Error connection to the server. " & myerror.Message)
            Return
        Finally
            If CON.State <> ConnectionState.Closed Then
                CON.Close()
            End If
        End Try

    End Sub

    Private Sub OpenButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenButton.Click
        ' Only the trimmed text is tested for blankness, but the untrimmed text is passed to
        ' Process.Start.
        If UrlBox.Text.Trim <> "" Then
            Process.Start(UrlBox.Text)
        Else
            MessageBox.Show("Please enter a link!", "Missing Link!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub CancelButton_Click() Handles CancelButton.Click
        ' Hiding keeps this form instance and its field contents for the next time it is shown.
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click
        ' Both fields must be non-blank after trimming; the first empty one stops the save before
        ' any connection is made.
        If UrlBox.Text.Trim = "" Then
            MessageBox.Show("Please select a logo!", "Missing Logo to Load!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        If DescriptionBox.Text.Trim = "" Then
            MessageBox.Show("Please enter the logo DESCRIPTION!", "Missing Logo DESCRIPTION!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        Dim CON As New MySql.Data.MySqlClient.MySqlConnection
        Dim CMD As New MySql.Data.MySqlClient.MySqlCommand
        Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter

        Dim SQL As String
        SQL = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";Database=COLLECTIONMAX;CHARSET=utf8; Allow Zero Datetime=True;"
        CON.ConnectionString = SQL
        CMD.Connection = CON

        Try
            CON.Open()
            ' The names are crossed but the values line up: @path carries DescriptionBox into
            ' DESCRIPTION, and @des carries UrlBox into PATH.
            CMD.CommandText = "INSERT INTO themes (DESCRIPTION, PATH) values(@path, @des)"
            CMD.Prepare()
            CMD.Parameters.Add("@des", UrlBox.Text)
            CMD.Parameters.Add("@path", DescriptionBox.Text)

            CMD.ExecuteNonQuery()

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error inserting data into table " & myerror.Message)
        Finally
            If CON.State <> ConnectionState.Closed Then
                CON.Close()
            End If
        End Try

        ' The reload runs even when the insert failed, so the shared table always matches what the
        ' server holds.
        LOAD_DATAGRID()
        Me.Hide()
    End Sub
End Class
End Namespace
