' A form that records a letter entry in a MySQL database and then refreshes the shared letters
' table held by FirstMenuDialog. The user picks a file through a dialog, enters a name and
' description, and chooses a mode and a letter type with radio buttons. On save the three text
' fields are checked first. A five-parameter command then runs on a connection built from the
' login form's server, user and password fields. After that, Loaddata clears and refills the
' shared table, and the form hides.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.Export
Public NotInheritable Class LetterForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' PathBox is updated only when the trimmed file name differs from a lookup string. That
    ''' comparison alone decides whether a pick is accepted, since the dialog's return value is not
    ''' read.
    ''' </summary>
    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        FileDialog.Filter = StringTables.GetString(1577520289)
        FileDialog.ShowDialog()
        If FileDialog.FileName.Trim() <> LookupTables4.GetString(393197363) Then
            PathBox.Text = FileDialog.FileName.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Clears FirstMenuDialog.LettersTable and refills it with one query. Because the table is
    ''' cleared first, reloads do not stack rows, but a failed open or fill leaves the table empty.
    ''' </summary>
    Private Sub Loaddata()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        FirstMenuDialog.LettersTable.Clear()
        Dim sql As String = LookupTables6.GetString(393196560)
        sql = sql
        ' The login form's last-used server, user and password text is spliced between fixed
        ' fragments, so those fields must already hold values when this runs.
        conn.ConnectionString = Lexicon.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables5.GetString(393197360) & App.Controls.LoginForm._lastUserBox.Text & LookupTables5.GetString(393197367) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables5.GetString(393197366)
        ' The outer Catch reports failures to open the connection, the inner one reports query or
        ' fill failures, and Finally closes the connection whenever it is not already closed.
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = sql
                adapter.SelectCommand = cmd
                adapter.Fill(FirstMenuDialog.LettersTable)
            Catch ex As MySqlException
                MsgBox(LookupTables3.GetString(393197363) & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show(Lexicon.GetString(393197362) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub

    Private Sub PathLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PathLabel.Click

    End Sub

    Private Sub PathBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PathBox.TextChanged

    End Sub

    ''' <summary>
    ''' Hide keeps the form instance and its entered values alive for the next time it is shown.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click
        Dim mode As String = Nothing
        Dim letterType As String = Nothing

        ' Each check compares trimmed text with a lookup string, shows an error-icon message,
        ' focuses that box and exits before any connection is made.
        If LetterNameBox.Text.Trim() = LookupTables2.GetString(393197357) Then
            MessageBox.Show(Lexicon.GetString(393196619), LookupTables5.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            LetterNameBox.Focus()
            Exit Sub
        End If

        If DescriptionBox.Text.Trim() = StringTables.GetString(1577521140) Then
            MessageBox.Show(LookupTables5.GetString(393196668), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            DescriptionBox.Focus()
            Exit Sub
        End If

        If PathBox.Text.Trim() = LookupTables2.GetString(393197357) Then
            MessageBox.Show(Lexicon.GetString(393196618), LookupTables5.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            PathBox.Focus()
            Exit Sub
        End If

        ' SQL Database Connection
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)
        cmd.Connection = conn

        ' If no mode radio is checked, mode stays Nothing and is bound as such.
        If InsertModeRadio.Checked Then
            mode = StringTable.GetString(393196653)
        End If
        If UpdateModeRadio.Checked Then
            mode = LookupTables4.GetString(393196629)
        End If
        If DeleteModeRadio.Checked Then
            mode = StringTables.GetString(1577520717)
        End If
        ' Five radios map to five type strings; with none checked, letterType stays Nothing.
        If NewLetterRadio.Checked Then
            letterType = Lexicon.GetString(393197428)
        End If
        If ReplyRadio.Checked Then
            letterType = LookupTables2.GetString(393196839)
        End If
        If MemoRadio.Checked Then
            letterType = LookupTables4.GetString(393196628)
        End If
        If NoticeRadio.Checked Then
            letterType = LookupTables7.GetString(393196668)
        End If
        If ReminderRadio.Checked Then
            letterType = LookupTables.GetString(393196616)
        End If

        ' Saving Data
        Try
            conn.Open()
            cmd.CommandText = LookupTables4.GetString(393196619)
            cmd.Prepare()
            ' Values are bound as typed, without trimming, even though the checks above compared
            ' trimmed text.
            cmd.Parameters.Add(StringTables.GetString(1577520424), LetterNameBox.Text)
            cmd.Parameters.Add(LookupTables4.GetString(393196618), DescriptionBox.Text)
            cmd.Parameters.Add(StringTable.GetString(393196652), PathBox.Text)
            cmd.Parameters.Add(LookupTables.GetString(393196623), mode)
            cmd.Parameters.Add(Lexicon.GetString(393196617), letterType)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringTables.GetString(1577521119) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        ' Runs whether or not the save succeeded, so the shared table shows the database as it
        ' stands afterwards.
        Call Loaddata()

        Me.Hide()

    End Sub
End Class
End Namespace
