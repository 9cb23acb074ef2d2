' Loads statement-summary rows into a grid, binds the current row's contact fields to text boxes,
' and scores each row for likely duplicates against the main collections table. A scoring run
' walks the shared Records table one binding position at a time. For each row, COMPARE counts
' matching rows by address, full name, last name, social security number, phone, and last name
' plus birth date. It adds the weight from the matching points box for each count above 1. When
' the total reaches the minimum, it inserts address and/or SSN rows into the processed-statements
' table. ProcessedCount accumulates across the run and is reported and reset at the end, after
' which a timer hides the form and opens RecordForm modally.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Forms2

Namespace App.Grids
    Partial Public NotInheritable Class PatientIntakeForm

        ''' <summary>
        ''' Shared table holding the loaded rows; the grid, the bound detail boxes and the binding
        ''' position walked by SHOWDATA all refer to this one object, and Button3 refills it in
        ''' place so those bindings stay attached.
        ''' </summary>
        Public Shared Records As DataTable
        ''' <summary>
        ''' Rows whose score reached the minimum during the current run; being Shared, it lives
        ''' across form instances until SHOWDATA reports it and sets it back to 0.
        ''' </summary>
        Public Shared ProcessedCount As Integer = 0

        Public Sub New()
            MyBase.New()

            'This call is required by the Windows Form Designer.
            InitializeComponent()

            'Add any initialization after the InitializeComponent() call.

        End Sub

        ''' <summary>
        ''' Starts the label blink, builds the grid's column style, loads the summary rows and binds
        ''' the detail boxes to them.
        ''' </summary>
        Private Sub CIUPDATE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Starts the Timer1/Timer2 hand-off that alternates Label1 between red and black while
            ' the form is open.
            Timer1.Start()

            Dim ts1 As DataGridTableStyle = New DataGridTableStyle
            ts1.AlternatingBackColor = Color.GhostWhite
            ts1.SelectionBackColor = Color.LightSteelBlue

            Dim cs1 As DataGridTextBoxColumn = New DataGridTextBoxColumn
            cs1.MappingName = "collections_dalnobex_CREDITORNUMBER"
            cs1.HeaderText = "CM Number"
            cs1.Width = 90
            cs1.NullText = ""
            cs1.Alignment = HorizontalAlignment.Left
            cs1.ReadOnly = True
            ts1.GridColumnStyles.Add(cs1)
            ' The style is registered before the remaining columns are added; because the grid
            ' holds this same ts1 object, the columns added afterward still show.
            Me.DataGrid1.TableStyles.Add(ts1)

            Dim cs2 As DataGridTextBoxColumn = New DataGridTextBoxColumn
            cs2.MappingName = "COLLECTIONS_DALNOBEX_STATEMENT_NAME"
            cs2.HeaderText = "Name"
            cs2.Width = 80
            cs2.NullText = "."
            cs2.Alignment = HorizontalAlignment.Left
            cs2.ReadOnly = True
            ts1.GridColumnStyles.Add(cs2)

            Dim textCol As New DataGridTextBoxColumn()
            textCol.Alignment = HorizontalAlignment.Left
            textCol.ReadOnly = True
            textCol.MappingName = "COLLECTIONS_DALNOBEX_CREDITORACCTNUM"
            textCol.HeaderText = "Account"
            textCol.Width = 80
            textCol.NullText = ""
            ts1.GridColumnStyles.Add(textCol)
            Dim cs4 As New DataGridTextBoxColumn()
            cs4.Alignment = HorizontalAlignment.Left
            cs4.ReadOnly = True
            cs4.MappingName = "COLLECTIONS_DALNOBEX_BAL_END_MONTH"
            cs4.HeaderText = "Balance"
            cs4.Width = 90
            cs4.NullText = ""
            ts1.GridColumnStyles.Add(cs4)

            Dim cs8 As New DataGridTextBoxColumn()
            cs8.Alignment = HorizontalAlignment.Left
            cs8.ReadOnly = True
            cs8.MappingName = "ORIG_CREDITOR_NAME"
            cs8.HeaderText = "Client"
            cs8.Width = 95
            cs8.NullText = "."
            ts1.GridColumnStyles.Add(cs8)

            Dim VBBooks As New MySqlDataAdapter
            Dim VBCommand As New MySqlCommand
            Dim VBDataSourceConnection As New MySqlConnection
            Dim VBDataSet As New DataTable

            Dim T As String = "COLLECTIONS_DALNOBEX_STATEMENT_SUMMARY"
            Dim VBStatement As String
            VBStatement = "SELECT * FROM "

            ' The table name is MainForm's LastRowCount text followed by the summary suffix in T,
            ' so the prefix chooses which summary table is read.
            VBStatement = VBStatement & MainForm.LastRowCount & T

            ' In reporting-only status the default query is replaced: the table is the selected
            ' database text plus the suffix, and rows are filtered by REPORT_PULL_NAME equal to
            ' the selected table text plus the same suffix, passed as a parameter.
            If MainForm.CurrentStatus = "COLLECTIONS_DALNOBEX_REPORTING_ONLY" Then

                VBStatement = "SELECT * FROM  " & DataSourceForm.SelectedDatabase & T & " WHERE REPORT_PULL_NAME = ?ReportPullName"
                VBCommand.Parameters.Add("?ReportPullName", DataSourceForm.SelectedTable & T)

            End If

            ' Every database call in this class builds its connection string the same way, from
            ' the text left in LoginForm's server, user and password boxes, always against the
            ' COLLECTIONS_DALNOBEX database.
            VBDataSourceConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "user id=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=COLLECTIONS_DALNOBEX"
            ' The outer Try catches a failed Open and the inner one a failed Fill; either way a
            ' message is shown, the form continues with whatever rows reached VBDataSet, and
            ' Finally closes the connection.
            Try
                VBDataSourceConnection.Open()
                Try

                    VBCommand.Connection = VBDataSourceConnection
                    VBCommand.CommandText = VBStatement

                    VBBooks.SelectCommand = VBCommand

                    VBBooks.Fill(VBDataSet)
                Catch myError As MySql.Data.MySqlClient.MySqlException

                    MsgBox("An error occurred while trying to extract data: " & myError.Message)
                End Try
            Catch myError As MySql.Data.MySqlClient.MySqlException

                MessageBox.Show("An error occurred while trying to connect to the data source: " & myError.Message)

            Finally
                If VBDataSourceConnection.State <> ConnectionState.Closed Then
                    VBDataSourceConnection.Close()

                End If
            End Try
            Me.DataGrid1.DataSource = VBDataSet

            Records = VBDataSet
            ' After a failed load the table has no columns, so exiting here avoids binding the
            ' detail boxes to columns that do not exist; the grid and Records are still set to the
            ' empty table.
            If VBDataSet.Columns.Count = 0 Then Exit Sub
            ' The boxes bind to the same table object as the grid, so they show the row at the
            ' shared binding position; COMPARE and both insert methods read the current row only
            ' through these boxes.
            FILENUMBERBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "COLLECTIONS_DALNOBEX_CREDITORACCTNUM"))
            ADDRESSBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "COLLECTIONS_DALNOBEX_HOMEADDRESS"))
            ADDRESS2BOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "COLLECTIONS_DALNOBEX_CURRENTADDRESS"))
            CITYBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "COLLECTIONS_DALNOBEX_HOMECITY"))
            STATEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "collections_dalnobex_CURRENTSTATE"))
            FIRSTNAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "COLLECTIONS_DALNOBEX_firstname"))
            MIDDLENAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "COLLECTIONS_DALNOBEX_MiddleName"))
            LASTNAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "COLLECTIONS_DALNOBEX_LASTNAME"))
            SOCIALSECURITYNUMBERBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "collections_dalnobex_SOCIALSECURITYNUMBER"))
            PRIMARYPHONEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "COLLECTIONS_DALNOBEX_PRIMARYPHONE"))
            DATEOFBIRTHBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", VBDataSet, "COLLECTIONS_DALNOBEX_DATEOFBIRTH"))

        End Sub
        ''' <summary>
        ''' Timer1 and Timer2 hand off to each other: each stops itself, sets one color, and starts
        ''' the other.
        ''' </summary>
        Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
            Timer1.Stop()

            Label1.ForeColor = Color.Red
            Timer2.Start()
        End Sub

        Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
            Timer2.Stop()
            Label1.ForeColor = System.Drawing.Color.Black
            Timer1.Start()
        End Sub

        ''' <summary>
        ''' Returns False when any of the seven points boxes holds text CType cannot turn into an
        ''' Integer, such as blank or letters; only the conversion is tested, so COMPARE can later
        ''' convert the same boxes.
        ''' </summary>
        Private Function POINTSBOXESVALID() As Boolean
            Try
                For Each box As Control In New Control() {ADDRESSPOINTSBOX, EXACTNAMEPOINTSBOX, LASTNAMEPOINTSBOX, SOCIALSECURITYNUMBERPOINTSBOX, PHONENUMBERPOINTSBOX, DATEOFBIRTHPOINTSBOX, MINIMUMPOINTSBOX}
                    Dim value As Integer = CType(box.Text, Integer)
                Next
            Catch ex As InvalidCastException
                Return False
            End Try
            Return True
        End Function

        Private Sub SHOWDATA()
            ' On invalid input the run does not start; ImageButton1 is shown so the user can start
            ' it again through ImageButton1_ImageButtonClick.
            If Not POINTSBOXESVALID() Then
                Label13.Text = "Please enter a number in every points box"
                ImageButton1.Visible = True
                Exit Sub
            End If
            ' Disables Button6 (row delete) and Button3 (reload) so Records cannot change while
            ' the loop walks it.
            Button6.Enabled = False
            Button3.Enabled = False

            Dim rowCount As Int32 = Me.BindingContext(Records).Count
            ProgressBar1.Maximum = rowCount
            ProgressBar1.Value = 0
            ' The grid is bound to Records through the form's BindingContext, so resetting its
            ' current row moves the same position the detail boxes follow, and the first COMPARE
            ' reads row 0.
            Me.DataGrid1.CurrentRowIndex = 0
            Me.DataGrid1.Select(0)
            Dim intRowCount As Int32 = Me.BindingContext(Records).Count
            Dim toNumString As String = intRowCount.ToString
            Dim TONUMBER As Integer = CType(toNumString, Integer)

            ' One pass per row: COMPARE scores the row the boxes show, then MOVEDATAROW advances;
            ' with 3 rows, positions 0, 1 and 2 are scored. DoEvents lets the progress bar repaint
            ' and the timers tick inside the loop.
            For ii As Integer = 1 To TONUMBER

                COMPARE()
                MOVEDATAROW()

                ProgressBar1.Value = ProgressBar1.Value + 1

                Application.DoEvents()

            Next

            ProgressBar1.Value = 0
            Label13.BackColor = Color.Yellow
            ' The count is shown before it is zeroed so the next run starts from 0; Timer3 then
            ' hands over to RecordForm.
            Label13.Text = ProcessedCount.ToString & " accounts were moved according to header search"
            ProcessedCount = 0
            Timer3.Start()
        End Sub
        ''' <summary>
        ''' Scores the row currently shown in the detail boxes, adds to ProcessedCount when the
        ''' score reaches the minimum, and calls the insert methods for the checks that matched.
        ''' </summary>
        Private Sub COMPARE()

            Dim VBCONNECTOR As New MySqlConnection
            Dim VBCOMMAND As New MySqlCommand
            Dim VBDataAdapter As New MySqlDataAdapter
            Dim NAMEOCCCURANCESCOUNT As Integer = 0
            ' Each weight is paired with the count it later scores: the address count uses
            ' ADDRESSPOINTSBOX, full name EXACTNAMEPOINTSBOX, last name LASTNAMEPOINTSBOX, SSN
            ' SOCIALSECURITYNUMBERPOINTSBOX, phone PHONENUMBERPOINTSBOX and last name plus birth
            ' date DATEOFBIRTHPOINTSBOX, whatever the local names say.
            Dim LASTNAMEIS As Integer = CType(ADDRESSPOINTSBOX.Text, Integer)
            Dim EXACTNAMEIS As Integer = CType(EXACTNAMEPOINTSBOX.Text, Integer)
            Dim DATEOFBIRTHIS As Integer = CType(LASTNAMEPOINTSBOX.Text, Integer)
            Dim ADDRESSIS As Integer = CType(SOCIALSECURITYNUMBERPOINTSBOX.Text, Integer)
            Dim PHONENUMBERIS As Integer = CType(PHONENUMBERPOINTSBOX.Text, Integer)
            Dim FILENUMBERIS As Integer = CType(DATEOFBIRTHPOINTSBOX.Text, Integer)
            Dim MINIMUMPOINTIS As Integer = CType(MINIMUMPOINTSBOX.Text, Integer)

            ' Six COUNT(*) queries over the main table, each counting rows equal to the current
            ' row on one set of fields, with values taken from the bound boxes.
            Dim ADDRESSSTRING As New System.Text.StringBuilder
            ADDRESSSTRING.Append("SELECT COUNT(*) FROM COLLECTIONS_DALNOBEX WHERE COLLECTIONS_DALNOBEX_HOMEADDRESS=?HomeAddress")
            ADDRESSSTRING.Append(" AND COLLECTIONS_DALNOBEX_CURRENTADDRESS=?CurrentAddress")
            ADDRESSSTRING.Append(" AND COLLECTIONS_DALNOBEX_HOMECITY=?HomeCity")
            ADDRESSSTRING.Append(" AND COLLECTIONS_DALNOBEX_CURRENTSTATE=?CurrentState")

            Dim FILENumberstring As New System.Text.StringBuilder
            FILENumberstring.Append("SELECT COUNT(*) FROM COLLECTIONS_DALNOBEX WHERE collections_dalnobex_firstname=?FirstName")
            FILENumberstring.Append(" AND COLLECTIONS_DALNOBEX_MiddleName=?MiddleName")
            FILENumberstring.Append(" AND COLLECTIONS_DALNOBEX_LASTNAME=?LastName")

            Dim Lstring As New System.Text.StringBuilder
            Lstring.Append("SELECT COUNT(*) FROM COLLECTIONS_DALNOBEX WHERE COLLECTIONS_DALNOBEX_LASTNAME=?LastName")

            Dim SSNstring As New System.Text.StringBuilder
            SSNstring.Append("SELECT COUNT(*) FROM COLLECTIONS_DALNOBEX WHERE COLLECTIONS_DALNOBEX_SOCIALSECURITYNUMBER=?SocialSecurityNumber")

            Dim PNstring As New System.Text.StringBuilder
            PNstring.Append("SELECT COUNT(*) FROM COLLECTIONS_DALNOBEX WHERE COLLECTIONS_DALNOBEX_PRIMARYPHONE=?PrimaryPhone")

            Dim DOBstring As New System.Text.StringBuilder
            DOBstring.Append("SELECT COUNT(*) FROM COLLECTIONS_DALNOBEX WHERE COLLECTIONS_DALNOBEX_LASTNAME=?LastName")
            DOBstring.Append(" AND COLLECTIONS_DALNOBEX_DATEOFBIRTH=?DateOfBirth")

            Dim LASTNAMEPOINTCOUNT As Integer
            Dim SOCIALSECURITYNUMBERPOINTCOUNT As Integer
            Dim PHONENUMBERPOINTCOUNT As Integer
            Dim DATEOFBIRTHPOINTCOUNT As Integer
            Dim FILENUMBERPOINTCOUNT As Integer
            Dim ADDRESSPOINTCOUNT As Integer

            VBCONNECTOR.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "user id=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=COLLECTIONS_DALNOBEX"
            Try
                VBCONNECTOR.Open()
                Try

                    ' Address is counted only when home address, current address and state are all
                    ' non-blank; city is sent even if blank. Each skipped check leaves its count
                    ' at 0.
                    If ADDRESSBOX.Text.Trim = "" Or ADDRESS2BOX.Text.Trim = "" Or STATEBOX.Text.Trim = "" Then
                        ADDRESSPOINTCOUNT = 0

                        GoTo SKIPADDRESS
                    End If
                    VBCOMMAND.Connection = VBCONNECTOR
                    VBCOMMAND.CommandText = ADDRESSSTRING.ToString
                    ' The one command is reused for every check, so its parameters are cleared
                    ' first; otherwise earlier ones would linger, and ?LastName, added by three of
                    ' the queries, would be added again.
                    VBCOMMAND.Parameters.Clear()
                    VBCOMMAND.Parameters.Add("?HomeAddress", ADDRESSBOX.Text)
                    VBCOMMAND.Parameters.Add("?CurrentAddress", ADDRESS2BOX.Text)
                    VBCOMMAND.Parameters.Add("?HomeCity", CITYBOX.Text)
                    VBCOMMAND.Parameters.Add("?CurrentState", STATEBOX.Text)
                    VBDataAdapter.SelectCommand = VBCOMMAND
                    ' COUNT(*) comes back as a numeric object and is converted to Integer.
                    ADDRESSPOINTCOUNT = CType(VBCOMMAND.ExecuteScalar(), Integer)

