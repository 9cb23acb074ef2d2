' Handlers on the main window's Details tab copy its boxes into shared fields, open modal screens
' and write a log row to MySQL. Most button handlers first set StatusText from ZipTextBox and
' point shared TextBox fields at this window's controls, then call ShowDialog; code after
' ShowDialog runs only once the screen closes, so every assignment must come before it. Button27
' starts ProcessTimer, whose tick can end in LogEntryToDatabase. StartupTimer's tick can start
' GetTimer3, whose tick runs ApplyScheduleRules once. The LoginForm boxes supply the database
' server, user and password.
Imports MySql.Data.MySqlClient

Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Overwrites FieldValue1 to FieldValue33 with the trimmed text of 33 boxes, using the same
    ''' box-to-field mapping as CaptureFormValues. Trim removes only leading and trailing
    ''' whitespace, so "  Smith " is stored as "Smith" and a box holding only spaces is stored as an
    ''' empty string.
    ''' </summary>
    Private Sub SaveFormValues(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        'Apply Details
        FieldValue1 = SourceBox.Text.Trim
        FieldValue2 = CountryTextBox.Text.Trim
        FieldValue3 = ModeBox.Text.Trim
        FieldValue4 = NotesTextBox.Text.Trim

        ' This group of assignments continues the numbering from the group above; FieldValue5
        ' onward follow one fixed box order that CaptureFormValues repeats line for line.
        FieldValue5 = TextSlot04.Text.Trim
        FieldValue6 = ValueBox.Text.Trim
        FieldValue7 = TextSlot09.Text.Trim
        FieldValue8 = PasswordBox.Text.Trim
        FieldValue9 = PhoneBox2.Text.Trim
        FieldValue10 = CityTextBox.Text.Trim
        FieldValue11 = StatusInput.Text.Trim
        FieldValue12 = ErrorInput.Text.Trim
        FieldValue13 = TextSlot02.Text.Trim
        FieldValue14 = TextSlot05.Text.Trim
        FieldValue15 = TextSlot07.Text.Trim
        FieldValue16 = NameBox2.Text.Trim
        FieldValue17 = SearchTextBox.Text.Trim
        FieldValue18 = NotesBox.Text.Trim
        FieldValue19 = AddressBox3.Text.Trim
        FieldValue20 = RemarksTextBox.Text.Trim
        FieldValue21 = CodeTextBox.Text.Trim
        FieldValue22 = FilterBox.Text.Trim
        FieldValue23 = EmailBox3.Text.Trim
        FieldValue24 = DetailBox.Text.Trim
        FieldValue25 = TextSlot03.Text.Trim
        FieldValue26 = TextSlot06.Text.Trim
        FieldValue27 = TextSlot08.Text.Trim
        FieldValue28 = EmailTextBox.Text.Trim
        FieldValue29 = PhoneTextBox.Text.Trim
        FieldValue30 = SearchBox.Text.Trim
        FieldValue31 = AddressTextBox.Text.Trim
        FieldValue32 = TextSlot10.Text.Trim
        FieldValue33 = TextSlot11.Text.Trim
    End Sub

    ''' <summary>
    ''' Sets StatusText, ActiveBox and SelectedBox before the TimeClockForm opens. ShowInTaskbar
    ''' False keeps the modal screen off the taskbar.
    ''' </summary>
    Private Sub OpenSelectionDialog() Handles Button34.Click
        StatusText = ZipTextBox.Text
        ActiveBox = EntryBox
        SelectedBox = FilterBox2
        Dim timeClock As New AttorneyDialer.TimeClockForm
        timeClock.ShowInTaskbar = False
        timeClock.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs whenever focus leaves EntryBox. The screen opens only if the raw text differs from the
    ''' decoded value and the trimmed text is longer than two characters: "  ab " trims to "ab"
    ''' (length 2) and opens nothing, while "abc" opens it. ActiveText receives the untrimmed text.
    ''' </summary>
    Private Sub ValidateAndOpenDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryBox.Leave

        If EntryBox.Text <> App.Text.LookupTables3.DecodeString(41961797) Then
            Dim entryText As String
            entryText = EntryBox.Text.Trim
            If Len(entryText) > 2 Then
                ActiveBox = EntryBox

                ActiveText = EntryBox.Text

                Dim blinkingForm As New AttorneyDialer.BlinkingMessageForm
                blinkingForm.ShowInTaskbar = False
                blinkingForm.ShowDialog()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Each click starts ProcessTimer. Its tick handler stops the timer first, so one click yields
    ''' at most one log attempt.
    ''' </summary>
    Private Sub StartTimerClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click

        ProcessTimer.Start()

    End Sub

    'Logs the Details to the Log Table
    Private Sub LogEntryToDatabase()

        ' Builds a connection string from the server, user and password boxes on LoginForm. It
        ' then adds six parameters (zip, user, time, date plus separator plus time, date, and a
        ' table string) and runs one non-query. Date and time strings use the current culture's
        ' short formats. logTime and logDate are captured once at entry, but the third parameter
        ' reads the clock again.
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim dataAdapter As New MySqlDataAdapter
        Dim logTime As String = System.DateTime.Now.ToShortTimeString
        Dim logDate As String = System.DateTime.Now.ToShortDateString
        Dim separator As String = App.Text.LookupTables2.Decode(41961835)
        connection.ConnectionString = App.Text.StringTable.Decode(41961814) + LoginForm.SavedServerBox.Text + App.Text.StringDecryptor.DecryptString(41961807) + LoginForm.SavedUsernameBox.Text + App.Text.StringDecryptor.DecryptString(41961800) + LoginForm.SavedPasswordBox.Text + App.Text.StringDecryptor.DecryptString(41961801)
        command.Connection = connection
        ' The user name is uppercased between two decoded pieces, so "jdoe" becomes "JDOE" inside
        ' this string.
        Dim tableUpdate As String = App.Text.StringDecoder3.DecodeString(41962322) & LoginForm.SavedUsernameBox.Text.ToUpper & App.Text.StringDecoder3.DecodeString(41962323)
        Try
            connection.Open()
            command.CommandText = App.Text.LookupTables.Decode(41961755)
            command.Prepare()

            command.Parameters.Add(App.Text.StringDecryptor2.GetString(41961772), ZipTextBox.Text)
            command.Parameters.Add(App.Text.LookupTables.Decode(41961736), LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add(App.Text.LookupTables3.DecodeString(41961765), System.DateTime.Now.ToShortTimeString)
            ' Joins the captured date and time with the decoded separator, so both halves come
            ' from the same moment.
            command.Parameters.Add(App.Text.LookupTables3.DecodeString(41961766), logDate + separator + logTime)
            command.Parameters.Add(App.Text.StringDecoder.GetString(41961735), logDate.ToString)
            command.Parameters.Add(App.Text.StringDecryptor.DecryptString(41961730), tableUpdate)
            command.ExecuteNonQuery()

        Catch ex As MySqlException
            ' Only MySqlException is caught and shown. Any other exception leaves the method after
            ' the Finally block runs.
            MsgBox(App.Text.LookupTables3.DecodeString(41961807) & ex.Message)
        Finally
            ' Closes the connection even when Open or ExecuteNonQuery failed. The state check
            ' avoids closing a connection that never opened.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' The timer is stopped before anything else, so each Start gives one tick. Logging is skipped
    ''' if either shared string equals its decoded value, or if UserBox holds the logged-in user
    ''' name.
    ''' </summary>
    Private Sub ProcessTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcessTimer.Tick
        ProcessTimer.Stop()
        If SharedString62 = App.Text.StringDecoder.GetString(41962334) Then Exit Sub
        If SharedString63 = App.Text.LookupTables4.Decode(41961791) Then Exit Sub
        If UserBox.Text = LoginForm.SavedUsernameBox.Text Then Exit Sub
        LogEntryToDatabase()
    End Sub

    ''' <summary>
    ''' Copies the same 33 boxes into the same FieldValue fields, in the same order, as
    ''' SaveFormValues, but is wired to Button26.
    ''' </summary>
    Private Sub CaptureFormValues(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click

        'Apply Details
        FieldValue1 = SourceBox.Text.Trim
        FieldValue2 = CountryTextBox.Text.Trim
        FieldValue3 = ModeBox.Text.Trim
        FieldValue4 = NotesTextBox.Text.Trim

        FieldValue5 = TextSlot04.Text.Trim
        FieldValue6 = ValueBox.Text.Trim
        FieldValue7 = TextSlot09.Text.Trim
        FieldValue8 = PasswordBox.Text.Trim
        FieldValue9 = PhoneBox2.Text.Trim
        FieldValue10 = CityTextBox.Text.Trim
        FieldValue11 = StatusInput.Text.Trim
        FieldValue12 = ErrorInput.Text.Trim
        FieldValue13 = TextSlot02.Text.Trim
        FieldValue14 = TextSlot05.Text.Trim
        FieldValue15 = TextSlot07.Text.Trim
        FieldValue16 = NameBox2.Text.Trim
        FieldValue17 = SearchTextBox.Text.Trim
        FieldValue18 = NotesBox.Text.Trim
        FieldValue19 = AddressBox3.Text.Trim
        FieldValue20 = RemarksTextBox.Text.Trim
        FieldValue21 = CodeTextBox.Text.Trim
        FieldValue22 = FilterBox.Text.Trim
        FieldValue23 = EmailBox3.Text.Trim
        FieldValue24 = DetailBox.Text.Trim
        FieldValue25 = TextSlot03.Text.Trim
        FieldValue26 = TextSlot06.Text.Trim
        FieldValue27 = TextSlot08.Text.Trim
        FieldValue28 = EmailTextBox.Text.Trim
        FieldValue29 = PhoneTextBox.Text.Trim
        FieldValue30 = SearchBox.Text.Trim
        FieldValue31 = AddressTextBox.Text.Trim
        FieldValue32 = TextSlot10.Text.Trim
        FieldValue33 = TextSlot11.Text.Trim
    End Sub

    Private Sub OpenSecondaryForm() Handles Button35.Click
        ' The AssignmentForm opens only when ModeText differs from the decoded value. Otherwise an
        ' information box is shown and no shared fields are changed.
        If ModeText <> App.Text.LookupTables2.Decode(41961619) Then
            ContextBox = SearchInput
            EleventhBox = FilterInput
            Dim assignment As New AssignmentForm
            assignment.ShowInTaskbar = False
            assignment.ShowDialog()

        Else
            MessageBox.Show(App.Text.StringDecoder2.GetString(41962324), App.Text.LookupTables4.Decode(41961627), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' ActiveFormName is set before the login screen opens so that the screen can read it while it
    ''' is shown.
    ''' </summary>
    Private Sub OpenReportForm2() Handles Button36.Click
        ActiveFormName = App.Text.StringDecryptor2.GetString(41961624)
        Dim login As New App.Forms.LoginForm
        login.ShowInTaskbar = False
        login.ShowDialog()

    End Sub

    ''' <summary>
    ''' StartupTimer is not stopped here, so this check repeats on every interval. GetTimer3 is
    ''' started only when SharedString49 matches and PasswordBox does not.
    ''' </summary>
    Private Sub CheckStatusTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartupTimer.Tick

        If SharedString49 <> App.Text.LookupTables4.Decode(41961791) Then Exit Sub
        If PasswordBox.Text = App.Text.LookupTables2.Decode(41961798) Then Exit Sub
        GetTimer3.Start()
    End Sub

    ''' <summary>
    ''' Stopping GetTimer3 first means ApplyScheduleRules runs once per Start rather than on every
    ''' interval.
    ''' </summary>
    Private Sub StopAndApplyScheduleRules(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetTimer3.Tick

        GetTimer3.Stop()
        ApplyScheduleRules()
    End Sub

    ' The entries of the screens that nothing else opens (created with the boxes they write back
    ' into at the end of the Details tab). Like the handlers above, each points the shared fields its
    ' screen reads at this window's boxes before the modal screen opens.
    Friend WithEvents CoBorrowerButton As System.Windows.Forms.Button
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these buttons. Assigning a
    ''' different Button to one of these fields moves its Click handler to that button.
    ''' </summary>
    Friend WithEvents CustomerMessageButton As System.Windows.Forms.Button
    Friend WithEvents AddContactButton As System.Windows.Forms.Button
    Friend WithEvents AttorneyContactButton As System.Windows.Forms.Button
    Friend WithEvents AttorneyLetterButton As System.Windows.Forms.Button
    Friend WithEvents EmploymentButton As System.Windows.Forms.Button
    Friend WithEvents AssignedCommentsButton As System.Windows.Forms.Button
    Friend WithEvents FirstLettersButton As System.Windows.Forms.Button

    ' The account boxes the co-debtor and letters windows read, pointed as the main window's other handlers point them.
    Private Sub PointAccountBoxes()
        CodeBox = TextSlot01
        CountryBox = CountryTextBox
        RegionBox = SeventhBox
        CityBox = ModeBox
        QuantityBox = NotesTextBox
        DateBox = SourceBox
        AddressBox2 = TextSlot06
        SharedTextBox28 = TextSlot08
        SharedTextBox29 = EmailTextBox
        SharedTextBox30 = QueryBox
        SharedTextBox31 = EmailBox3
        SharedTextBox32 = PhoneTextBox
        SharedTextBox33 = ReferenceBox
        SharedTextBox34 = SearchBox
        SharedTextBox35 = NameTextBox
        SharedTextBox36 = CodeBox2
        SharedTextBox37 = SecondInput
    End Sub

    ''' <summary>
    ''' NameBox is set after PointAccountBoxes, since that helper does not assign it.
    ''' </summary>
    Private Sub OpenCoBorrowerForm() Handles CoBorrowerButton.Click
        StatusText = ZipTextBox.Text
        ContextBox = SearchInput
        PointAccountBoxes()
        NameBox = FirstInput
        Dim coBorrower As New App.Placeholder.CoBorrowerForm
        coBorrower.ShowInTaskbar = False
        coBorrower.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only StatusText and two of the account boxes are pointed before this message screen opens.
    ''' </summary>
    Private Sub OpenCustomerMessage() Handles CustomerMessageButton.Click
        StatusText = ZipTextBox.Text
        CountryBox = CountryTextBox
        QuantityBox = NotesTextBox
        Dim message As New App.Records.CUSTOMERMESSAGE
        message.ShowInTaskbar = False
        message.ShowDialog()
    End Sub

    ''' <summary>
    ''' StatusText is the only shared value set before this screen opens.
    ''' </summary>
    Private Sub OpenAddContactForm() Handles AddContactButton.Click
        StatusText = ZipTextBox.Text
        Dim addContact As New AppForms.ADDContactForm
        addContact.ShowInTaskbar = False
        addContact.ShowDialog()
    End Sub

    Private Sub OpenAttorneyContactForm() Handles AttorneyContactButton.Click
        StatusText = ZipTextBox.Text
        ' SharedTextBox56 is pointed at ATTORNEYLETTERSBOX here and again in OpenFirstLetters, so
        ' both screens reach the same box.
        SharedTextBox47 = ATTORNEYNAMEBOX
        SharedTextBox56 = ATTORNEYLETTERSBOX
        Dim attorneyContact As New AttorneyDialer.AttorneyContactForm
        attorneyContact.ShowInTaskbar = False
        attorneyContact.ShowDialog()
    End Sub

    Private Sub OpenAttorneyLetterForm() Handles AttorneyLetterButton.Click
        StatusText = ZipTextBox.Text
        ' Points five shared fields at the bankruptcy boxes (docket, filed date, court, type,
        ' verification status) before the letter screen opens.
        SharedTextBox57 = DOCKETNUMBERBOX
        SharedTextBox58 = DATEFILEDBOX
        SharedTextBox59 = COURTFILEDBOX
        SharedTextBox60 = BANKRUPTCYTYPEBOX
        SharedTextBox61 = BKVERIFICATIONSTATUSBOX
        ContextBox = SearchInput
        Dim attorneyLetter As New CodeEntry.AttorneyLetterForm
        attorneyLetter.ShowInTaskbar = False
        attorneyLetter.ShowDialog()
    End Sub

    Private Sub OpenEmploymentForm() Handles EmploymentButton.Click
        StatusText = ZipTextBox.Text
        ' Points the employment, employer address and spouse boxes, plus both work-phone boxes, at
        ' the shared fields.
        SharedTextBox42 = OCCUPATIONBOX
        SharedTextBox43 = EMPLOYERADDRESSBOX
        SharedTextBox44 = CURRENTLYEMPLOYEDBOX
        SharedTextBox45 = SPOUSEOCCUPATIONBOX
        SharedTextBox46 = SPOUSEEMPLOYERADDRESSBOX
        SharedTextBox21 = editWORKPHONE
        NoteBox2 = editSPOUSEWORKPHONE
        ' The employment intake it opens (CodeEntry2/IntakeForm.vb:141-144) writes these two back.
        NoteBox = editEMPLOYER
        SharedTextBox23 = editSPOUSEEMPLOYER
        ContextBox = SearchInput
        Dim employment As New CodeEntry2.EmploymentForm
        employment.ShowInTaskbar = False
        employment.ShowDialog()
    End Sub

    Private Sub OpenAssignedComments() Handles AssignedCommentsButton.Click
        StatusText = ZipTextBox.Text
        ' Each click creates a new MainForm3 and shows it modally; only StatusText is set first.
        Dim comments As New MainForm3
        comments.ShowInTaskbar = False
        comments.ShowDialog()
    End Sub

    Private Sub OpenFirstLetters() Handles FirstLettersButton.Click
        StatusText = ZipTextBox.Text
        ' CompanyBox, EmailBox, AddressBox and FaxBox take the same four boxes that
        ' SharedTextBox48, 50, 51 and 52 take below. CompanyBox2 and SharedTextBox49 both take
        ' ValueBox.
        CompanyBox = TextSlot04
        EmailBox = TextSlot09
        AddressBox = PasswordBox
        FaxBox = PhoneBox2
        SharedTextBox56 = ATTORNEYLETTERSBOX
        ContextBox = SearchInput
        ' Calling PointAccountBoxes after the four assignments above does not undo them, because
        ' it sets other fields.
        PointAccountBoxes()
        CompanyBox2 = ValueBox
        SharedTextBox26 = TextSlot03
        SharedTextBox47 = ATTORNEYNAMEBOX
        ' ReservationForm, PaymentForm and SettlementForm save these where DataEntryForm, PaymentForm2 and SettlementForm2 save CompanyBox to FaxBox.
        SharedTextBox48 = TextSlot04
        SharedTextBox49 = ValueBox
        SharedTextBox50 = TextSlot09
        SharedTextBox51 = PasswordBox
        SharedTextBox52 = PhoneBox2
        Dim letters As New Payments.LetterForm
        letters.ShowInTaskbar = False
        letters.ShowDialog()
    End Sub

End Class


End Namespace
