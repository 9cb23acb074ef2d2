' Shows the signed-in user's rows for today from dbverimergercopy in a read-only grid and, on
' confirmation, loads the chosen row's data into tables owned by Dialer.MainForm before hiding
' itself. Load builds the grid styles, queries by today's short date and the saved username, and
' binds both the grid and MAINDATABASEIDBOX to the same table, so the box tracks the selected row.
' Button1_Click reads that box, fills Dialer.MainForm.ArchiveTable, then calls UPDATE_MERGER_TABLE
' to fill DataTable7 with the same value. Each query opens its own connection built from the
' Dialer.LoginForm saved boxes and closes it in Finally. Two timers alternate to flash Label1.
Option Strict Off
Option Explicit On
Imports MySql.Data.MySqlClient

Namespace App.Placeholder
Friend NotInheritable Class ResultsForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Column styles are built before any data is bound. A failed open or query only shows a
    ''' message, so the grid and box then end up bound to an empty LogTable.
    ''' </summary>
    Private Sub ResultsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Connection As New MySqlConnection
        Dim Command As New MySqlCommand
        Dim Adapter As New MySqlDataAdapter
        Dim LogTable As New DataTable
        Dim TableStyle As New DataGridTableStyle
        TableStyle.AlternatingBackColor = Color.GhostWhite
        TableStyle.SelectionBackColor = Color.LightSteelBlue
        Dim VerificationColumn As New DataGridTextBoxColumn
        VerificationColumn.MappingName = "VERIFICATIONSTRING"
        VerificationColumn.HeaderText = "VERIFICATION CODE"
        VerificationColumn.Width = 135
        VerificationColumn.NullText = ""
        VerificationColumn.Alignment = HorizontalAlignment.Left
        VerificationColumn.ReadOnly = True
        TableStyle.GridColumnStyles.Add(VerificationColumn)
        Me.DataGrid1.TableStyles.Add(TableStyle)
        Dim CustomerColumn As New DataGridTextBoxColumn
        CustomerColumn.MappingName = "CUSTOMERNAME"
        CustomerColumn.HeaderText = "CUSTOMERNAME"
        CustomerColumn.Width = 100
        CustomerColumn.NullText = ""
        CustomerColumn.Alignment = HorizontalAlignment.Left
        CustomerColumn.ReadOnly = True
        TableStyle.GridColumnStyles.Add(CustomerColumn)
        Dim DatabaseIdColumn As New DataGridTextBoxColumn
        DatabaseIdColumn.MappingName = "MAINDATABASEID"
        DatabaseIdColumn.HeaderText = "VINBANK LOGID"
        DatabaseIdColumn.Width = 100
        ' A null ID is displayed as -1, the same text Button1_Click refuses to process.
        DatabaseIdColumn.NullText = "-1"
        DatabaseIdColumn.Alignment = HorizontalAlignment.Left
        DatabaseIdColumn.ReadOnly = True
        TableStyle.GridColumnStyles.Add(DatabaseIdColumn)
        Dim DescriptionColumn As New DataGridTextBoxColumn
        DescriptionColumn.MappingName = "DESCRIPTION"
        DescriptionColumn.HeaderText = "DESCRIPTION"
        DescriptionColumn.Width = 265
        DescriptionColumn.NullText = ""
        DescriptionColumn.Alignment = HorizontalAlignment.Left
        DescriptionColumn.ReadOnly = True
        TableStyle.GridColumnStyles.Add(DescriptionColumn)
        ' The password is wrapped in double quotes with embedded quotes doubled, so a password
        ' containing a semicolon or quote stays one value in the connection string. The saved
        ' username also serves as the database name.
        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        ' Short-date text follows the current culture, so rows match only where ZAP_CCDATE holds
        ' today's date in that same text form.
        Dim RunDate As String = Date.Now.ToShortDateString
        Dim QueryText As String = "SELECT VERIFICATIONSTRING,CUSTOMERNAME,MAINDATABASEID,DESCRIPTION FROM dbverimergercopy WHERE ZAP_CCDATE = "
        Dim UserClause As String = " AND USERNAME = "
        ' Both values are passed as parameters rather than concatenated into the SQL text.
        QueryText = QueryText & "@RUNDATE" & UserClause & "@USERNAME"
        Try
            Connection.Open()
            ' The inner Try reports query failures and the outer one reports a failed Open.
            ' Finally closes the connection whenever it is not already closed.
            Try
                Command.Connection = Connection
                Command.CommandText = QueryText
                Command.Parameters.AddWithValue("@RUNDATE", RunDate)
                Command.Parameters.AddWithValue("@USERNAME", Dialer.LoginForm.SavedUsernameBox.Text)
                Adapter.SelectCommand = Command
                Adapter.Fill(LogTable)
            Catch ex As MySqlException
                MsgBox("Could Not Write Update, Error: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Error Connecting To Database, Error: " & ex.Message)
        Finally
            If Connection.State <> ConnectionState.Closed Then
                Connection.Close()
            End If
        End Try
        ' The box and the grid bind the same DataTable through the form's binding context, so the
        ' box shows MAINDATABASEID of whichever grid row is current.
        Me.MAINDATABASEIDBOX.DataBindings.Add(New Binding("Text", LogTable, "MAINDATABASEID"))
        Me.DataGrid1.DataSource = LogTable
        Me.Timer1.Start()
    End Sub
    ''' <summary>
    ''' Timer1 and Timer2 each stop themselves and start the other, so once Load starts Timer1,
    ''' Label1 keeps alternating red and black at their intervals.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Label1.ForeColor = Color.Red
        Timer2.Start()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        Label1.ForeColor = Color.Black
        Timer1.Start()
    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SharedTimer1 is started before the check, so it runs even when the click is rejected.
        Dialer.MainForm.SharedTimer1.Start()
        If MAINDATABASEIDBOX.Text.Trim = "-1" Then
            MessageBox.Show("Error In Processing Return. Please Notify MIS Department.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim Connection As New MySqlConnection
        Dim Command As New MySqlCommand
        Dim Adapter As New MySqlDataAdapter
        ' ArchiveTable is cleared first so Fill leaves only rows for this ID instead of appending
        ' to earlier results.
        Dialer.MainForm.ArchiveTable.Clear()
        Dim DatabaseId As String = MAINDATABASEIDBOX.Text
        Dim QueryText As String = "SELECT * FROM dbverimergercopy WHERE MAINDATABASEID = @MAINDATABASEID"
        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        Try
            Connection.Open()
            Try
                Command.Connection = Connection
                Command.CommandText = QueryText
                Command.Parameters.AddWithValue("@MAINDATABASEID", DatabaseId)
                Adapter.SelectCommand = Command
                Adapter.Fill(Dialer.MainForm.ArchiveTable)
            Catch ex As MySqlException
                MsgBox("Error Reading Database, Error: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Error Connecting To Database, Error: " & ex.Message)
        Finally
            If Connection.State <> ConnectionState.Closed Then
                Connection.Close()
            End If
        End Try
        ' This runs whether or not the archive query succeeded, and it uses the same ID box text.
        UPDATE_MERGER_TABLE()
        Dialer.MainForm.ContextBox.Text = ""
        Dialer.MainForm.EleventhBox.Text = ""
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Refills Dialer.MainForm.DataTable7 with DBVERIBATCHLIST rows whose APPROVALCODE equals the
    ''' ID box text. It follows the same open, query, report and close pattern as the other queries.
    ''' </summary>
    Private Sub UPDATE_MERGER_TABLE()
        Dim Connection As New MySqlConnection
        Dim Command As New MySqlCommand
        Dim Adapter As New MySqlDataAdapter
        Dialer.MainForm.DataTable7.Clear()
        Dim QueryText As String = "SELECT * FROM DBVERIBATCHLIST WHERE APPROVALCODE = @APPROVALCODE"
        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        Try
            Connection.Open()
            Try
                Command.Connection = Connection
                Command.CommandText = QueryText
                Command.Parameters.AddWithValue("@APPROVALCODE", Me.MAINDATABASEIDBOX.Text)
                Adapter.SelectCommand = Command
                Adapter.Fill(Dialer.MainForm.DataTable7)
            Catch ex As MySqlException
                MsgBox("Error Reading Database, Error: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Error Connecting To Database, Error: " & ex.Message)
        Finally
            If Connection.State <> ConnectionState.Closed Then
                Connection.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' This path skips all queries: it only restarts SharedTimer1 and hides the form.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Dialer.MainForm.SharedTimer1.Start()
        Me.Hide()
    End Sub

End Class
End Namespace
