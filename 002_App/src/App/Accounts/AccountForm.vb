Option Strict Off
Option Explicit On

Imports MySql.Data.MySqlClient

Namespace App.Accounts
    ''' <summary>
    ''' Lists accounts in a grid, binds the current row to four text boxes, and from its buttons
    ''' loads archive and history rows into tables owned by Dialer.MainForm, inserts a record, or
    ''' opens other dialogs; the form is hidden rather than closed, so its shared fields and
    ''' bindings outlive each use.
    ''' </summary>
    Friend NotInheritable Class AccountForm

        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

#Region " Program Variables for "
        ''' <summary>
        ''' Holds the same DataTable object the grid is bound to, assigned only after a successful
        ''' Fill in Load; RefreshAccounts calls Clear on it, so Load must have filled it first or
        ''' that call fails on Nothing.
        ''' </summary>
        Public Shared AccountsTable As DataTable
        ''' <summary>
        ''' Written by DetailsButton_Click just before the search dialog is shown, and shared so
        ''' code outside this form can read it.
        ''' </summary>
        Public Shared SelectedRecord As String
        Public Shared ActiveReportName As String
        ''' <summary>
        ''' ReportButton_Click stores this form's Details and Add buttons here, together with
        ''' SharedAddButton, before showing the login dialog, so other forms can reach them.
        ''' </summary>
        Public Shared SharedDetailsButton As Button
        Public Shared SharedAddButton As Button
#End Region

        ''' <summary>
        ''' Builds a grid style of six read-only, left-aligned columns, queries the account list and
        ''' binds both the grid and four text boxes to one DataTable, so the boxes follow whichever
        ''' grid row is current.
        ''' </summary>
        Private Sub AccountForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

