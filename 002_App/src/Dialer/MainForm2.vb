' Loads an employee's log rows and employee record from MySQL, keyed by MainForm.StatusText, and
' binds them to this form's text boxes. It then runs a one-shot timer that re-queries the logs by
' employee number and stores them in the shared ResultTable. Saving via ImageButton1 inserts a log
' row and then calls savereport, refreshhistory and savestatus in that order. If CheckBox1 is
' ticked, savelogs then walks ResultTable and writes one log entry and one report row per record.
' Every database method builds its connection string from LoginForm's saved server, username and
' password boxes, using the username as the database name. Each opens its own connection and
' closes it in Finally.
Imports MySql.Data.MySqlClient
Namespace Dialer
Friend NotInheritable Class MainForm2

    ''' <summary>
    ''' Holds a reference to this form's STATUSBOX, assigned in Button1_Click just before
    ''' SelectorForm is shown, so other code can reach the box through the class.
    ''' </summary>
    Public Shared SavedStatusBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds a reference to editLOG, assigned together with SavedStatusBox in Button1_Click.
    ''' </summary>
    Public Shared SavedLogBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Set only by a successful Timer1_Tick query and read by savelogs. It is the same DataTable
    ''' that IDBOX is bound to, so both share one currency position.
    ''' </summary>
    Public Shared ResultTable As DataTable

    Private Sub MainForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tick runs on the UI thread after Load returns, so REPORTFILENUMBERBOX already holds
        ' its bound value when the tick reads it.
        Timer1.Start()

        Dim objConnection As New MySqlConnection
        Dim objCommand As New MySqlCommand
        Dim objDataAdapter As New MySqlDataAdapter
        Dim objDataTable As New DataTable
        Dim objDataTable2 As New DataTable

        Dim strDetailLOGQuery As String
        Dim strLoadEE As String

        strDetailLOGQuery = "SELECT * FROM employee_logs WHERE idrecordREG= ?idrecordREG"
        strLoadEE = "SELECT * FROM employee WHERE idrecordREG= ?idrecordREG"


        ' The password is wrapped in double quotes with embedded quotes doubled, so semicolons or
        ' quotes in it do not split the connection string. The username doubles as the database
        ' name.
        objConnection.ConnectionString = "Server=" & LoginForm.SavedServerBox.Text _
 & ";uid=" & LoginForm.SavedUsernameBox.Text _
& ";pwd=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"

        Try
            objConnection.Open()

            Try
                'Fill a table using a DataAdapter.  
                objCommand.Connection = objConnection
                objCommand.CommandText = strDetailLOGQuery
                ' This parameter stays on the command and is reused by the employee query below,
                ' which uses the same ?idrecordREG name.
                objCommand.Parameters.Add("?idrecordREG", MainForm.StatusText)
                objDataAdapter.SelectCommand = objCommand
                objDataAdapter.Fill(objDataTable)

                objCommand.Connection = objConnection
                objCommand.CommandText = strLoadEE
                objDataAdapter.SelectCommand = objCommand
                ' The second Fill reuses the command object and its already-added ?idrecordREG
                ' value, so only CommandText changes between the two queries.
                objDataAdapter.Fill(objDataTable2)

            Catch ex As MySqlException
                MsgBox("SQL Errors: " & ex.Message)
                ' Returning here skips both bindings below, but the outer Finally still closes the
                ' connection.
                Return
            End Try
        Catch ex As MySqlException
            MessageBox.Show("MySQL Errors: " & ex.Message)
            Return
        Finally

            If objConnection.State <> ConnectionState.Closed Then
                objConnection.Close()
            End If

        End Try

        'Binds Text boxes to Database fields  
        STATUSBOX.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", objDataTable, "ADDRESSLOGS"))

        ' Shows RECORDID of the current (first) employee row. Timer1_Tick later uses this text as
        ' the EMPNUMBER filter, so an empty employee table leaves that filter blank.
        REPORTFILENUMBERBOX.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", objDataTable2, "RECORDID"))

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Stopping first makes the tick run once. A second run would add another Text binding to
        ' IDBOX, which WinForms rejects as a duplicate binding.
        Timer1.Stop()
        editLOG.Focus()

        Dim objConnection As New MySqlConnection
        Dim objCommand As New MySqlCommand
        Dim objDataAdapter As New MySqlDataAdapter
        Dim objDataTable As New DataTable

        Dim strAnd As String = " AND "
        Dim strDetailLOGQuery As String = "SELECT * FROM employee_logs WHERE EMPNUMBER= ?EMPNUMBER"
        Dim strUserQuery As String = "idrecordREG= ?idrecordREG"

        ' The result is "SELECT * FROM employee_logs WHERE EMPNUMBER= ?EMPNUMBER AND idrecordREG=
        ' ?idrecordREG".
        strDetailLOGQuery = strDetailLOGQuery & strAnd & strUserQuery


        objConnection.ConnectionString = "Server=" & LoginForm.SavedServerBox.Text _
 & ";uid=" & LoginForm.SavedUsernameBox.Text _
& ";pwd=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"


        Try
            objConnection.Open()

            Try
                'Fill a table using a DataAdapter.  
                objCommand.Connection = objConnection

                objCommand.CommandText = strDetailLOGQuery
                ' Two named parameters are added. MySqlClient matches them to the placeholders by
                ' name, not by order.
                objCommand.Parameters.Add("?EMPNUMBER", REPORTFILENUMBERBOX.Text)
                objCommand.Parameters.Add("?idrecordREG", MainForm.StatusText)
                objDataAdapter.SelectCommand = objCommand
                objDataAdapter.Fill(objDataTable)

                ' On a query error the Return below leaves ResultTable unchanged, which is Nothing
                ' if no earlier tick succeeded.
                ResultTable = objDataTable
            Catch ex As MySqlException
                MsgBox("SQL Errors: " & ex.Message)
                Return
            End Try
        Catch ex As MySqlException

            MessageBox.Show("MySQL Errors: " & ex.Message)
            Return


        Finally

            If objConnection.State <> ConnectionState.Closed Then
                objConnection.Close()
            End If

        End Try


        ' Bind And Make Show List Of Employee Logs
        IDBOX.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", objDataTable, "ADDRESSLOGS"))

        ' Bind And Make show total log amount number As text
        Dim ToRecords As Integer = Me.BindingContext(objDataTable).Count
        ' ct is the row count from the form's currency manager for the table. For example, 3 log
        ' rows make the checkbox visible, while 0 rows hide it.
        Dim ct As Integer = CInt(ToRecords.ToString)
        ''If they have any log rec display checkmark
        If ct > 0 Then
            CheckBox1.Visible = True
        Else
            CheckBox1.Visible = False
        End If


    End Sub

    Private Sub savereport()

        Dim d As String = DateTime.Now.ToShortTimeString
        Dim k As String = DateTime.Now.ToShortDateString
        Dim xTime As String = "11:11 PM (S)"
        Dim temp As String = DateTime.Now.ToString("yyyyMMddHHmm")
        Dim temp2 As String = DateTime.Now.ToString("ddMMyyyy")

        Dim t As String = DateTime.Now.ToString("yyyyMMdd")
        Dim S As String = "_"
        ' NN joins three renderings of the same moment, in the pattern
        ' yyyyMMdd_yyyyMMddHHmm_ddMMyyyy.
        Dim NN As String = t & S & temp & S & temp2


        Dim oCONNN As New MySqlConnection
        Dim xCMM As New MySqlCommand
        Dim da As New MySqlDataAdapter

        oCONNN.ConnectionString = "Server=" & LoginForm.SavedServerBox.Text _
  & ";uid=" & LoginForm.SavedUsernameBox.Text _
& ";pwd=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"

        xCMM.Connection = oCONNN
        xCMM.CommandText = "INSERT INTO report (REPORTNUMBER,idrecordEEE,RECORDID) VALUES (?REPORTNUMBER,?idrecordEEE,?RECORDID)"


        ' Parameters are added in a different order from the column list, which works because they
        ' are bound by name. RECORDID receives the short date string.
        xCMM.Parameters.Add("?idrecordEEE", MainForm.StatusText)
        xCMM.Parameters.Add("?RECORDID", k)
        xCMM.Parameters.Add("?REPORTNUMBER", NN)


        Try
            oCONNN.Open()
            xCMM.ExecuteNonQuery()

        Catch ex As MySqlException

            MessageBox.Show("Errors: " & ex.Message)

        Finally

            If oCONNN.State <> ConnectionState.Closed Then
                oCONNN.Close()
            End If
        End Try



    End Sub

    Private Sub refreshhistory()

        Dim d As String = DateTime.Now.ToShortTimeString
        Dim k As String = DateTime.Now.ToShortDateString

        Dim oCONNN As New MySqlConnection
        Dim oCMD As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ' Clearing first makes the Fill below replace the history rather than append to it. If the
        ' query fails, DataTable7 is left empty.
        MainForm.DataTable7.Clear()
        Dim ID As String = MainForm.StatusText
        Dim strHistoryQuery As String = "SELECT * FROM report WHERE idrecordEEE= ?idrecordEEE ORDER BY RECORDID DESC"

        oCONNN.ConnectionString = "Server=" & LoginForm.SavedServerBox.Text _
  & ";uid=" & LoginForm.SavedUsernameBox.Text _
& ";pwd=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"

        Try
            oCONNN.Open()

            Try
                'Fill a table using a DataAdapter.  
                oCMD.Connection = oCONNN
                oCMD.CommandText = strHistoryQuery
                ' The history is filtered by the same StatusText key that savereport wrote to
                ' idrecordEEE, so a report row just inserted appears here.
                oCMD.Parameters.Add("?idrecordEEE", ID)
                da.SelectCommand = oCMD
                da.Fill(MainForm.DataTable7)

            Catch ex As MySqlException
                MsgBox("SQL Errors: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Errors: " & ex.Message)
        Finally

            If oCONNN.State <> ConnectionState.Closed Then
                oCONNN.Close()
            End If

        End Try

    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        '' SAVE NEW EMPLOYEE LOG

        Dim oCONNN As New MySqlConnection
        Dim oCMD As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ''INSERT ADDRESS LOG
        Dim d As String = DateTime.Now.ToShortTimeString
        Dim k As String = DateTime.Now.ToShortDateString
        Dim S As String = "_"

        oCONNN.ConnectionString = "Server=" & LoginForm.SavedServerBox.Text _
      & ";uid=" & LoginForm.SavedUsernameBox.Text _
     & ";pwd=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"

        oCMD.Connection = oCONNN


        ' The literal heading "ADDRESS LOGS" is stripped from the editor text before it is stored
        ' as MORE_LOG_INFO.
        Dim asss As String = Replace(editLOG.Text, "ADDRESS LOGS", "")

        Try
            oCONNN.Open()
            oCMD.CommandText = "INSERT INTO employee_logs (EMPNUMBER,idrecordREG,RECORDID,FORMATID,ADDRESSLOGS,MORE_LOG_INFO) VALUES (?EMPNUMBER,?idrecordREG,?RECORDID,?FORMATID,?ADDRESSLOGS,?MORE_LOG_INFO)"
            oCMD.Parameters.Add("?EMPNUMBER", MainForm.StatusText.ToString)
            oCMD.Parameters.Add("?idrecordREG", LoginForm.SavedUsernameBox.Text)
            oCMD.Parameters.Add("?RECORDID", System.DateTime.Now.ToShortTimeString)
            ' FORMATID combines date and time, giving short date, then "_", then short time.
            ' ADDRESSLOGS receives only the date.
            oCMD.Parameters.Add("?FORMATID", k & S & d)
            oCMD.Parameters.Add("?ADDRESSLOGS", k.ToString)
            oCMD.Parameters.Add("?MORE_LOG_INFO", asss)
            oCMD.Prepare()

            oCMD.ExecuteNonQuery()


        Catch ex As MySqlException

            MsgBox("INSERT Errors: " & ex.Message)

        Finally

            If oCONNN.State <> ConnectionState.Closed Then
                oCONNN.Close()
            End If
        End Try

        ' These calls run even if the insert above failed, because its Catch only shows a message.
        ' refreshhistory runs before savestatus, so the status row is not in DataTable7 until the
        ' next refresh.
        savereport()
        refreshhistory()
        savestatus()

        ' Relies on ResultTable having been filled by Timer1_Tick.
        If CheckBox1.Checked Then
            savelogs()
        End If


        ' show mainscreen info bar and return

        MainForm.ContextBox.Text = "EMPLOYEE INFORMATION"
        MainForm.InfoLabel.Text = "PROCESSED"
        MainForm.FourthBox.Text = k
        ' Hide keeps this instance and its bindings alive instead of disposing the form.
        Me.Hide()
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' The loop body exits after one pass, so it behaves as a single If: Yes hides the form, No
        ' leaves it open.
        Do While MessageBox.Show("CANCEL MAKING CHANGES ON THIS EMPLOYEE INFO SCREEN?", "EMPLOYEE ACCOUNT DETAIL", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
            Me.Hide()
            Exit Do
        Loop

    End Sub

    Private Sub savelogs()

        'For each record save new mini event log history 
        'if log checked 
        Dim ToRecords As Integer = Me.BindingContext(ResultTable).Count
        Dim ct As Integer = CInt(ToRecords.ToString)

        ' Iterates once per row. Advancing Position moves IDBOX's binding, so each pass reads the
        ' next row through IDBOX.Text. For example, with 3 rows starting at position 0, rows 0, 1
        ' and 2 are written.
        For i As Integer = 1 To ct
            savelogentry()
            savereportentry()
            Me.BindingContext(ResultTable).Position += 1
        Next

    End Sub

    Private Sub savelogentry()

        Dim oCONNN As New MySqlConnection
        Dim oCMD As New MySqlCommand
        Dim da As New MySqlDataAdapter

        Dim d As String = DateTime.Now.ToShortTimeString
        Dim k As String = DateTime.Now.ToShortDateString
        Dim S As String = "_"

        oCONNN.ConnectionString = "Server=" & LoginForm.SavedServerBox.Text _
        & ";uid=" & LoginForm.SavedUsernameBox.Text _
       & ";pwd=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"
        oCMD.Connection = oCONNN

        ' A different heading, "EMPLOYEE INFO BAR", is stripped here than in ImageButton1_Click,
        ' and the result is prefixed with "EMPLOYEE LOG: ".
        Dim asss As String = Replace(editLOG.Text, "EMPLOYEE INFO BAR", "")
        Dim info As String = "EMPLOYEE LOG: " & asss

        Try
            oCONNN.Open()
            oCMD.CommandText = "INSERT INTO employee_logs (EMPNUMBER,idrecordREG,RECORDID,FORMATID,ADDRESSLOGS,MORE_LOG_INFO) VALUES (?EMPNUMBER,?idrecordREG,?RECORDID,?FORMATID,?ADDRESSLOGS,?MORE_LOG_INFO)"

            ' IDBOX is bound to the current row's ADDRESSLOGS, so that value becomes EMPNUMBER for
            ' this entry.
            oCMD.Parameters.Add("?EMPNUMBER", IDBOX.Text)
            oCMD.Parameters.Add("?idrecordREG", LoginForm.SavedUsernameBox.Text)
            oCMD.Parameters.Add("?RECORDID", System.DateTime.Now.ToShortTimeString)
            oCMD.Parameters.Add("?FORMATID", k & S & d)
            oCMD.Parameters.Add("?ADDRESSLOGS", k.ToString)
            oCMD.Parameters.Add("?MORE_LOG_INFO", info)
            oCMD.Prepare()
            oCMD.ExecuteNonQuery()


        Catch ex As MySqlException

            MsgBox("INSERT Errors: " & ex.Message)

        Finally

            If oCONNN.State <> ConnectionState.Closed Then
                oCONNN.Close()
            End If
        End Try

    End Sub

    Private Sub savestatus()

        Dim oCONNN As New MySqlConnection
        Dim oCMD As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ' STATUSBOX was bound in Load to ADDRESSLOGS of the first log row; the "ADDRESS LOGS"
        ' heading is removed before storing.
        Dim status As String = Replace(STATUSBOX.Text, "ADDRESS LOGS", "")

        oCONNN.ConnectionString = "Server=" & LoginForm.SavedServerBox.Text _
        & ";uid=" & LoginForm.SavedUsernameBox.Text _
       & ";pwd=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"
        oCMD.Connection = oCONNN
        ' Only two columns are supplied, so the remaining report columns take whatever the table
        ' defines for them.
        oCMD.CommandText = "INSERT INTO report (idrecordEEE,ADDRESSLOGS) VALUES (?idrecordEEE,?ADDRESSLOGS)"
        oCMD.Parameters.Add("?idrecordEEE", MainForm.StatusText.ToString)
        oCMD.Parameters.Add("?ADDRESSLOGS", status)

        Try
            oCONNN.Open()
            oCMD.ExecuteNonQuery()

        Catch ex As MySqlException

            MsgBox("INSERT Errors: " & ex.Message)

        Finally

            If oCONNN.State <> ConnectionState.Closed Then
                oCONNN.Close()
            End If
        End Try

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' These assignments store references to the controls, so changes made through the shared
        ' fields appear in this form's boxes.
        SavedLogBox = editLOG
        SavedStatusBox = STATUSBOX

        Dim add As New SelectorForm
        add.ShowInTaskbar = False
        ' ShowDialog blocks until SelectorForm closes, so the shared fields stay valid while it is
        ' open.
        add.ShowDialog()

    End Sub

    Private Sub savereportentry()
        Dim temp3 As String = DateTime.Now.ToShortTimeString
        Dim temp2 As String = DateTime.Now.ToShortDateString
        Dim S As String = " "
        Dim temp As String = DateTime.Now.ToString("yyyyMMddHHmm")
        Dim temp0 As String = DateTime.Now.ToString("ddMMyyyy")
        Dim temp9 As String = DateTime.Now.ToString("yyyyMMdd")

        Dim zS As String = "_"
        ' zz uses the same yyyyMMdd_yyyyMMddHHmm_ddMMyyyy pattern as NN in savereport.
        Dim zz As String = temp9 & zS & temp & zS & temp0

        Dim oCONZZN As New MySqlConnection
        Dim oCMDC As New MySqlCommand
        Dim daC As New MySqlDataAdapter


        oCONZZN.ConnectionString = "Server=" & LoginForm.SavedServerBox.Text _
        & ";uid=" & LoginForm.SavedUsernameBox.Text _
      & ";pwd=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"

        oCMDC.Connection = oCONZZN
        ' Unlike savereport, this row fills idrecordREG rather than idrecordEEE, taking it from
        ' the current ResultTable row via IDBOX.
        oCMDC.CommandText = "INSERT INTO report (REPORTNUMBER,idrecordREG,RECORDID) VALUES (?REPORTNUMBER,?idrecordREG,?RECORDID)"
        oCMDC.Parameters.Add("?idrecordREG", IDBOX.Text)
        oCMDC.Parameters.Add("?RECORDID", temp2)
        oCMDC.Parameters.Add("?REPORTNUMBER", zz)

        Try
            oCONZZN.Open()
            oCMDC.ExecuteNonQuery()

        Catch ex As MySqlException

            MessageBox.Show("Errors: " & ex.Message)

        Finally

            If oCONZZN.State <> ConnectionState.Closed Then
                oCONZZN.Close()
            End If
        End Try
    End Sub

    Private Sub STATUSBOX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STATUSBOX.TextChanged
        ' Only warns once the text passes 250 characters and does not truncate it. The warning
        ' repeats on every further change, including text set by data binding.
        Select Case STATUSBOX.TextLength
            Case Is > 250
                MessageBox.Show("ERROR: TEXT LIMIT EXCEEDED. SHORTEN INFORMATION.", "EMPLOYEE LOG DATA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Select
    End Sub

    Private Sub BlendPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlendPanel1.Click

    End Sub
End Class
End Namespace