SKIPADDRESS:
                    ' Full name needs first and last name; a blank middle name is still sent and
                    ' must match as given.
                    If FIRSTNAMEBOX.Text.Trim = "" Or LASTNAMEBOX.Text.Trim = "" Then

                        FILENUMBERPOINTCOUNT = 0
                        GoTo SKIPFULLNAME
                    End If

                    VBCOMMAND.Connection = VBCONNECTOR
                    VBCOMMAND.CommandText = FILENumberstring.ToString
                    VBCOMMAND.Parameters.Clear()
                    VBCOMMAND.Parameters.Add("?FirstName", FIRSTNAMEBOX.Text)
                    VBCOMMAND.Parameters.Add("?MiddleName", MIDDLENAMEBOX.Text)
                    VBCOMMAND.Parameters.Add("?LastName", LASTNAMEBOX.Text)
                    VBDataAdapter.SelectCommand = VBCOMMAND
                    FILENUMBERPOINTCOUNT = CType(VBCOMMAND.ExecuteScalar(), Integer)
SKIPFULLNAME:

                    ' Last name is skipped only when it is exactly "." after trimming; a blank
                    ' last name is still counted.
                    If LASTNAMEBOX.Text.Trim = "." Then
                        LASTNAMEPOINTCOUNT = 0
                        GoTo SKIPLASTNAME
                    End If
                    VBCOMMAND.Connection = VBCONNECTOR
                    VBCOMMAND.CommandText = Lstring.ToString
                    VBCOMMAND.Parameters.Clear()
                    VBCOMMAND.Parameters.Add("?LastName", LASTNAMEBOX.Text)
                    VBDataAdapter.SelectCommand = VBCOMMAND
                    LASTNAMEPOINTCOUNT = CType(VBCOMMAND.ExecuteScalar(), Integer)
