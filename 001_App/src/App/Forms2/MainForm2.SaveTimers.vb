' Runs the form's timed save cycle against a MySQL database and then clears the form for the next
' entry. Each timer handler stops its own timer first and starts the next one, so one cycle runs
' in a fixed order: PollTimer runs the save steps, DelayTimer writes a log entry, ClockTimer
' optionally runs YearlyClear, and AutoSaveTimer resets the fields. Each small guard method
' compares one form field with a lookup string and calls its insert only when they differ. The
' inserts share state: RecordKey (which LoadRecordCount can set), KeyBox, InputBox05, EntryBox7
' and DetailBox8, whose text each insert rewrites in place. Every insert opens its own connection,
' built from the last server, user and password values held on LoginForm, and closes it in
' Finally.
Imports MySql.Data.MySqlClient
Imports App.Lookup
Imports App.Controls
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Stops its timer, then shows the status label and calls SaveRecordToDatabase, so one Start
    ''' gives one save.
    ''' </summary>
    Private Sub OnRefreshTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        ' A WinForms timer keeps ticking until stopped, so stopping it first keeps the save from
        ' running again on the next interval.
        RefreshTimer.Stop()
        StatusLabel.Visible = True
        StatusLabel.Text = LookupTables2.GetText(393196130)
        SaveRecordToDatabase()
    End Sub

    ''' <summary>
    ''' Runs the save steps in a fixed order on the UI thread, then hands off to DelayTimer for the
    ''' log step.
    ''' </summary>
    Private Sub OnPollTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PollTimer.Tick
        ' Stopping first means this whole sequence runs once per PollTimer.Start.
        PollTimer.Stop()
        StatusLabel.Text = LookupTables.GetString(393196261)
        ValidateAndSaveFields()
        ' Each Save/Dispatch call below tests its own field, so each step decides on its own
        ' whether anything is written.
        SaveManagerEntryUnlessGeneric()
        SaveScanEntryUnlessMaintenance()
        ProcessStateMachineOne()
        SaveRecordFiveUnlessGeneric()
        RunSaveWhenReady()
        SaveSecondIfChanged()
        DispatchFirstStep()
        SaveThirdIfChanged()
        ' SaveFourthIfChanged, SaveFifthIfChanged and SaveSixthIfChanged run in this order, and
        ' each rewrites DetailBox8 in place, so a later insert parses the text an earlier one
        ' already formatted.
        SaveFourthIfChanged()
        SaveFifthIfChanged()
        SaveSixthIfChanged()
        ' Runs after the record inserts and uses the same RecordKey, so the log row shares the key
        ' those rows used.
        InsertTimestampLog()
        ' DelayTimer's tick is OnCheckpointTimerTick, which goes on to the logging and reset
        ' stages.
        DelayTimer.Start()
    End Sub

    ''' <summary>
    ''' Both branches end at AutoSaveTimer and therefore at OnFinishTimerTick. When YearlyCheck is
    ''' checked, the cycle first passes through OnClockTimerTick, which runs YearlyClear.
    ''' </summary>
    Private Sub OnCheckpointTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelayTimer.Tick
        DelayTimer.Stop()
        StatusLabel.Text = LookupTables2.GetText(393196129)
        ' SaveLogEntry runs before the branch, so it happens whether or not the yearly step
        ' follows.
        SaveLogEntry()
        If DataContext.YearlyCheck.Checked Then
            StatusLabel.Text = Lexicon.GetString(393196228)
            ' ClockTimer's handler calls YearlyClear and then starts AutoSaveTimer, so the reset
            ' still comes last.
            ClockTimer.Start()
        Else
            AutoSaveTimer.Start()
        End If
    End Sub

    Private Sub OnClockTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClockTimer.Tick
        ClockTimer.Stop()
        ' YearlyClear has to finish before AutoSaveTimer starts, so the form is only reset once
        ' the yearly step is done.
        YearlyClear()
        AutoSaveTimer.Start()
    End Sub

    Private Sub OnFinishTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoSaveTimer.Tick
        AutoSaveTimer.Stop()
        ' The fields are cleared before the panels reappear, so the user gets an emptied form
        ' back.
        ResetFormWhenEmpty()
        FirstPanel.Visible = True
        SecondPanel.Visible = True
        ' Hiding the label and resetting its text returns the status display to its idle state for
        ' the next cycle.
        StatusLabel.Visible = False
        StatusLabel.Text = LookupTables3.GetString(393197369)
        QueryBox.Text = LookupTables2.GetText(393197357)
    End Sub

    ''' <summary>
    ''' Clears the entry fields between records, with two exceptions: a report counter that can
    ''' carry over, and two boxes tied to RadioButton2.
    ''' </summary>
    Private Sub ResetFormWhenEmpty()
        ' When the session status matches and ReportBox does not equal the compared lookup value,
        ' the counter is kept and incremented. Otherwise FilterBox and ReportBox are both emptied.
        If DataContext.SessionStatus = StringTable.GetString(393197437) And ReportBox.Text <> LookupTables7.GetString(393197369) Then
            ' ReportBox must hold integer text here. For example, "4" becomes 4 and is written
            ' back as "5".
            Dim reportCount As Integer = CInt(ReportBox.Text)
            reportCount = reportCount + 1
            ReportBox.Text = reportCount.ToString()
        Else
            FilterBox.Clear()
            ReportBox.Clear()
        End If
        ' Every box from here on is cleared whichever branch ran above.
        DetailBox6.Clear()
        KeyBox.Clear()
        InputBox06.Clear()
        InputBox05.Clear()
        FullNameBox.Clear()
        FilteredInputBox04.Clear()
        FilteredInputBox03.Clear()
        InputBox02.Clear()
        InputBox01.Clear()
        EntryBox10.Clear()
        ThirdTextBox.Clear()
        SecondTextBox.Clear()
        FirstTextBox.Clear()
        SixthTextBox.Clear()
        FifthTextBox.Clear()
        FourthTextBox.Clear()
        TwelfthTextBox.Clear()
        EleventhTextBox.Clear()
        TenthTextBox.Clear()
        NinthTextBox.Clear()
        EighthTextBox.Clear()
        SeventhTextBox.Clear()
        ThirteenthTextBox.Clear()
        EntryBox9.Clear()
        EntryBox8.Clear()
        ' DetailBox3 keeps its value while RadioButton2 is checked, so that value carries into the
        ' next record.
        If Not RadioButton2.Checked Then
            DetailBox3.Clear()
        End If
        EntryBox6.Clear()
        EntryBox5.Clear()
        EntryBox4.Clear()
        EntryBox3.Clear()
        EntryBox2.Clear()
        ' EntryBox1 follows the same RadioButton2 rule as DetailBox3.
        If Not RadioButton2.Checked Then
            EntryBox1.Clear()
        End If
        DetailBox10.Clear()
        DetailBox9.Clear()
        DetailBox8.Clear()
        DetailBox7.Clear()
        InputBox18.Clear()
        InputBox17.Clear()
        InputBox16.Clear()
        InputBox15.Clear()
        InputBox14.Clear()
        InputBox13.Clear()
        InputBox12.Clear()
        InputBox11.Clear()
        InputBox10.Clear()
        InputBox9.Clear()
        InputBox8.Clear()
        InputBox7.Clear()
        InputBox6.Clear()
        InputBox5.Clear()
        InputBox4.Clear()
        InputBox3.Clear()
        InputBox2.Clear()
        SignatureBox.Clear()
        FieldBox9.Clear()
        FieldBox8.Clear()
        FieldBox7.Clear()
        FieldBox6.Clear()
        FieldBox5.Clear()
        FieldBox4.Clear()
        FieldBox3.Clear()
        FieldBox2.Clear()
        FieldBox1.Clear()
        ValueBox10.Clear()
        ValueBox9.Clear()
        ValueBox8.Clear()
        CountryBox.Clear()
        ZipBox.Clear()
        CityBox.Clear()
        AddressBox.Clear()
        EmailBox.Clear()
        PhoneBox.Clear()
        OwnerBox.Clear()
        NotesBox.Clear()
        SubjectBox.Clear()
        TitleBox.Clear()
        SearchBox.Clear()
        InputBox37.Clear()
        InputBox36.Clear()
        InputBox35.Clear()
        InputBox34.Clear()
        InputBox33.Clear()
        InputBox32.Clear()
        InputBox31.Clear()
        InputBox30.Clear()
        InputBox29.Clear()
        InputBox28.Clear()
        InputBox27.Clear()
        InputBox26.Clear()
        InputBox25.Clear()
        InputBox24.Clear()
        InputBox23.Clear()
        InputBox22.Clear()
        InputBox21.Clear()
        InputBox20.Clear()
        InputBox19.Clear()
        DetailBox5.Clear()
        InputBox202.Clear()
        InputBox192.Clear()
        InputBox182.Clear()
        InputBox172.Clear()
        InputBox162.Clear()
        InputBox152.Clear()
        InputBox142.Clear()
        InputBox132.Clear()
        DetailBox2.Clear()
        DetailBox1.Clear()
        ItemBox10.Clear()
        ItemBox7.Clear()
        ItemBox6.Clear()
        ItemBox5.Clear()
        InputBox122.Clear()
        InputBox112.Clear()
        InputBox102.Clear()
        InputBox09.Clear()
        InputBox08.Clear()
        InputBox07.Clear()
        DetailBox4.Clear()
        InputBox352.Clear()
        InputBox342.Clear()
        InputBox332.Clear()
        ExtraBox1.Clear()
        ExtraBox2.Clear()
        ExtraBox3.Clear()
        InputBox372.Clear()
        InputBox362.Clear()
        codebtor2SocialSecurityNumberBox.Clear()
        codebtor2FirstNameBox.Clear()
        codebtor2MiddleNameBox.Clear()
        codebtor2LastNameBox.Clear()
        codebtor2AddressBox.Clear()
        codebtor2Address2Box.Clear()
        codebtor2CityBox.Clear()
        codebtor2StateBox.Clear()
        codebtor2ZipBox.Clear()
        NineteenthTextBox.Clear()
        EighteenthTextBox.Clear()
        SeventeenthTextBox.Clear()
        SixteenthTextBox.Clear()
        FifteenthTextBox.Clear()
        FourteenthTextBox.Clear()
        AliasBox.Clear()
        ReferenceBox.Clear()
        TagBox.Clear()
        MemoBox.Clear()
        NameBox.Clear()
        SearchHintBox.Clear()
        InputBox322.Clear()
        InputBox312.Clear()
        InputBox302.Clear()
        InputBox292.Clear()
        InputBox282.Clear()
        InputBox272.Clear()
        InputBox262.Clear()
        InputBox252.Clear()
        InputBox242.Clear()
        ItemBox1.Clear()
        TwentyFirstTextBox.Clear()
        TwentiethTextBox.Clear()
        ItemBox2.Clear()
        InputBox232.Clear()
        InputBox222.Clear()
        InputBox212.Clear()
        ValueBox1.Clear()
        TotalBox10.Clear()
        TotalBox9.Clear()
        TotalBox8.Clear()
        TotalBox7.Clear()
        TotalBox6.Clear()
        TotalBox5.Clear()
        TotalBox4.Clear()
        TotalBox3.Clear()
        TotalBox2.Clear()
        TotalBox1.Clear()
        ValueBox7.Clear()
        ValueBox6.Clear()
        ValueBox5.Clear()
        ValueBox4.Clear()
        ValueBox3.Clear()
        ValueBox2.Clear()
    End Sub

    ''' <summary>
    ''' Runs one scalar query and stores its result as text in RecordKey, which the inserts send as
    ''' their key parameter.
    ''' </summary>
    Private Sub LoadRecordCount()
        ' Assigning Nothing to a UInt32 gives 0. If either catch below runs, count stays 0 and
        ' RecordKey becomes "0".
        Dim count As UInt32 = Nothing

        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        Dim Sqlquery As String
        Sqlquery = StringTables.GetString(1577520178)
        ' Built the same way in every method here: lookup fragments joined with the server, user
        ' and password text last entered on LoginForm.
        connection.ConnectionString = LookupTables5.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)
        Try
            connection.Open()
            ' The inner Try reports errors from the query. The outer Try reports errors from
            ' opening the connection.
            Try
                command.Connection = connection
                command.CommandText = Sqlquery
                myAdapter.SelectCommand = command
                ' DirectCast does not convert, so the scalar has to come back as a boxed UInt32
                ' for this cast to work.
                count = DirectCast(command.ExecuteScalar(), UInt32)
            Catch myerror As MySqlException
                MsgBox(LookupTables4.GetString(393197355) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables7.GetString(393197361) & myerror.Message)
        Finally
            ' Finally closes only a connection that is not already Closed, and it runs whether the
            ' query succeeded or failed.
            If connection.State = ConnectionState.Closed Then
            Else
                connection.Close()
            End If
        End Try

        ' The value is written even after a failure, so RecordKey always gets some value from this
        ' call.
        RecordKey = count.ToString
    End Sub

    ''' <summary>
    ''' FifthCategory decides whether the secondary insert runs. A value equal to the lookup string
    ''' means nothing is written.
    ''' </summary>
    Private Sub SaveFifthIfChanged()
        If FifthCategory <> LookupTables4.GetString(393196260) Then
            InsertSecondaryRecord()
        End If
    End Sub

    ''' <summary>
    ''' SharedValue12 gates InsertMainRecord the same way FifthCategory gates the secondary insert.
    ''' </summary>
    Private Sub SaveSixthIfChanged()
        If SharedValue12 <> LookupTables3.GetString(393196142) Then
            InsertMainRecord()
        End If
    End Sub

    ''' <summary>
    ''' Normalizes DetailBox8, then inserts one row with ten parameters. A DetailBox8 value that
    ''' fails to parse skips the database step entirely.
    ''' </summary>
    Private Sub InsertMainRecord()
        Dim firstValue As String = LookupTables2.GetText(393196128)
        Dim secondValue As String = LookupTables7.GetString(393196148)
        Dim thirdValue As String = LookupTables5.GetString(393196104)
        Dim amount As Double
        ' When the trimmed text equals the compared lookup value, the box is set to another lookup
        ' value with no parsing.
        If DetailBox8.Text.Trim() = LookupTables3.GetString(393197369) Then
            DetailBox8.Text = Lexicon.GetString(393197374)
        Else
            ' CDbl follows the current culture and throws on non-numeric text. That is caught here
            ' before any connection is opened, and this insert is then skipped.
            Try
                amount = CDbl(DetailBox8.Text)
            Catch myerror As InvalidCastException
                MsgBox(StringTable.GetString(393197426) & myerror.Message)
                Exit Sub
            End Try
            ' The formatted number replaces the text in the box, so the value sent below and any
            ' later reader see the reformatted form.
            DetailBox8.Text = Format(amount, StringTable.GetString(393197226))
        End If
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        ' Each insert opens its own connection, so a failure here does not affect the other save
        ' steps in the poll sequence.
        connection.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = LookupTables7.GetString(393196139)
            command.Prepare()
            ' The parameters are RecordKey, the category field, the session code, three fixed
            ' lookup values, and four form boxes. Names and order come from lookup strings that
            ' have to match the command text.
            command.Parameters.Add(LookupTables2.GetText(393196966), RecordKey)
            command.Parameters.Add(LookupTables4.GetString(393195827), SharedValue12)
            command.Parameters.Add(LookupTables7.GetString(393196138), DataContext.SessionCode)
            command.Parameters.Add(LookupTables.GetString(393196260), firstValue)
            command.Parameters.Add(LookupTables6.GetString(393196145), secondValue)
            command.Parameters.Add(Lexicon.GetString(393195835), thirdValue)
            command.Parameters.Add(LookupTables7.GetString(393196137), KeyBox.Text)
            command.Parameters.Add(StringTables.GetString(1577520609), InputBox05.Text)
            command.Parameters.Add(LookupTables3.GetString(393196141), DetailBox8.Text)
            command.Parameters.Add(LookupTables4.GetString(393197176), EntryBox7.Text)
            ' The affected-row count is ignored. Success is assumed unless a MySqlException is
            ' raised.
            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox(StringTable.GetString(393197426) & myerror.Message)
        Finally
            If connection.State = ConnectionState.Closed Then
            Else
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same structure as InsertMainRecord, but it sends FifthCategory as the category, uses its own
    ''' fixed values, and uses its own command and parameter lookups.
    ''' </summary>
    Private Sub InsertSecondaryRecord()
        Dim firstValue As String = StringTable.GetString(393196172)
        Dim secondValue As String = Lexicon.GetString(393195834)
        Dim thirdValue As String = LookupTables4.GetString(393195826)
        Dim amount As Double
        If DetailBox8.Text.Trim() = StringTables.GetString(1577521140) Then
            DetailBox8.Text = LookupTables6.GetString(393197354)
        Else
            Try
                ' As in InsertMainRecord, a CDbl failure shows a message and exits before any
                ' connection is created.
                amount = CDbl(DetailBox8.Text)
            Catch myerror As InvalidCastException
                MsgBox(LookupTables5.GetString(393197373) & myerror.Message)
                Exit Sub
            End Try
            ' DetailBox8 is overwritten here too, so SaveSixthIfChanged, which runs next, sees
            ' this formatted text.
            DetailBox8.Text = Format(amount, LookupTables5.GetString(393197061))
        End If
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        connection.ConnectionString = LookupTables.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables3.GetString(393197366) & App.Controls.LoginForm._lastUserBox.Text & LookupTables3.GetString(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = Lexicon.GetString(393195833)
            command.Prepare()
            command.Parameters.Add(StringTable.GetString(393197022), RecordKey)
            ' FifthCategory is sent as the category parameter; the guard above has already checked
            ' it against its lookup string.
            command.Parameters.Add(LookupTables3.GetString(393196140), FifthCategory)
            command.Parameters.Add(Lexicon.GetString(393197161), DataContext.SessionCode)
            command.Parameters.Add(LookupTables2.GetText(393196135), firstValue)
            command.Parameters.Add(LookupTables.GetString(393196251), secondValue)
            command.Parameters.Add(LookupTables6.GetString(393196144), thirdValue)
            command.Parameters.Add(Lexicon.GetString(393195832), KeyBox.Text)
            command.Parameters.Add(LookupTables7.GetString(393196818), InputBox05.Text)
            command.Parameters.Add(StringTables.GetString(1577519662), DetailBox8.Text)
            command.Parameters.Add(LookupTables3.GetString(393196971), EntryBox7.Text)
            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox(LookupTables5.GetString(393197373) & myerror.Message)
        Finally
            If connection.State = ConnectionState.Closed Then
            Else
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes one log row for the cycle, keyed by RecordKey, with an action value, a status value
    ''' and time stamps.
    ''' </summary>
    Private Sub InsertTimestampLog()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        ' Short time and date strings follow the current culture's patterns, so the stored text
        ' depends on the machine's regional settings.
        Dim timeText As String = DateTime.Now.ToShortTimeString()
        Dim dateText As String = DateTime.Now.ToShortDateString()
        Dim separator As String = LookupTables2.GetText(393196819)
        Dim actionText As String = Lexicon.GetString(393196831)
        Dim statusText As String = LookupTables3.GetString(393196131)
        connection.ConnectionString = LookupTables5.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = LookupTables7.GetString(393196568)
            command.Prepare()
            command.Parameters.Add(LookupTables6.GetString(393196971), RecordKey)
            command.Parameters.Add(LookupTables2.GetText(393196936), actionText)
            command.Parameters.Add(LookupTables.GetString(393196942), DateTime.Now.ToShortTimeString())
            ' Joins date, separator and time into one value. For example, a date text D and time
            ' text T are stored as D, then the separator, then T.
            command.Parameters.Add(LookupTables.GetString(393196939), dateText & separator & timeText)
            command.Parameters.Add(Lexicon.GetString(393196938), dateText.ToString())
            command.Parameters.Add(StringTable.GetString(393196938), statusText)
            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox(LookupTables.GetString(393197384) & myerror.Message)
        Finally
            If connection.State = ConnectionState.Closed Then
            Else
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' FourthCategory gates InsertFourthRecord, which runs first of the three inserts that reformat
    ''' DetailBox8.
    ''' </summary>
    Private Sub SaveFourthIfChanged()
        If FourthCategory <> LookupTables6.GetString(393196151) Then
            InsertFourthRecord()
        End If
    End Sub

    ''' <summary>
    ''' ReferenceCode gates SaveRecordOne using the same differs-from-lookup test.
    ''' </summary>
    Private Sub SaveThirdIfChanged()
        If ReferenceCode <> LookupTables.GetString(393196173) Then
            SaveRecordOne()
        End If
    End Sub

    ''' <summary>
    ''' FirstCategory gates SaveRecordTwo using the same differs-from-lookup test.
    ''' </summary>
    Private Sub DispatchFirstStep()
        If FirstCategory <> LookupTables2.GetText(393196134) Then
            SaveRecordTwo()
        End If
    End Sub

    ''' <summary>
    ''' NoteText gates SaveRecordThree using the same differs-from-lookup test.
    ''' </summary>
    Private Sub SaveSecondIfChanged()
        If NoteText <> StringTable.GetString(393196206) Then
            SaveRecordThree()
        End If
    End Sub

    ''' <summary>
    ''' Same structure as the other two inserts, with FourthCategory as the category parameter. Its
    ''' parse failure also ends the method before a connection is made.
    ''' </summary>
    Private Sub InsertFourthRecord()
        Dim firstValue As String = Lexicon.GetString(393195839)
        Dim secondValue As String = LookupTables4.GetString(393195826)
        Dim thirdValue As String = LookupTables.GetString(393196250)
        Dim amount As Double
        If DetailBox8.Text.Trim() = StringTable.GetString(393197363) Then
            DetailBox8.Text = LookupTables3.GetString(393197369)
        Else
            Try
                amount = CDbl(DetailBox8.Text)
            Catch myerror As InvalidCastException
                MsgBox(LookupTables6.GetString(393197393) & myerror.Message)
                Exit Sub
            End Try
            ' The first of the three reformatting passes over DetailBox8 in a poll cycle; the
            ' fifth and sixth inserts re-parse this result.
            DetailBox8.Text = Format(amount, LookupTables6.GetString(393197147))
        End If
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        connection.ConnectionString = StringTables.GetString(1577521052) & App.Controls.LoginForm._lastServerBox.Text & LookupTables2.GetText(393197433) & App.Controls.LoginForm._lastUserBox.Text & LookupTables2.GetText(393197432) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables2.GetText(393197439)
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = LookupTables4.GetString(393195825)
            command.Prepare()
            command.Parameters.Add(Lexicon.GetString(393197163), RecordKey)
            ' FourthCategory goes into the category position that the other two inserts fill with
            ' FifthCategory and SharedValue12.
            command.Parameters.Add(LookupTables2.GetText(393196133), FourthCategory)
            command.Parameters.Add(LookupTables4.GetString(393195824), DataContext.SessionCode)
            command.Parameters.Add(LookupTables7.GetString(393196136), firstValue)
            command.Parameters.Add(StringTables.GetString(1577519663), secondValue)
            command.Parameters.Add(LookupTables3.GetString(393196130), thirdValue)
            command.Parameters.Add(LookupTables4.GetString(393197011), KeyBox.Text)
            command.Parameters.Add(LookupTables5.GetString(393196111), InputBox05.Text)
            command.Parameters.Add(StringTable.GetString(393196163), DetailBox8.Text)
            command.Parameters.Add(LookupTables2.GetText(393196132), EntryBox7.Text)
            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            ' The same lookup message is used for both the parse failure and a database failure in
            ' this method.
            MsgBox(LookupTables6.GetString(393197393) & myerror.Message)
        Finally
            If connection.State = ConnectionState.Closed Then
            Else
                connection.Close()
            End If
        End Try
    End Sub

End Class
End Namespace
