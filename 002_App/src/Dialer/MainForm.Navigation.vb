' Event handlers for the main dialer form. Most button handlers copy ZipTextBox's text into
' StatusText, point class-level text-box fields at this form's own controls, and then open another
' form modally. Two timer ticks stop their timer and then fire a single follow-up action. The data
' handlers build a MySQL connection string from LoginForm's saved server, user and password boxes,
' run a query whose user text goes through MySqlHelper.EscapeString, fill a DataTable and bind it.
' Prev/next paging moves the ArchiveTable binding position before the reload.
Imports MySql.Data.MySqlClient
Imports App.Text
Namespace Dialer
    Partial Friend NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Navigates only when ImportInput holds one fixed value, using TagInput's text as the
        ''' address. Both inputs are then reset to fixed values on every click, whether or not
        ''' navigation happened.
        ''' </summary>
        Private Sub NavigateBrowser(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button28.Click

            If ImportInput.Text = LookupTables4.Decode(41961878) Then
                Dim address As String = TagInput.Text
                Browser.Navigate2(address)
            End If
            ' This reset sits outside the If, so a click that doesn't match still overwrites
            ' whatever the user typed.
            ImportInput.Text = StringDecryptor.DecryptString(41961799)
            TagInput.Text = StringDecoder.GetString(41961796)

        End Sub

        ''' <summary>
        ''' Handles Button7. StatusText gets a string snapshot of ZipTextBox, but the box fields
        ''' receive references to the live TextBox objects, so later edits through either name reach
        ''' the same control. Every assignment runs before PopupForm is created.
        ''' </summary>
        Private Sub OnOpenDetailClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click


            StatusText = ZipTextBox.Text

            CodeBox = TextSlot01
            CountryBox = CountryTextBox
            QuantityBox = NotesTextBox

            CompanyBox = TextSlot04
            EmailBox = TextSlot09
            AddressBox = PasswordBox
            FaxBox = PhoneBox2

            SharedTextBox26 = TextSlot03
            SharedTextBox28 = TextSlot08
            AddressBox2 = TextSlot06
            SharedTextBox29 = EmailTextBox
            SharedTextBox30 = QueryBox
            SharedTextBox31 = EmailBox3
            SharedTextBox32 = PhoneTextBox
            SharedTextBox33 = ReferenceBox
            SharedTextBox34 = SearchBox
            SharedTextBox35 = NameTextBox
            SharedTextBox36 = CodeBox2


            SharedTextBox37 = SecondInput

            SharedTextBox19 = TextSlot05

            ' ShowDialog blocks this handler until the popup closes. ShowInTaskbar = False keeps
            ' the modal form off the taskbar.
            Dim popup As New App.Accounts.PopupForm
            popup.ShowInTaskbar = False
            popup.ShowDialog()

        End Sub

        ''' <summary>
        ''' Stops the timer before anything else, so each Start gives exactly one hang-up.
        ''' PerformClick then raises HangupButton's Click handler as if the user had pressed it.
        ''' </summary>
        Private Sub StopAndHangUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer2.Tick
            RefreshTimer2.Stop()
            HangupButton.PerformClick()
        End Sub


        ''' <summary>
        ''' Sets the panel colour from StatusInput's text on every change. Cases are tested top to
        ''' bottom and the first match wins. Any text that matches no case, including an empty box,
        ''' falls to Case Else and gets Transparent, the same colour as the first case.
        ''' </summary>
        Private Sub ColorStatusPanel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusInput.TextChanged
            Select Case StatusInput.Text
                Case StringDecoder3.DecodeString(41961654)
                    StatusPanel.BackColor = Color.Transparent
                    Exit Select
                Case LookupTables.Decode(41961607)
                    StatusPanel.BackColor = Color.Red
                    Exit Select
                Case StringDecryptor.DecryptString(41961635)
                    StatusPanel.BackColor = Color.LightGreen
                    Exit Select
                Case LookupTables4.Decode(41961721)
                    StatusPanel.BackColor = Color.WhiteSmoke
                    Exit Select
                Case LookupTables3.DecodeString(41962315)
                    StatusPanel.BackColor = Color.LightSteelBlue
                    Exit Select
                Case LookupTables2.Decode(41961727)
                    StatusPanel.BackColor = Color.LightGray
                    Exit Select
                Case StringDecoder.GetString(41961651)
                    StatusPanel.BackColor = Color.LightYellow
                    Exit Select
                Case StringTable.Decode(41961628)
                    StatusPanel.BackColor = Color.Orange
                    Exit Select
                Case Else
                    StatusPanel.BackColor = Color.Transparent

            End Select
        End Sub

        ''' <summary>
        ''' Handles Button8. LastSelectedText and LastSelectedBox both come from CityTextBox: one is
        ''' a text snapshot, the other a reference to the control. MainTabs is switched to CallsTab
        ''' before the dialog opens, so that tab is the one selected behind the modal.
        ''' </summary>
        Private Sub OnOpenTabbedDialogClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

            StatusText = ZipTextBox.Text

            CountryBox = CountryTextBox
            QuantityBox = NotesTextBox
            EighthBox = ThirdInput
            NinthBox = FourthInput
            CodeBox = TextSlot01
            NameBox = FirstInput
            LastSelectedText = CityTextBox.Text
            LastSelectedBox = CityTextBox

            ContextBox = SearchInput
            EleventhBox = FilterInput

            MainTabs.SelectedTab = CallsTab

            Dim tabbedDialog As New CodeEntry.TabbedDialog
            tabbedDialog.ShowInTaskbar = False
            tabbedDialog.ShowDialog()

        End Sub


        ''' <summary>
        ''' One-shot delay: stopping first means LoadRecordsGrid runs once per Start of RepeatTimer,
        ''' not on every interval.
        ''' </summary>
        Private Sub StopAndReloadGrid(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepeatTimer.Tick
            RepeatTimer.Stop()
            LoadRecordsGrid()

        End Sub

        ''' <summary>
        ''' Runs one query keyed on the current date, current time and saved username. If it returns
        ''' any rows, SplashForm is shown modally.
        ''' </summary>
        Private Sub OnRunDailyQueryClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
            Dim connection As New MySqlConnection

            Dim command As New MySqlCommand

            Dim adapter As New MySqlDataAdapter

            Dim resultTable As New DataTable


            ' ToShortDateString and ToShortTimeString use the current culture's formats, so the
            ' text placed in the SQL changes with regional settings.
            Dim todayDate As String = Date.Now.ToShortDateString
            Dim currentTime As String = Date.Now.ToShortTimeString

            connection.ConnectionString = LookupTables.Decode(41961733) & LoginForm.SavedServerBox.Text & StringDecoder.GetString(41961854) & LoginForm.SavedUsernameBox.Text & StringDecoder.GetString(41961855) & LoginForm.SavedPasswordBox.Text & StringDecoder.GetString(41961848)

            ' Each value that is not a fixed fragment (date, time, username) is passed through
            ' MySqlHelper.EscapeString before being joined in. The decoded fragments supply the
            ' rest of the statement.
            Dim SQL As String = StringDecoder2.GetString(41961647) + MySqlHelper.EscapeString(todayDate) + LookupTables2.Decode(41961746) + LookupTables.Decode(41961600) + MySqlHelper.EscapeString(currentTime) + LookupTables2.Decode(41961746) + LookupTables3.DecodeString(41961827) + MySqlHelper.EscapeString(LoginForm.SavedUsernameBox.Text) + LookupTables2.Decode(41961746)

            ' The server, username and password are read from LoginForm's saved boxes at click
            ' time. A change made there takes effect on the next click.
            connection.ConnectionString = StringDecoder.GetString(41961792) & LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & LoginForm.SavedUsernameBox.Text & LookupTables.Decode(41961799) & LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)

            Try

                ' A failed Open goes to the outer Catch. A failure while filling goes to the inner
                ' Catch, with its own message. Only MySqlException is caught, and Finally closes
                ' the connection whenever it isn't already closed.
                connection.Open()
                Try


                    command.Connection = connection

                    command.CommandText = SQL

                    adapter.SelectCommand = command
                    adapter.Fill(resultTable)
                Catch ex As MySqlException
                    MsgBox(StringDecryptor.DecryptString(41961802) & ex.Message)
                End Try
            Catch ex As MySqlException
                MessageBox.Show(StringDecryptor2.GetString(41961814) & ex.Message)
            Finally
                If (connection.State() <> ConnectionState.Closed) Then
                    connection.Close()
                End If
            End Try
            ' Count on the binding manager equals the table's row count. If Open or Fill failed
            ' before any rows arrived, the count is 0 and no splash appears.
            Dim rowCount As Integer = Me.BindingContext(resultTable).Count()
            If rowCount > 0 Then
                Dim splash As New CodeEntry.SplashForm
                splash.ShowInTaskbar = False
                splash.ShowDialog()
            End If

        End Sub

        ''' <summary>
        ''' Wired to LogoutButton, but it does no logout here: it sets the shared fields and opens
        ''' EntryForm modally.
        ''' </summary>
        Private Sub OnOpenSummaryClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutButton.Click


            StatusText = ZipTextBox.Text
            LastSelectedText = CityTextBox.Text
            LastSelectedBox = CityTextBox
            PrimaryBox = ErrorInput
            SecondaryBox = StatusInput
            ContextBox = SearchInput

            SharedTextBox65 = NameBox3
            SharedTextBox67 = TitleBox
            SharedTextBox66 = PathBox
            SharedTextBox68 = SearchBox2


            Dim summary As New App.Accounts.EntryForm
            summary.ShowInTaskbar = False
            summary.ShowDialog()


        End Sub

        ''' <summary>
        ''' Besides the usual fields, this stores the clicked button itself in SharedButton3 before
        ''' NoteEditorForm is created and shown.
        ''' </summary>
        Private Sub OnOpenEntryClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSlot02.Click

            StatusText = ZipTextBox.Text

            CountryBox = CountryTextBox
            QuantityBox = NotesTextBox

            ContextBox = SearchInput
            EleventhBox = FilterInput

            SharedTextBox69 = CountBox
            SharedTextBox70 = NoteBox3

            SharedButton3 = ButtonSlot02

            Dim filterDialog As New CodeEntry2.NoteEditorForm
            filterDialog.ShowInTaskbar = False
            filterDialog.ShowDialog()
        End Sub


        ''' <summary>
        ''' A fixed FilterBox value short-circuits: the label gets fixed text and the colour is left
        ''' as it was. Otherwise the handler counts intervals from today to the date in FilterBox
        ''' and colours the result.
        ''' </summary>
        Private Sub UpdateDaysLeft(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterBox.TextChanged
            If FilterBox.Text = LookupTables3.DecodeString(41961797) Then
                StatusLabel5.Text = LookupTables.Decode(41961839)
                Exit Sub
            End If
            Dim Today As String
            Today = Date.Now.ToShortDateString

            Dim dueDate As String = FilterBox.Text

            Dim dayDifference As String

            Dim daysLeft As String

            Try

                ' DateDiff converts both strings to dates and returns dueDate minus Today in the
                ' given interval. Storing the result in a String and then multiplying by -1 flips
                ' the sign, e.g. -5 becomes "5" and 2 becomes "-2".
                dayDifference = DateDiff(LookupTables3.DecodeString(41961930), Today, dueDate)
                daysLeft = dayDifference * -1

            Catch ex As Exception

            End Try

            ' Values above 3 show yellow. 3 or less, including negative values, show red; so "5"
            ' is yellow and "-2" is red.
            If CDbl(daysLeft) > 3 Then
                StatusLabel5.ForeColor = Color.Yellow

            Else
                StatusLabel5.ForeColor = Color.Red
            End If
            StatusLabel5.Text = daysLeft
        End Sub


        ''' <summary>
        ''' Any exception from GoBack is caught and reported in an OK-only message box with the
        ''' error icon, instead of propagating out of the click.
        ''' </summary>
        Private Sub OnGoBackClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
            Try
                Browser.GoBack()
            Catch ex As Exception
                Dim message As String
                Dim caption As String
                message = LookupTables.Decode(41961601)
                caption = StringDecoder.GetString(41961660)
                MessageBox.Show(message, caption, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        ''' <summary>
        ''' Moves ArchiveTable's binding position forward one row, then reloads DataTable7 for
        ''' ZipTextBox's current value. The CurrencyManager clamps Position to the last row, so a
        ''' click at the end keeps the same position and reloads the same data.
        ''' </summary>
        Private Sub LoadNextPage() Handles NextButton.Click
            DataTable7.Clear()
            ' The grid is unbound while DataTable7 is emptied and refilled. It is rebound only
            ' inside the inner Try, after a successful Fill.
            ResultGrid2.DataSource = Nothing
            Me.BindingContext(ArchiveTable).Position += 1
            UpdateRecordPosition()
            ' ZipTextBox is read after the position moves and UpdateRecordPosition runs, so the
            ' query uses the value shown at that point.
            Dim accountId As String = MySqlHelper.EscapeString(ZipTextBox.Text)
            Dim SQLQuery As String = StringDecryptor2.GetString(41961739) & accountId & LookupTables4.Decode(41961854)
            DbConnection.ConnectionString = StringTable.Decode(41961814) & LoginForm.SavedServerBox.Text & StringDecryptor.DecryptString(41961807) & LoginForm.SavedUsernameBox.Text & StringDecryptor.DecryptString(41961800) & LoginForm.SavedPasswordBox.Text & StringDecryptor.DecryptString(41961801)

            Try

                DbConnection.Open()

                Try

                    DbCommand.Connection = DbConnection

                    DbCommand.CommandText = SQLQuery
                    DbAdapter.SelectCommand = DbCommand
                    DbAdapter.Fill(DataTable7)

                    ResultGrid2.DataSource = DataTable7


                Catch ex As MySqlException

                    MsgBox(StringTable.Decode(41961789) & ex.Message)
                End Try
            Catch ex As MySqlException
                MessageBox.Show(StringDecoder.GetString(41961799) & ex.Message)
            Finally
                If (DbConnection.State() <> ConnectionState.Closed) Then
                    DbConnection.Close()
                End If
            End Try
            ' RefreshStatsPanel and row selection run even when the query failed, because both
            ' follow the Try block.
            RefreshStatsPanel()
            ResultGrid2.Select(0)
        End Sub


        ''' <summary>
        ''' Mirror of LoadNextPage, but the position moves first and the grid is unbound after.
        ''' Position is clamped at 0, so on the first row this reloads the same data.
        ''' </summary>
        Private Sub LoadPreviousPage() Handles PrevButton.Click
            Me.BindingContext(ArchiveTable).Position -= 1
            UpdateRecordPosition()
            DataTable7.Clear()
            ResultGrid2.DataSource = Nothing
            Dim accountId As String = MySqlHelper.EscapeString(ZipTextBox.Text)
            Dim query As String = StringDecoder2.GetString(41961813) & accountId & StringDecryptor.DecryptString(41961850)
            Dim queryText As String = query
            DbConnection.ConnectionString = StringDecoder.GetString(41961792) & LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & LoginForm.SavedUsernameBox.Text & LookupTables.Decode(41961799) & LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)

            Try

                DbConnection.Open()

                Try

                    DbCommand.Connection = DbConnection

                    DbCommand.CommandText = queryText
                    DbAdapter.SelectCommand = DbCommand
                    DbAdapter.Fill(DataTable7)

                    ResultGrid2.DataSource = DataTable7


                Catch ex As MySqlException

                    MsgBox(StringDecoder.GetString(41961838) & ex.Message)
                End Try
            Catch ex As MySqlException
                MessageBox.Show(LookupTables2.Decode(41961837) & ex.Message)
            Finally
                If (DbConnection.State() <> ConnectionState.Closed) Then
                    DbConnection.Close()
                End If
            End Try
            RefreshStatsPanel()
            ResultGrid2.Select(0)
        End Sub

        ''' <summary>
        ''' Reloads only when FilterBox2 holds one fixed value. LoadCurrentPage sets FilterBox2 to a
        ''' fixed value of its own when it finishes.
        ''' </summary>
        Private Sub OnRefreshClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
            Select Case FilterBox2.Text
                Case StringDecoder3.DecodeString(41961801)
                    LoadCurrentPage()
            End Select

        End Sub

        ''' <summary>
        ''' Reloads DataTable7 for the current ZipTextBox value without moving the binding position.
        ''' The grid stays bound during the refill.
        ''' </summary>
        Private Sub LoadCurrentPage()
            DataTable7.Clear()
            Dim accountId As String = MySqlHelper.EscapeString(ZipTextBox.Text)
            Dim query As String = StringDecoder2.GetString(41961813) & accountId & StringDecryptor.DecryptString(41961850)
            Dim queryText As String = query
            DbConnection.ConnectionString = StringDecoder.GetString(41961792) & LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & LoginForm.SavedUsernameBox.Text & LookupTables.Decode(41961799) & LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)

            Try

                DbConnection.Open()

                Try

                    DbCommand.Connection = DbConnection

                    DbCommand.CommandText = queryText
                    DbAdapter.SelectCommand = DbCommand
                    DbAdapter.Fill(DataTable7)

                    ResultGrid2.DataSource = DataTable7


                Catch ex As MySqlException

                    MsgBox(StringDecoder.GetString(41961838) & ex.Message)
                End Try
            Catch ex As MySqlException
                MessageBox.Show(LookupTables2.Decode(41961837) & ex.Message)
            Finally
                If (DbConnection.State() <> ConnectionState.Closed) Then
                    DbConnection.Close()
                End If
            End Try
            RefreshStatsPanel()
            ' Set after the reload, so whatever this value is decides whether the next Refresh
            ' click runs another reload.
            FilterBox2.Text = LookupTables3.DecodeString(41961797)


            ' Taken after the reload and stats refresh. These are trimmed string copies, so later
            ' edits to the boxes don't change them.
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
            FieldValue32 = ExtraBox1.Text.Trim
            FieldValue33 = ExtraBox2.Text.Trim

        End Sub

        ''' <summary>
        ''' Handles Button10. After the shared fields are set, ErrorInput's text picks the form.
        ''' Each of the four listed values sets ActiveFormName to its own fixed value before a
        ''' LoginForm is created. Any other text opens AboutForm instead. Every branch exits right
        ''' after its modal closes.
        ''' </summary>
        Private Sub OnOpenSelectedFormClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
            CodeBox = TextSlot01
            StatusText = ZipTextBox.Text
            DateBox = SourceBox
            CompanyBox = TextSlot04
            CompanyBox2 = ValueBox
            EmailBox = TextSlot09
            AddressBox = PasswordBox
            FaxBox = PhoneBox2
            ContextBox = SearchInput

            Select Case ErrorInput.Text
                Case LookupTables2.Decode(41961726)
                    ActiveFormName = StringDecoder2.GetString(41961640)
                    Dim firstDialog As New App.Forms.LoginForm
                    firstDialog.ShowInTaskbar = False

                    firstDialog.ShowDialog()
                    Exit Sub
                Case StringDecoder.GetString(41961661)
                    ActiveFormName = StringDecryptor2.GetString(41961719)
                    Dim secondDialog As New App.Forms.LoginForm
                    secondDialog.ShowInTaskbar = False

                    secondDialog.ShowDialog()
                    Exit Sub
                Case StringTable.Decode(41961629)
                    ActiveFormName = StringDecoder3.DecodeString(41961632)
                    Dim thirdDialog As New App.Forms.LoginForm
                    thirdDialog.ShowInTaskbar = False

                    thirdDialog.ShowDialog()
                    Exit Sub
                Case StringDecoder2.GetString(41961641)
                    ActiveFormName = LookupTables.Decode(41961714)
                    Dim fourthDialog As New App.Forms.LoginForm
                    fourthDialog.ShowInTaskbar = False

                    fourthDialog.ShowDialog()
                    Exit Sub

                Case Else
                    Dim about As New App.Login.AboutForm
                    about.ShowInTaskbar = False
                    about.ShowDialog()
                    Exit Sub

            End Select

        End Sub

        ''' <summary>
        ''' Fills DataTable2 with a list query, reads a total with a second query that shares the
        ''' filter value and suffix, then writes a header, one line per row and a total line into
        ''' TrackList.
        ''' </summary>
        Private Sub LoadStatistics()

            Dim total As Double
            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim resultTable As New DataTable

            DataTable2.Clear()

            Dim querySuffix As String = LookupTables3.DecodeString(41961951)

            ' SixthBox's text is escaped once and reused in both queries, so the list and the
            ' total are filtered by the same value.
            Dim filterValue As String = MySqlHelper.EscapeString(SixthBox.Text)
            Dim listQuery As String = StringTable.Decode(41961630) & filterValue & querySuffix
            Dim totalQuery As String = StringDecoder3.DecodeString(41961655) & filterValue & querySuffix


            connection.ConnectionString = StringDecoder2.GetString(41961794) & LoginForm.SavedServerBox.Text & LookupTables4.Decode(41961798) & LoginForm.SavedUsernameBox.Text & LookupTables4.Decode(41961799) & LoginForm.SavedPasswordBox.Text & LookupTables4.Decode(41961792)

            Try

                connection.Open()

                Try

                    command.Connection = connection

                    command.CommandText = listQuery
                    adapter.SelectCommand = command
                    adapter.Fill(DataTable2)


                    command.Connection = connection

                    command.CommandText = totalQuery
                    adapter.SelectCommand = command


                    ' Both queries run on the one open connection and command object.
                    ' ExecuteScalar returns the first column of the first row, converted to
                    ' Double. If either query throws, total stays 0 and the formatted total shows
                    ' zero.
                    total = command.ExecuteScalar

                Catch ex As MySqlException
                    MsgBox(LookupTables2.Decode(41961816) & ex.Message)
                End Try
            Catch ex As MySqlException
                MessageBox.Show(StringDecryptor.DecryptString(41961828) & ex.Message)
            Finally
                If (connection.State() <> ConnectionState.Closed) Then
                    connection.Close()
                End If
            End Try

            Dim totalText As String
            totalText = Format(total, LookupTables4.Decode(41961763))

            ' The header line is added even when the queries failed, since everything from here on
            ' runs after the Try block.
            TrackList.Items.Add(StringDecoder3.DecodeString(41961648))

            Dim rowCount As Integer = Me.BindingContext(DataTable2).Count()
            Dim lastRow As Integer = CInt(rowCount.ToString())

            ' The loop runs once per DataTable2 row and never reads rowIndex. Each pass reads
            ' TimeBox, AlbumBox and ArtistBox, then advances DataTable2's binding position by one.
            ' For example, 3 rows produce 3 lines between the header and the total.
            For rowIndex As Integer = 1 To lastRow

                Dim amountText As String

                ' A fixed ArtistBox value, after trimming, is shown as fixed text. Any other text
                ' is converted with CDbl and formatted with a fixed pattern.
                If ArtistBox.Text.Trim() = StringDecoder3.DecodeString(41961823) Then
                    amountText = LookupTables4.Decode(41961772)
                Else
                    Dim amount As Double = CDbl(ArtistBox.Text)
                    amountText = Format(amount, StringDecoder.GetString(41961559))
                End If
                TrackList.Items.Add(TimeBox.Text & StringTable.Decode(41961631) & AlbumBox.Text & LookupTables4.Decode(41961722) & amountText)
                Me.BindingContext(DataTable2).Position += 1
            Next
            ' The total line is added last, after all row lines, using the text formatted before
            ' the loop.
            TrackList.Items.Add(StringDecoder2.GetString(41961642) & totalText)
        End Sub


    End Class

End Namespace
