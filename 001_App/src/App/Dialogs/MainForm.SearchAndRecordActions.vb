' Runs the main form's search buttons, its clear button, the auto-search timer and two gated menu
' actions against a MySQL server. Each search handler first empties ResultTable. It then splices
' the escaped search and filter box texts into a query read from the lookup tables, fills
' ResultTable on a new connection and calls RefreshRowCount. Every connection string is rebuilt on
' each call from the server, user and password boxes held on LoginForm, so those boxes must
' already be filled. The first menu action chains nine Execute functions, each sending one
' statement with EntityNameBox as its parameter. The second menu action only starts RefreshTimer.
' Both menu actions are limited to the user whose upper-cased name matches a lookup string; any
' other user is sent to StartupForm.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports ClientManagement
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits Form

    ''' <summary>
    ''' Stopping the timer before searching makes each Start produce a single search. A Windows
    ''' Forms timer keeps raising Tick until it is stopped, so without this line the search would
    ''' repeat every interval.
    ''' </summary>
    Private Sub AutoSearchTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles AutoSearchTimer.Tick
        AutoSearchTimer.Stop()
        PerformAutoSearch()
    End Sub

    ''' <summary>
    ''' Empties ResultTable without any database call. RefreshRowCount runs after the clear so the
    ''' count it reports matches the now empty table.
    ''' </summary>
    Private Sub OnClearClick(ByVal sender As Object, ByVal e As EventArgs) Handles ClearButton.Click
        ResultTable.Clear()
        RefreshRowCount()
    End Sub

    ''' <summary>
    ''' Rebuilds ResultTable from a query made of lookup-table fragments and the two text boxes. The
    ''' same shape is repeated by the btnAR and btnLoads handlers below, which differ only in the
    ''' lookup entries they read.
    ''' </summary>
    Private Sub SubmitButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SubmitButton.Click
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ' Clearing before the query runs means a failed Open or Fill leaves the table empty rather
        ' than still holding the previous results.
        ResultTable.Clear()
        Dim suffix As String = LookupTables.GetString(393197329)
        Dim query As String = StringTables.GetString(1577520956)
        Dim andClause As String = LookupTables5.GetString(393196651)
        Dim orderClause As String = LookupTables.GetString(393195551)
        ' Layout: prefix, escaped search text, suffix, and-clause, escaped filter text, suffix,
        ' order clause. For search "ab" and filter "cd" the result is query & "ab" & suffix &
        ' andClause & "cd" & suffix & orderClause. EscapeString backslash-escapes quotes and
        ' backslashes, so a quote typed in a box does not end the literal that suffix closes.
        query = query & MySqlHelper.EscapeString(SearchTextBox.Text) & suffix & andClause & MySqlHelper.EscapeString(FilterTextBox.Text) & suffix & orderClause
        ' The connection string is the login form's server, user and password texts, joined by
        ' separators from the lookup tables. Changing those boxes on LoginForm changes the target
        ' of every later call in this file.
        connection.ConnectionString = LookupTables5.GetString(393197375) & LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)
        ' The outer Try catches a failing Open and the inner Try catches a failing Fill. Each
        ' shows its own message prefix in front of the driver's text, so the user can tell which
        ' stage failed.
        Try
            connection.Open()

            Try
                command.Connection = connection
                command.CommandText = query
                adapter.SelectCommand = command
                adapter.Fill(ResultTable)
            Catch innerEx As MySqlException
                MsgBox(LookupTables2.GetString(393197373) & innerEx.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show(LookupTables4.GetString(393197372) & ex.Message)
        Finally
            ' The state check keeps Close from being called on a connection that never opened.
            ' Finally runs on success and on either caught error.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ' Runs on success and on failure alike, so the count also updates when the table was left
        ' empty.
        RefreshRowCount()
    End Sub

    ''' <summary>
    ''' Same clear, query, fill and count sequence as SubmitButton_Click, but with its own query
    ''' fragments, separators and error prefixes taken from the lookup tables.
    ''' </summary>
    Private Sub OnSearchByCodeClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnAR.Click
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ResultTable.Clear()
        Dim suffix As String = LookupTables2.GetString(393197436)
        Dim query As String = LookupTables7.GetString(393196016)
        Dim andClause As String = LookupTables4.GetString(393195614)
        Dim orderClause As String = LookupTables2.GetString(393195979)
        ' For a search text of O'Brien, EscapeString yields O\'Brien, which is what lands between
        ' the query prefix and suffix.
        query = query & MySqlHelper.EscapeString(SearchTextBox.Text) & suffix & andClause & MySqlHelper.EscapeString(FilterTextBox.Text) & suffix & orderClause
        connection.ConnectionString = LookupTables4.GetString(393197369) & LoginForm._lastServerBox.Text & LookupTables6.GetString(393197368) & LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)
        Try
            connection.Open()

            Try
                command.Connection = connection
                command.CommandText = query
                adapter.SelectCommand = command
                adapter.Fill(ResultTable)
            Catch innerEx As MySqlException
                MsgBox(StringTable.GetString(393197361) & innerEx.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show(LookupTables3.GetString(393197367) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        RefreshRowCount()
    End Sub

    ''' <summary>
    ''' Same pattern as SubmitButton_Click, driven by btnLoads with a third set of lookup fragments.
    ''' </summary>
    Private Sub OnFilterClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoads.Click
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ResultTable.Clear()
        Dim suffix As String = StringTable.GetString(393197427)
        Dim query As String = Lexicon.GetString(393197115)
        Dim andClause As String = LookupTables3.GetString(393197024)
        Dim orderClause As String = StringTable.GetString(393197026)
        query = query & MySqlHelper.EscapeString(SearchTextBox.Text) & suffix & andClause & MySqlHelper.EscapeString(FilterTextBox.Text) & suffix & orderClause
        connection.ConnectionString = LookupTables3.GetString(393197404) & LoginForm._lastServerBox.Text & LookupTables.GetString(393197431) & LoginForm._lastUserBox.Text & LookupTables.GetString(393197430) & LoginForm._lastPasswordBox.Text & LookupTables.GetString(393197429)
        Try
            connection.Open()

            Try
                command.Connection = connection
                command.CommandText = query
                adapter.SelectCommand = command
                adapter.Fill(ResultTable)
            Catch innerEx As MySqlException
                MsgBox(LookupTables5.GetString(393197425) & innerEx.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show(StringTables.GetString(1577521048) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        RefreshRowCount()
    End Sub

    Private Sub OnMenuActionClick(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem1.Click
        ' Only a login name that matches this lookup string after ToUpper may run the statement
        ' chain. Every other user takes the StartupForm branch at the end.
        If LoginForm._lastUserBox.Text.ToUpper = LookupTables.GetString(393195550) Then
            ' An EntityNameBox equal to this lookup string blocks the action. A stop-icon message
            ' is shown and the handler returns before any confirmation or statement.
            If EntityNameBox.Text = LookupTables6.GetString(393197354) Then
                MessageBox.Show(StringTables.GetString(1577519332), LookupTables2.GetString(393197366), MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Return
            End If
            ' Each call below opens its own connection and catches its own MySqlException, so the
            ' steps do not form one unit. A failing step shows its message and answers False, so
            ' the later steps do not run and the closing message is not shown.
            If MessageBox.Show(StringTables.GetString(1577519333) & Me.NameTextBox.Text & StringTable.GetString(393195983), StringTable.GetString(393197042), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                ' Order: Archive, Rename, Tag, Link, SaveNote, Remove, Update, Add, Clear. For
                ' example, if ExecuteRemoveRecord answers False, the five statements before it
                ' have already run and Update, Add and Clear are skipped.
                If ExecuteArchiveRecord() AndAlso
                        ExecuteRenameRecord() AndAlso
                        ExecuteTagRecord() AndAlso
                        ExecuteLinkRecord() AndAlso
                        ExecuteSaveNote() AndAlso
                        ExecuteRemoveRecord() AndAlso
                        ExecuteUpdateRecord() AndAlso
                        ExecuteAddRecord() AndAlso
                        ExecuteClearRecord() Then
                    MessageBox.Show(LookupTables3.GetString(393196125), LookupTables.GetString(393196246), MessageBoxButtons.OK, MessageBoxIcon.None)
                End If
            End If
            ' Runs whether the user answered No or Yes and whether the chain succeeded. When
            ' CurrentFilter matches, the table is emptied and the search is re-run by clicking
            ' SearchButton in code.
            If CurrentFilter = Lexicon.GetString(393196894) Then
                ResultTable.Clear()
                SearchButton.PerformClick()
            End If
        Else
            ' RequestedForm is set before the StartupForm is created and shown. Any code that
            ' reads it while the dialog runs therefore sees this value.
            AppState.RequestedForm = LookupTables7.GetString(393196023)
            Dim startForm As New StartupForm
            startForm.ShowInTaskbar = False
            ' ShowDialog blocks until the dialog closes. A form shown modally is only hidden on
            ' close, so the explicit Dispose that follows is what releases it.
            startForm.ShowDialog()
            startForm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Like each Execute step, this runs one statement on its own connection and reports a
    ''' MySqlException in a message box instead of passing it on; it answers whether the statement
    ''' ran.
    ''' </summary>
    Private Function ExecuteAddRecord() As Boolean
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = LookupTables3.GetString(393197404) & LoginForm._lastServerBox.Text & LookupTables.GetString(393197431) & LoginForm._lastUserBox.Text & LookupTables.GetString(393197430) & LoginForm._lastPasswordBox.Text & LookupTables.GetString(393197429)
        command.Connection = connection

        command.CommandText = LookupTables5.GetString(393195983)
        ' The entity name is sent as a command parameter value under a name from the lookup
        ' tables, not spliced into the statement text.
        command.Parameters.Add(LookupTables6.GetString(393197020), EntityNameBox.Text)
        Try
            ' Open sits inside the Try, so an unreachable server is reported and answered with
            ' False just like a failing statement.
            connection.Open()
            command.ExecuteNonQuery()
            ' Finally still runs before True reaches the caller, so the connection is closed on
            ' the success path too.
            Return True
        Catch ex As MySqlException
            ' Only MySqlException is caught. Any other exception type leaves this function, skips
            ' the False return and propagates through the AndAlso chain out of OnMenuActionClick,
            ' with Finally still closing the connection.
            MsgBox(LookupTables2.GetString(393197394) & ex.Message)
            Return False
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Seventh step of the MenuItem1 chain, reached only when the six before it answered True. It
    ''' has the same shape as ExecuteAddRecord, with its own statement, parameter name and error
    ''' prefix.
    ''' </summary>
    Private Function ExecuteUpdateRecord() As Boolean
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = StringTables.GetString(1577521052) & LoginForm._lastServerBox.Text & LookupTables2.GetString(393197433) & LoginForm._lastUserBox.Text & LookupTables2.GetString(393197432) & LoginForm._lastPasswordBox.Text & LookupTables2.GetString(393197439)
        command.Connection = connection

        command.CommandText = LookupTables4.GetString(393195613)
        command.Parameters.Add(LookupTables.GetString(393197274), EntityNameBox.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
            Return True
        Catch ex As MySqlException
            MsgBox(StringTable.GetString(393197426) & ex.Message)
            Return False
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Sixth step of the chain. On False, Update, Add and Clear are not attempted.
    ''' </summary>
    Private Function ExecuteRemoveRecord() As Boolean
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = LookupTables7.GetString(393197375) & LoginForm._lastServerBox.Text & StringTable.GetString(393197374) & LoginForm._lastUserBox.Text & StringTable.GetString(393197373) & LoginForm._lastPasswordBox.Text & StringTable.GetString(393197372)
        command.Connection = connection

        command.CommandText = LookupTables3.GetString(393195970)
        command.Parameters.Add(LookupTables2.GetString(393196966), EntityNameBox.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
            Return True
        Catch ex As MySqlException
            MsgBox(LookupTables5.GetString(393197373) & ex.Message)
            Return False
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Fifth step of the chain, run after the link step. Like the others, it binds only
    ''' EntityNameBox.Text.
    ''' </summary>
    Private Function ExecuteSaveNote() As Boolean
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = Lexicon.GetString(393197360) & LoginForm._lastServerBox.Text & LookupTables5.GetString(393197360) & LoginForm._lastUserBox.Text & LookupTables5.GetString(393197367) & LoginForm._lastPasswordBox.Text & LookupTables5.GetString(393197366)
        command.Connection = connection

        command.CommandText = StringTables.GetString(1577519334)
        command.Parameters.Add(StringTable.GetString(393196992), EntityNameBox.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
            Return True
        Catch ex As MySqlException
            MsgBox(LookupTables4.GetString(393197312) & ex.Message)
            Return False
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Fourth step of the chain. It builds its connection string from the same LoginForm boxes with
    ''' its own lookup separators.
    ''' </summary>
    Private Function ExecuteLinkRecord() As Boolean
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = LookupTables6.GetString(393197373) & LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)
        command.Connection = connection

        command.CommandText = LookupTables7.GetString(393196022)
        command.Parameters.Add(LookupTables5.GetString(393197085), EntityNameBox.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
            Return True
        Catch ex As MySqlException
            MsgBox(LookupTables3.GetString(393197368) & ex.Message)
            Return False
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Last step of the chain. Only when it answers True does OnMenuActionClick show its closing
    ''' message.
    ''' </summary>
    Private Function ExecuteClearRecord() As Boolean
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = LookupTables.GetString(393197360) & LoginForm._lastServerBox.Text & LookupTables3.GetString(393197366) & LoginForm._lastUserBox.Text & LookupTables3.GetString(393197365) & LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)
        command.Connection = connection

        command.CommandText = Lexicon.GetString(393195551)
        command.Parameters.Add(LookupTables4.GetString(393197354), EntityNameBox.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
            Return True
        Catch ex As MySqlException
            MsgBox(StringTables.GetString(1577521119) & ex.Message)
            Return False
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Third step of the chain, run once the archive and rename steps have succeeded.
    ''' </summary>
    Private Function ExecuteTagRecord() As Boolean
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = LookupTables2.GetString(393197313) & LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)
        command.Connection = connection

        command.CommandText = LookupTables6.GetString(393196009)
        command.Parameters.Add(LookupTables3.GetString(393196861), EntityNameBox.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
            Return True
        Catch ex As MySqlException
            MsgBox(LookupTables7.GetString(393197175) & ex.Message)
            Return False
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' First step of the chain. If it answers False, none of the other eight statements runs.
    ''' </summary>
    Private Function ExecuteArchiveRecord() As Boolean
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = StringTable.GetString(393197409) & LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)
        command.Connection = connection

        command.CommandText = LookupTables.GetString(393195549)
        command.Parameters.Add(StringTables.GetString(1577520608), EntityNameBox.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
            Return True
        Catch ex As MySqlException
            MsgBox(Lexicon.GetString(393197557) & ex.Message)
            Return False
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Second step of the chain. Its connection string uses the same lookup entries as
    ''' SubmitButton_Click.
    ''' </summary>
    Private Function ExecuteRenameRecord() As Boolean
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = LookupTables5.GetString(393197375) & LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)
        command.Connection = connection

        command.CommandText = LookupTables2.GetString(393195978)
        command.Parameters.Add(LookupTables7.GetString(393196819), EntityNameBox.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
            Return True
        Catch ex As MySqlException
            MsgBox(LookupTables6.GetString(393197393) & ex.Message)
            Return False
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Uses the same user gate and the same blocked-name check as OnMenuActionClick. A Yes here
    ''' only starts RefreshTimer, and nothing in this handler touches the database.
    ''' </summary>
    Private Sub OnNavigateClick(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem2.Click
        If LoginForm._lastUserBox.Text.ToUpper = LookupTables.GetString(393195550) Then
            If EntityNameBox.Text = LookupTables6.GetString(393197354) Then
                MessageBox.Show(StringTables.GetString(1577519332), LookupTables2.GetString(393197366), MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Return
            End If
            If MessageBox.Show(StringTables.GetString(1577519335), LookupTables2.GetString(393196554), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                Me.RefreshTimer.Start()
            End If
        Else
            ' Same fallback as the MenuItem1 handler: any user other than the matching one gets
            ' the StartupForm dialog with the same RequestedForm value.
            AppState.RequestedForm = LookupTables7.GetString(393196023)
            Dim startForm As New StartupForm
            startForm.ShowInTaskbar = False
            startForm.ShowDialog()
            startForm.Dispose()
        End If
    End Sub

End Class
End Namespace
