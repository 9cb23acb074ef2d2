' Shows rows of per-category MySQL log tables in DataGrid1 and lets the user pick the table, whose
' copy of it to read, and a row to carry back to MainForm. Load restores earlier choices from
' Shared fields, fills the pick lists and the grid, then calls LSFUNC. LSFUNC builds the SELECT
' from ComboBox1, CheckBox3 and CheckBox4, styles the grid, refills GridTable and may walk to the
' last picked row. Both exit buttons copy the control states back into the Shared fields before
' hiding, so the next Load rebuilds the same view. Timer1 defers REMODEL after ComboBox2 changes,
' and Timer2 unlocks ComboBox1 reloads.
Namespace Dialer
    ''' <summary>
    ''' All state that must outlive a Hide is kept in Shared fields, so values set by one instance
    ''' are seen by the next instance's Load and by any other code in the assembly.
    ''' </summary>
    Friend NotInheritable Class AssignmentForm

        ''' <summary>
        ''' REMODEL clears and refills this table. Load points it at dt1, the same table
        ''' ASSIGNEDTOBOX is bound to, so that box follows whatever REMODEL loads. It is Nothing
        ''' until the first Load reaches that assignment.
        ''' </summary>
        Public Shared ResultTable As DataTable
        ''' <summary>
        ''' Table behind DataGrid1 and IDBOX. LSFUNC clears and refills it in place, and
        ''' COUNTINGMANEUVERS and ERRORFIXING read its row count and position through the form's
        ''' BindingContext.
        ''' </summary>
        Public Shared GridTable As DataTable
        ''' <summary>
        ''' Set only in applytoabunch. These Shared references expose this instance's ComboBox2,
        ''' CheckBox3, CheckBox4, CheckBox5, Button1 and Label2 to other code while the modal login
        ''' dialog is open.
        ''' </summary>
        Public Shared CategoryComboBox As ComboBox
        Public Shared AssignedFilter As CheckBox
        Public Shared UnassignedFilter As CheckBox
        Public Shared ExcludeFilter As CheckBox
        Public Shared SearchTrigger As Button
        Public Shared SubtitleLabel As Label
        ''' <summary>
        ''' Holds the name picked by ComboBox1's index when CheckBox2 is ticked, otherwise Nothing.
        ''' Load maps it back to an index, so the map in Load and the maps in both exit handlers
        ''' must list the same twelve names in the same order.
        ''' </summary>
        Public Shared FilterValue As String
        ''' <summary>
        ''' Holds the text of ComboBox2 when CheckBox3 was ticked at exit. Load reselects it by
        ''' exact match and ticks CheckBox3 again.
        ''' </summary>
        Public Shared SelectedCategory As String
        ''' <summary>
        ''' Load compares it only against the exact text "SELECTED TICKET ONLY", and a ticked
        ''' CheckBox5 clears it at exit.
        ''' </summary>
        Public Shared AccessLevel As String
        ''' <summary>
        ''' Holds "NO ERROR" when CheckBox4 was ticked at the last exit, otherwise "ERROR". Load
        ''' ticks CheckBox4 again only for the first value.
        ''' </summary>
        Public Shared ReportStatus As String
        ''' <summary>
        ''' Holds the IDBOX text saved at exit. ERRORFIXING steps through GridTable until IDBOX
        ''' shows this value again.
        ''' </summary>
        Public Shared PreviousId As String
        ''' <summary>
        ''' Holds "NO ERROR" when CheckBox1 was ticked at exit. This value alone decides whether
        ''' LSFUNC calls ERRORFIXING after each refill.
        ''' </summary>
        Public Shared ReportMode As String
        ''' <summary>
        ''' Holds the grid row number that ERRORFIXING records when IDBOX matches PreviousId.
        ''' </summary>
        Public Shared SelectedRowIndex As Integer
        ''' <summary>
        ''' Starts as "ERROR" so that ComboBox1 changes made while the first instance loads do not
        ''' reload the grid. Timer2's first tick sets it to "NO ERROR", and because the field is
        ''' Shared it keeps that value for later instances.
        ''' </summary>
        Public Shared SessionStatus As String = "ERROR"

        ''' <summary>
        ''' Builds the designer controls. All data loading waits for the Load event.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' Restores the view from the Shared fields, loads the rep list and the errors table, binds
        ''' the pick lists and text boxes, and then calls LSFUNC for the first grid fill. The order
        ''' matters: GridTable must be assigned before LSFUNC clears it, and ResultTable must be
        ''' assigned before Timer1 can run REMODEL.
        ''' </summary>
        Private Sub RECORDS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

            ' Defaults to index 11, the Admin entry. Each match below overrides it, and with no
            ' stored FilterValue the default stands. On the first instance SessionStatus is still
            ' "ERROR", so this change does not reload the grid.
            ComboBox1.SelectedIndex = 11

            '''ASSIGNS THE CORRECT DROP DOWN LIST INDEX'''

            If FilterValue = "Orders_ID" Then
                ' Each stored name maps to one ComboBox1 index and ticks CheckBox2. The exit
                ' handlers map the index back to the same name; for example "Payments" becomes 9
                ' here and 9 becomes "Payments" there.
                ComboBox1.SelectedIndex = 0
                CheckBox2.Checked = True
            End If

            If FilterValue = "Order_Line_ID" Then
                ComboBox1.SelectedIndex = 1
                CheckBox2.Checked = True
            End If

            If FilterValue = "Shipping_ID" Then
                ComboBox1.SelectedIndex = 2
                CheckBox2.Checked = True
            End If

            If FilterValue = "Payments_ID" Then
                ComboBox1.SelectedIndex = 3
                CheckBox2.Checked = True
            End If

            If FilterValue = "Customers_ID" Then
                ComboBox1.SelectedIndex = 4
                CheckBox2.Checked = True
            End If

            If FilterValue = "Facilities_ID" Then
                ComboBox1.SelectedIndex = 5
                CheckBox2.Checked = True
            End If

            If FilterValue = "Orders" Then
                ComboBox1.SelectedIndex = 6
                CheckBox2.Checked = True
            End If

            If FilterValue = "Order_Lines" Then
                ComboBox1.SelectedIndex = 7
                CheckBox2.Checked = True
            End If

            If FilterValue = "Shipments" Then
                ComboBox1.SelectedIndex = 8
                CheckBox2.Checked = True
            End If

            If FilterValue = "Payments" Then
                ComboBox1.SelectedIndex = 9
                CheckBox2.Checked = True
            End If

            If FilterValue = "Facilities" Then
                ComboBox1.SelectedIndex = 10
                CheckBox2.Checked = True
            End If

            If FilterValue = "Admin" Then
                ComboBox1.SelectedIndex = 11
                CheckBox2.Checked = True
                ' Applies the Admin grid style early. LSFUNC applies the same style again for
                ' index 11 before it fills the grid.
                DataGridINIT2()
            End If

            ' ReportMode keeps its stored value for the rest of Load. The ERRORFIXING call at the
            ' end of Load therefore follows the choice saved at the last exit, not a CheckBox1
            ' change made now.
            If ReportMode = "NO ERROR" Then
                CheckBox1.Checked = True
            End If

            ' Only this exact string enables the category combo, its label, the three category
            ' check boxes and Button1. Any other value leaves them in their designer state.
            If AccessLevel = "SELECTED TICKET ONLY" Then
                ComboBox2.Enabled = True
                Label2.Enabled = True
                CheckBox3.Enabled = True
                CheckBox4.Enabled = True
                CheckBox5.Enabled = True
                Button1.Enabled = True
            End If

            ''''CREATE CONNECTIONS''''

            Dim Cnx As New MySql.Data.MySqlClient.MySqlConnection
            Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
            Dim Da As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dt As New DataTable
            Dim dt1 As New DataTable
            Dim dt0 As New DataTable
            Dim Quer As String = "select * from reps"
            ' The grid's first fill named no table; errors is the table with the ASSIGNED_TO column
            ' that IDBOX binds below.
            Dim chart As String = "select * from errors"
            ' Both dt and dt1 are filled from this same query. Separate tables give ComboBox2 and
            ' ASSIGNEDTOBOX separate currency managers, so choosing an item in the combo does not
            ' move the text box.
            Dim ASS As String = "select ID from reps"

            ' Bound before the queries so LSFUNC has a table to clear and refill even if they fail.
            DataGrid1.DataSource = dt0
            GridTable = dt0

            ' The database name is the login user name. The password is wrapped in double quotes
            ' with inner quotes doubled, so a password such as a;b"c is written as
            ' password="a;b""c" and its semicolon does not end the key.
            Cnx.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id=" & LoginForm.SavedUsernameBox.Text & ";password=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"
            ' The outer Try catches a failed Open and the inner one catches a failed query. Either
            ' shows a message, and the steps after the failing one are skipped. As a result, a
            ' failed query leaves the later tables empty and the bindings below unset.
            Try
                Cnx.Open()
                Try

                    Cmd.Connection = Cnx
                    Cmd.CommandText = ASS
                    Da.SelectCommand = Cmd

                    Da.Fill(dt)

                    '''POPULATE ASSIGN TO LOG'''

                    Cmd.Connection = Cnx
                    Cmd.CommandText = ASS
                    Da.SelectCommand = Cmd

                    Da.Fill(dt1)

                    '''POPULATE DATAGRID ALL''''

                    Cmd.Connection = Cnx
                    Cmd.CommandText = chart
                    Da.SelectCommand = Cmd

                    ' dt0 is already bound to DataGrid1, so its rows appear without rebinding.
                    Da.Fill(dt0)

                    ' Setting DataSource selects the first ID, which raises SelectedIndexChanged
                    ' and starts Timer1. REMODEL then runs on a later tick.
                    ComboBox2.DataSource = dt
                    ComboBox2.DisplayMember = "ID"
                    ComboBox2.ValueMember = "ID"

                    '''ENABLE DATABINDINGS'''
                    ASSIGNEDTOBOX.DataBindings.Add(New Binding("Text", dt1, "ID"))
                    ' IDBOX follows the ASSIGNED_TO value of DataGrid1's current row because both
                    ' use the same table's currency manager. ERRORFIXING and both exit handlers
                    ' read IDBOX as the picked row's id.
                    IDBOX.DataBindings.Add(New Binding("Text", dt0, "ASSIGNED_TO"))

                    DataGrid1.DataSource = dt0
                    GridTable = dt0

                Catch myerror As MySql.Data.MySqlClient.MySqlException
                    MsgBox("Error executing the query : " & myerror.Message)
                End Try
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MessageBox.Show("Error connecting to the server : " & myerror.Message)
            Finally

                ''CLOSE CONNECTION''

                If Cnx.State <> ConnectionState.Closed Then
                    ' Closes the connection only if Open got past Closed. Every query in this
                    ' class closes its connection with the same guard.
                    Cnx.Close()
                End If
            End Try

            ''COUNT ROWS''
            ResultTable = dt1

            ''ENABLES SEARCH IF APPLICABLE''
            If SelectedCategory <> Nothing Then
                ' Ticking CheckBox3 fires stre, which unticks CheckBox4 and enables ComboBox2.
                ' FindStringExact returns -1 when the stored name is no longer listed, and that
                ' leaves no item selected.
                CheckBox3.Checked = True
                ComboBox2.SelectedIndex = ComboBox2.FindStringExact(SelectedCategory)
            End If

            If ReportStatus = "NO ERROR" Then
                ' This step runs after the category step, so when both values were stored
                ' CheckBox4 wins. str then unticks CheckBox3 and disables ComboBox2, and LSFUNC
                ' reads each log table unqualified.
                CheckBox4.Checked = True
            End If

            ' Performs the first grid fill, using the restored ComboBox1 index and check boxes.
            LSFUNC()

            ' Timer2 fires once and sets SessionStatus. After that, every ComboBox1 change reloads
            ' the grid.
            Timer2.Start()

        End Sub

        ''' <summary>
        ''' Saves the control states into the Shared fields and hides the form without loading
        ''' anything. PreviousId is replaced by IDBOX only when it holds the literal "UNASSIGNED",
        ''' so an id saved earlier survives this exit.
        ''' </summary>
        Private Sub ImageButton13_Click() Handles ImageButton13.Click

            If PreviousId = "UNASSIGNED" Then
                PreviousId = IDBOX.Text
            End If

            ''''DEFINES SORTING COLUMN OR GROUPING CRITERIA'''''

            If CheckBox2.Checked = True Then

                ' This is the inverse of the map in Load. An index outside 0 to 11 leaves
                ' FilterValue unchanged.
                If ComboBox1.SelectedIndex = 0 Then
                    FilterValue = "Orders_ID"
                End If

                If ComboBox1.SelectedIndex = 1 Then
                    FilterValue = "Order_Line_ID"
                End If

                If ComboBox1.SelectedIndex = 2 Then
                    FilterValue = "Shipping_ID"
                End If

                If ComboBox1.SelectedIndex = 3 Then
                    FilterValue = "Payments_ID"
                End If

                If ComboBox1.SelectedIndex = 4 Then
                    FilterValue = "Customers_ID"
                End If

                If ComboBox1.SelectedIndex = 5 Then
                    FilterValue = "Facilities_ID"
                End If

                If ComboBox1.SelectedIndex = 6 Then
                    FilterValue = "Orders"
                End If

                If ComboBox1.SelectedIndex = 7 Then
                    FilterValue = "Order_Lines"
                End If

                If ComboBox1.SelectedIndex = 8 Then
                    FilterValue = "Shipments"
                End If

                If ComboBox1.SelectedIndex = 9 Then
                    FilterValue = "Payments"
                End If

                If ComboBox1.SelectedIndex = 10 Then
                    FilterValue = "Facilities"
                End If

                If ComboBox1.SelectedIndex = 11 Then
                    FilterValue = "Admin"
                End If
            End If

            If CheckBox2.Checked = False Then
                FilterValue = Nothing
            End If

            ''''ERROR VERIFICATION SECTION'''

            If CheckBox1.Checked = True Then
                ReportMode = "NO ERROR"
            Else
                ReportMode = "ERROR"
            End If

            If CheckBox3.Checked = True Then
                ' Stores the displayed text, which Load later matches exactly with
                ' FindStringExact.
                SelectedCategory = ComboBox2.Text
            End If

            If CheckBox3.Checked = False Then
                SelectedCategory = Nothing
            End If

            ' CheckBox5 clears three fields, but ReportStatus is set again just below from
            ' CheckBox4. Only AccessLevel and SelectedCategory stay cleared, so on the next Load
            ' the category controls keep their designer state.
            If CheckBox5.Checked = True Then
                AccessLevel = Nothing
                ReportStatus = Nothing
                SelectedCategory = Nothing
            End If

            If CheckBox4.Checked = True Then
                ReportStatus = "NO ERROR"
            Else
                ReportStatus = "ERROR"
            End If

            '''CLOSES VIEW'''

            Me.Hide()

        End Sub

        ''' <summary>
        ''' Performs the same state save as ImageButton13_Click, with two differences. PreviousId
        ''' always takes IDBOX's text, and a picked row is required. That row's id selects matching
        ''' errors rows into MainForm.ArchiveTable before the form hides.
        ''' </summary>
        Private Sub tabs(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

            ' Unlike the other exit, this always overwrites PreviousId, so when ReportMode is "NO
            ' ERROR" the next refill seeks this row.
            PreviousId = IDBOX.Text

            ''''DEFINES SORTING COLUMN OR GROUPING CRITERIA'''''

            If CheckBox2.Checked = True Then

                ' Uses the same index-to-name map as ImageButton13_Click and the reverse of the
                ' one in Load. Keep all three in step.
                If ComboBox1.SelectedIndex = 0 Then
                    FilterValue = "Orders_ID"
                End If

                If ComboBox1.SelectedIndex = 1 Then
                    FilterValue = "Order_Line_ID"
                End If

                If ComboBox1.SelectedIndex = 2 Then
                    FilterValue = "Shipping_ID"
                End If

                If ComboBox1.SelectedIndex = 3 Then
                    FilterValue = "Payments_ID"
                End If

                If ComboBox1.SelectedIndex = 4 Then
                    FilterValue = "Customers_ID"
                End If

                If ComboBox1.SelectedIndex = 5 Then
                    FilterValue = "Facilities_ID"
                End If

                If ComboBox1.SelectedIndex = 6 Then
                    FilterValue = "Orders"
                End If

                If ComboBox1.SelectedIndex = 7 Then
                    FilterValue = "Order_Lines"
                End If

                If ComboBox1.SelectedIndex = 8 Then
                    FilterValue = "Shipments"
                End If

                If ComboBox1.SelectedIndex = 9 Then
                    FilterValue = "Payments"
                End If

                If ComboBox1.SelectedIndex = 10 Then
                    FilterValue = "Facilities"
                End If

                If ComboBox1.SelectedIndex = 11 Then
                    FilterValue = "Admin"
                End If
            End If

            If CheckBox2.Checked = False Then
                FilterValue = Nothing
            End If

            ''''ERROR VERIFICATION SECTION'''

            If CheckBox1.Checked = True Then
                ReportMode = "NO ERROR"
            Else
                ReportMode = "ERROR"
            End If

            If CheckBox3.Checked = True Then
                SelectedCategory = ComboBox2.Text
            End If

            If CheckBox3.Checked = False Then
                SelectedCategory = Nothing
            End If

            If CheckBox5.Checked = True Then
                AccessLevel = Nothing
                ReportStatus = Nothing
                SelectedCategory = Nothing
            End If

            If CheckBox4.Checked = True Then
                ReportStatus = "NO ERROR"
            Else
                ReportStatus = "ERROR"
            End If

            ' The check compares the trimmed text with the literal, but the query parameter below
            ' sends the text as it is shown.
            If IDBOX.Text.Trim = "UNASSIGNED" Then
                MessageBox.Show("PLEASE CLICK A SPECIFIC RECORD ON A DISPLAYED TABLE BEFORE PROCEEDING.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else

                ''''GENERATES SORT LOG''''

                Dim cT As String = DateTime.Now.ToShortTimeString
                Dim cB As String = DateTime.Now.ToShortDateString
                Dim SECONDS As String = " seconds"


                '''CREATES CONNECTION'''

                Dim Cnx As New MySql.Data.MySqlClient.MySqlConnection
                Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
                Dim Da As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
                Dim dt As New DataTable

                '''CLEAR DATATABLES'''
                MainForm.ArchiveTable.Clear()

                '''POPULATE QUERY LOG'''

                Dim logs As String = IDBOX.Text


                ''''PRINT LOG'''

                Dim DIS As String = "select * from errors WHERE BY_ID = @byId"

                Cnx.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id=" & LoginForm.SavedUsernameBox.Text & ";password=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"
                ' ArchiveTable has already been cleared at this point. A failed open or query
                ' therefore leaves MainForm with an empty archive instead of the previous rows.
                Try
                    Cnx.Open()
                    Try
                        Cmd.Connection = Cnx
                        Cmd.CommandText = DIS
                        ' BY_ID is matched through a parameter, so the id text is sent as a value
                        ' and is not spliced into the SQL string.
                        Cmd.Parameters.AddWithValue("@byId", logs)
                        Da.SelectCommand = Cmd
                        ' Fills MainForm's shared table directly, so MainForm sees the rows
                        ' through its own reference to that table.
                        Da.Fill(MainForm.ArchiveTable)

                    Catch myerror As MySql.Data.MySqlClient.MySqlException
                        MsgBox("ERROR : " & myerror.Message)
                    End Try
                Catch myerror As MySql.Data.MySqlClient.MySqlException
                    MessageBox.Show("ERROR : " & myerror.Message)
                Finally
                    If Cnx.State <> ConnectionState.Closed Then
                        Cnx.Close()

                    End If
                End Try

                ''UPDATES RECORD COUNT'''

                MainForm.SelectedBox.Text = "errors"
                ' These three texts are set even when the fill failed, so MainForm labels the
                ' archive as the errors log either way.
                MainForm.ContextBox.Text = "ERROR LOG"
                MainForm.EleventhBox.Text = "ERRORS"

                '''CLOSES VIEW'''

                Me.Hide()
            End If

        End Sub

        ''' <summary>
        ''' Starts Timer1 instead of querying at once. REMODEL then runs after the current event has
        ''' finished, including the selection change raised while Load binds ComboBox2.
        ''' </summary>
        Private Sub ERRMESS(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
            ''''TURNS ON TIMER''''
            Timer1.Start()
        End Sub

        ''' <summary>
        ''' The timer is one-shot: it stops before the work, so each Start produces a single
        ''' REMODEL.
        ''' </summary>
        Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
            Timer1.Stop()
            REMODEL()
        End Sub


        ''' <summary>
        ''' Reloads ResultTable from the table named after ComboBox2's selected ID plus "_Log"; for
        ''' example, an ID of R7 gives SELECT * FROM `R7_Log`. Because ResultTable is dt1,
        ''' ASSIGNEDTOBOX follows the ID column of the refreshed rows.
        ''' </summary>
        Private Sub REMODEL()

            Dim Cnx As New MySql.Data.MySqlClient.MySqlConnection
            Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
            Dim Da As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter

            ''''CLEAR DATATABLES'''
            ResultTable.Clear()

            ''''PRINTS CHART'''
            Cnx.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id=" & LoginForm.SavedUsernameBox.Text & ";password=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"

            Dim histo As String = "_Log"
            Dim vt As String = "SELECT * FROM "
            ' The whole name, suffix included, goes through QuoteIdentifier, so a value containing
            ' a backtick still forms a single quoted identifier.
            vt = vt & QuoteIdentifier(Convert.ToString(ComboBox2.SelectedValue) & histo)

            Cnx.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id=" & LoginForm.SavedUsernameBox.Text & ";password=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"

            Try
                Cnx.Open()
                Try
                    Cmd.Connection = Cnx
                    Cmd.CommandText = vt
                    Da.SelectCommand = Cmd
                    ' Rows load into the existing table object, so the bindings made in Load stay
                    ' attached. The Clear above drops rows but keeps columns.
                    Da.Fill(ResultTable)

                Catch myerror As MySql.Data.MySqlClient.MySqlException
                    MsgBox("Error executing the query : " & myerror.Message)
                End Try
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MessageBox.Show("Error connecting to the server : " & myerror.Message)
            Finally
                If Cnx.State <> ConnectionState.Closed Then
                    Cnx.Close()
                End If
            End Try

        End Sub

        ''' <summary>
        ''' Sets MainForm.ActiveFormName to "ASSIGNTOALL", publishes this instance's category
        ''' controls through the Shared fields, and opens a new login form modally. ShowDialog
        ''' returns only after that dialog closes, and nothing here reloads the grid afterwards.
        ''' </summary>
        Private Sub applytoabunch(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

            ' The value is set before the dialog opens, so any code reading ActiveFormName while
            ' the dialog is up sees it.
            MainForm.ActiveFormName = "ASSIGNTOALL"

            CategoryComboBox = ComboBox2
            AssignedFilter = CheckBox3
            UnassignedFilter = CheckBox4
            ExcludeFilter = CheckBox5
            SearchTrigger = Button1
            SubtitleLabel = Label2

            Dim SUP As New App.Forms.LoginForm
            SUP.ShowInTaskbar = False

            SUP.ShowDialog()

        End Sub

        ''' <summary>
        ''' Reloads the grid on each ComboBox1 change once Timer2 has set SessionStatus. Before
        ''' that, index changes made by Load are ignored.
        ''' </summary>
        Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

            If SessionStatus = "NO ERROR" Then
                LSFUNC()
            End If

        End Sub

        ''' <summary>
        ''' Builds the grid style used for ComboBox1 indexes 1, 3, 4 and 11: GhostWhite alternate
        ''' rows, a LightSteelBlue selection, text columns and "UNASSIGNED" shown for database
        ''' nulls.
        ''' </summary>
        Private Sub DataGridINIT2()

            Dim tab As New DataGridTableStyle

            tab.AlternatingBackColor = Color.GhostWhite
            tab.SelectionBackColor = Color.LightSteelBlue

            ' Column styles bind by MappingName, not by HeaderText, so this column reads DATE
            ' while its header says ID.
            Dim date1 As New DataGridTextBoxColumn
            date1.MappingName = "DATE"
            date1.HeaderText = "ID"
            date1.Width = 85
            date1.NullText = "UNASSIGNED"
            date1.Alignment = HorizontalAlignment.Left
            date1.ReadOnly = True
            tab.GridColumnStyles.Add(date1)

            Dim AID1 As New DataGridTextBoxColumn
            AID1.MappingName = "IMPACTED_RECORDS"
            AID1.HeaderText = "IMPACTED_RECORDS"
            AID1.Width = 125
            AID1.NullText = "UNASSIGNED"
            AID1.Alignment = HorizontalAlignment.Left
            AID1.ReadOnly = True
            tab.GridColumnStyles.Add(AID1)

            ' The style is registered after only two columns. The columns added below still reach
            ' the grid because the collection holds this same style object.
            DataGrid1.TableStyles.Clear()
            DataGrid1.TableStyles.Add(tab)

            Dim RID1 As New DataGridTextBoxColumn
            RID1.MappingName = "PRIOR STATUS"
            RID1.HeaderText = "PRIOR STATUS"
            RID1.Width = 125
            RID1.NullText = "UNASSIGNED"
            RID1.Alignment = HorizontalAlignment.Left
            RID1.ReadOnly = True
            tab.GridColumnStyles.Add(RID1)

            Dim ASS1 As New DataGridTextBoxColumn
            ASS1.MappingName = "DATE_ASSIGNED"
            ASS1.HeaderText = "DATE ASSIGNED"
            ASS1.Width = 95
            ASS1.NullText = "UNASSIGNED"
            ' Format applies to date values: a four-digit year, then a two-digit month and a
            ' two-digit day, separated by dots.
            ASS1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(ASS1)

            Dim LID1 As New DataGridTextBoxColumn
            LID1.Alignment = HorizontalAlignment.Left
            LID1.ReadOnly = True
            LID1.MappingName = "ASSIGNED_TO"
            LID1.HeaderText = "ASSIGNED TO "
            LID1.Width = 125
            LID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(LID1)

            Dim me1 As New DataGridTextBoxColumn
            me1.Alignment = HorizontalAlignment.Left
            me1.ReadOnly = True
            me1.MappingName = "MADE_BY"
            me1.HeaderText = "ADMIN"
            me1.Width = 50
            me1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(me1)

            Dim wri1 As New DataGridTextBoxColumn
            wri1.Alignment = HorizontalAlignment.Left
            wri1.ReadOnly = True
            wri1.MappingName = "BY_ID"
            wri1.HeaderText = "ID ASSIGNED TO"
            wri1.Width = 150
            wri1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(wri1)

            Dim typ1 As New DataGridTextBoxColumn
            typ1.Alignment = HorizontalAlignment.Left
            typ1.ReadOnly = True
            typ1.MappingName = "TABLE_AFFECTED"
            typ1.HeaderText = "TABLE_IMPACTED_RECORDS"
            typ1.Width = 125
            typ1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(typ1)

            Dim vale1 As New DataGridTextBoxColumn
            vale1.Alignment = HorizontalAlignment.Left
            vale1.ReadOnly = True
            vale1.MappingName = "DATE_INVESTIGATE"
            vale1.HeaderText = "DATE INVESTIGATED"
            vale1.Width = 125
            vale1.NullText = "UNASSIGNED"
            vale1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(vale1)

            Dim num1 As New DataGridTextBoxColumn
            num1.Alignment = HorizontalAlignment.Left
            num1.ReadOnly = True
            num1.MappingName = "CURRENT_STATUS"
            num1.HeaderText = "CURRENT STATUS"
            num1.Width = 125
            num1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(num1)

            Dim nemp As New DataGridTextBoxColumn
            nemp.Alignment = HorizontalAlignment.Left
            nemp.ReadOnly = True
            nemp.MappingName = "EMPLOYED_BY"
            nemp.HeaderText = "EMPLOYED BY"
            nemp.Width = 125
            nemp.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp)

            Dim nemp1 As New DataGridTextBoxColumn
            nemp1.Alignment = HorizontalAlignment.Left
            nemp1.ReadOnly = True
            nemp1.MappingName = "STATUS_INVESTIGATE"
            nemp1.HeaderText = "STATUS RESOLUTION "
            nemp1.Width = 125
            nemp1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp1)

            Dim nemp31 As New DataGridTextBoxColumn
            nemp31.Alignment = HorizontalAlignment.Left
            nemp31.ReadOnly = True
            nemp31.MappingName = "NOTES"
            nemp31.HeaderText = "NOTES"
            nemp31.Width = 125
            nemp31.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp31)

        End Sub

        ''' <summary>
        ''' Keeps CheckBox3 and CheckBox4 opposite. Unticking 3 ticks 4, and ticking 3 unticks 4 and
        ''' enables ComboBox2. The resulting change fires str, whose own assignment to CheckBox3
        ''' matches its current value, so the pair settles without looping.
        ''' </summary>
        Private Sub stre(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
            If CheckBox3.Checked = False Then
                CheckBox4.Checked = True
            Else
                CheckBox4.Checked = False
                ComboBox2.Enabled = True
            End If
        End Sub

        ''' <summary>
        ''' Mirrors stre: ticking CheckBox4 unticks CheckBox3 and disables ComboBox2, and unticking
        ''' it ticks CheckBox3. Once either box has been toggled, exactly one of the two is ticked.
        ''' </summary>
        Private Sub str(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

            If CheckBox4.Checked = True Then
                CheckBox3.Checked = False
                ComboBox2.Enabled = False
            Else
                CheckBox3.Checked = True
            End If

        End Sub

        ''' <summary>
        ''' Button1 rebuilds the grid at once, with no timer delay and no SessionStatus check.
        ''' </summary>
        Private Sub shifty(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

            LSFUNC()

        End Sub

        ''' <summary>
        ''' Wraps a name in MySQL backticks and doubles any backtick inside it, so a`b becomes
        ''' `a``b` and stays one identifier. A Nothing argument throws, because Replace is called on
        ''' it.
        ''' </summary>
        Private Shared Function QuoteIdentifier(ByVal name As String) As String
            Return "`" & name.Replace("`", "``") & "`"
        End Function

        ''' <summary>
        ''' Chooses a log table from ComboBox1's index, applies the matching grid style, and refills
        ''' GridTable in place. The SELECT is built in three passes that run in order, each
        ''' overwriting the one before it: first the login user's schema, then ComboBox2's schema
        ''' when CheckBox3 is ticked, then the bare name when CheckBox4 is ticked. It ends by
        ''' updating the row count and, when ReportMode is "NO ERROR", walking to the last picked
        ''' row.
        ''' </summary>
        Private Sub LSFUNC()

            Dim LS As String
            Dim Cnx As New MySql.Data.MySqlClient.MySqlConnection
            Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
            Dim Da As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter

            ' Separator placed between the quoted schema and the table name, giving
            ' schema-qualified names such as `u1`.Orders_Log.
            Dim logs As String = "."

            ' Clearing rows but not columns keeps IDBOX's binding to ASSIGNED_TO valid while the
            ' new rows load. If anything below fails, the grid stays empty.
            GridTable.Clear()

            ' Sets the default title, which the check boxes below may replace. If both boxes were
            ' ticked, CheckBox4's title would win because it is set last.
            Me.Text = "EDIT ORDER RECORDS ::: " & LoginForm.SavedUsernameBox.Text

            If CheckBox3.Checked = True Then
                Me.Text = "EDIT ASSIGNED TO LOG :: " & ComboBox2.Text

            End If

            If CheckBox4.Checked = True Then
                Me.Text = "EDIT ALL ASSIGNED TO LOGS"
            End If

            ' In the first pass, the index picks the table and style, read from the login user's
            ' own schema. Indexes 0 and 6 both read Orders_Log, 1 and 7 Order_Line_Log, 2 and 9
            ' Payments_Log, 4 and 10 Facilities_Log, and 5 and 8 Shipments_Log; only the grid
            ' style differs between each pair.
            If ComboBox1.SelectedIndex = 0 Then

                DataGridINIT1()
                LS = "SELECT * FROM "
                ' The user name is quoted as an identifier and the table suffix is appended bare,
                ' so user u1 gives SELECT * FROM `u1`.Orders_Log.
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Orders_Log"

            End If

            If ComboBox1.SelectedIndex = 1 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Order_Line_Log"

            End If

            If ComboBox1.SelectedIndex = 2 Then

                DataGridINIT3()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Payments_Log"

            End If

            If ComboBox1.SelectedIndex = 3 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Customers_Log"

            End If

            If ComboBox1.SelectedIndex = 4 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Facilities_Log"

            End If

            If ComboBox1.SelectedIndex = 5 Then

                DataGridINIT()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Shipments_Log"

            End If

            If ComboBox1.SelectedIndex = 6 Then

                DataGridINIT5()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Orders_Log"

            End If

            If ComboBox1.SelectedIndex = 7 Then

                DataGridINIT6()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Order_Line_Log"

            End If

            If ComboBox1.SelectedIndex = 8 Then

                DataGridINIT7()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Shipments_Log"

            End If

            If ComboBox1.SelectedIndex = 9 Then

                DataGridINIT1()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Payments_Log"

            End If

            If ComboBox1.SelectedIndex = 10 Then

                DataGridINIT4()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Facilities_Log"

            End If

            If ComboBox1.SelectedIndex = 11 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(LoginForm.SavedUsernameBox.Text) & logs & "Admin_Log"

            End If


            ' In the second pass, with CheckBox3 ticked, the same table is read from the schema
            ' named by ComboBox2's text; for example, R7 gives SELECT * FROM `R7`.Orders_Log. The
            ' style method runs again with the same choice as in the first pass.
            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 0 Then

                DataGridINIT1()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Orders_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 1 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Order_Line_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 2 Then

                DataGridINIT3()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Payments_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 3 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Customers_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 4 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Facilities_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 5 Then

                DataGridINIT()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Shipments_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 6 Then

                DataGridINIT5()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Orders_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 7 Then

                DataGridINIT6()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Order_Line_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 8 Then

                DataGridINIT7()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Shipments_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 9 Then

                DataGridINIT1()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Payments_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 10 Then

                DataGridINIT4()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Facilities_Log"

            End If

            If CheckBox3.Checked = True And ComboBox1.SelectedIndex = 11 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS = LS & QuoteIdentifier(ComboBox2.Text) & logs & "Admin_Log"

            End If


            ' In the third pass, with CheckBox4 ticked, the bare table name is used. MySQL
            ' resolves it in the connection's default database, which the connection string sets
            ' to the login user name.
            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 0 Then

                DataGridINIT1()
                LS = "SELECT * FROM "
                LS &= "Orders_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 1 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS &= "Order_Line_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 2 Then

                DataGridINIT3()
                LS = "SELECT * FROM "
                LS &= "Payments_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 3 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS &= "Customers_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 4 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS &= "Facilities_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 5 Then

                DataGridINIT()
                LS = "SELECT * FROM "
                LS &= "Shipments_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 6 Then

                DataGridINIT5()
                LS = "SELECT * FROM "
                LS &= "Orders_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 7 Then

                DataGridINIT6()
                LS = "SELECT * FROM "
                LS &= "Order_Line_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 8 Then

                DataGridINIT7()
                LS = "SELECT * FROM "
                LS &= "Shipments_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 9 Then

                DataGridINIT1()
                LS = "SELECT * FROM "
                LS &= "Payments_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 10 Then

                DataGridINIT4()
                LS = "SELECT * FROM "
                LS &= "Facilities_Log"

            End If

            If CheckBox4.Checked = True And ComboBox1.SelectedIndex = 11 Then

                DataGridINIT2()
                LS = "SELECT * FROM "
                LS &= "Admin_Log"

            End If

            Cnx.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id=" & LoginForm.SavedUsernameBox.Text & ";password=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;database=" & LoginForm.SavedUsernameBox.Text & ";"
            Try
                Cnx.Open()
                Try
                    Cmd.Connection = Cnx
                    Cmd.CommandText = LS
                    Da.SelectCommand = Cmd
                    ' Fill adds rows to the table DataGrid1 already shows, so the grid and IDBOX
                    ' pick up the rows without rebinding.
                    Da.Fill(GridTable)

                Catch myerror As MySql.Data.MySqlClient.MySqlException
                    MsgBox("Error executing the query : " & myerror.Message)
                End Try
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MessageBox.Show("Error connecting to the server : " & myerror.Message)
            Finally

                If Cnx.State <> ConnectionState.Closed Then
                    Cnx.Close()

                End If
            End Try

            ' Runs even after a failed query, in which case the label shows the empty table's
            ' count.
            COUNTINGMANEUVERS()

            ' Uses the stored ReportMode, not CheckBox1 directly, so ticking CheckBox1 takes
            ' effect only after an exit handler has copied it.
            If ReportMode = "NO ERROR" Then
                ERRORFIXING()
            End If

        End Sub

        ''' <summary>
        ''' Builds the grid style for indexes 0 and 9. It follows the same layout rules as
        ''' DataGridINIT2 and adds a TIME_SENT column that includes the hour and minute.
        ''' </summary>
        Private Sub DataGridINIT1()

            Dim tab As New DataGridTableStyle

            tab.AlternatingBackColor = Color.GhostWhite
            tab.SelectionBackColor = Color.LightSteelBlue

            Dim date1 As New DataGridTextBoxColumn
            date1.MappingName = "DATE"
            date1.HeaderText = "ID"
            date1.Width = 85
            date1.NullText = "UNASSIGNED"
            date1.Alignment = HorizontalAlignment.Left
            date1.ReadOnly = True
            tab.GridColumnStyles.Add(date1)

            Dim AID1 As New DataGridTextBoxColumn
            AID1.MappingName = "IMPACTED_RECORDS"
            AID1.HeaderText = "IMPACTED_RECORDS"
            AID1.Width = 125
            AID1.NullText = "UNASSIGNED"
            AID1.Alignment = HorizontalAlignment.Left
            AID1.ReadOnly = True
            tab.GridColumnStyles.Add(AID1)

            DataGrid1.TableStyles.Clear()
            DataGrid1.TableStyles.Add(tab)

            Dim wri1 As New DataGridTextBoxColumn
            wri1.Alignment = HorizontalAlignment.Left
            wri1.ReadOnly = True
            wri1.MappingName = "BY_ID"
            wri1.HeaderText = "ID ASSIGNED TO"
            wri1.Width = 150
            wri1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(wri1)

            Dim LID1 As New DataGridTextBoxColumn
            LID1.Alignment = HorizontalAlignment.Left
            LID1.ReadOnly = True
            LID1.MappingName = "ASSIGNED_TO"
            LID1.HeaderText = "ASSIGNED TO"
            LID1.Width = 100
            LID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(LID1)

            Dim RID1 As New DataGridTextBoxColumn
            RID1.MappingName = "PRIOR_STATUS"
            RID1.HeaderText = "PRIOR_STATUS"
            RID1.Width = 125
            RID1.NullText = "UNASSIGNED"
            RID1.Alignment = HorizontalAlignment.Left
            RID1.ReadOnly = True
            tab.GridColumnStyles.Add(RID1)

            Dim ASS1 As New DataGridTextBoxColumn
            ASS1.MappingName = "DATE_ASSIGNED"
            ASS1.HeaderText = "DATE ASSIGNED"
            ASS1.Width = 95
            ASS1.NullText = "UNASSIGNED"
            ASS1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(ASS1)

            Dim typ1 As New DataGridTextBoxColumn
            typ1.Alignment = HorizontalAlignment.Left
            typ1.ReadOnly = True
            typ1.MappingName = "TABLE_AFFECTED"
            typ1.HeaderText = "TABLE_IMPACTED_RECORDS"
            typ1.Width = 125
            typ1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(typ1)

            Dim me1 As New DataGridTextBoxColumn
            me1.Alignment = HorizontalAlignment.Left
            me1.ReadOnly = True
            me1.MappingName = "MADE_BY"
            me1.HeaderText = "MADE BY"
            me1.Width = 50
            me1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(me1)

            Dim vale1 As New DataGridTextBoxColumn
            vale1.Alignment = HorizontalAlignment.Left
            vale1.ReadOnly = True
            vale1.MappingName = "TIME_SENT"
            vale1.HeaderText = "TIME SENT"
            vale1.Width = 125
            vale1.NullText = "UNASSIGNED"
            ' hh is the 12-hour hour and no AM/PM marker is given, so 14:05 and 02:05 both show as
            ' 02.05.
            vale1.Format = "yyyy.MM.dd hh.mm"
            tab.GridColumnStyles.Add(vale1)

            Dim nemp As New DataGridTextBoxColumn
            nemp.Alignment = HorizontalAlignment.Left
            nemp.ReadOnly = True
            nemp.MappingName = "CC_CHARGE"
            nemp.HeaderText = "CC_CHARGE"
            nemp.Width = 125
            nemp.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp)

            Dim nemp1 As New DataGridTextBoxColumn
            nemp1.Alignment = HorizontalAlignment.Left
            nemp1.ReadOnly = True
            nemp1.MappingName = "IMPACTED_STATUS"
            nemp1.HeaderText = "STATUS"
            nemp1.Width = 125
            nemp1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp1)

            Dim nemp32 As New DataGridTextBoxColumn
            nemp32.Alignment = HorizontalAlignment.Left
            nemp32.ReadOnly = True
            nemp32.MappingName = "BY_ID_NAME"
            nemp32.HeaderText = "BY ABBREVIATION"
            nemp32.Width = 125
            nemp32.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp32)

            Dim nemp31 As New DataGridTextBoxColumn
            nemp31.Alignment = HorizontalAlignment.Left
            nemp31.ReadOnly = True
            nemp31.MappingName = "NOTES"
            nemp31.HeaderText = "NOTES"
            nemp31.Width = 125
            nemp31.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp31)

        End Sub

        ''' <summary>
        ''' Builds the grid style for index 2. It adds ORDERS_ID and DATE_SENT columns and heads
        ''' CC_CHARGE as PAYMENT TYPE.
        ''' </summary>
        Private Sub DataGridINIT3()

            Dim tab As New DataGridTableStyle

            tab.AlternatingBackColor = Color.GhostWhite
            tab.SelectionBackColor = Color.LightSteelBlue

            Dim date1 As New DataGridTextBoxColumn
            date1.MappingName = "DATE"
            date1.HeaderText = "ID"
            date1.Width = 85
            date1.NullText = "UNASSIGNED"
            date1.Alignment = HorizontalAlignment.Left
            date1.ReadOnly = True
            tab.GridColumnStyles.Add(date1)

            Dim AID1 As New DataGridTextBoxColumn
            AID1.MappingName = "IMPACTED_RECORDS"
            AID1.HeaderText = "IMPACTED_RECORDS"
            AID1.Width = 125
            AID1.NullText = "UNASSIGNED"
            AID1.Alignment = HorizontalAlignment.Left
            AID1.ReadOnly = True
            tab.GridColumnStyles.Add(AID1)

            DataGrid1.TableStyles.Clear()
            DataGrid1.TableStyles.Add(tab)

            Dim nemp3 As New DataGridTextBoxColumn
            nemp3.Alignment = HorizontalAlignment.Left
            nemp3.ReadOnly = True
            nemp3.MappingName = "ORDERS_ID"
            nemp3.HeaderText = "ORDER LINE"
            nemp3.Width = 125
            nemp3.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp3)

            Dim RID1 As New DataGridTextBoxColumn
            RID1.MappingName = "PRIOR STATUS"
            RID1.HeaderText = "ASSIGN TO FIELD "
            RID1.Width = 125
            RID1.NullText = "UNASSIGNED"
            RID1.Alignment = HorizontalAlignment.Left
            RID1.ReadOnly = True
            tab.GridColumnStyles.Add(RID1)

            Dim ASS1 As New DataGridTextBoxColumn
            ASS1.MappingName = "DATE_ASSIGNED"
            ASS1.HeaderText = "DATE ASSIGNED"
            ASS1.Width = 95
            ASS1.NullText = "UNASSIGNED"
            ASS1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(ASS1)

            Dim LID1 As New DataGridTextBoxColumn
            LID1.Alignment = HorizontalAlignment.Left
            LID1.ReadOnly = True
            LID1.MappingName = "ASSIGNED_TO"
            LID1.HeaderText = "ASSIGNED TO "
            LID1.Width = 125
            LID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(LID1)

            Dim me1 As New DataGridTextBoxColumn
            me1.Alignment = HorizontalAlignment.Left
            me1.ReadOnly = True
            me1.MappingName = "MADE_BY"
            me1.HeaderText = "MADE BY"
            me1.Width = 50
            me1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(me1)

            Dim wri1 As New DataGridTextBoxColumn
            wri1.Alignment = HorizontalAlignment.Left
            wri1.ReadOnly = True
            wri1.MappingName = "BY_ID"
            wri1.HeaderText = "ID ASSIGNED TO"
            wri1.Width = 150
            wri1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(wri1)

            Dim typ1 As New DataGridTextBoxColumn
            typ1.Alignment = HorizontalAlignment.Left
            typ1.ReadOnly = True
            typ1.MappingName = "TABLE_AFFECTED"
            typ1.HeaderText = "TABLE AFFECTED"
            typ1.Width = 125
            typ1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(typ1)

            Dim vale1 As New DataGridTextBoxColumn
            vale1.Alignment = HorizontalAlignment.Left
            vale1.ReadOnly = True
            vale1.MappingName = "DATE_SENT"
            vale1.HeaderText = "DATE RECIEVED"
            vale1.Width = 125
            vale1.NullText = "UNASSIGNED"
            vale1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(vale1)

            Dim nemp As New DataGridTextBoxColumn
            nemp.Alignment = HorizontalAlignment.Left
            nemp.ReadOnly = True
            nemp.MappingName = "CC_CHARGE"
            nemp.HeaderText = "PAYMENT TYPE"
            nemp.Width = 125
            nemp.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp)

            Dim nemp1 As New DataGridTextBoxColumn
            nemp1.Alignment = HorizontalAlignment.Left
            nemp1.ReadOnly = True
            nemp1.MappingName = "IMPACTED_STATUS"
            nemp1.HeaderText = "STATUS"
            nemp1.Width = 125
            nemp1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp1)

            Dim nemp31 As New DataGridTextBoxColumn
            nemp31.Alignment = HorizontalAlignment.Left
            nemp31.ReadOnly = True
            nemp31.MappingName = "NOTES"
            nemp31.HeaderText = "NOTES"
            nemp31.Width = 125
            nemp31.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp31)

            Dim nemp32 As New DataGridTextBoxColumn
            nemp32.Alignment = HorizontalAlignment.Left
            nemp32.ReadOnly = True
            nemp32.MappingName = "BY_ID_NAME"
            nemp32.HeaderText = "BY ABBREVIATION"
            nemp32.Width = 125
            nemp32.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp32)

        End Sub

        ''' <summary>
        ''' Builds the grid style for index 5. Its first column reads Shipping_ID, and it adds
        ''' SHIPPED_METHOD and ACCOUNT_NUM columns.
        ''' </summary>
        Private Sub DataGridINIT()

            Dim tab As New DataGridTableStyle

            tab.AlternatingBackColor = Color.GhostWhite
            tab.SelectionBackColor = Color.LightSteelBlue

            Dim date1 As New DataGridTextBoxColumn
            date1.MappingName = "Shipping_ID"
            date1.HeaderText = "SHIPPING ID"
            date1.Width = 85
            date1.NullText = "UNASSIGNED"
            date1.Alignment = HorizontalAlignment.Left
            date1.ReadOnly = True
            tab.GridColumnStyles.Add(date1)

            Dim AID1 As New DataGridTextBoxColumn
            AID1.MappingName = "IMPACTED_RECORDS"
            AID1.HeaderText = "IMPACTED_RECORDS"
            AID1.Width = 125
            AID1.NullText = "UNASSIGNED"
            AID1.Alignment = HorizontalAlignment.Left
            AID1.ReadOnly = True
            tab.GridColumnStyles.Add(AID1)

            DataGrid1.TableStyles.Clear()
            DataGrid1.TableStyles.Add(tab)

            Dim typ1 As New DataGridTextBoxColumn
            typ1.Alignment = HorizontalAlignment.Left
            typ1.ReadOnly = True
            typ1.MappingName = "SHIPPED_METHOD"
            typ1.HeaderText = "SHIPPED_METHOD"
            typ1.Width = 125
            typ1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(typ1)

            Dim num1 As New DataGridTextBoxColumn
            num1.MappingName = "ACCOUNT_NUM"
            num1.HeaderText = "ACCOUNT NUMBER"
            num1.Width = 125
            num1.NullText = "UNASSIGNED"
            num1.Alignment = HorizontalAlignment.Left
            num1.ReadOnly = True
            tab.GridColumnStyles.Add(num1)

            Dim ASS1 As New DataGridTextBoxColumn
            ASS1.MappingName = "DATE_ASSIGNED"
            ASS1.HeaderText = "DATE ASSIGNED"
            ASS1.Width = 95
            ASS1.NullText = "UNASSIGNED"
            ASS1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(ASS1)

            Dim LID1 As New DataGridTextBoxColumn
            LID1.Alignment = HorizontalAlignment.Left
            LID1.ReadOnly = True
            LID1.MappingName = "ASSIGNED_TO"
            LID1.HeaderText = "ASSIGNED TO "
            LID1.Width = 125
            LID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(LID1)

            Dim me1 As New DataGridTextBoxColumn
            me1.Alignment = HorizontalAlignment.Left
            me1.ReadOnly = True
            me1.MappingName = "MADE_BY"
            me1.HeaderText = "ADMIN"
            me1.Width = 50
            me1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(me1)

            Dim wri1 As New DataGridTextBoxColumn
            wri1.Alignment = HorizontalAlignment.Left
            wri1.ReadOnly = True
            wri1.MappingName = "BY_ID"
            wri1.HeaderText = "ID ASSIGNED TO"
            wri1.Width = 150
            wri1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(wri1)

            Dim typ2 As New DataGridTextBoxColumn
            typ2.Alignment = HorizontalAlignment.Left
            typ2.ReadOnly = True
            typ2.MappingName = "TABLE_AFFECTED"
            typ2.HeaderText = "TABLE_IMPACTED_RECORDS"
            typ2.Width = 125
            typ2.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(typ2)

            Dim vale1 As New DataGridTextBoxColumn
            vale1.Alignment = HorizontalAlignment.Left
            vale1.ReadOnly = True
            vale1.MappingName = "DATE_INVESTIGATE"
            vale1.HeaderText = "DATE INVESTIGATED"
            vale1.Width = 125
            vale1.NullText = "UNASSIGNED"
            vale1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(vale1)

            Dim num2 As New DataGridTextBoxColumn
            num2.Alignment = HorizontalAlignment.Left
            num2.ReadOnly = True
            num2.MappingName = "CURRENT_STATUS"
            num2.HeaderText = "CURRENT STATUS"
            num2.Width = 125
            num2.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(num2)

            Dim nemp As New DataGridTextBoxColumn
            nemp.Alignment = HorizontalAlignment.Left
            nemp.ReadOnly = True
            nemp.MappingName = "EMPLOYED_BY"
            nemp.HeaderText = "EMPLOYED BY"
            nemp.Width = 125
            nemp.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp)

            Dim nemp1 As New DataGridTextBoxColumn
            nemp1.Alignment = HorizontalAlignment.Left
            nemp1.ReadOnly = True
            nemp1.MappingName = "STATUS_INVESTIGATE"
            nemp1.HeaderText = "STATUS RESOLUTION "
            nemp1.Width = 125
            nemp1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp1)

            Dim nemp32 As New DataGridTextBoxColumn
            nemp32.Alignment = HorizontalAlignment.Left
            nemp32.ReadOnly = True
            nemp32.MappingName = "NOTES"
            nemp32.HeaderText = "NOTES"
            nemp32.Width = 125
            nemp32.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp32)

        End Sub

        ''' <summary>
        ''' Builds the grid style for index 7, led by ORDER_LINE_ID and DATE_INVESTIGATE columns.
        ''' </summary>
        Private Sub DataGridINIT6()

            Dim tab As New DataGridTableStyle

            tab.AlternatingBackColor = Color.GhostWhite
            tab.SelectionBackColor = Color.LightSteelBlue

            Dim date1 As New DataGridTextBoxColumn
            date1.MappingName = "DATE"
            date1.HeaderText = "ID"
            date1.Width = 85
            date1.NullText = "UNASSIGNED"
            date1.Alignment = HorizontalAlignment.Left
            date1.ReadOnly = True
            tab.GridColumnStyles.Add(date1)

            Dim AID1 As New DataGridTextBoxColumn
            AID1.MappingName = "IMPACTED_RECORDS"
            AID1.HeaderText = "IMPACTED_RECORDS"
            AID1.Width = 125
            AID1.NullText = "UNASSIGNED"
            AID1.Alignment = HorizontalAlignment.Left
            AID1.ReadOnly = True
            tab.GridColumnStyles.Add(AID1)

            DataGrid1.TableStyles.Clear()
            DataGrid1.TableStyles.Add(tab)

            Dim RID1 As New DataGridTextBoxColumn
            RID1.Alignment = HorizontalAlignment.Left
            RID1.ReadOnly = True
            RID1.MappingName = "ORDER_LINE_ID"
            RID1.HeaderText = "ORDER LINE ID"
            RID1.Width = 125
            RID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(RID1)

            Dim vale1 As New DataGridTextBoxColumn
            vale1.Alignment = HorizontalAlignment.Left
            vale1.ReadOnly = True
            vale1.MappingName = "DATE_INVESTIGATE"
            vale1.HeaderText = "DATE INVESTIGATED"
            vale1.Width = 125
            vale1.NullText = "UNASSIGNED"
            vale1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(vale1)

            Dim nemp As New DataGridTextBoxColumn
            nemp.Alignment = HorizontalAlignment.Left
            nemp.ReadOnly = True
            nemp.MappingName = "CC_CHARGE"
            nemp.HeaderText = "CC_CHARGE"
            nemp.Width = 125
            nemp.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp)

            Dim nemp1 As New DataGridTextBoxColumn
            nemp1.MappingName = "IMPACTED_STATUS"
            nemp1.HeaderText = "STATUS"
            nemp1.Width = 125
            nemp1.NullText = "UNASSIGNED"
            nemp1.Alignment = HorizontalAlignment.Left
            nemp1.ReadOnly = True
            tab.GridColumnStyles.Add(nemp1)

            Dim ASS1 As New DataGridTextBoxColumn
            ASS1.MappingName = "DATE_ASSIGNED"
            ASS1.HeaderText = "DATE ASSIGNED"
            ASS1.Width = 95
            ASS1.NullText = "UNASSIGNED"
            ASS1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(ASS1)

            Dim LID1 As New DataGridTextBoxColumn
            LID1.Alignment = HorizontalAlignment.Left
            LID1.ReadOnly = True
            LID1.MappingName = "ASSIGNED_TO"
            LID1.HeaderText = "ASSIGNED TO "
            LID1.Width = 125
            LID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(LID1)

            Dim me1 As New DataGridTextBoxColumn
            me1.Alignment = HorizontalAlignment.Left
            me1.ReadOnly = True
            me1.MappingName = "MADE_BY"
            me1.HeaderText = "MADE BY"
            me1.Width = 50
            me1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(me1)

            Dim wri1 As New DataGridTextBoxColumn
            wri1.Alignment = HorizontalAlignment.Left
            wri1.ReadOnly = True
            wri1.MappingName = "BY_ID"
            wri1.HeaderText = "ID ASSIGNED TO"
            wri1.Width = 150
            wri1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(wri1)

            Dim typ1 As New DataGridTextBoxColumn
            typ1.Alignment = HorizontalAlignment.Left
            typ1.ReadOnly = True
            typ1.MappingName = "TABLE_AFFECTED"
            typ1.HeaderText = "TABLE AFFECTED"
            typ1.Width = 125
            typ1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(typ1)

            Dim nemp31 As New DataGridTextBoxColumn
            nemp31.Alignment = HorizontalAlignment.Left
            nemp31.ReadOnly = True
            nemp31.MappingName = "NOTES"
            nemp31.HeaderText = "NOTES"
            nemp31.Width = 125
            nemp31.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp31)

            Dim nemp32 As New DataGridTextBoxColumn
            nemp32.Alignment = HorizontalAlignment.Left
            nemp32.ReadOnly = True
            nemp32.MappingName = "BY_ID_NAME"
            nemp32.HeaderText = "BY ABBREVIATION"
            nemp32.Width = 125
            nemp32.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp32)

        End Sub

        ''' <summary>
        ''' Builds the grid style for index 6. Here TIME_SENT shows the date only, unlike in
        ''' DataGridINIT1.
        ''' </summary>
        Private Sub DataGridINIT5()

            Dim tab As New DataGridTableStyle

            tab.AlternatingBackColor = Color.GhostWhite
            tab.SelectionBackColor = Color.LightSteelBlue

            Dim date1 As New DataGridTextBoxColumn
            date1.MappingName = "DATE"
            date1.HeaderText = "ID"
            date1.Width = 85
            date1.NullText = "UNASSIGNED"
            date1.Alignment = HorizontalAlignment.Left
            date1.ReadOnly = True
            tab.GridColumnStyles.Add(date1)

            Dim AID1 As New DataGridTextBoxColumn
            AID1.MappingName = "IMPACTED_RECORDS"
            AID1.HeaderText = "IMPACTED_RECORDS"
            AID1.Width = 125
            AID1.NullText = "UNASSIGNED"
            AID1.Alignment = HorizontalAlignment.Left
            AID1.ReadOnly = True
            tab.GridColumnStyles.Add(AID1)

            DataGrid1.TableStyles.Clear()
            DataGrid1.TableStyles.Add(tab)

            Dim vale1 As New DataGridTextBoxColumn
            vale1.Alignment = HorizontalAlignment.Left
            vale1.ReadOnly = True
            vale1.MappingName = "TIME_SENT"
            vale1.HeaderText = "TIME SENT"
            vale1.Width = 125
            vale1.NullText = "UNASSIGNED"
            vale1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(vale1)

            Dim RID1 As New DataGridTextBoxColumn
            RID1.Alignment = HorizontalAlignment.Left
            RID1.ReadOnly = True
            RID1.MappingName = "ORDER_LINE_ID"
            RID1.HeaderText = "ORDER LINE ID"
            RID1.Width = 125
            RID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(RID1)

            Dim nemp As New DataGridTextBoxColumn
            nemp.Alignment = HorizontalAlignment.Left
            nemp.ReadOnly = True
            nemp.MappingName = "CC_CHARGE"
            nemp.HeaderText = "CC_CHARGE"
            nemp.Width = 125
            nemp.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp)

            Dim nemp1 As New DataGridTextBoxColumn
            nemp1.MappingName = "IMPACTED_STATUS"
            nemp1.HeaderText = "STATUS"
            nemp1.Width = 125
            nemp1.NullText = "UNASSIGNED"
            nemp1.Alignment = HorizontalAlignment.Left
            nemp1.ReadOnly = True
            tab.GridColumnStyles.Add(nemp1)

            Dim ASS1 As New DataGridTextBoxColumn
            ASS1.MappingName = "DATE_ASSIGNED"
            ASS1.HeaderText = "DATE ASSIGNED"
            ASS1.Width = 95
            ASS1.NullText = "UNASSIGNED"
            ASS1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(ASS1)

            Dim LID1 As New DataGridTextBoxColumn
            LID1.Alignment = HorizontalAlignment.Left
            LID1.ReadOnly = True
            LID1.MappingName = "ASSIGNED_TO"
            LID1.HeaderText = "ASSIGNED TO "
            LID1.Width = 125
            LID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(LID1)

            Dim me1 As New DataGridTextBoxColumn
            me1.Alignment = HorizontalAlignment.Left
            me1.ReadOnly = True
            me1.MappingName = "MADE_BY"
            me1.HeaderText = "MADE BY"
            me1.Width = 50
            me1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(me1)

            Dim wri1 As New DataGridTextBoxColumn
            wri1.Alignment = HorizontalAlignment.Left
            wri1.ReadOnly = True
            wri1.MappingName = "BY_ID"
            wri1.HeaderText = "ID ASSIGNED TO"
            wri1.Width = 150
            wri1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(wri1)

            Dim typ1 As New DataGridTextBoxColumn
            typ1.Alignment = HorizontalAlignment.Left
            typ1.ReadOnly = True
            typ1.MappingName = "TABLE_AFFECTED"
            typ1.HeaderText = "TABLE AFFECTED"
            typ1.Width = 125
            typ1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(typ1)

            Dim nemp31 As New DataGridTextBoxColumn
            nemp31.Alignment = HorizontalAlignment.Left
            nemp31.ReadOnly = True
            nemp31.MappingName = "NOTES"
            nemp31.HeaderText = "NOTES"
            nemp31.Width = 125
            nemp31.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp31)

            Dim nemp32 As New DataGridTextBoxColumn
            nemp32.Alignment = HorizontalAlignment.Left
            nemp32.ReadOnly = True
            nemp32.MappingName = "BY_ID_NAME"
            nemp32.HeaderText = "BY ABBREVIATION"
            nemp32.Width = 125
            nemp32.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp32)

        End Sub

        ''' <summary>
        ''' Builds the grid style for index 8. Its first column reads Customers_ID, and it adds an
        ''' OPEN_AMOUNT column.
        ''' </summary>
        Private Sub DataGridINIT7()

            Dim tab As New DataGridTableStyle

            tab.AlternatingBackColor = Color.GhostWhite
            tab.SelectionBackColor = Color.LightSteelBlue

            Dim date1 As New DataGridTextBoxColumn
            date1.MappingName = "Customers_ID"
            date1.HeaderText = "CUSTOMERS"
            date1.Width = 85
            date1.NullText = "UNASSIGNED"
            date1.Alignment = HorizontalAlignment.Left
            date1.ReadOnly = True
            tab.GridColumnStyles.Add(date1)

            Dim AID1 As New DataGridTextBoxColumn
            AID1.MappingName = "IMPACTED_RECORDS"
            AID1.HeaderText = "IMPACTED_RECORDS"
            AID1.Width = 125
            AID1.NullText = "UNASSIGNED"
            AID1.Alignment = HorizontalAlignment.Left
            AID1.ReadOnly = True
            tab.GridColumnStyles.Add(AID1)

            DataGrid1.TableStyles.Clear()
            DataGrid1.TableStyles.Add(tab)

            Dim nemp As New DataGridTextBoxColumn
            nemp.Alignment = HorizontalAlignment.Left
            nemp.ReadOnly = True
            nemp.MappingName = "CC_CHARGE"
            nemp.HeaderText = "CUSTOMERS "
            nemp.Width = 125
            nemp.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp)

            Dim vale1 As New DataGridTextBoxColumn
            vale1.Alignment = HorizontalAlignment.Left
            vale1.ReadOnly = True
            vale1.MappingName = "DATE_SENT"
            vale1.HeaderText = "TIME SENT"
            vale1.Width = 125
            vale1.NullText = "UNASSIGNED"
            vale1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(vale1)

            Dim nemp1 As New DataGridTextBoxColumn
            nemp1.Alignment = HorizontalAlignment.Left
            nemp1.ReadOnly = True
            nemp1.MappingName = "IMPACTED_STATUS"
            nemp1.HeaderText = "STATUS"
            nemp1.Width = 125
            nemp1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp1)

            Dim RID1 As New DataGridTextBoxColumn
            RID1.MappingName = "PRIOR STATUS"
            RID1.HeaderText = "ASSIGN TO FIELD "
            RID1.Width = 125
            RID1.NullText = "UNASSIGNED"
            RID1.Alignment = HorizontalAlignment.Left
            RID1.ReadOnly = True
            tab.GridColumnStyles.Add(RID1)

            Dim ASS1 As New DataGridTextBoxColumn
            ASS1.MappingName = "DATE_ASSIGNED"
            ASS1.HeaderText = "DATE ASSIGNED"
            ASS1.Width = 95
            ASS1.NullText = "UNASSIGNED"
            ASS1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(ASS1)

            Dim LID1 As New DataGridTextBoxColumn
            LID1.Alignment = HorizontalAlignment.Left
            LID1.ReadOnly = True
            LID1.MappingName = "ASSIGNED_TO"
            LID1.HeaderText = "ASSIGNED TO "
            LID1.Width = 125
            LID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(LID1)

            Dim me1 As New DataGridTextBoxColumn
            me1.Alignment = HorizontalAlignment.Left
            me1.ReadOnly = True
            me1.MappingName = "MADE_BY"
            me1.HeaderText = "MADE BY"
            me1.Width = 50
            me1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(me1)

            Dim wri1 As New DataGridTextBoxColumn
            wri1.Alignment = HorizontalAlignment.Left
            wri1.ReadOnly = True
            wri1.MappingName = "BY_ID"
            wri1.HeaderText = "ID ASSIGNED TO"
            wri1.Width = 150
            wri1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(wri1)

            Dim typ1 As New DataGridTextBoxColumn
            typ1.Alignment = HorizontalAlignment.Left
            typ1.ReadOnly = True
            typ1.MappingName = "TABLE_AFFECTED"
            typ1.HeaderText = "TABLE AFFECTED"
            typ1.Width = 125
            typ1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(typ1)

            Dim nemp31 As New DataGridTextBoxColumn
            nemp31.Alignment = HorizontalAlignment.Left
            nemp31.ReadOnly = True
            nemp31.MappingName = "OPEN_AMOUNT"
            nemp31.HeaderText = "OPEN_AMOUNT"
            nemp31.Width = 125
            nemp31.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp31)

            Dim nemp32 As New DataGridTextBoxColumn
            nemp32.Alignment = HorizontalAlignment.Left
            nemp32.ReadOnly = True
            nemp32.MappingName = "NOTES"
            nemp32.HeaderText = "NOTES"
            nemp32.Width = 125
            nemp32.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp32)

        End Sub

        ''' <summary>
        ''' Builds the grid style for index 10, including a HOUSE column headed SENT TO.
        ''' </summary>
        Private Sub DataGridINIT4()

            Dim tab As New DataGridTableStyle

            tab.AlternatingBackColor = Color.GhostWhite
            tab.SelectionBackColor = Color.LightSteelBlue

            Dim date1 As New DataGridTextBoxColumn
            date1.MappingName = "DATE"
            date1.HeaderText = "ID"
            date1.Width = 85
            date1.NullText = "UNASSIGNED"
            date1.Alignment = HorizontalAlignment.Left
            date1.ReadOnly = True
            tab.GridColumnStyles.Add(date1)

            Dim AID1 As New DataGridTextBoxColumn
            AID1.MappingName = "IMPACTED_RECORDS"
            AID1.HeaderText = "IMPACTED_RECORDS"
            AID1.Width = 125
            AID1.NullText = "UNASSIGNED"
            AID1.Alignment = HorizontalAlignment.Left
            AID1.ReadOnly = True
            tab.GridColumnStyles.Add(AID1)

            DataGrid1.TableStyles.Clear()
            DataGrid1.TableStyles.Add(tab)

            Dim RID1 As New DataGridTextBoxColumn
            RID1.MappingName = "PRIOR STATUS"
            RID1.HeaderText = "STATUS"
            RID1.Width = 125
            RID1.NullText = "UNASSIGNED"
            RID1.Alignment = HorizontalAlignment.Left
            RID1.ReadOnly = True
            tab.GridColumnStyles.Add(RID1)

            Dim me1 As New DataGridTextBoxColumn
            me1.Alignment = HorizontalAlignment.Left
            me1.ReadOnly = True
            me1.MappingName = "MADE_BY"
            me1.HeaderText = "MADE BY"
            me1.Width = 50
            me1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(me1)

            Dim ASS1 As New DataGridTextBoxColumn
            ASS1.MappingName = "DATE_ASSIGNED"
            ASS1.HeaderText = "DATE ASSIGNED"
            ASS1.Width = 95
            ASS1.NullText = "UNASSIGNED"
            ASS1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(ASS1)

            Dim typ1 As New DataGridTextBoxColumn
            typ1.Alignment = HorizontalAlignment.Left
            typ1.ReadOnly = True
            typ1.MappingName = "HOUSE"
            typ1.HeaderText = "SENT TO"
            typ1.Width = 125
            typ1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(typ1)

            Dim wri1 As New DataGridTextBoxColumn
            wri1.Alignment = HorizontalAlignment.Left
            wri1.ReadOnly = True
            wri1.MappingName = "BY_ID"
            wri1.HeaderText = "ID ASSIGNED TO"
            wri1.Width = 150
            wri1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(wri1)

            Dim LID1 As New DataGridTextBoxColumn
            LID1.Alignment = HorizontalAlignment.Left
            LID1.ReadOnly = True
            LID1.MappingName = "ASSIGNED_TO"
            LID1.HeaderText = "ASSIGNED TO"
            LID1.Width = 125
            LID1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(LID1)

            Dim vale1 As New DataGridTextBoxColumn
            vale1.Alignment = HorizontalAlignment.Left
            vale1.ReadOnly = True
            vale1.MappingName = "DATE_SENT"
            vale1.HeaderText = "TIME SENT"
            vale1.Width = 125
            vale1.NullText = "UNASSIGNED"
            vale1.Format = "yyyy.MM.dd"
            tab.GridColumnStyles.Add(vale1)

            Dim nemp1 As New DataGridTextBoxColumn
            nemp1.Alignment = HorizontalAlignment.Left
            nemp1.ReadOnly = True
            nemp1.MappingName = "IMPACTED_STATUS"
            nemp1.HeaderText = "STATUS"
            nemp1.Width = 125
            nemp1.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp1)

            Dim nemp As New DataGridTextBoxColumn
            nemp.Alignment = HorizontalAlignment.Left
            nemp.ReadOnly = True
            nemp.MappingName = "CC_CHARGE"
            nemp.HeaderText = "CC_CHARGE"
            nemp.Width = 125
            nemp.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp)

            Dim nemp32 As New DataGridTextBoxColumn
            nemp32.Alignment = HorizontalAlignment.Left
            nemp32.ReadOnly = True
            nemp32.MappingName = "BY_ID_NAME"
            nemp32.HeaderText = "BY ABBREVIATION"
            nemp32.Width = 125
            nemp32.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp32)

            Dim nemp31 As New DataGridTextBoxColumn
            nemp31.Alignment = HorizontalAlignment.Left
            nemp31.ReadOnly = True
            nemp31.MappingName = "NOTES"
            nemp31.HeaderText = "NOTES"
            nemp31.Width = 125
            nemp31.NullText = "UNASSIGNED"
            tab.GridColumnStyles.Add(nemp31)

        End Sub

        ''' <summary>
        ''' Shows the row count of GridTable's currency manager, for example "12 ROW(S)". Because
        ''' the method is Public, other code holding this instance can refresh the label.
        ''' </summary>
        Public Sub COUNTINGMANEUVERS()

            counterlabel.Text = BindingContext(GridTable).Count.ToString & " ROW(S)"

        End Sub

        ''' <summary>
        ''' Timer2 is one-shot: it stops first, then sets SessionStatus so that ComboBox1 changes
        ''' start reloading the grid.
        ''' </summary>
        Private Sub killverqioesnow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

            Timer2.Stop()
            SessionStatus = "NO ERROR"

        End Sub

        ''' <summary>
        ''' Moves GridTable's current row forward one step at a time until IDBOX, which is bound to
        ''' ASSIGNED_TO, shows PreviousId, then selects that row. It takes at most one step per row,
        ''' starting from the current position. With no match the position ends on the last row, and
        ''' with an empty table the loop body never runs.
        ''' </summary>
        Private Sub ERRORFIXING()

            Dim fun As Integer
            ' BindingContext returns the same currency manager that DataGrid1 and IDBOX use for
            ' GridTable, so this count is the grid's row count.
            Dim iam As Integer = BindingContext(GridTable).Count

            ' The count is turned into text and back into an Integer by implicit conversion, so
            ' fun equals iam.
            fun = iam.ToString

            For me0a As Integer = 1 To fun

                Select Case True

                    ' Each pass compares the current row's IDBOX text with PreviousId. The first
                    ' pass checks the starting row before any move.
                    Case PreviousId = IDBOX.Text

                        ' The grid's current cell follows the currency manager, so its row number
                        ' is the matched row.
                        Dim cell As DataGridCell = DataGrid1.CurrentCell
                        SelectedRowIndex = cell.RowNumber
                        DataGrid1.CurrentRowIndex = SelectedRowIndex
                        DataGrid1.Select(SelectedRowIndex)

                        Dim g00 As Integer = me0a + 6

                        ' After a match on pass k, four more steps are taken only when k > 7 and k
                        ' + 6 < the row count. With 20 rows, a match on pass 10 gives 16 < 20 and
                        ' moves four rows past the selected one, while a match on pass 15 gives 21
                        ' and moves nothing.
                        If me0a > 7 And g00 < fun Then
                            ALTERCELLV()
                            ALTERCELLV()
                            ALTERCELLV()
                            ALTERCELLV()
                        End If

                        ' Stops after the first match, so later rows with the same id are never
                        ' reached.
                        Exit For

                    Case Else

                        ' With no match yet, steps one row forward. At the last row the step has
                        ' no effect.
                        ALTERCELLV()

                End Select
            Next

            ' Lets queued window messages, such as the grid's redraw after the moves, run before
            ' returning.
            Application.DoEvents()

        End Sub

        Private Sub ALTERCELLV()

            ' Moving the position moves DataGrid1's current row and updates IDBOX together,
            ' because both use the BindingContext entry for GridTable. A position past the last
            ' row is held at the last row.
            BindingContext(GridTable).Position += 1

        End Sub

    End Class
End Namespace
