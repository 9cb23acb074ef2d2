' Fills a lookup form's drop-down lists from a MySQL server when it opens, and runs a search built
' from the user's option choices. The server, user name and password always come from the text
' boxes on LoginForm, and each method opens and closes its own connection. The radio buttons
' enable and disable controls so that only one group of inputs is active at a time. RunSearch
' reads the option buttons and two check boxes to pick a command text, checks that it returns
' rows, and copies the rows into MainForm.ArchiveTable before hiding this form.
Imports MySql.Data.MySqlClient
Imports App.Text
Imports Dialer

Namespace AboutBox
Partial Friend NotInheritable Class LookupForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event, which fires only the first time the form is shown, so hiding
    ''' and re-showing the form does not reload these lists. One command and one adapter are reused
    ''' for all three fills, and each Fill runs whatever CommandText is set just before it.
    ''' </summary>
    Private Sub LoadLookupData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim dataAdapt As New MySqlDataAdapter
        Dim datTable As New DataTable
        Dim datTable2 As New DataTable
        Dim datTable3 As New DataTable


        conn.ConnectionString = StringDecryptor2.GetString(41961829) & LoginForm.SavedServerBox.Text & LookupTables3.DecodeString(41961818) & LoginForm.SavedUsernameBox.Text & LookupTables3.DecodeString(41961819) & LoginForm.SavedPasswordBox.Text & LookupTables3.DecodeString(41961828)
        Dim selectSQL As String = StringDecryptor2.GetString(41961830)
        Dim selectSQL2 As String = StringDecryptor.DecryptString(41961819)

        ' The connection string joins fixed fragments with the server, user name and password from
        ' LoginForm, in that order.
        conn.ConnectionString = StringDecoder3.DecodeString(41961792) & LoginForm.SavedServerBox.Text & LookupTables2.Decode(41961793) & LoginForm.SavedUsernameBox.Text & LookupTables2.Decode(41961794) & LoginForm.SavedPasswordBox.Text & LookupTables2.Decode(41961795)

        Try
            ' If Open fails, control goes straight to the outer catch and no table is filled, so
            ' the lists below stay unbound.
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = selectSQL
                dataAdapt.SelectCommand = comm
                ' The connection is already open, so Fill uses it and leaves it open for the next
                ' query instead of opening and closing it itself.
                dataAdapt.Fill(datTable)

                comm.Connection = conn
                comm.CommandText = selectSQL2
                dataAdapt.SelectCommand = comm
                dataAdapt.Fill(datTable2)

                comm.Connection = conn
                comm.CommandText = selectSQL
                dataAdapt.SelectCommand = comm
                dataAdapt.Fill(datTable3)

                ' The data source is set before DisplayMember and ValueMember, which name columns
                ' of the filled table.
                ComboBox1.DataSource = datTable
                ComboBox1.DisplayMember = LookupTables3.DecodeString(41961829)
                ComboBox1.ValueMember = StringDecoder2.GetString(41961793)

                ComboBox2.DataSource = datTable2
                ComboBox2.DisplayMember = StringDecryptor2.GetString(41961831)
                ComboBox2.ValueMember = LookupTables4.Decode(41961829)

                ' ComboBox2 and SecondFilterBox are bound to the same DataTable in the same
                ' BindingContext, so they share one position and choosing a row in one moves the
                ' other.
                SecondFilterBox.DataSource = datTable2
                SecondFilterBox.DisplayMember = LookupTables3.DecodeString(41961830)
                SecondFilterBox.ValueMember = StringDecoder2.GetString(41961799)

                SortComboBox.DataSource = datTable3
                SortComboBox.DisplayMember = StringDecryptor2.GetString(41961824)
                SortComboBox.ValueMember = LookupTables4.Decode(41961830)

            Catch ex1 As MySqlException
                ' The inner catch reports a failed query. The outer catch reports a failure to
                ' open. Neither stops the Finally block or the line after the Try.
                MsgBox(LookupTables2.Decode(41961816) & ex1.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show(StringDecryptor.DecryptString(41961828) & ex.Message)
        Finally
            ' Closes the connection whether the fills worked or not.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        ' Runs even after a failed load. GroupComboBox must already hold at least one item, or
        ' setting index 0 throws ArgumentOutOfRangeException.
        GroupComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Acts only when this button becomes checked. When it is unchecked nothing changes here, and
    ''' the newly checked button's handler sets the controls. This mode enables only TextBox1 and
    ''' TextBox2 and shows only PictureBox4.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        Select Case RadioButton2.Checked
            Case True

                ComboBox1.Enabled = False
                ComboBox2.Enabled = False
                SecondFilterBox.Enabled = False
                ThirdFilterBox.Enabled = False
                GroupComboBox.Enabled = False
                PictureBox2.Visible = False
                PictureBox1.Visible = False
                PictureBox3.Visible = False
                PictureBox4.Visible = True
                PictureBox5.Visible = False
                TextBox1.Enabled = True
                TextBox2.Enabled = True
                SearchTextBox.Enabled = False
                FilterTextBox.Enabled = False
                PreviewPicture.Visible = False
                LogoPicture.Visible = False
                HelpPicture.Visible = False
                GroupBox1.BackColor = Drawing.Color.Transparent
        End Select

    End Sub

    ''' <summary>
    ''' When checked, this mode enables only ComboBox1 and clears and disables ShowHiddenCheckBox.
    ''' Because RunSearch reads ShowHiddenCheckBox.Checked, the hidden variant stays off until
    ''' another mode is chosen and the False branch re-enables the box.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        Select Case RadioButton1.Checked

            Case True
                ComboBox1.Enabled = True
                ComboBox2.Enabled = False
                SecondFilterBox.Enabled = False
                ThirdFilterBox.Enabled = False
                GroupComboBox.Enabled = False
                PictureBox1.Visible = True
                PictureBox2.Visible = False
                PictureBox3.Visible = False
                PictureBox4.Visible = False
                PictureBox5.Visible = False
                TextBox1.Enabled = False
                TextBox2.Enabled = False
                SearchTextBox.Enabled = False
                FilterTextBox.Enabled = False
                PreviewPicture.Visible = False
                GroupBox1.BackColor = Drawing.Color.Transparent
                ShowHiddenCheckBox.Enabled = False
                ShowHiddenCheckBox.Checked = False
                ShowHiddenCheckBox.BackColor = Drawing.Color.Transparent
                LogoPicture.Visible = False
                HelpPicture.Visible = False

            Case False

                ShowHiddenCheckBox.Enabled = True

        End Select

    End Sub

    ''' <summary>
    ''' Turns the six option buttons that RunSearch reads on and off. Disabling them here does not
    ''' clear their Checked state, and RunSearch looks only at Checked, so a choice made earlier
    ''' still picks the command text.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        Select Case RadioButton3.Checked

            Case True
                ComboBox1.Enabled = False
                ComboBox2.Enabled = False
                SecondFilterBox.Enabled = False
                ThirdFilterBox.Enabled = False
                GroupComboBox.Enabled = False
                PictureBox2.Visible = False
                PictureBox3.Visible = False
                PictureBox1.Visible = False
                PictureBox4.Visible = False
                PictureBox5.Visible = True
                TextBox1.Enabled = False
                TextBox2.Enabled = False
                SearchTextBox.Enabled = False
                FilterTextBox.Enabled = False
                PreviewPicture.Visible = False
                GroupBox1.BackColor = Drawing.Color.White
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = True
                RadioButton7.Enabled = True
                PrimaryOptionButton.Enabled = True
                DetailOptionButton.Enabled = True
                LogoPicture.Visible = False
                HelpPicture.Visible = False

            Case False
                RadioButton4.Enabled = False
                RadioButton5.Enabled = False
                RadioButton6.Enabled = False
                RadioButton7.Enabled = False
                PrimaryOptionButton.Enabled = False
                DetailOptionButton.Enabled = False

        End Select

    End Sub

    Private Sub RunSearch() Handles Button1.Click

        Dim SelectSQL As String
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim dataAdapt As New MySqlDataAdapter
        Dim datTable As New DataTable
        ' This fragment is placed after each inserted value in the command texts below.
        Dim compare_criteria As String = StringDecoder3.DecodeString(41961793)
        ' Both values pass through MySqlHelper.EscapeString, which escapes quote and backslash
        ' characters so they can be placed inside quoted literals. Convert.ToString turns a
        ' missing selection into an empty string. The base variants insert only userName, the
        ' ShowHidden variants insert both values, the combined variants only sortValue, and the
        ' EnableCheckBox-only variants neither.
        Dim userName As String = MySqlHelper.EscapeString(LoginForm.SavedUsernameBox.Text)
        Dim sortValue As String = MySqlHelper.EscapeString(Convert.ToString(SortComboBox.SelectedValue))


        If RadioButton4.Checked Then
            SelectSQL = StringTable.Decode(41961824) & StringDecoder3.DecodeString(41961831) & userName & compare_criteria & StringDecoder.GetString(41961822) & LookupTables4.Decode(41961831)
        End If
        If RadioButton4.Checked And EnableCheckBox.Checked Then
            SelectSQL = StringDecoder3.DecodeString(41961824) & LookupTables4.Decode(41961824) & StringDecoder.GetString(41961823)
        End If
        If RadioButton4.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = StringDecoder2.GetString(41961828) & LookupTables.Decode(41961816) & userName & compare_criteria & LookupTables3.DecodeString(41961831) & sortValue & compare_criteria & StringTable.Decode(41961825)
        End If
        If RadioButton4.Checked And EnableCheckBox.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = LookupTables2.Decode(41961817) & StringDecoder2.GetString(41961829) & LookupTables.Decode(41961817) & sortValue & compare_criteria & LookupTables3.DecodeString(41961824)
        End If

        If RadioButton5.Checked Then
            SelectSQL = StringDecoder2.GetString(41961830) & LookupTables.Decode(41961818) & userName & compare_criteria & StringTable.Decode(41961826) & LookupTables3.DecodeString(41961824)
        End If
        If RadioButton5.Checked And EnableCheckBox.Checked Then
            SelectSQL = LookupTables.Decode(41961819) & LookupTables3.DecodeString(41961825) & StringTable.Decode(41961825)
        End If
        If RadioButton5.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = StringDecryptor2.GetString(41961825) & StringDecryptor.DecryptString(41961829) & userName & compare_criteria & LookupTables2.Decode(41961818) & sortValue & compare_criteria & StringDecoder2.GetString(41961831)
        End If
        If RadioButton5.Checked And EnableCheckBox.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = StringDecoder.GetString(41961816) & StringDecryptor2.GetString(41961826) & StringDecryptor.DecryptString(41961830) & sortValue & compare_criteria & LookupTables2.Decode(41961819)
        End If

        If RadioButton6.Checked Then
            SelectSQL = StringDecryptor2.GetString(41961827) & StringDecryptor.DecryptString(41961831) & userName & compare_criteria & StringDecoder2.GetString(41961824) & LookupTables2.Decode(41961819)
        End If
        If RadioButton6.Checked And EnableCheckBox.Checked Then
            SelectSQL = StringDecryptor.DecryptString(41961824) & LookupTables2.Decode(41961828) & StringDecoder2.GetString(41961831)
        End If
        If RadioButton6.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = StringDecoder3.DecodeString(41961825) & LookupTables4.Decode(41961825) & userName & compare_criteria & StringDecoder.GetString(41961817) & sortValue & compare_criteria & StringDecryptor2.GetString(41961836)
        End If
        If RadioButton6.Checked And EnableCheckBox.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = StringTable.Decode(41961827) & StringDecoder3.DecodeString(41961826) & LookupTables4.Decode(41961826) & sortValue & compare_criteria & StringDecoder.GetString(41961823)
        End If

        If RadioButton7.Checked Then
            SelectSQL = StringDecoder3.DecodeString(41961827) & LookupTables4.Decode(41961827) & userName & compare_criteria & StringDecryptor2.GetString(41961837) & StringDecoder.GetString(41961823)
        End If
        If RadioButton7.Checked And EnableCheckBox.Checked Then
            SelectSQL = LookupTables4.Decode(41961836) & StringDecoder.GetString(41961818) & StringDecryptor2.GetString(41961836)
        End If
        If RadioButton7.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = LookupTables.Decode(41961828) & LookupTables3.DecodeString(41961826) & userName & compare_criteria & StringTable.Decode(41961836) & sortValue & compare_criteria & StringDecoder3.DecodeString(41961836)
        End If
        If RadioButton7.Checked And EnableCheckBox.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = StringDecoder2.GetString(41961825) & LookupTables.Decode(41961829) & LookupTables3.DecodeString(41961831) & sortValue & compare_criteria & StringTable.Decode(41961825)
        End If

        ' The Primary and Detail groups come after RadioButton4–7, so if one of them is checked
        ' together with an earlier option, its text replaces the earlier one.
        If PrimaryOptionButton.Checked Then
            SelectSQL = LookupTables.Decode(41961830) & LookupTables3.DecodeString(41961827) & userName & compare_criteria & StringDecoder3.DecodeString(41961837) & StringTable.Decode(41961825)
        End If
        If PrimaryOptionButton.Checked And EnableCheckBox.Checked Then
            SelectSQL = LookupTables3.DecodeString(41961836) & StringTable.Decode(41961825)
        End If
        If PrimaryOptionButton.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = LookupTables.Decode(41961830) & LookupTables3.DecodeString(41961827) & userName & compare_criteria & StringTable.Decode(41961836) & sortValue & compare_criteria & StringDecoder3.DecodeString(41961836)
        End If
        If PrimaryOptionButton.Checked And EnableCheckBox.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = StringDecoder2.GetString(41961826) & LookupTables.Decode(41961817) & sortValue & compare_criteria & LookupTables3.DecodeString(41961824)
        End If

        If DetailOptionButton.Checked Then
            SelectSQL = LookupTables2.Decode(41961829) & StringDecoder2.GetString(41961827) & userName & compare_criteria & LookupTables3.DecodeString(41961837) & LookupTables.Decode(41961831)
        End If
        If DetailOptionButton.Checked And EnableCheckBox.Checked Then
            SelectSQL = StringDecoder2.GetString(41961836) & LookupTables.Decode(41961831)
        End If
        If DetailOptionButton.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = LookupTables2.Decode(41961829) & StringDecoder2.GetString(41961827) & userName & compare_criteria & LookupTables.Decode(41961817) & sortValue & compare_criteria & LookupTables3.DecodeString(41961824)
        End If
        If DetailOptionButton.Checked And EnableCheckBox.Checked And ShowHiddenCheckBox.Checked Then
            SelectSQL = StringDecryptor.DecryptString(41961825) & LookupTables2.Decode(41961818) & sortValue & compare_criteria & StringDecoder2.GetString(41961831)
        End If


        ' Same server, user name and password order as in LoadLookupData.
        conn.ConnectionString = LookupTables3.DecodeString(41961792) & LoginForm.SavedServerBox.Text & StringDecryptor2.GetString(41961793) & LoginForm.SavedUsernameBox.Text & StringDecryptor2.GetString(41961794) & LoginForm.SavedPasswordBox.Text & StringDecryptor2.GetString(41961795)

        Try
            ' This first run fills a local table only to find out whether the search returns any
            ' rows.
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = SelectSQL
                dataAdapt.SelectCommand = comm
                ' If the query fails, the error is shown and datTable stays empty, so the count
                ' below is 0.
                dataAdapt.Fill(datTable)
            Catch ex1 As MySqlException
                MsgBox(StringDecoder3.DecodeString(41961794) & ex1.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show(StringTable.Decode(41961805) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        ' The CurrencyManager for datTable reports how many rows the table's default view holds.
        ' Converting it to a string and back leaves the value unchanged.
        Dim rowCount As Integer = Me.BindingContext.Item(datTable).Count
        Dim foundCount As Integer = CInt(rowCount.ToString)

        ' With no rows, the form shows one of two messages, chosen by ShowHiddenCheckBox, and
        ' returns. It stays visible and MainForm.ArchiveTable is left as it was. A failed query
        ' also ends here after its error message.
        If foundCount = 0 Then

            If ShowHiddenCheckBox.Checked Then
                MessageBox.Show(StringDecoder2.GetString(41961837), LookupTables4.Decode(41961808), MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            MessageBox.Show(StringDecoder2.GetString(41961838), LookupTables4.Decode(41961808), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Fill adds rows to an existing table, so clearing first leaves ArchiveTable holding only
        ' this search's results.
        MainForm.ArchiveTable.Clear()

        Try
            ' The connection was closed in the Finally block above and is opened again to run the
            ' same command text a second time, this time into MainForm's table.
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = SelectSQL
                dataAdapt.SelectCommand = comm
                dataAdapt.Fill(MainForm.ArchiveTable)
            Catch ex1 As MySqlException
                MsgBox(StringDecoder3.DecodeString(41961794) & ex1.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show(StringTable.Decode(41961805) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try

        ' Updates MainForm's context text. Hide keeps this form and its selections alive for the
        ' next time it is shown.
        MainForm.ContextBox.Text = StringDecoder3.DecodeString(41961803)

        Me.Hide()
    End Sub


End Class
End Namespace