SKIPLASTNAME:
                    ' SSN is skipped when blank or equal to the fixed literal here; that literal
                    ' is compared with the untrimmed text.
                    If SOCIALSECURITYNUMBERBOX.Text.Trim = "" Or SOCIALSECURITYNUMBERBOX.Text = "123-45-6789" Then
                        SOCIALSECURITYNUMBERPOINTCOUNT = 0
                        GoTo SKIPSOCIAL
                    End If
                    VBCOMMAND.Connection = VBCONNECTOR
                    VBCOMMAND.CommandText = SSNstring.ToString
                    VBCOMMAND.Parameters.Clear()
                    VBCOMMAND.Parameters.Add("?SocialSecurityNumber", SOCIALSECURITYNUMBERBOX.Text)
                    VBDataAdapter.SelectCommand = VBCOMMAND
                    SOCIALSECURITYNUMBERPOINTCOUNT = CType(VBCOMMAND.ExecuteScalar(), Integer)
SKIPSOCIAL:

                    ' Phone is skipped only when it is exactly "." after trimming; a blank phone
                    ' is still counted.
                    If PRIMARYPHONEBOX.Text.Trim = "." Then

                        PHONENUMBERPOINTCOUNT = 0
                        GoTo SKIPPRIMARYPHONE

                    End If

                    VBCOMMAND.Connection = VBCONNECTOR
                    VBCOMMAND.CommandText = PNstring.ToString
                    VBCOMMAND.Parameters.Clear()
                    VBCOMMAND.Parameters.Add("?PrimaryPhone", PRIMARYPHONEBOX.Text)
                    VBDataAdapter.SelectCommand = VBCOMMAND
                    PHONENUMBERPOINTCOUNT = CType(VBCOMMAND.ExecuteScalar(), Integer)
