' Writes rows to a MySQL database from the main form's text boxes, and decides from counts read
' back whether to run two follow-up updates. Each method builds its own connection from fragments
' plus the server, user and password text held in LoginForm's shared boxes, opens it inside Try,
' runs its commands, shows any MySqlException in a message box and closes the connection in
' Finally. The save methods bind RecordKey and form text as named parameters.
' CheckAssignmentTotals runs up to six count queries, weights each count above one and, when the
' total reaches the limit, calls UpdateStaffAssignment and/or UpdateCollectionManager. Those two
' updates read ReportBox, whose Leave handler keeps it numeric or cleared.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

#Region "Computations"

    ''' <summary>
    ''' Checks and normalises txbCurrentAR, then inserts one row binding RecordKey, ScanState,
    ''' DataContext.hcs, three fixed lookup values and four text boxes; leaving early on bad AR text
    ''' means nothing is written.
    ''' </summary>
    Private Sub SaveScanEntry()

        Dim firstValue As String = LookupTables2.jip(393196121)
        Dim secondValue As String = LookupTables7.Ⴃ(393196148)
        Dim thirdValue As String = LookupTables5.Ⴃ(393196104)
        Dim CurrentAR As Double
        ' A trimmed value equal to this lookup string is swapped for another lookup string and
        ' skips the numeric check, so CurrentAR stays 0 and is never used on that path.
        If txbCurrentAR.Text.Trim = LookupTables3.Ⴃ(393197369) Then
            txbCurrentAR.Text = Lexicon.Ⴃ(393197374)
        ElseIf Not IsNumeric(txbCurrentAR.Text) Then
            ' Exit Sub here happens before the connection exists, so no Finally cleanup is needed.
            MsgBox("Current AR must be a number.")
            txbCurrentAR.Focus()
            Exit Sub
        Else
            ' CDbl throws InvalidCastException on non-numeric text, so such text is turned away
            ' above, before any connection is opened.
            CurrentAR = CDbl(txbCurrentAR.Text)
            ' Rewriting the box matters because the parameter bound further down reads
            ' txbCurrentAR.Text, so the row stores the formatted text rather than what the user
            ' typed.
            txbCurrentAR.Text = Format(CurrentAR, StringTable.Ⴃ(393197226))
        End If
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim d As Date = System.DateTime.Now
        Dim timeText As String = d.ToShortTimeString
        Dim dateText As String = Date.Now.ToShortDateString
        Dim extraText As String = LookupTables.Ⴃ(393197228)
        ' The connection depends on whatever LoginForm's shared boxes hold at call time, so the
        ' login form must have been filled before any method here runs.
        conn.ConnectionString = LookupTables6.Ⴃ(393197373) & App.Controls.LoginForm._lastServerBox.Text _
                                & LookupTables4.Ⴃ(393197375) & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.Ⴃ(393197374) & App.Controls.LoginForm._lastPasswordBox.Text _
                                & LookupTables4.Ⴃ(393197373)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = LookupTables7.Ⴃ(393196139)
            cmd.Prepare()
            ' Values are bound by name, so text from the boxes goes in as parameter data rather
            ' than being spliced into the statement.
            cmd.Parameters.Add(LookupTables2.jip(393196966), RecordKey)
            cmd.Parameters.Add(LookupTables4.Ⴃ(393195827), ScanState)
            cmd.Parameters.Add(LookupTables7.Ⴃ(393196138), DataContext.hcs)
            cmd.Parameters.Add(LookupTables.Ⴃ(393196260), firstValue)
            cmd.Parameters.Add(LookupTables6.Ⴃ(393196145), secondValue)
            cmd.Parameters.Add(Lexicon.Ⴃ(393195835), thirdValue)
            cmd.Parameters.Add(LookupTables7.Ⴃ(393196137), Me.txbCollectionManager.Text)
            cmd.Parameters.Add(StringTables.Ⴃ(1577520609), Me.InputBox05.Text)
            cmd.Parameters.Add(LookupTables3.Ⴃ(393196141), Me.txbCurrentAR.Text)
            cmd.Parameters.Add(LookupTables4.Ⴃ(393197176), Me.txbAccountBalance.Text)

            ' A MySqlException is reported and the method returns after Finally; other exception
            ' types are not caught here and propagate once Finally has closed the connection.
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(StringTable.Ⴃ(393197426) & myerror.Message)

        Finally
            ' Checking the state keeps Close from running when Open itself failed and the
            ' connection never opened.
            If (conn.State <> ConnectionState.Closed) Then
                conn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as SaveScanEntry, with the same AR check and reformatting, but binds SharedValue2
    ''' where SaveScanEntry binds ScanState and uses its own set of lookup strings.
    ''' </summary>
    Private Sub SaveManagerEntry()

        Dim firstValue As String = StringTable.Ⴃ(393196160)
        Dim secondValue As String = Lexicon.Ⴃ(393195834)
        Dim thirdValue As String = LookupTables4.Ⴃ(393195826)
        Dim CurrentAR As Double
        ' The trimmed text is compared with this method's own lookup string; matching text is
        ' replaced and the numeric check is skipped.
        If txbCurrentAR.Text.Trim = StringTables.Ⴃ(1577521140) Then
            txbCurrentAR.Text = LookupTables6.Ⴃ(393197354)
        ElseIf Not IsNumeric(txbCurrentAR.Text) Then
            MsgBox("Current AR must be a number.")
            txbCurrentAR.Focus()
            Exit Sub
        Else
            CurrentAR = CDbl(txbCurrentAR.Text)
            txbCurrentAR.Text = Format(CurrentAR, LookupTables5.Ⴃ(393197061))
        End If
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim d As Date = System.DateTime.Now
        Dim timeText As String = d.ToShortTimeString
        Dim dateText As String = Date.Now.ToShortDateString
        Dim extraText As String = LookupTables2.jip(393196819)

        conn.ConnectionString = LookupTables.Ⴃ(393197360) & App.Controls.LoginForm._lastServerBox.Text _
                                & LookupTables3.Ⴃ(393197366) & App.Controls.LoginForm._lastUserBox.Text & LookupTables3.Ⴃ(393197365) & App.Controls.LoginForm._lastPasswordBox.Text _
                                & LookupTables3.Ⴃ(393197364)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = Lexicon.Ⴃ(393195833)
            cmd.Prepare()
            cmd.Parameters.Add(StringTable.Ⴃ(393197022), RecordKey)
            cmd.Parameters.Add(LookupTables3.Ⴃ(393196140), SharedValue2)
            cmd.Parameters.Add(Lexicon.Ⴃ(393197161), DataContext.hcs)
            cmd.Parameters.Add(LookupTables2.jip(393196135), firstValue)
            cmd.Parameters.Add(LookupTables.Ⴃ(393196251), secondValue)
            cmd.Parameters.Add(LookupTables6.Ⴃ(393196144), thirdValue)
            cmd.Parameters.Add(Lexicon.Ⴃ(393195832), Me.txbCollectionManager.Text)
            cmd.Parameters.Add(LookupTables7.Ⴃ(393196818), Me.InputBox05.Text)
            cmd.Parameters.Add(StringTables.Ⴃ(1577519662), Me.txbCurrentAR.Text)
            cmd.Parameters.Add(LookupTables3.Ⴃ(393196971), Me.txbAccountBalance.Text)
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(LookupTables5.Ⴃ(393197373) & myerror.Message)

        Finally
            If (conn.State <> ConnectionState.Closed) Then
                conn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a contact row from the four name boxes and txbPhoneNumber2, plus a composed stamp
    ''' and the short date; unlike the other two save methods it checks no box before writing.
    ''' </summary>
    Private Sub SaveContactEntry()

        Dim firstValue As String = LookupTables5.Ⴃ(393196099)
        Dim secondValue As String = LookupTables6.Ⴃ(393196139)

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim timeText As String = System.DateTime.Now.ToShortTimeString
        ' Each part formats the current time with its own lookup format string; they are joined
        ' further down as part1, separator, part2, separator, part3, whatever order they are
        ' computed in.
        Dim part2 As String = Date.Now.ToString(LookupTables6.Ⴃ(393196138))
        Dim part3 As String = Date.Now.ToString(LookupTables.Ⴃ(393196248))
        Dim part1 As String = Date.Now.ToString(LookupTables2.jip(393196120))
        Dim dateText As String = Date.Now.ToShortDateString
        Dim separator As String = LookupTables6.Ⴃ(393197544)
        ' Declared as Object but holding the joined string, which is what gets bound as a
        ' parameter value.
        Dim stamp As Object = part1 + separator + part2 + separator + part3
        Dim extraText As String = LookupTables5.Ⴃ(393197062)

        conn.ConnectionString = LookupTables2.jip(393197313) & App.Controls.LoginForm._lastServerBox.Text _
                                & StringTables.Ⴃ(1577521130) & App.Controls.LoginForm._lastUserBox.Text & StringTables.Ⴃ(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text _
                                & StringTables.Ⴃ(1577521044)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = LookupTables3.Ⴃ(393196134)
            cmd.Prepare()
            cmd.Parameters.Add(LookupTables7.Ⴃ(393196819), RecordKey)
            cmd.Parameters.Add(LookupTables6.Ⴃ(393197023), Me.FilteredInputBox04.Text)
            cmd.Parameters.Add(LookupTables7.Ⴃ(393196601), Me.FilteredInputBox03.Text)
            cmd.Parameters.Add(LookupTables3.Ⴃ(393197011), Me.InputBox02.Text)
            cmd.Parameters.Add(LookupTables5.Ⴃ(393197020), Me.InputBox01.Text)
            cmd.Parameters.Add(LookupTables2.jip(393197017), Me.txbPhoneNumber2.Text)
            cmd.Parameters.Add(LookupTables6.Ⴃ(393196137), stamp)
            cmd.Parameters.Add(LookupTables5.Ⴃ(393196098), dateText)
            cmd.Parameters.Add(StringTable.Ⴃ(393196167), firstValue)
            cmd.Parameters.Add(LookupTables.Ⴃ(393196255), secondValue)
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(LookupTables7.Ⴃ(393197175) & myerror.Message)

        Finally
            If (conn.State <> ConnectionState.Closed) Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Counts matching rows for six combinations of form values, adds a weight for each count above
    ''' one, and runs the follow-up updates only when the weighted total reaches
    ''' StaffAssignmentLimit.
    ''' </summary>
    Private Sub CheckAssignmentTotals()

        Dim gymStaffCount As Integer
        Dim gymManagerCount As Integer
        Dim gynStaffCount As Integer
        Dim gynManagerCount As Integer
        Dim gyneStaffCount As Integer
        Dim gyneManagerCount As Integer

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim RevTotA As Integer = 0
        Const RevGym_StaffAssignment As Integer = 10
        Const RevGym_CollectionManager As Integer = 5
        Const RevGyn_StaffAssignment As Integer = 5
        Const RevGyn_CollectionManager As Integer = 25
        Const RevGym_GyneStaffAssignment As Integer = 5
        Const RevGynStaffAssignment As Integer = 15
        Const StaffAssignmentLimit As Integer = 20
        Dim quote As String = LookupTables6.Ⴃ(393197362)
        Dim staffQuery As String = StringTables.Ⴃ(1577519659)
        Dim staffPart2 As String = LookupTables5.Ⴃ(393196097)
        Dim staffPart3 As String = LookupTables.Ⴃ(393196254)
        Dim staffPart4 As String = LookupTables7.Ⴃ(393196140)
        ' Each box value passes through MySqlHelper.EscapeString, which escapes quote characters
        ' so the text cannot end the quoted literal early; each value is followed by the quote
        ' fragment before the next fragment continues the statement.
        staffQuery = staffQuery & MySqlHelper.EscapeString(Me.FilteredInputBox04.Text) & quote _
                     & staffPart2 & MySqlHelper.EscapeString(Me.FilteredInputBox03.Text) & quote _
                     & staffPart3 & MySqlHelper.EscapeString(Me.InputBox02.Text) & quote _
                     & staffPart4 & MySqlHelper.EscapeString(Me.InputBox01.Text) & quote
        Dim managerQuery As String = LookupTables5.Ⴃ(393196096)
        Dim managerPart2 As String = LookupTables.Ⴃ(393196253)
        Dim managerPart3 As String = LookupTables7.Ⴃ(393196131)
        managerQuery = managerQuery & MySqlHelper.EscapeString(Me.txbCollectionManager.Text) & quote _
                       & managerPart2 & MySqlHelper.EscapeString(Me.InputBox06.Text) & quote _
                       & managerPart3 & MySqlHelper.EscapeString(Me.InputBox05.Text) & quote
        Dim gynStaffQuery As String = LookupTables5.Ⴃ(393196103)
        gynStaffQuery = gynStaffQuery & MySqlHelper.EscapeString(Me.InputBox05.Text) & quote
        Dim gynManagerQuery As String = StringTable.Ⴃ(393196166)
        gynManagerQuery = gynManagerQuery & MySqlHelper.EscapeString(Me.txbGynManager.Text) & quote
        Dim gyneStaffQuery As String = LookupTables2.jip(393196127)
        ' If(SharedValue2, String.Empty) substitutes an empty string when SharedValue2 is Nothing,
        ' so EscapeString always gets a string.
        gyneStaffQuery = gyneStaffQuery & MySqlHelper.EscapeString(If(SharedValue2, String.Empty)) & quote
        Dim gyneManagerQuery As String = LookupTables4.Ⴃ(393195829)
        Dim gyneManagerPart2 As String = LookupTables2.jip(393196126)
        gyneManagerQuery = gyneManagerQuery & MySqlHelper.EscapeString(Me.InputBox05.Text) & quote _
                           & gyneManagerPart2 & MySqlHelper.EscapeString(Me.txbGyneManager.Text) & quote
        conn.ConnectionString = LookupTables.Ⴃ(393197360) & App.Controls.LoginForm._lastServerBox.Text _
                                & LookupTables3.Ⴃ(393197366) & App.Controls.LoginForm._lastUserBox.Text & LookupTables3.Ⴃ(393197365) & App.Controls.LoginForm._lastPasswordBox.Text _
                                & LookupTables3.Ⴃ(393197364)
        ' The inner Try catches query failures separately, so if one query throws, the counts not
        ' yet read stay at their default of 0 and the weighting below still runs on the counts
        ' already read.
        Try
            conn.Open()
            Try

                ' If any of these three trimmed boxes equals the lookup value, the query is
                ' skipped and the count is 0; Or evaluates every operand, which is harmless here
                ' because each is a plain comparison.
                If Me.FilteredInputBox04.Text.Trim = StringTable.Ⴃ(393197363) Or InputBox02.Text.Trim = StringTable.Ⴃ(393197363) Or InputBox01.Text.Trim = LookupTables5.Ⴃ(393197341) Then
                    gymStaffCount = 0
                Else
                    ' The same command object is reused for every query; only CommandText changes
                    ' between branches.
                    cmd.Connection = conn
                    cmd.CommandText = staffQuery
                    adapter.SelectCommand = cmd
                    ' CInt of a DBNull result raises InvalidCastException, which neither handler
                    ' catches, so it would leave the method after Finally closes the connection.
                    gymStaffCount = CInt(cmd.ExecuteScalar)
                End If
                If (Me.txbCollectionManager.Text.Trim = StringTable.Ⴃ(393197363) Or InputBox05.Text.Trim = StringTable.Ⴃ(393197363)) Then
                    gymManagerCount = 0
                Else
                    cmd.Connection = conn
                    cmd.CommandText = managerQuery
                    adapter.SelectCommand = cmd
                    gymManagerCount = CInt(cmd.ExecuteScalar)
                End If
                If Me.InputBox05.Text.Trim = LookupTables2.jip(393197357) Then
                    gynStaffCount = 0
                Else
                    cmd.Connection = conn
                    cmd.CommandText = gynStaffQuery
                    adapter.SelectCommand = cmd
                    gynStaffCount = CInt(cmd.ExecuteScalar)
                End If
                ' Either value skips the query; the second comparison uses the untrimmed text.
                If Me.txbGynManager.Text.Trim = LookupTables7.Ⴃ(393197369) Or txbGynManager.Text = StringTable.Ⴃ(393196165) Then
                    gynManagerCount = 0
                Else
                    cmd.Connection = conn
                    cmd.CommandText = gynManagerQuery
                    adapter.SelectCommand = cmd
                    gynManagerCount = CInt(cmd.ExecuteScalar)
                End If
                ' SharedValue2 is compared as it stands, without trimming.
                If SharedValue2 = LookupTables.Ⴃ(393196173) Then
                    gyneStaffCount = 0
                Else
                    cmd.Connection = conn
                    cmd.CommandText = gyneStaffQuery
                    adapter.SelectCommand = cmd
                    gyneStaffCount = CInt(cmd.ExecuteScalar)
                End If
                If Me.txbGyneManager.Text.Trim = StringTables.Ⴃ(1577521140) Then
                    gyneManagerCount = 0
                Else
                    cmd.Connection = conn
                    cmd.CommandText = gyneManagerQuery
                    adapter.SelectCommand = cmd
                    gyneManagerCount = CInt(cmd.ExecuteScalar)
                End If

            Catch myerror As MySqlException
                MsgBox(LookupTables4.Ⴃ(393197355) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            System.Windows.Forms.MessageBox.Show(LookupTables7.Ⴃ(393197361) & myerror.Message)
        Finally
            If (conn.State <> ConnectionState.Closed) Then
                conn.Close()
            End If
        End Try

        ' Only counts greater than one add weight, so a count of exactly 1 contributes nothing.
        ' Example: gymStaffCount 2 adds 10 and gynManagerCount 3 adds 25, a total of 35.
        If gymStaffCount > 1 Then RevTotA = RevTotA + RevGym_StaffAssignment
        If gymManagerCount > 1 Then RevTotA = RevTotA + RevGym_CollectionManager
        If gynStaffCount > 1 Then RevTotA = RevTotA + RevGyn_StaffAssignment
        If gynManagerCount > 1 Then RevTotA = RevTotA + RevGyn_CollectionManager
        If gyneStaffCount > 1 Then RevTotA = RevTotA + RevGym_GyneStaffAssignment
        If gyneManagerCount > 1 Then RevTotA = RevTotA + RevGynStaffAssignment
        ' With the total of 35, both updates run. Staff 2 with gym manager 2 gives 15, so nothing
        ' runs. Gyne staff plus gyne manager gives 5 + 15 = 20, which reaches the limit, yet
        ' neither update runs because only gymStaffCount and gynManagerCount gate them.
        If RevTotA >= StaffAssignmentLimit Then
            If gymStaffCount > 1 Then
                UpdateStaffAssignment()
            End If

            If gynManagerCount > 1 Then
                UpdateCollectionManager()
            End If

        End If
        gymStaffCount = 0
        gymManagerCount = 0
        gynStaffCount = 0
        gynManagerCount = 0
        gyneStaffCount = 0
        gyneManagerCount = 0
        RevTotA = 0
    End Sub

    ''' <summary>
    ''' Writes the concatenation of FilterBox and ReportBox, with no separator (for example "AB" and
    ''' "12" give "AB12"), against the value in txbGynManager; it is reached only from
    ''' CheckAssignmentTotals.
    ''' </summary>
    Private Sub UpdateCollectionManager()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim combinedText As String = Me.FilterBox.Text & Me.ReportBox.Text
        conn.ConnectionString = StringTable.Ⴃ(393197409) & App.Controls.LoginForm._lastServerBox.Text _
                                & LookupTables7.Ⴃ(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.Ⴃ(393197498) & App.Controls.LoginForm._lastPasswordBox.Text _
                                & LookupTables7.Ⴃ(393197497)

        cmd.Connection = conn
        cmd.CommandText = LookupTables.Ⴃ(393196252)
        ' Parameters are bound before Open and no Prepare is called, unlike the save methods; the
        ' statement still runs with them once the connection opens.
        cmd.Parameters.Add(StringTables.Ⴃ(1577519572), combinedText)
        cmd.Parameters.Add(LookupTables4.Ⴃ(393196810), Me.txbGynManager.Text)

        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox(LookupTables7.Ⴃ(393197175) & myerror.Message)
        Finally
            If (conn.State <> ConnectionState.Closed) Then
                conn.Close()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Writes the same FilterBox plus ReportBox text, keyed by the four name boxes that the staff
    ''' count query matched on; it is reached only from CheckAssignmentTotals when the staff count
    ''' is above one.
    ''' </summary>
    Private Sub UpdateStaffAssignment()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim combinedText As String = Me.FilterBox.Text & Me.ReportBox.Text
        conn.ConnectionString = LookupTables5.Ⴃ(393197375) & App.Controls.LoginForm._lastServerBox.Text _
                                & Lexicon.Ⴃ(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.Ⴃ(393197368) & App.Controls.LoginForm._lastPasswordBox.Text _
                                & Lexicon.Ⴃ(393197375)

        cmd.Connection = conn
        cmd.CommandText = LookupTables2.jip(393196125)
        cmd.Parameters.Add(LookupTables7.Ⴃ(393196130), combinedText)
        cmd.Parameters.Add(LookupTables3.Ⴃ(393196951), Me.FilteredInputBox04.Text)
        cmd.Parameters.Add(LookupTables5.Ⴃ(393196931), Me.FilteredInputBox03.Text)
        cmd.Parameters.Add(LookupTables2.jip(393197020), Me.InputBox02.Text)
        cmd.Parameters.Add(LookupTables6.Ⴃ(393197010), Me.InputBox01.Text)
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox(StringTable.Ⴃ(393197426) & myerror.Message)
        Finally
            If (conn.State <> ConnectionState.Closed) Then
                conn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a log row binding RecordKey, a fixed entry text, the current short time, date and
    ''' time joined by a separator, the date alone, and the text of DataContext.hcw.
    ''' </summary>
    Private Sub SaveLogEntry()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        Dim timeText As String = System.DateTime.Now.ToShortTimeString
        Dim dateText As String = Date.Now.ToShortDateString
        Dim separator As String = LookupTables3.Ⴃ(393197142)
        Dim entryText As String = StringTable.Ⴃ(393196164)
        Dim userText As String = DataContext.hcw.Text
        conn.ConnectionString = StringTable.Ⴃ(393197409) & App.Controls.LoginForm._lastServerBox.Text _
                                & LookupTables7.Ⴃ(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.Ⴃ(393197498) & App.Controls.LoginForm._lastPasswordBox.Text _
                                & LookupTables7.Ⴃ(393197497)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = StringTables.Ⴃ(1577520413)
            cmd.Prepare()
            cmd.Parameters.Add(Lexicon.Ⴃ(393196937), RecordKey)
            cmd.Parameters.Add(LookupTables.Ⴃ(393197390), entryText)
            ' This reads the clock again rather than reusing timeText, so this value and the
            ' joined date and time come from separate reads.
            cmd.Parameters.Add(LookupTables6.Ⴃ(393197395), System.DateTime.Now.ToShortTimeString)
            ' The joined value puts the date first, e.g. dateText, then the separator, then
            ' timeText.
            cmd.Parameters.Add(LookupTables6.Ⴃ(393197394), dateText + separator + timeText)
            cmd.Parameters.Add(LookupTables7.Ⴃ(393197478), dateText.ToString)
            cmd.Parameters.Add(LookupTables2.jip(393197497), userText)
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox(LookupTables6.Ⴃ(393197393) + myerror.Message)
        Finally
            If (conn.State <> ConnectionState.Closed) Then
                conn.Close()
            End If
        End Try
    End Sub

#End Region
#Region " Collection Manager "
    ''' <summary>
    ''' Runs when focus leaves ReportBox. Text equal to the lookup value passes untouched; any other
    ''' non-numeric text shows an error, returns focus and clears the box, so the update methods
    ''' never combine non-numeric report text that left the box this way.
    ''' </summary>
    Private Sub ValidateReportBox(sender As Object, e As EventArgs) Handles ReportBox.Leave
        ' An exact match with no trim; surrounding spaces send the text on to the numeric check.
        If Me.ReportBox.Text = LookupTables6.Ⴃ(393197354) Then
            Exit Sub
        End If
        If Not IsNumeric(Me.ReportBox.Text) Then
            System.Windows.Forms.MessageBox.Show(Lexicon.Ⴃ(393195836), LookupTables5.Ⴃ(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Focus is restored before Clear so the user is put back into the now-empty box to
            ' re-enter the value.
            Me.ReportBox.Focus()
            Me.ReportBox.Clear()
            Exit Sub
        End If
    End Sub
#End Region
End Class

End Namespace
