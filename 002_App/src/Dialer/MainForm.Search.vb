Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears DataTable6 first because Fill appends rows, so results from an earlier search would
    ''' otherwise pile up. If the open or the query fails, the table stays empty.
    ''' </summary>
    Private Sub FillDataTable()
        DataTable6.Clear()

        Dim querySuffix As String = App.Text.StringDecryptor2.GetString(41961838)
        Dim queryPrefix As String = App.Text.LookupTables4.Decode(41961604)
        ' The text from ZipTextBox is escaped with MySqlHelper.EscapeString before it is placed
        ' between the decoded prefix and suffix.
        Dim query As String = queryPrefix & MySql.Data.MySqlClient.MySqlHelper.EscapeString(ZipTextBox.Text) & querySuffix
        ' The connection string is rebuilt on every call from the login form's saved server,
        ' username and password fields, so edits made there apply to the next search.
        DbConnection.ConnectionString = App.Text.LookupTables4.Decode(41961793) + LoginForm.SavedServerBox.Text + App.Text.StringDecoder2.GetString(41961804) + LoginForm.SavedUsernameBox.Text + App.Text.StringDecoder2.GetString(41961805) + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + App.Text.StringDecoder2.GetString(41961806)
        ' The outer Catch reports failures from Open. The inner Catch reports failures from the
        ' command or the Fill, after the connection has opened.
        Try
            DbConnection.Open()
            Try
                DbCommand.Connection = DbConnection
                DbCommand.CommandText = query
                DbAdapter.SelectCommand = DbCommand
                DbAdapter.Fill(DataTable6)
            Catch MysqlEx As MySql.Data.MySqlClient.MySqlException
                MsgBox(App.Text.StringDecryptor2.GetString(41961799) & MysqlEx.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(App.Text.StringTable.Decode(41961805) & myerror.Message)
        Finally
            ' DbConnection is a shared field that is reused on each call, so it has to be closed
            ' here or the next Open would fail. The state check skips Close when Open never
            ' succeeded.
            If DbConnection.State <> ConnectionState.Closed Then
                DbConnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Stops RefreshTimer first so the search does not fire again while it is running. Nothing in
    ''' this method starts the timer again.
    ''' </summary>
    Private Sub RunSearch(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick, SearchButton.Click
        RefreshTimer.Stop()
        ' Uses its own connection, command, adapter and table, so it does not touch DbConnection
        ' or DataTable6 used by FillDataTable.
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim resultTable As New DataTable
        Dim query As String
        Dim separator As String
        Dim tablePart As String
        Dim columnPart As String
        Dim selectPart As String
        Dim fromPart As String
        Dim databaseName As String
        Dim wherePart As String


        separator = App.Text.StringDecryptor.DecryptString(41961788)
        tablePart = App.Text.LookupTables2.Decode(41961721)
        columnPart = App.Text.StringDecoder2.GetString(41961652)
        selectPart = App.Text.LookupTables.Decode(41961603)
        fromPart = App.Text.LookupTables3.DecodeString(41962325)
        ' The saved login username is also used as the database name in the FROM part.
        databaseName = LoginForm.SavedUsernameBox.Text
        wherePart = App.Text.LookupTables2.Decode(41961722) & columnPart & separator & App.Text.StringDecoder.GetString(41961914)
        ' The parts are joined in this order: select, from, database name, separator, table, then
        ' the where part. The where part already contains the column and the separator.
        query = selectPart & fromPart & databaseName & separator & tablePart & wherePart


        connection.ConnectionString = App.Text.StringDecoder3.DecodeString(41961792) + LoginForm.SavedServerBox.Text + App.Text.LookupTables2.Decode(41961793) + LoginForm.SavedUsernameBox.Text + App.Text.LookupTables2.Decode(41961794) + LoginForm.SavedPasswordBox.Text + App.Text.LookupTables2.Decode(41961795)

        Try
            connection.Open()
            Try

                command.Connection = connection
                command.CommandText = query
                adapter.SelectCommand = command
                ' If the open or the query fails, the error is shown and resultTable stays empty.
                ' The count below is then 0, so no notification is raised.
                adapter.Fill(resultTable)
            Catch MysqlEx As MySql.Data.MySqlClient.MySqlException
                MsgBox(App.Text.StringDecoder.GetString(41961838) & MysqlEx.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(App.Text.LookupTables4.Decode(41961835) & myerror.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        Dim f As Integer
        ' The binding count for a DataTable equals its row count. The notifier fires only when at
        ' least one row was found.
        f = Me.BindingContext(resultTable).Count
        If f > 0 Then
            Notifier.Notify()
        End If

    End Sub
    ''' <summary>
    ''' The shared fields are assigned before ShowDialog so they are already set when the modal
    ''' dialog opens.
    ''' </summary>
    Private Sub OpenOptionsDialog() Handles Button30.Click
        SharedTextBox26 = TextSlot03
        ContextBox = SearchInput
        SharedLabel1 = StatusLabel6
        Dim dialog As App.Accounts.AccountForm
        dialog = New App.Accounts.AccountForm()
        ' Keeps the modal dialog from getting its own taskbar button.
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    ''' <summary>
    ''' This handler and the ones after it follow one pattern. Each copies ZipTextBox into
    ''' StatusText, assigns one box to a shared field, sets ActiveFormName and points ContextBox at
    ''' SearchInput, then opens a new modal LoginForm2. They differ only in the box assigned and the
    ''' ActiveFormName value.
    ''' </summary>
    Private Sub OpenReportDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Besides the usual fields, this handler also assigns EighthBox, NinthBox and
        ' SharedTextBox77.
        StatusText = ZipTextBox.Text
        EighthBox = ThirdInput
        NinthBox = FourthInput
        SharedTextBox77 = DetailBox
        ContextBox = SearchInput
        ' The assignments must come before ShowDialog, because ShowDialog blocks until the dialog
        ' closes.
        ActiveFormName = App.Text.LookupTables2.Decode(41961723)
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    Private Sub OpenPrintDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
        StatusText = ZipTextBox.Text
        SharedTextBox26 = TextSlot03
        ActiveFormName = App.Text.StringTable.Decode(41961624)
        ContextBox = SearchInput
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    Private Sub OpenExportDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click
        StatusText = ZipTextBox.Text
        AddressBox2 = TextSlot06
        ActiveFormName = App.Text.StringDecoder.GetString(41961663)
        ContextBox = SearchInput
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    Private Sub OpenImportDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.Click
        StatusText = ZipTextBox.Text
        SharedTextBox28 = TextSlot08
        ActiveFormName = App.Text.LookupTables2.Decode(41961880)
        ContextBox = SearchInput
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    Private Sub OpenArchiveDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.Click
        StatusText = ZipTextBox.Text
        SharedTextBox31 = EmailBox3
        ActiveFormName = App.Text.LookupTables3.DecodeString(41962326)
        ContextBox = SearchInput
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub
    Private Sub OpenBackupDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.Click
        StatusText = ZipTextBox.Text
        SharedTextBox29 = EmailTextBox
        ActiveFormName = App.Text.LookupTables4.Decode(41961605)
        ContextBox = SearchInput
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    Private Sub OpenRestoreDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.Click
        StatusText = ZipTextBox.Text
        SharedTextBox32 = PhoneTextBox
        ActiveFormName = App.Text.StringDecryptor.DecryptString(41961645)
        ContextBox = SearchInput
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    Private Sub OpenAuditDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.Click
        StatusText = ZipTextBox.Text
        SharedTextBox34 = SearchBox
        ActiveFormName = App.Text.LookupTables.Decode(41961612)
        ContextBox = SearchInput
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    Private Sub OpenUserDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button19.Click
        StatusText = ZipTextBox.Text
        SharedTextBox53 = AddressTextBox
        ActiveFormName = App.Text.StringDecoder3.DecodeString(41961650)
        ContextBox = SearchInput
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    Private Sub OpenRoleDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.Click
        StatusText = ZipTextBox.Text
        SharedTextBox35 = NameTextBox
        ActiveFormName = App.Text.StringDecryptor2.GetString(41961606)
        ContextBox = SearchInput
        Dim dialog As App.Forms.LoginForm
        dialog = New App.Forms.LoginForm()
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub
    ''' <summary>
    ''' Compares the trimmed code in StatusCodeBox1 against three groups of three values each. The
    ''' first group that matches sets the label colour to WhiteSmoke, LightSteelBlue or Gainsboro
    ''' and shows the label and its box. If nothing matches, colour and visibility are left as they
    ''' were and are not hidden, so an earlier highlight remains after the code is cleared.
    ''' </summary>
    Private Sub ShadeTitleLabel2(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusCodeBox1.TextChanged
        ' Or does not short-circuit, so every Trim and decode in the condition runs even when the
        ' first comparison already matches.
        If StatusCodeBox1.Text.Trim = App.Text.StringDecryptor2.GetString(41961728) Or StatusCodeBox1.Text.Trim = App.Text.StringDecryptor2.GetString(41961607) Or StatusCodeBox1.Text.Trim = App.Text.StringDecoder2.GetString(41961653) Then
            TitleLabel2.BackColor = Color.WhiteSmoke
            TitleLabel2.Visible = True
            TwelfthBox.Visible = True
        ElseIf StatusCodeBox1.Text.Trim = App.Text.StringTable.Decode(41961625) Or StatusCodeBox1.Text.Trim = App.Text.StringTable.Decode(41961626) Or StatusCodeBox1.Text.Trim = App.Text.StringDecoder.GetString(41961656) Then
            TitleLabel2.BackColor = Color.LightSteelBlue
            TitleLabel2.Visible = True
            TwelfthBox.Visible = True
        ElseIf StatusCodeBox1.Text.Trim = App.Text.LookupTables2.Decode(41961604) Or StatusCodeBox1.Text.Trim = App.Text.LookupTables2.Decode(41961605) Or StatusCodeBox1.Text.Trim = App.Text.LookupTables3.DecodeString(41962327) Then
            TitleLabel2.BackColor = Color.Gainsboro
            TitleLabel2.Visible = True
            TwelfthBox.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule as ShadeTitleLabel2, applied to StatusCodeBox2, SubtitleLabel and EleventhBox2.
    ''' </summary>
    Private Sub ShadeSubtitleLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusCodeBox2.TextChanged
        If StatusCodeBox2.Text.Trim = App.Text.StringDecoder2.GetString(41961654) Or StatusCodeBox2.Text.Trim = App.Text.StringDecoder2.GetString(41961655) Or StatusCodeBox2.Text.Trim = App.Text.StringTable.Decode(41961627) Then
            SubtitleLabel.BackColor = Color.WhiteSmoke
            SubtitleLabel.Visible = True
            EleventhBox2.Visible = True
        ElseIf StatusCodeBox2.Text.Trim = App.Text.StringDecoder.GetString(41961657) Or StatusCodeBox2.Text.Trim = App.Text.StringDecoder.GetString(41961658) Or StatusCodeBox2.Text.Trim = App.Text.LookupTables2.Decode(41961606) Then
            SubtitleLabel.BackColor = Color.LightSteelBlue
            SubtitleLabel.Visible = True
            EleventhBox2.Visible = True
        ElseIf StatusCodeBox2.Text.Trim = App.Text.LookupTables3.DecodeString(41962320) Or StatusCodeBox2.Text.Trim = App.Text.LookupTables3.DecodeString(41961854) Or StatusCodeBox2.Text.Trim = App.Text.LookupTables4.Decode(41961606) Then
            SubtitleLabel.BackColor = Color.Gainsboro
            SubtitleLabel.Visible = True
            EleventhBox2.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule, applied to StatusCodeBox3, StatusLabel2 and TenthBox.
    ''' </summary>
    Private Sub ShadeStatusLabel2(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusCodeBox3.TextChanged
        If StatusCodeBox3.Text.Trim = App.Text.StringTable.Decode(41961636) Or StatusCodeBox3.Text.Trim = App.Text.StringTable.Decode(41961637) Or StatusCodeBox3.Text.Trim = App.Text.StringDecoder.GetString(41961659) Then
            StatusLabel2.BackColor = Color.WhiteSmoke
            StatusLabel2.Visible = True
            TenthBox.Visible = True
        ElseIf StatusCodeBox3.Text.Trim = App.Text.LookupTables2.Decode(41961607) Or StatusCodeBox3.Text.Trim = App.Text.LookupTables2.Decode(41961600) Or StatusCodeBox3.Text.Trim = App.Text.LookupTables3.DecodeString(41962321) Then
            StatusLabel2.BackColor = Color.LightSteelBlue
            StatusLabel2.Visible = True
            TenthBox.Visible = True
        ElseIf StatusCodeBox3.Text.Trim = App.Text.LookupTables4.Decode(41961607) Or StatusCodeBox3.Text.Trim = App.Text.LookupTables4.Decode(41961600) Or StatusCodeBox3.Text.Trim = App.Text.StringDecryptor.DecryptString(41961646) Then
            StatusLabel2.BackColor = Color.Gainsboro
            StatusLabel2.Visible = True
            TenthBox.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule, applied to StatusCodeBox4, HintLabel and NinthBox2.
    ''' </summary>
    Private Sub ShadeHintLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusCodeBox4.TextChanged
        If StatusCodeBox4.Text.Trim = App.Text.StringDecoder.GetString(41962308) Or StatusCodeBox4.Text.Trim = App.Text.StringDecoder.GetString(41962309) Or StatusCodeBox4.Text.Trim = App.Text.LookupTables2.Decode(41961601) Then
            HintLabel.BackColor = Color.WhiteSmoke
            HintLabel.Visible = True
            NinthBox2.Visible = True
        ElseIf StatusCodeBox4.Text.Trim = App.Text.LookupTables3.DecodeString(41962322) Or StatusCodeBox4.Text.Trim = App.Text.LookupTables3.DecodeString(41962323) Or StatusCodeBox4.Text.Trim = App.Text.LookupTables4.Decode(41961601) Then
            HintLabel.BackColor = Color.LightSteelBlue
            HintLabel.Visible = True
            NinthBox2.Visible = True
        ElseIf StatusCodeBox4.Text.Trim = App.Text.StringDecryptor.DecryptString(41961647) Or StatusCodeBox4.Text.Trim = App.Text.StringDecryptor.DecryptString(41961640) Or StatusCodeBox4.Text.Trim = App.Text.LookupTables.Decode(41961613) Then
            HintLabel.BackColor = Color.Gainsboro
            HintLabel.Visible = True
            NinthBox2.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule, applied to StatusCodeBox5, FooterLabel and EighthBox2.
    ''' </summary>
    Private Sub ShadeFooterLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusCodeBox5.TextChanged
        If StatusCodeBox5.Text.Trim = App.Text.LookupTables2.Decode(41961602) Or StatusCodeBox5.Text.Trim = App.Text.LookupTables2.Decode(41961603) Or StatusCodeBox5.Text.Trim = App.Text.LookupTables3.DecodeString(41962332) Then
            FooterLabel.BackColor = Color.WhiteSmoke
            FooterLabel.Visible = True
            EighthBox2.Visible = True
        ElseIf StatusCodeBox5.Text.Trim = App.Text.LookupTables4.Decode(41961602) Or StatusCodeBox5.Text.Trim = App.Text.LookupTables4.Decode(41961603) Or StatusCodeBox5.Text.Trim = App.Text.StringDecryptor.DecryptString(41961641) Then
            FooterLabel.BackColor = Color.LightSteelBlue
            FooterLabel.Visible = True
            EighthBox2.Visible = True
        ElseIf StatusCodeBox5.Text.Trim = App.Text.LookupTables.Decode(41961614) Or StatusCodeBox5.Text.Trim = App.Text.LookupTables.Decode(41961615) Or StatusCodeBox5.Text.Trim = App.Text.StringDecoder3.DecodeString(41961651) Then
            FooterLabel.BackColor = Color.Gainsboro
            FooterLabel.Visible = True
            EighthBox2.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule, applied to StatusCodeBox6, ErrorLabel and FourteenthTextBox.
    ''' </summary>
    Private Sub ShadeErrorLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusCodeBox6.TextChanged
        If StatusCodeBox6.Text.Trim = App.Text.LookupTables3.DecodeString(41962333) Or StatusCodeBox6.Text.Trim = App.Text.LookupTables3.DecodeString(41961855) Or StatusCodeBox6.Text.Trim = App.Text.LookupTables4.Decode(41961612) Then
            ErrorLabel.BackColor = Color.WhiteSmoke
            ErrorLabel.Visible = True
            FourteenthTextBox.Visible = True
        ElseIf StatusCodeBox6.Text.Trim = App.Text.StringDecryptor.DecryptString(41961642) Or StatusCodeBox6.Text.Trim = App.Text.StringDecryptor.DecryptString(41961643) Or StatusCodeBox6.Text.Trim = App.Text.LookupTables.Decode(41961608) Then
            ErrorLabel.BackColor = Color.LightSteelBlue
            ErrorLabel.Visible = True
            FourteenthTextBox.Visible = True
        ElseIf StatusCodeBox6.Text.Trim = App.Text.StringDecoder3.DecodeString(41961660) Or StatusCodeBox6.Text.Trim = App.Text.StringDecoder3.DecodeString(41961661) Or StatusCodeBox6.Text.Trim = App.Text.StringDecryptor2.GetString(41961600) Then
            ErrorLabel.BackColor = Color.Gainsboro
            ErrorLabel.Visible = True
            FourteenthTextBox.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule, applied to StatusCodeBox7, WarningLabel and ThirteenthTextBox.
    ''' </summary>
    Private Sub ShadeWarningLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusCodeBox7.TextChanged
        If StatusCodeBox7.Text.Trim = App.Text.LookupTables4.Decode(41961613) Or StatusCodeBox7.Text.Trim = App.Text.LookupTables4.Decode(41961614) Or StatusCodeBox7.Text.Trim = App.Text.StringDecryptor.DecryptString(41961652) Then
            WarningLabel.BackColor = Color.WhiteSmoke
            WarningLabel.Visible = True
            ThirteenthTextBox.Visible = True
        ElseIf StatusCodeBox7.Text.Trim = App.Text.LookupTables.Decode(41961609) Or StatusCodeBox7.Text.Trim = App.Text.LookupTables.Decode(41961610) Or StatusCodeBox7.Text.Trim = App.Text.StringDecoder3.DecodeString(41961662) Then
            WarningLabel.BackColor = Color.LightSteelBlue
            WarningLabel.Visible = True
            ThirteenthTextBox.Visible = True
        ElseIf StatusCodeBox7.Text.Trim = App.Text.StringDecryptor2.GetString(41961601) Or StatusCodeBox7.Text.Trim = App.Text.StringDecryptor2.GetString(41961602) Or StatusCodeBox7.Text.Trim = App.Text.StringDecoder2.GetString(41961648) Then
            WarningLabel.BackColor = Color.Gainsboro
            WarningLabel.Visible = True
            ThirteenthTextBox.Visible = True
        End If
    End Sub
End Class
End Namespace
