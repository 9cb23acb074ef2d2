' Lists unpaid claims (charge above zero, nothing paid) in a grid and lets the user save a status
' to the selected claim, with an option to repeat it across that claim's billing-history rows.
' Load fills the grid and a status-code table from CLAIMS_MAX and binds the detail boxes to them.
' A one-shot timer then loads the history rows that match the bound status code. Saving updates
' the claim, logs a note in MASTERDATA, runs the batch pass when the report box is checked, then
' reloads the main form's note table and hides this form. Each query opens its own connection from
' the login form's saved boxes and closes it in a Finally block.
Imports MySql.Data.MySqlClient

Namespace App.Records
    Friend NotInheritable Class ClaimStatusForm

        ''' <summary>
        ''' VIEW_HISTORY sets this to the history table it just filled, and ProcessAllClaims walks
        ''' it. Because it is the same DataTable object that IdBox is bound to, moving its
        ''' BindingContext position changes IdBox.Text.
        ''' </summary>
        Public Shared ClaimsTable As DataTable
        ''' <summary>
        ''' RECORDLIST sets this just before it opens the dialog. Being Shared, it can be read
        ''' without a reference to this form.
        ''' </summary>
        Public Shared SelectedReport As String
        ''' <summary>
        ''' RECORDLIST points this at this form's ReportCheckBox before it shows the dialog.
        ''' </summary>
        Public Shared ActiveCheckBox As System.Windows.Forms.CheckBox

        Public Sub New()
            MyBase.New()

            'This call is required by the Windows Form Designer.
            InitializeComponent()

            'Add any initialization after the InitializeComponent() call

        End Sub

        Private Sub PRINTCLAIM_FORM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' A Windows Forms timer ticks on the UI thread, so VIEW_HISTORY cannot run until this
            ' handler returns. By then the bindings below, which fill ReportFileNumberBox, are in
            ' place.
            RefreshTimer.Start()
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter
            Dim dtCLAIMS_PRINT As New DataTable
            Dim STATUS As New DataTable

            With ClaimsGrid
                Dim g As New DataGridTableStyle()
                ' Odd rows are GhostWhite and selected rows LightSteelBlue. Both columns are
                ' read-only, so the grid only displays rows and cannot edit them.
                g.AlternatingBackColor = System.Drawing.Color.GhostWhite
                g.SelectionBackColor = Color.LightSteelBlue
                Dim TextCol As New DataGridTextBoxColumn()
                With TextCol
                    .MappingName = "PATIENT_NAME"
                    .HeaderText = "PATIENT NAME"
                    .Width = 175
                    .NullText = ""
                    .Alignment = HorizontalAlignment.Left
                    .ReadOnly = True
                End With
                g.GridColumnStyles.Add(TextCol)
                ' The style is added to the grid before its second column is attached. Because g
                ' is the same object, TextCol2 added below still becomes part of the style the
                ' grid uses.
                Me.ClaimsGrid.TableStyles.Add(g)

                Dim TextCol2 As New DataGridTextBoxColumn()
                With TextCol2
                    .MappingName = "CLAIM_STATUS"
                    .HeaderText = "CLAIM STATUS"
                    .Width = 240
                    .NullText = ""
                    .Alignment = HorizontalAlignment.Left
                    .ReadOnly = True
                End With
                g.GridColumnStyles.Add(TextCol2)


            End With

            ' Lists only claims that have a charge and a zero payment, oldest status date first.
            Dim SQL As String = "SELECT PATIENT_NAME,CLAIM_STATUS,ID,FINE_STATUS_CODE,FILE_NUMBER FROM ALL_MY_PATIENTS WHERE CHARGE > 0 AND AMOUNT_PAID = 0.00 ORDER BY CLAIM_STATUS_DATE"

            ' Reads the status codes for the group held in MainForm.StatusText. The ?group
            ' placeholder is bound by name below.
            Dim codeStatus As String = "SELECT * FROM CLAIM_STATUS_CODES WHERE STATUS_GROUP = ?group"


            ' The password is wrapped in double quotes, with any embedded quote doubled, so a
            ' password containing ';' or '"' stays a single value. With pooling=false, each Close
            ' really ends the server connection.
            conn.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=CLAIMS_MAX;pooling=false"
            ' The outer Try catches a failed Open. The inner Try catches failures in either query,
            ' so a query error never skips the Finally close.
            Try
                conn.Open()
                Try
                    ''''''''''''''''''''''''''''''''''''''''PAT
                    cmd.Connection = conn
                    ' The first query has no placeholders, so the command carries no parameters
                    ' yet.
                    cmd.CommandText = SQL
                    da.SelectCommand = cmd
                    da.Fill(dtCLAIMS_PRINT)

                    ''''''''''''''''''''''''''''''''''''''''
                    cmd.Connection = conn
                    cmd.CommandText = codeStatus
                    ' The parameter is added only now, after the first fill, so the claims query
                    ' above is unaffected when the same command is reused.
                    cmd.Parameters.Add("?group", Dialer.MainForm.StatusText)
                    da.SelectCommand = cmd
                    da.Fill(STATUS)
                    ' The grid gets its data only after both fills succeed. If either query
                    ' throws, the grid stays empty, but the bindings below still attach to
                    ' whatever rows were loaded.
                    Me.ClaimsGrid.DataSource = dtCLAIMS_PRINT
                Catch myerror As MySqlException
                    MsgBox("ERROR MESSAGE BOX: " & myerror.Message)
                End Try


            Catch err As MySqlException
                MessageBox.Show("ERROR Finding Information  " & err.Message)
            Finally
                ' On a failed Open the state may still be Closed, so Close is called only when
                ' something was opened.
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try
            ' The claims query lists the three columns these boxes bind to besides the grid's two.
            ' These bindings are added only for columns the tables hold. Because they share
            ' dtCLAIMS_PRINT with the grid, they share its position and follow the selected row.
            If dtCLAIMS_PRINT.Columns.Contains("PATIENT_NAME") Then DetailLabel.DataBindings.Add(New Binding("Text", dtCLAIMS_PRINT, "PATIENT_NAME"))
            If dtCLAIMS_PRINT.Columns.Contains("ID") Then StatusTypeBox.DataBindings.Add(New Binding("Text", dtCLAIMS_PRINT, "ID"))
            If dtCLAIMS_PRINT.Columns.Contains("FINE_STATUS_CODE") Then StatusColorBox.DataBindings.Add(New Binding("Text", dtCLAIMS_PRINT, "FINE_STATUS_CODE"))
            If dtCLAIMS_PRINT.Columns.Contains("FILE_NUMBER") Then ClaimStatusBox.DataBindings.Add(New Binding("Text", dtCLAIMS_PRINT, "FILE_NUMBER"))
            ' The box shows STATUS_CODE from the current (initially first) status-code row.
            ' VIEW_HISTORY uses that text as its ?history value.
            If STATUS.Columns.Contains("STATUS_CODE") Then ReportFileNumberBox.DataBindings.Add(New Binding("Text", STATUS, "STATUS_CODE"))
            ' Mirrors the main form's last selected text so the user can see which item this
            ' dialog is for.
            ReferenceLabel.Text = Dialer.MainForm.LastSelectedText.ToString
        End Sub
        ''' <summary>
        ''' Clicking the title label runs this empty handler, so the click has no effect.
        ''' </summary>
        Private Sub PRINTCLAIM_FORM_OF_FORMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleLabel.Click

        End Sub
        ''' <summary>
        ''' Logs one NOTES_DETAIL row in MASTERDATA for the claim held in MainForm.StatusText.
        ''' UPDATE_BILLING_STATUS calls it after the claim update, whether or not that update
        ''' succeeded.
        ''' </summary>
        Private Sub RecordReportNotes()
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter
            ' Uses the current culture's short formats, so the stored strings vary with regional
            ' settings.
            Dim timer As String = System.DateTime.Now.ToShortTimeString
            Dim datentime As String = System.DateTime.Now.ToShortDateString
            Dim login As String = "x"

            conn.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=MASTERDATA;pooling=false"
            cmd.Connection = conn

            ' The text is built from the main form's last selected box and DetailLabel, which the
            ' load bindings fill from PATIENT_NAME of the current claim row.
            Dim f As String = "A REPORT FILE WAS CREATED FOR CLAIM CLAIM ID: " + Dialer.MainForm.LastSelectedBox.Text + " DOS: " + DetailLabel.Text

            Try
                conn.Open()
                ' Values go to columns by position: ID gets ?usercode, CLAIM_ID gets ?id, LOGIN
                ' gets ?code, NOTE_DATE gets ?time (the short time) and PROCESS gets ?notedate
                ' (the short date).
                cmd.CommandText = "INSERT INTO NOTES_DETAIL (ID,NOTE,CLAIM_ID,PRACTICEGROUP,LOGIN, NOTE_DATE, PROCESS) VALUES (?usercode, ?note,?id,?practicegroup, ?code, ?time, ?notedate)"
                cmd.Prepare()

                ' Placeholders are matched by name, so the order of these Add calls does not
                ' matter.
                cmd.Parameters.Add("?id", Dialer.MainForm.StatusText.ToString)
                cmd.Parameters.Add("?code", Dialer.LoginForm.SavedUsernameBox.Text)
                cmd.Parameters.Add("?time", System.DateTime.Now.ToShortTimeString)


                ' The ID is the short date, then the letter x, then the short time with no
                ' separators. Two notes saved in the same minute get the same value.
                cmd.Parameters.Add("?usercode", (datentime + login + timer))
                cmd.Parameters.Add("?notedate", datentime.ToString)
                cmd.Parameters.Add("?note", f)
                ' The insert names the practice group too; nothing here holds it, so it stays empty.
                cmd.Parameters.Add("?practicegroup", DBNull.Value)
                cmd.ExecuteNonQuery()

            Catch ex As MySqlException
                MsgBox("ERROR MESSAGE BOX:" & ex.Message)

            Finally
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try
        End Sub
        ''' <summary>
        ''' Reloads the main form's note table for the current claim, then hides this form and
        ''' copies the detail box values back to the main form.
        ''' </summary>
        Private Sub passresults()

            Dim timer As String = System.DateTime.Now.ToShortTimeString
            Dim datentime As String = System.DateTime.Now.ToShortDateString
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter

            ' Fill appends rows to a table, so clearing first leaves only this claim's notes
            ' instead of adding them to the previous claim's.
            Dialer.MainForm.DataTable7.Clear()

            Dim value As String = Dialer.MainForm.StatusText
            Dim codeSQL As String = "SELECT * FROM NOTES_DETAIL WHERE CLAIM_ID= ?claimid order by note_date"
            conn.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=MASTERDATA;pooling=false"

            Try
                conn.Open()

                Try

                    cmd.Connection = conn
                    cmd.CommandText = codeSQL
                    cmd.Parameters.Add("?claimid", value)
                    da.SelectCommand = cmd
                    da.Fill(Dialer.MainForm.DataTable7)
                Catch ex As MySqlException
                    MsgBox("ERROR MESSAGE BOX: " & ex.Message)
                End Try

            Catch eek As MySqlException
                MessageBox.Show("ERROR MESSAGE BOX: " & eek.Message)
            Finally
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try


            ' These steps run even when the note query fails, so the main form still receives the
            ' detail values.
            Me.Hide()
            Dialer.MainForm.LastSelectedBox.Text = DetailLabel.Text
            Dialer.MainForm.PrimaryBox.Text = StatusTypeBox.Text
            Dialer.MainForm.SecondaryBox.Text = StatusColorBox.Text


        End Sub
        ''' <summary>
        ''' Hide keeps the instance alive. Load runs only before a form is first shown, so showing
        ''' it again does not reload the grid.
        ''' </summary>
        Private Sub dialogcancel() Handles CloseButton.Click
            Me.Hide()

        End Sub

        ''' <summary>
        ''' Save runs these steps in order: update the selected claim, log its note, optionally
        ''' repeat both for each history row, then refresh the main form and hide. A failed update
        ''' only shows a message, and the later steps still run.
        ''' </summary>
        Private Sub UPDATE_BILLING_STATUS() Handles SaveButton.Click
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter
            Dim dataentry As String = "x"
            Dim datentime As String = System.DateTime.Now.ToShortDateString
            Dim CLAIMSTATUSDATE As String
            ' Only status "4" stamps today's short date. Any other value, including an empty box,
            ' stores the fixed 1900-01-01.
            If ClaimStatusBox.Text = "4" Then
                CLAIMSTATUSDATE = datentime
            Else : CLAIMSTATUSDATE = "1900-01-01"
            End If

            conn.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=CLAIMS_MAX;pooling=false"
            cmd.Connection = conn
            cmd.CommandText = "UPDATE ALL_MY_PATIENTS SET REPORT_NOTE = ?NOTE, FINE_STATUS_CODE = ?FINE_STATUS_CODE, REPORT_NOTE_DATE = ?REPORT_NOTE_DATE, REPORT_NOTE_USER = ?REPORT_NOTE_USER, CLAIM_STATUS = ?CLAIM_STATUS, CLAIM_STATUS_DATE = ?CLAIM_STATUS_DATE WHERE ID = ?clamid"
            ' The claim is identified by MainForm.StatusText, not by a grid column.
            cmd.Parameters.Add("?clamid", Dialer.MainForm.StatusText.ToString)
            ' Each value is whatever the box shows. Through the load bindings, StatusTypeBox holds
            ' ID, StatusColorBox holds FINE_STATUS_CODE and ClaimStatusBox holds FILE_NUMBER of
            ' the current claim row, unless the user edited them.
            cmd.Parameters.Add("?NOTE", DetailLabel.Text)
            cmd.Parameters.Add("?FINE_STATUS_CODE", StatusTypeBox.Text)
            cmd.Parameters.Add("?REPORT_NOTE_DATE", StatusColorBox.Text)
            cmd.Parameters.Add("?REPORT_NOTE_USER", dataentry)
            cmd.Parameters.Add("?CLAIM_STATUS", ClaimStatusBox.Text)
            cmd.Parameters.Add("?CLAIM_STATUS_DATE", CLAIMSTATUSDATE)

            Try
                conn.Open()
                cmd.ExecuteNonQuery()

            Catch dv As MySqlException
                MsgBox("ERROR MESSAGE BOX: " & dv.Message)
            Finally
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try

            RecordReportNotes()
            ' The box is shown only when VIEW_HISTORY found history rows, so the batch pass needs
            ' ClaimsTable to have been loaded.
            If ReportCheckBox.Checked Then
                ProcessAllClaims()
            End If
            passresults()

        End Sub

        ''' <summary>
        ''' Runs once per history row, starting at the current position. Each pass moves one row
        ''' forward, so with 3 rows at position 0, IdBox reads the IDs of rows 0, 1 and 2 in turn.
        ''' </summary>
        Private Sub ProcessAllClaims()
            Dim amount As Integer = Me.BindingContext.Item(ClaimsTable).Count
            ' Converting the count to text and back leaves the same number.
            Dim amounttosum As Integer = CInt(amount.ToString())
            For index As Integer = 1 To amounttosum
                ' The update runs before the note for the same row, because both read IdBox.Text
                ' before the position advances.
                UpdateBatchStatus()
                RecordBatchNotes()
                Me.BindingContext.Item(ClaimsTable).Position = Me.BindingContext.Item(ClaimsTable).Position + 1
            Next
        End Sub

        ''' <summary>
        ''' Matches RecordReportNotes except that CLAIM_ID comes from IdBox, the
        ''' STATUS_CODE_HISTORY_ID of the current history row.
        ''' </summary>
        Private Sub RecordBatchNotes()
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter
            Dim timer As String = System.DateTime.Now.ToShortTimeString
            Dim datentime As String = System.DateTime.Now.ToShortDateString
            Dim login As String = "x"

            conn.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=MASTERDATA;pooling=false"
            cmd.Connection = conn

            ' The note text is the same for every batch row, because neither the main form's box
            ' nor DetailLabel moves with the history position.
            Dim f As String = "A REPORT FILE WAS CREATED FOR CLAIM CLAIM ID: " + Dialer.MainForm.LastSelectedBox.Text + " DOS: " + DetailLabel.Text

            Try
                conn.Open()
                cmd.CommandText = "INSERT INTO NOTES_DETAIL (ID,NOTE,CLAIM_ID,PRACTICEGROUP,LOGIN, NOTE_DATE, PROCESS) VALUES (?usercode, ?note,?id,?practicegroup, ?code, ?time, ?notedate)"
                cmd.Prepare()

                cmd.Parameters.Add("?id", IdBox.Text)
                cmd.Parameters.Add("?code", Dialer.LoginForm.SavedUsernameBox.Text)
                cmd.Parameters.Add("?time", System.DateTime.Now.ToShortTimeString)
                cmd.Parameters.Add("?usercode", (datentime + login + timer))
                cmd.Parameters.Add("?notedate", datentime.ToString)
                cmd.Parameters.Add("?note", f)
                ' The insert names the practice group too; nothing here holds it, so it stays empty.
                cmd.Parameters.Add("?practicegroup", DBNull.Value)
                cmd.ExecuteNonQuery()

            Catch ex As MySqlException
                MsgBox("ERROR MESSAGE BOX:" & ex.Message)

            Finally
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Matches UPDATE_BILLING_STATUS, including the "4" date rule, but targets the
        ''' ALL_MY_PATIENTS row whose ID equals the current history row's IdBox text.
        ''' </summary>
        Private Sub UpdateBatchStatus()
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter
            Dim dataentry As String = "x"
            Dim datentime As String = System.DateTime.Now.ToShortDateString
            Dim CLAIMSTATUSDATE As String
            If ClaimStatusBox.Text = "4" Then
                CLAIMSTATUSDATE = datentime
            Else : CLAIMSTATUSDATE = "1900-01-01"
            End If

            conn.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=CLAIMS_MAX;pooling=false"
            cmd.Connection = conn
            cmd.CommandText = "UPDATE ALL_MY_PATIENTS SET REPORT_NOTE = ?NOTE, FINE_STATUS_CODE = ?FINE_STATUS_CODE, REPORT_NOTE_DATE = ?REPORT_NOTE_DATE, REPORT_NOTE_USER = ?REPORT_NOTE_USER, CLAIM_STATUS = ?CLAIM_STATUS, CLAIM_STATUS_DATE = ?CLAIM_STATUS_DATE WHERE ID = ?clamid"
            cmd.Parameters.Add("?clamid", IdBox.Text)
            cmd.Parameters.Add("?NOTE", DetailLabel.Text)
            cmd.Parameters.Add("?FINE_STATUS_CODE", StatusTypeBox.Text)
            cmd.Parameters.Add("?REPORT_NOTE_DATE", StatusColorBox.Text)
            cmd.Parameters.Add("?REPORT_NOTE_USER", dataentry)
            cmd.Parameters.Add("?CLAIM_STATUS", ClaimStatusBox.Text)
            cmd.Parameters.Add("?CLAIM_STATUS_DATE", CLAIMSTATUSDATE)

            Try
                conn.Open()
                cmd.ExecuteNonQuery()

            Catch ex As MySqlException
                MsgBox("ERROR MESSAGE BOX: " & ex.Message)
            Finally
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try

        End Sub

        ''' <summary>
        ''' Stopping the timer first makes this handler run once, after Load has bound
        ''' ReportFileNumberBox.
        ''' </summary>
        Private Sub VIEW_HISTORY(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
            RefreshTimer.Stop()
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter
            Dim dtCLAIMS_HISTORY As New DataTable

            Dim AR_HISTORY As String = " AND CLAIM_ID = ?claimid"
            ' The pieces join into one query: rows with a matching status code and claim ID,
            ' newest history ID first.
            Dim sql As String = "SELECT NOTE, CLAIM_HISTORY, DATE, USER, PROCESS, STATUS_CODE_HISTORY_ID FROM RE_BILLING_DEPT WHERE CLAIM_HISTORY = ?history"
            Dim OrderBY As String = " ORDER BY STATUS_CODE_HISTORY_ID desc"
            sql = sql + AR_HISTORY + OrderBY
            conn.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=CLAIMS_MAX;pooling=false"

            Try
                conn.Open()
                Try


                    cmd.Connection = conn
                    cmd.CommandText = sql
                    ' ?history takes the status code from the bound box, and ?claimid takes
                    ' MainForm.StatusText.
                    cmd.Parameters.Add("?history", ReportFileNumberBox.Text)
                    cmd.Parameters.Add("?claimid", Dialer.MainForm.StatusText)
                    da.SelectCommand = cmd
                    da.Fill(dtCLAIMS_HISTORY)
                    ' ClaimsTable is replaced only when the fill succeeds. After a failure it
                    ' keeps its previous value.
                    ClaimsTable = dtCLAIMS_HISTORY
                Catch er As MySqlException
                    MsgBox("ERROR MESSAGE BOX: " & er.Message)
                End Try

            Catch ex As MySqlException
                MessageBox.Show("ERROR MESSAGE BOX: " & ex.Message)
            Finally
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try

            ' The Contains check skips the binding when the query failed and the table has no
            ' columns.
            If dtCLAIMS_HISTORY.Columns.Contains("STATUS_CODE_HISTORY_ID") Then IdBox.DataBindings.Add(New Binding("Text", dtCLAIMS_HISTORY, "STATUS_CODE_HISTORY_ID"))

            Dim amount As Integer = Me.BindingContext.Item(dtCLAIMS_HISTORY).Count
            Dim amounttosum As Integer = CInt(amount.ToString())
            ' With no history rows (including after a failed query), the batch checkbox and the
            ' report button are hidden, so the batch pass cannot be chosen.
            If amounttosum > 0 Then
                ReportCheckBox.Visible = True
                WarningButton.Visible = True
            Else
                ReportCheckBox.Visible = False
                WarningButton.Visible = False

            End If

        End Sub
        ''' <summary>
        ''' Stores the report key and this form's checkbox in the shared fields before opening the
        ''' dialog. ShowDialog blocks this form until that dialog closes.
        ''' </summary>
        Private Sub RECORDLIST(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarningButton.Click
            SelectedReport = "xxLabelCLAIM_STATUS"
            ActiveCheckBox = ReportCheckBox
            Dim forms As New App.Forms.LoginForm
            forms.ShowInTaskbar = False
            forms.ShowDialog()
        End Sub

    End Class
End Namespace
