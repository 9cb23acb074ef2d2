' Fills a combo box with the non-system databases on a MySQL server, connecting with the server,
' user and password last entered on LoginForm. On OK, the form exposes its combo box through a
' shared field, shows ReportForm's status label and hides itself.
Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace Reporting
Public NotInheritable Class DatabaseSelectForm

    ''' <summary>
    ''' Stays Nothing until OK is clicked, then refers to this form's own DatabaseComboBox.
    ''' </summary>
    Public Shared ChosenComboBox As ComboBox

    Private Sub DatabaseSelectForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        Dim myData As New DataTable

        ' The system schemas are excluded, and the single result column is named Database, which
        ' the display and value members below use.
        Dim selectSQL As String = "SHOW DATABASES WHERE `Database` NOT IN ('information_schema','mysql','performance_schema'); "
        myConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
        & "uid=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        Try
            myConnection.Open()
            ' This inner catch handles query failures, the outer one handles failures of Open, and
            ' Finally closes the connection either way.
            Try
                myCommand.Connection = myConnection
                myCommand.CommandText = selectSQL
                myAdapter.SelectCommand = myCommand
                myAdapter.Fill(myData)
                DatabaseComboBox.DataSource = myData
                DatabaseComboBox.DisplayMember = "Database"
                DatabaseComboBox.ValueMember = "Database"
            Catch myerror As MySqlException
                MsgBox("Error Connecting to Database: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error Connecting to Database: " & myerror.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try
    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        ReportForm.StatusLabel.Visible = True
        Me.Cursor = Cursors.WaitCursor
        ChosenComboBox = DatabaseComboBox
        ' The form is hidden rather than closed so that its combo box stays available through
        ' ChosenComboBox.
        Me.Hide()
        Exit Sub
    End Sub
End Class
End Namespace
