Imports System.Data.SqlClient
Imports System.Windows.Forms.ListBox
Imports MySql.Data.MySqlClient

Namespace App.Controls
''' <summary>
''' Adds a user row to the USERS table in MySQL and then reloads the shared AddressStore.UsersTable
''' from that table. Both steps build their connection from the server, user and password last
''' entered on LoginForm. The insert runs first and the reload second, and then the form hides
''' itself. Database errors are shown in message boxes rather than thrown to the caller.
''' </summary>
Public Class AddressForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reloads every USERS row into AddressStore.UsersTable, sorted by USERNAME.
    ''' </summary>
    Private Sub UpdateUserTable()

        Dim msconnect As New MySql.Data.MySqlClient.MySqlConnection
        Dim mscommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim thatdataadapter As New MySql.Data.MySqlClient.MySqlDataAdapter

        ' Clearing before Fill means the table holds only this query's rows, and it stays empty if
        ' the query fails.
        AddressStore.UsersTable.Clear()
        Dim aSQL As String

        aSQL = "SELECT * FROM USERS ORDER BY USERNAME ASC"

        ' The connection string is rebuilt on each call from LoginForm's boxes, so it uses
        ' whatever they contain at that moment.
        msconnect.ConnectionString = "Data Source=" & App.Controls.LoginForm._lastServerBox.Text & ";Initial Catalog=DATABASE_NAME;Persist Security Info=True;User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";Password=" & App.Controls.LoginForm._lastPasswordBox.Text

        Try
            msconnect.Open()
            Try


                mscommand.Connection = msconnect
                mscommand.CommandText = aSQL
                thatdataadapter.SelectCommand = mscommand
                thatdataadapter.Fill(AddressStore.UsersTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error: " & myerror.Message)
            End Try


        Catch myerror As MySql.Data.MySqlClient.MySqlException

            MessageBox.Show("Error: " & myerror.Message)
        Finally
            ' If Open threw, the state is still Closed, so Close is skipped.
            If msconnect.State <> ConnectionState.Closed Then
                msconnect.Close()

            End If
        End Try
    End Sub


    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Hides the form without saving; the instance and its box contents are kept.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Inserts one USERS row from the five text boxes, then refreshes the shared table.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        Dim msconnect As New MySql.Data.MySqlClient.MySqlConnection
        Dim mscommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim thatdataadapter As New MySql.Data.MySqlClient.MySqlDataAdapter

        msconnect.ConnectionString = "Data Source=" & App.Controls.LoginForm._lastServerBox.Text & ";Initial Catalog=DATABASE_NAME;Persist Security Info=True;User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";Password=" & App.Controls.LoginForm._lastPasswordBox.Text

        mscommand.Connection = msconnect
        Try
            msconnect.Open()

            mscommand.CommandText = "INSERT INTO USERS (USERNAME,PASSWORD,LEVEL,EMAIL,STATUS) VALUES (@USERNAME,@PASSWORD,@LEVEL,@EMAIL,@STATUS)"
            mscommand.Prepare()
            ' Each box feeds one column: NAMEBOX, ADDRESSBOX, CITYBOX, STATEBOX and ZIPBOX go to
            ' USERNAME, PASSWORD, LEVEL, EMAIL and STATUS.
            mscommand.Parameters.Add("@USERNAME", NAMEBOX.Text)
            mscommand.Parameters.Add("@PASSWORD", ADDRESSBOX.Text)
            mscommand.Parameters.Add("@LEVEL", CITYBOX.Text)
            mscommand.Parameters.Add("@EMAIL", STATEBOX.Text)
            mscommand.Parameters.Add("@STATUS", ZIPBOX.Text)

            mscommand.ExecuteNonQuery()

        Catch myerror As MySql.Data.MySqlClient.MySqlException

            MsgBox("Error: " & myerror.Message)

        Finally
            If msconnect.State <> ConnectionState.Closed Then
                msconnect.Close()

            End If
        End Try

        ' The refresh runs even when the insert failed, because that error was already caught
        ' above.
        Call UpdateUserTable()
        Me.Hide()
    End Sub

End Class
End Namespace