#Region "Retreive Current List of Clients that reside within the database ID QUANOVAN"

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim accountTable As New DataTable

            ' One table style holds all six column styles; it is added to the grid after the first
            ' column, and the later columns still join it because they go into the same
            ' GridColumnStyles collection.
            Dim tableStyle As New DataGridTableStyle
            tableStyle.AlternatingBackColor = Color.GhostWhite
            tableStyle.SelectionBackColor = Color.LightSteelBlue

            Dim firstColumn As New DataGridTextBoxColumn
            firstColumn.MappingName = App.Text.LookupTables3.DecodeString(41962255)
            firstColumn.HeaderText = App.Text.StringDecryptor.DecryptString(41962362)
            ' The six widths total 85 + 150 + 110 + 145 + 145 + 115 = 750 pixels.
            firstColumn.Width = 85
            ' NullText is what each column shows for a DBNull cell.
            firstColumn.NullText = App.Text.LookupTables.Decode(41961839)
            firstColumn.Alignment = HorizontalAlignment.Left
            firstColumn.ReadOnly = True
            tableStyle.GridColumnStyles.Add(firstColumn)
            AccountGrid.TableStyles.Add(tableStyle)

            Dim secondColumn As New DataGridTextBoxColumn
            secondColumn.MappingName = App.Text.StringDecryptor.DecryptString(41962367)
            secondColumn.HeaderText = App.Text.StringDecoder3.DecodeString(41962446)
            secondColumn.Width = 150
            secondColumn.NullText = App.Text.StringDecoder.GetString(41961796)
            secondColumn.Alignment = HorizontalAlignment.Left
            secondColumn.ReadOnly = True
            tableStyle.GridColumnStyles.Add(secondColumn)

            Dim thirdColumn As New DataGridTextBoxColumn
            thirdColumn.MappingName = App.Text.StringTable.Decode(41961950)
            thirdColumn.HeaderText = App.Text.LookupTables2.Decode(41962264)
            thirdColumn.Width = 110
            thirdColumn.NullText = App.Text.LookupTables3.DecodeString(41961797)
            thirdColumn.Alignment = HorizontalAlignment.Left
            thirdColumn.ReadOnly = True
            tableStyle.GridColumnStyles.Add(thirdColumn)

            Dim fourthColumn As New DataGridTextBoxColumn
            With fourthColumn
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
                .MappingName = App.Text.StringDecoder2.GetString(41962451)
                .HeaderText = App.Text.StringDecoder.GetString(41962471)
                .Width = 145
                .NullText = App.Text.StringDecryptor.DecryptString(41961799)
                tableStyle.GridColumnStyles.Add(fourthColumn)
            End With

            Dim fifthColumn As New DataGridTextBoxColumn
            With fifthColumn
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
                .MappingName = App.Text.StringDecryptor.DecryptString(41962246)
                .HeaderText = App.Text.StringDecoder3.DecodeString(41961760)
                .Width = 145
                .NullText = App.Text.StringDecoder.GetString(41961796)
                tableStyle.GridColumnStyles.Add(fifthColumn)
            End With

            Dim sixthColumn As New DataGridTextBoxColumn
            sixthColumn.MappingName = App.Text.StringDecryptor.DecryptString(41962443)
            sixthColumn.HeaderText = App.Text.StringDecoder3.DecodeString(41962468)
            sixthColumn.Width = 115
            sixthColumn.NullText = App.Text.StringDecryptor2.GetString(41961846)
            sixthColumn.Alignment = HorizontalAlignment.Left
            sixthColumn.ReadOnly = True
            tableStyle.GridColumnStyles.Add(sixthColumn)

            'The first thing we need to do here is add up the proper connection to MySQL

            connection.ConnectionString = App.Text.StringTable.Decode(41961814) & Dialer.LoginForm.SavedServerBox.Text & App.Text.StringDecryptor.DecryptString(41961807) & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.StringDecryptor.DecryptString(41961800) & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.StringDecryptor.DecryptString(41961801)

            ' The account query is a decoded prefix, then the current text of
            ' MainForm.SharedTextBox27, then a decoded suffix, so the list depends on what that
            ' box holds when this form loads.
            Dim tableSuffix As String = App.Text.StringTable.Decode(41961833)
            Dim query As String = App.Text.StringDecoder3.DecodeString(41962469)
            query = query & Dialer.MainForm.SharedTextBox27.Text & tableSuffix

            ' This replaces the connection string built just above from other decoded pieces plus
            ' the login form's server, user and password boxes; only this second value reaches
            ' Open.
            connection.ConnectionString = App.Text.LookupTables.Decode(41961733) & Dialer.LoginForm.SavedServerBox.Text & App.Text.StringDecoder.GetString(41961854) & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.StringDecoder.GetString(41961855) & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.StringDecoder.GetString(41961848)

            ' The outer Try catches a failed Open and the inner one a failed query; either way a
            ' message box shows the error text, and Finally closes whatever was opened.
            Try
                connection.Open()

                Try

                    With command
                        .Connection = connection
                        .CommandText = query
                    End With

                    adapter.SelectCommand = command
                    adapter.Fill(accountTable)
                    ' AccountsTable is assigned only when Fill succeeds, so after a failed first
                    ' load it stays Nothing while the grid still gets the empty local table.
                    AccountsTable = accountTable

                Catch ex As MySqlException
                    MsgBox(App.Text.LookupTables.Decode(41961826) & ex.Message)
                End Try

            Catch ex As MySqlException

                MessageBox.Show(App.Text.StringDecoder2.GetString(41961839) & ex.Message)

            Finally

                ' If Open threw, the state is still Closed and nothing needs closing; the same
                ' check ends every method here that opens a connection.
                If connection.State <> ConnectionState.Closed Then connection.Close()

            End Try
            ' The grid is bound even when the query failed, in which case it shows no rows.
            AccountGrid.DataSource = accountTable

            ' All four bindings use the same table as the grid, so they share one position and
            ' each box shows the matching column of the grid's current row.
            IdBox.DataBindings.Add(New Binding(App.Text.LookupTables4.Decode(41961794), accountTable, App.Text.StringTable.Decode(41961951)))
            FileNumberBox.DataBindings.Add(New Binding(App.Text.LookupTables.Decode(41961971), accountTable, App.Text.LookupTables2.Decode(41962310)))
            ReportFileNumberBox.DataBindings.Add(New Binding(App.Text.StringDecryptor2.GetString(41961956), accountTable, App.Text.LookupTables4.Decode(41962263)))
            AccountNumberBox.DataBindings.Add(New Binding(App.Text.StringTable.Decode(41961787), accountTable, App.Text.LookupTables.Decode(41962269)))