SKIPPRIMARYPHONE:

                    ' The birth-date query also matches last name, so a shared birth date alone
                    ' scores nothing.
                    If DATEOFBIRTHBOX.Text.Trim = "" Then

                        DATEOFBIRTHPOINTCOUNT = 0
                        GoTo SKIPDOB

                    End If

                    VBCOMMAND.Connection = VBCONNECTOR
                    VBCOMMAND.CommandText = DOBstring.ToString
                    VBCOMMAND.Parameters.Clear()
                    VBCOMMAND.Parameters.Add("?LastName", LASTNAMEBOX.Text)
                    VBCOMMAND.Parameters.Add("?DateOfBirth", DATEOFBIRTHBOX.Text)
                    VBDataAdapter.SelectCommand = VBCOMMAND
                    DATEOFBIRTHPOINTCOUNT = CType(VBCOMMAND.ExecuteScalar(), Integer)
SKIPDOB:

                Catch myError As MySql.Data.MySqlClient.MySqlException

                    ' A failed query shows a message and skips the remaining checks, whose counts
                    ' stay 0; the row is still scored below with the counts gathered so far.
                    MsgBox("An error occurred while trying to extract data: " & myError.Message)
                End Try
            Catch myError As MySql.Data.MySqlClient.MySqlException

                MessageBox.Show("An error occurred while trying to connect to the data source: " & myError.Message)

            Finally
                If VBCONNECTOR.State <> ConnectionState.Closed Then
                    VBCONNECTOR.Close()

                End If
            End Try

            ' A count of 1 adds nothing; each check needs at least two matching rows. Example:
            ' address weight 10, SSN weight 20, minimum 25; address count 3 and SSN count 2 give
            ' 10 + 20 = 30, which reaches 25, so both inserts run and ProcessedCount rises by 1.
            If ADDRESSPOINTCOUNT > 1 Then
                NAMEOCCCURANCESCOUNT = NAMEOCCCURANCESCOUNT + LASTNAMEIS
            End If

            If FILENUMBERPOINTCOUNT > 1 Then
                NAMEOCCCURANCESCOUNT = NAMEOCCCURANCESCOUNT + EXACTNAMEIS
            End If

            If LASTNAMEPOINTCOUNT > 1 Then
                NAMEOCCCURANCESCOUNT = NAMEOCCCURANCESCOUNT + DATEOFBIRTHIS
            End If

            If SOCIALSECURITYNUMBERPOINTCOUNT > 1 Then
                NAMEOCCCURANCESCOUNT = NAMEOCCCURANCESCOUNT + ADDRESSIS
            End If

            If PHONENUMBERPOINTCOUNT > 1 Then
                NAMEOCCCURANCESCOUNT = NAMEOCCCURANCESCOUNT + PHONENUMBERIS
            End If

            If DATEOFBIRTHPOINTCOUNT > 1 Then
                NAMEOCCCURANCESCOUNT = NAMEOCCCURANCESCOUNT + FILENUMBERIS
            End If

            ' Full-name, last-name, phone or birth-date matches can reach the minimum without
            ' address or SSN counts above 1; the row then counts as processed but nothing is
            ' inserted.
            If NAMEOCCCURANCESCOUNT >= MINIMUMPOINTIS Then

                If ADDRESSPOINTCOUNT > 1 Then
                    REPLACERECORDWITHLASTNAMEINDVDIRECT()
                End If
                If SOCIALSECURITYNUMBERPOINTCOUNT > 1 Then
                    REPLACERECORDWITHEXACTNAMEINDVDIRECT()
                End If

                ProcessedCount = ProcessedCount + 1
            End If
            ADDRESSPOINTCOUNT = 0
            FILENUMBERPOINTCOUNT = 0
            LASTNAMEPOINTCOUNT = 0
            SOCIALSECURITYNUMBERPOINTCOUNT = 0
            PHONENUMBERPOINTCOUNT = 0
            DATEOFBIRTHPOINTCOUNT = 0
            NAMEOCCCURANCESCOUNT = 0
            ' Finally already closed the connection; these calls release the objects created for
            ' this row, since COMPARE runs once per row.
            VBCONNECTOR.Dispose()
            VBCONNECTOR = Nothing
            VBCOMMAND.Dispose()
            VBCOMMAND = Nothing
            VBDataAdapter.Dispose()
            VBDataAdapter = Nothing
            NAMEOCCCURANCESCOUNT = 0
            LASTNAMEIS = 0
            EXACTNAMEIS = 0
            DATEOFBIRTHIS = 0
            ADDRESSIS = 0
            PHONENUMBERIS = 0
            FILENUMBERIS = 0
            MINIMUMPOINTIS = 0
            ADDRESSPOINTCOUNT = 0
            FILENUMBERPOINTCOUNT = 0
            LASTNAMEPOINTCOUNT = 0
            SOCIALSECURITYNUMBERPOINTCOUNT = 0
            PHONENUMBERPOINTCOUNT = 0
            DATEOFBIRTHPOINTCOUNT = 0
            NAMEOCCCURANCESCOUNT = 0
            ADDRESSSTRING = Nothing
            FILENumberstring = Nothing
            Lstring = Nothing
            SSNstring = Nothing
            PNstring = Nothing
            DOBstring = Nothing
        End Sub

        ''' <summary>
        ''' Inserts the current account number with its four address fields as a new row in the
        ''' processed-statements table, on a connection of its own; a failure shows a message and
        ''' the run goes on to the next row.
        ''' </summary>
        Private Sub REPLACERECORDWITHLASTNAMEINDVDIRECT()

            Dim VBCONNECTOR2 As New MySqlConnection
            Dim VBCOMMAND2 As New MySqlCommand
            Dim VBDataAdapter2 As New MySqlDataAdapter
            VBCONNECTOR2.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "user id=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=COLLECTIONS_DALNOBEX"

            VBCOMMAND2.Connection = VBCONNECTOR2
            ' The Insert Into does all the work here!
            VBCOMMAND2.CommandText = "INSERT INTO COLLECTIONS_DALNOBEX_PROCESSED_STATEMENTS (COLLECTIONS_DALNOBEX_CREDITORACCTNUM, COLLECTIONS_DALNOBEX_HOMEADDRESS, COLLECTIONS_DALNOBEX_CURRENTADDRESS, COLLECTIONS_DALNOBEX_HOMECITY, COLLECTIONS_DALNOBEX_CURRENTSTATE) VALUES (?Parameter1, ?Parameter2, ?Parameter3, ?Parameter4, ?Parameter5)"
            VBCOMMAND2.Parameters.Add("?Parameter1", FILENUMBERBOX.Text)
            VBCOMMAND2.Parameters.Add("?Parameter2", ADDRESSBOX.Text)
            VBCOMMAND2.Parameters.Add("?Parameter3", ADDRESS2BOX.Text)
            VBCOMMAND2.Parameters.Add("?Parameter4", CITYBOX.Text)
            VBCOMMAND2.Parameters.Add("?Parameter5", STATEBOX.Text)

            Try

                VBCONNECTOR2.Open()

                VBCOMMAND2.ExecuteNonQuery()

            Catch myError As MySql.Data.MySqlClient.MySqlException
                MsgBox("An error occurred while trying to update data: " & myError.Message)
            Finally
                If VBCONNECTOR2.State <> ConnectionState.Closed Then
                    VBCONNECTOR2.Close()
                End If

            End Try

            VBCONNECTOR2.Dispose()
            VBCONNECTOR2 = Nothing
            VBCOMMAND2.Dispose()
            VBCOMMAND2 = Nothing
            VBDataAdapter2.Dispose()
            VBDataAdapter2 = Nothing

        End Sub

        ''' <summary>
        ''' Same pattern as the address insert, but stores the account number with the social
        ''' security number; when both checks qualify, the row produces two separate inserts.
        ''' </summary>
        Private Sub REPLACERECORDWITHEXACTNAMEINDVDIRECT()

            Dim VBCONNECTOR2 As New MySqlConnection
            Dim VBCOMMAND2 As New MySqlCommand
            Dim VBDataAdapter2 As New MySqlDataAdapter
            VBCONNECTOR2.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "user id=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=COLLECTIONS_DALNOBEX"

            VBCOMMAND2.Connection = VBCONNECTOR2
            ' The Insert Into does all the work here!
            VBCOMMAND2.CommandText = "INSERT INTO COLLECTIONS_DALNOBEX_PROCESSED_STATEMENTS (COLLECTIONS_DALNOBEX_CREDITORACCTNUM, COLLECTIONS_DALNOBEX_SOCIALSECURITYNUMBER) VALUES (?Parameter1, ?Parameter2)"
            VBCOMMAND2.Parameters.Add("?Parameter1", FILENUMBERBOX.Text)
            VBCOMMAND2.Parameters.Add("?Parameter2", SOCIALSECURITYNUMBERBOX.Text)

            Try

                VBCONNECTOR2.Open()

                VBCOMMAND2.ExecuteNonQuery()

            Catch myError As MySql.Data.MySqlClient.MySqlException
                MsgBox("An error occurred while trying to update data: " & myError.Message)
            Finally
                If VBCONNECTOR2.State <> ConnectionState.Closed Then
                    VBCONNECTOR2.Close()
                End If

            End Try

            VBCONNECTOR2.Dispose()
            VBCONNECTOR2 = Nothing
            VBCOMMAND2.Dispose()
            VBCOMMAND2 = Nothing
            VBDataAdapter2.Dispose()
            VBDataAdapter2 = Nothing
        End Sub

        ''' <summary>
        ''' Moves the shared binding position one row forward, which refreshes every bound box for
        ''' the next COMPARE.
        ''' </summary>
        Private Sub MOVEDATAROW()
            'Position to the next row in the source table
            Me.BindingContext(Records).Position = Me.BindingContext(Records).Position + 1
        End Sub

        ''' <summary>
        ''' Runs on Button6, which SHOWDATA disables during a scoring run.
        ''' </summary>
        Private Sub DELETECURRENTROW(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
            Dim row As Integer
            Dim cell As DataGridCell = DataGrid1.CurrentCell
            ' The grid row number is looked up in Records' default view, which follows the grid's
            ' sort order. The row is removed from the in-memory table only; nothing here deletes
            ' it from the database.
            row = cell.RowNumber
            Records.Rows.Remove(Records.DefaultView(row).Row)

        End Sub

        ''' <summary>
        ''' Reloads into the existing Records table rather than a new one, so the grid and
        ''' detail-box bindings stay attached; Clear runs first so Fill does not append to the old
        ''' rows. This path always uses the LastRowCount prefix, never the reporting-only query.
        ''' </summary>
        Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
            Dim VBBooks As New MySqlDataAdapter
            Dim VBCommand As New MySqlCommand
            Dim VBDataSourceConnection As New MySqlConnection
            Records.Clear()
            Dim TABLE As String = "collections_dalnobex_STATEMENT_SUMMARY"
            Dim SQLqueryData As String = "SELECT * FROM "

            SQLqueryData = SQLqueryData & MainForm.LastRowCount & TABLE
            VBDataSourceConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "user id=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=COLLECTIONS_DALNOBEX"
            Try
                VBDataSourceConnection.Open()
                Try
                    VBCommand.Connection = VBDataSourceConnection
                    VBCommand.CommandText = SQLqueryData

                    VBBooks.SelectCommand = VBCommand

                    'HERE THE QUERY OR STATEMENT IS SENT TO THE GRID
                    VBBooks.Fill(Records)

                Catch myError As MySql.Data.MySqlClient.MySqlException
                    MsgBox("An error occurred while trying to extract data: " & myError.Message)

                End Try
            Catch myError As MySql.Data.MySqlClient.MySqlException
                System.Windows.Forms.MessageBox.Show("An error occurred while trying to connect to the data source: " & myError.Message)

            Finally
                If VBDataSourceConnection.State <> ConnectionState.Closed Then
                    VBDataSourceConnection.Close()
                End If
            End Try

        End Sub

        ''' <summary>
        ''' Fires once after a run: stops itself, hides this form and shows RecordForm modally, so
        ''' the handler returns only when RecordForm closes.
        ''' </summary>
        Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

            Timer3.Stop()
            Me.Hide()
            Dim Showit2 As New RecordForm
            Showit2.ShowInTaskbar = False
            Showit2.ShowDialog()

        End Sub

        ''' <summary>
        ''' With CheckBox1 checked, jumps to GOOOO and opens RecordForm directly; otherwise it shows
        ''' a prompt, hides the button and starts STARTTIMER, whose tick begins a scoring run.
        ''' </summary>
        Private Sub ImageButton1_ImageButtonClick() Handles ImageButton1.Click

            If CheckBox1.Checked = True Then
                GoTo GOOOO
            End If

            Label13.Text = "Please check box at left to proceed"
            ImageButton1.Visible = False
            STARTTIMER.Start()
            Exit Sub
GOOOO:

            Me.Hide()
            Dim Showit19 As New RecordForm
            Showit19.ShowInTaskbar = False

            Showit19.ShowDialog()
        End Sub

        ''' <summary>
        ''' Stops itself first so each start of STARTTIMER runs SHOWDATA once.
        ''' </summary>
        Private Sub STARTTIMER_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STARTTIMER.Tick
            STARTTIMER.Stop()
            SHOWDATA()
        End Sub
    End Class
End Namespace