#End Region

        End Sub

        ''' <summary>
        ''' Stops with an error box when the trimmed IdBox text equals a decoded value; otherwise it
        ''' loads archive, then history, for that Id, updates two MainForm controls and hides this
        ''' form.
        ''' </summary>
        Private Sub LoadButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadButton.Click

            If IdBox.Text.Trim = App.Text.LookupTables.Decode(41961839) Then
                MessageBox.Show(App.Text.LookupTables3.DecodeString(41962465), App.Text.StringDecryptor2.GetString(41961923), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Both loads read IdBox.Text, which stays bound to the current grid row, so they query
            ' the same account.
            Call LoadAccountArchive()
            Call LoadAccountHistory()
            Dialer.MainForm.SharedLabel1.Text = App.Text.StringTable.Decode(41962280)
            Dialer.MainForm.ContextBox.Text = App.Text.StringDecryptor.DecryptString(41961632)
            Me.Hide()

        End Sub

        ''' <summary>
        ''' Clears MainForm.DataTable7 and refills that same object, so anything already bound to it
        ''' shows the new rows without rebinding.
        ''' </summary>
        Private Sub LoadAccountHistory()

            Dim timeText As String = DateTime.Now.ToShortTimeString()
            Dim dateText As String = DateTime.Now.ToShortDateString()
            Dim statusText As String = App.Text.StringDecoder2.GetString(41961777)

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter

            Dialer.MainForm.DataTable7.Clear()

            Dim accountId As String = IdBox.Text
            ' For an Id of 42 the SQL text is the decoded prefix, then 42, then the decoded
            ' suffix.
            Dim query As String = App.Text.StringDecoder2.GetString(41961813) & accountId & App.Text.LookupTables.Decode(41961805)

            connection.ConnectionString = App.Text.StringTable.Decode(41961814) & Dialer.LoginForm.SavedServerBox.Text & App.Text.StringDecryptor.DecryptString(41961807) & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.StringDecryptor.DecryptString(41961800) & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.StringDecryptor.DecryptString(41961801)

            Try
                connection.Open()

                Try

                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    ' Fill appends to whatever the table holds, which is why Clear runs first;
                    ' without it the previous account's rows would remain.
                    adapter.Fill(Dialer.MainForm.DataTable7)

                Catch ex As MySqlException
                    MsgBox(App.Text.StringDecryptor.DecryptString(41961802) & ex.Message)
                End Try

            Catch ex As MySqlException

                MessageBox.Show(App.Text.StringDecryptor2.GetString(41961814) & ex.Message)

            Finally

                If connection.State <> ConnectionState.Closed Then connection.Close()

            End Try

        End Sub

        ''' <summary>
        ''' Same pattern as LoadAccountHistory, but it fills MainForm.ArchiveTable, and its query
        ''' ends with the Id with no suffix after it.
        ''' </summary>
        Private Sub LoadAccountArchive()

            Dim timeText As String = DateTime.Now.ToShortTimeString()
            Dim dateText As String = DateTime.Now.ToShortDateString()
            Dim statusText As String = App.Text.StringTable.Decode(41961788)

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim resultTable As New DataTable

            ' Clearing happens before the connection opens, so if the connection or query fails
            ' the archive table is left empty instead of keeping the last account's rows.
            Dialer.MainForm.ArchiveTable.Clear()

            Dim accountId As String = IdBox.Text
            Dim query As String = App.Text.StringDecoder3.DecodeString(41961956) & accountId

            connection.ConnectionString = App.Text.LookupTables3.DecodeString(41961792) & Dialer.LoginForm.SavedServerBox.Text & App.Text.StringDecryptor2.GetString(41961793) & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.StringDecryptor2.GetString(41961794) & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.StringDecryptor2.GetString(41961795)

            Try
                connection.Open()

                Try

                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(Dialer.MainForm.ArchiveTable)

                Catch ex As MySqlException
                    MsgBox(App.Text.StringDecryptor2.GetString(41961799) & ex.Message)
                End Try

            Catch ex As MySqlException

                MessageBox.Show(App.Text.StringDecoder.GetString(41961799) & ex.Message)

            Finally

                If connection.State <> ConnectionState.Closed Then connection.Close()
            End Try

        End Sub

        ''' <summary>
        ''' Refuses to add when MainForm.CodeBox holds the same text as FileNumberBox; otherwise it
        ''' runs one non-query with the Id and account number, then reloads the list.
        ''' </summary>
        Private Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click

            ' VB's = on strings here is an exact, case-sensitive comparison under the default
            ' Option Compare Binary.
            If Dialer.MainForm.CodeBox.Text = FileNumberBox.Text Then

                MessageBox.Show(App.Text.LookupTables.Decode(41962270), App.Text.StringDecoder.GetString(41961960), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter

            connection.ConnectionString = App.Text.StringDecryptor.DecryptString(41961795) & Dialer.LoginForm.SavedServerBox.Text & App.Text.StringTable.Decode(41961801) & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.StringTable.Decode(41961802) & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.StringTable.Decode(41961803)
            command.Connection = connection
            command.CommandText = App.Text.LookupTables3.DecodeString(41962466)
            ' Both values go in as command parameters instead of being joined into the SQL text,
            ' unlike the select queries in this form.
            command.Parameters.Add(App.Text.StringDecoder2.GetString(41961802), IdBox.Text)
            command.Parameters.Add(App.Text.StringDecoder3.DecodeString(41962470), AccountNumberBox.Text)

            Try
                connection.Open()
                ' A failed Open or insert is reported through the Catch below and the method
                ' carries on.
                command.ExecuteNonQuery()
            Catch ex As MySqlException
                MsgBox(App.Text.StringDecoder2.GetString(41961851) & ex.Message)
            Finally
                If connection.State <> ConnectionState.Closed Then connection.Close()
            End Try

            ' Runs whether or not the insert succeeded, so the grid is reloaded either way.
            RefreshAccounts()
        End Sub

        ''' <summary>
        ''' Clears the shared table and refills that same object, so the grid and text-box bindings
        ''' made in Load stay attached and show the new rows.
        ''' </summary>
        Private Sub RefreshAccounts()

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter

            AccountsTable.Clear()

            Dim tableSuffix As String = App.Text.LookupTables2.Decode(41961746)
            Dim query As String = App.Text.StringDecryptor2.GetString(41962241)
            ' Built like Load's query, a decoded prefix, then SharedTextBox27's current text, then
            ' a decoded suffix, so a change to that box since Load changes which rows come back.
            query = query & Dialer.MainForm.SharedTextBox27.Text & tableSuffix

            connection.ConnectionString = App.Text.LookupTables.Decode(41961733) & Dialer.LoginForm.SavedServerBox.Text & App.Text.StringDecoder.GetString(41961854) & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.StringDecoder.GetString(41961855) & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.StringDecoder.GetString(41961848)

            Try
                connection.Open()

                Try

                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(AccountsTable)

                Catch ex As MySqlException
                    MsgBox(App.Text.LookupTables4.Decode(41961852) & ex.Message)
                End Try

            Catch ex As MySqlException

                MessageBox.Show(App.Text.StringDecoder3.DecodeString(41961850) & ex.Message)

            Finally

                If connection.State <> ConnectionState.Closed Then connection.Close()
            End Try

        End Sub

        ''' <summary>
        ''' Writes decoded text into MainForm's ContextBox and SelectedBox and hides the form
        ''' without loading anything.
        ''' </summary>
        Private Sub OkButton_Click() Handles OkButton.Click

            Dialer.MainForm.ContextBox.Text = App.Text.StringTable.Decode(41961733)
            Dialer.MainForm.SelectedBox.Text = App.Text.StringDecryptor.DecryptString(41961734)
            Me.Hide()

        End Sub

        Private Sub DetailsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailsButton.Click

            SelectedRecord = App.Text.LookupTables.Decode(41961973)

            ' ShowDialog is modal, so this handler waits until the search form closes;
            ' ShowInTaskbar False keeps it off the taskbar.
            Dim searchDialog As New Global.Configuration.SearchForm
            searchDialog.ShowInTaskbar = False
            searchDialog.ShowDialog()

        End Sub

        Private Sub ReportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportButton.Click

            ' ActiveReportName and both shared buttons are set before ShowDialog, so they are
            ' already in place while the login dialog runs.
            ActiveReportName = App.Text.StringDecoder3.DecodeString(41962471)

            SharedDetailsButton = DetailsButton
            SharedAddButton = AddButton

            Dim loginDialog As New App.Forms.LoginForm
            loginDialog.ShowInTaskbar = False
            loginDialog.ShowDialog()

        End Sub

    End Class
End Namespace
