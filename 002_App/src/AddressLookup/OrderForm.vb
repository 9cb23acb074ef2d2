' Shows an order dialog seeded from MainForm's phone, status and remark fields, lets the user pick
' a status and a remark by radio button or free text, and saves the result to MySQL. On load, the
' current status and remark texts are compared with fixed strings to preselect a button; text that
' matches none selects the free-text option and is copied into its box. Saving validates the
' inputs, maps the checked buttons back to strings, and runs one parameterized command with values
' from this form and Dialer.MainForm. It then reloads MainForm.HISTORIKK_kunder through Historikk
' and hides the form. Each connection string is built from the server, user name and password
' boxes on Dialer.LoginForm.
Imports MySql.Data.MySqlClient
Namespace AddressLookup
Friend NotInheritable Class OrderForm

    Private Sub OrderForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.editPHONENUMBER.Text = MainForm.editPHONENUMBER.Text
        ' Comparisons are exact string equality, tested top to bottom so the first match wins; two
        ' different strings both select RadioButton3.
        If MainForm.editSTATUS.Text = App.Text.LookupTables2.Decode(41961857) Then
            Me.RadioButton1.Checked = True
        ElseIf MainForm.editSTATUS.Text = App.Text.LookupTables.Decode(41961884) Then
            Me.RadioButton2.Checked = True
        ElseIf MainForm.editSTATUS.Text = App.Text.StringTable.Decode(41961876) Then
            Me.RadioButton3.Checked = True
        ElseIf MainForm.editSTATUS.Text = App.Text.LookupTables4.Decode(41961979) Then
            Me.RadioButton3.Checked = True
        ElseIf MainForm.editSTATUS.Text = App.Text.StringDecryptor2.GetString(41961885) Then
            Me.RadioButton4.Checked = True
        ElseIf MainForm.editSTATUS.Text = App.Text.LookupTables2.Decode(41961858) Then
            Me.RadioButton9.Checked = True
        ElseIf MainForm.editSTATUS.Text = App.Text.LookupTables.Decode(41961885) Then
            Me.RadioButton11.Checked = True
        Else
            ' Any status that matches none of the strings above lands here, so its text survives
            ' in the free-text box instead of being dropped.
            Me.RadioButton5.Checked = True
            Me.TextBox1.Text = MainForm.editSTATUS.Text
        End If
        ' Same matching scheme for the remark: the first exact match picks a button, otherwise
        ' RadioButton10 with the text copied into TextBox2.
        If MainForm.editREMARK.Text = App.Text.LookupTables3.DecodeString(41961899) Then
            Me.RadioButton6.Checked = True
        ElseIf MainForm.editREMARK.Text = App.Text.StringDecoder3.DecodeString(41961882) Then
            Me.RadioButton7.Checked = True
        ElseIf MainForm.editREMARK.Text = App.Text.StringDecoder.GetString(41961865) Then
            Me.RadioButton8.Checked = True
        ElseIf MainForm.editREMARK.Text = App.Text.StringDecryptor.DecryptString(41961868) Then
            Me.RadioButton12.Checked = True
        Else
            Me.RadioButton10.Checked = True
            Me.TextBox2.Text = MainForm.editREMARK.Text
        End If

    End Sub

    ''' <summary>
    ''' Keeps TextBox1 editable only while the free-text status option is chosen; the save handler
    ''' reads TextBox1 only when RadioButton5 is checked.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If Me.RadioButton5.Checked = True Then
            Me.TextBox1.Enabled = True
        Else
            Me.TextBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pairing for the remark: TextBox2 is editable, and read on save, only while
    ''' RadioButton10 is checked.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If Me.RadioButton10.Checked = True Then
            Me.TextBox2.Enabled = True
        Else
            Me.TextBox2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads the history rows for the current user into MainForm.HISTORIKK_kunder, the table this
    ''' form shares with the main form; called at the end of each save.
    ''' </summary>
    Private Sub Historikk()
        Dim tid_nå As Date = Now
        Dim tid_short As String = tid_nå.ToShortTimeString
        tid_nå = Now
        Dim dato_short As String = tid_nå.ToShortDateString

        'first load ordre history
        Dim konto_delete As String = App.Text.LookupTables2.Decode(41961835)

        Dim sqlConnection1 As New MySql.Data.MySqlClient.MySqlConnection
        Dim sqlCommand1 As New MySql.Data.MySqlClient.MySqlCommand
        Dim DbAdapter1 As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' Fill appends, so clearing first keeps repeated calls from stacking old rows; if the
        ' query then fails, the table is left empty.
        MainForm.HISTORIKK_kunder.Clear()
        Dim KUNDEN_ID As String = Dialer.MainForm.CurrentUserId
        sqlConnection1.ConnectionString = App.Text.StringDecryptor2.GetString(41961829) & Dialer.LoginForm.SavedServerBox.Text & App.Text.LookupTables3.DecodeString(41961818) & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.LookupTables3.DecodeString(41961819) _
        & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.LookupTables3.DecodeString(41961828)

        Dim sql As String = App.Text.StringDecryptor2.GetString(41961838)
        Dim sql_selected As String = App.Text.StringDecryptor.DecryptString(41961869)
        ' The query text is a prefix, the current user id, and a suffix joined directly, rather
        ' than a parameterized command.
        sql_selected &= Dialer.MainForm.CurrentUserId.ToString & sql

        ' This assignment replaces the one above, so it is the connection string that Open
        ' actually uses.
        sqlConnection1.ConnectionString = App.Text.StringDecryptor.DecryptString(41961795) & Dialer.LoginForm.SavedServerBox.Text & App.Text.StringTable.Decode(41961801) & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.StringTable.Decode(41961802) _
        & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.StringTable.Decode(41961803)
        ' The inner Try reports query and fill errors, the outer one reports failures to open; the
        ' Finally closes the connection in either case whenever it is not already closed.
        Try
            sqlConnection1.Open()
            Try
                sqlCommand1.Connection = sqlConnection1
                sqlCommand1.CommandText = sql_selected
                DbAdapter1.SelectCommand = sqlCommand1
                DbAdapter1.Fill(MainForm.HISTORIKK_kunder)

            Catch myerror As MySql.Data.MySqlClient.MySqlException

                MsgBox(App.Text.StringTable.Decode(41961789) & myerror.Message)
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(App.Text.LookupTables3.DecodeString(41961950) & myerror.Message)
        Finally
            'Lukker oppkoblingen
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Hide keeps the form instance alive, so the same instance can be shown again; Load runs only
    ''' the first time that instance is shown.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        'lukk
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' Checks run in order (phone, free-text status, free-text remark); the first failure
        ' warns, focuses the field and returns before any database work.
        If Me.editPHONENUMBER.Text.Trim = App.Text.LookupTables2.Decode(41961798) Then
            MessageBox.Show(App.Text.StringDecoder2.GetString(41961875), App.Text.LookupTables4.Decode(41961853), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.editPHONENUMBER.Focus()
            Exit Sub
        End If

        If Me.RadioButton5.Checked And Me.TextBox1.Text.Trim = App.Text.StringDecryptor2.GetString(41961846) Then
            'button pressed but no name selected
            MessageBox.Show(App.Text.StringDecryptor2.GetString(41961886), App.Text.LookupTables3.DecodeString(41961846), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.TextBox1.Focus()
            Exit Sub
        End If
        If Me.RadioButton10.Checked And Me.TextBox2.Text.Trim = App.Text.StringDecoder3.DecodeString(41961823) Then

            MessageBox.Show(App.Text.StringDecoder3.DecodeString(41961883), App.Text.LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.TextBox2.Focus()
            Exit Sub
        End If

        ' Each If overwrites statusen independently, so if several buttons were checked the last
        ' test wins, and if none were it stays Nothing. RadioButton3 always saves one value even
        ' though two different loaded values select it.
        Dim statusen As String
        If Me.RadioButton1.Checked = True Then
            statusen = App.Text.StringDecryptor.DecryptString(41961870)
        End If
        If Me.RadioButton2.Checked = True Then
            statusen = App.Text.StringDecoder3.DecodeString(41961880)
        End If
        If Me.RadioButton3.Checked = True Then
            statusen = App.Text.StringDecoder2.GetString(41961884)
        End If
        If Me.RadioButton4.Checked = True Then
            statusen = App.Text.StringDecoder.GetString(41961866)
        End If
        If Me.RadioButton9.Checked = True Then
            statusen = App.Text.LookupTables3.DecodeString(41961908)
        End If

        If Me.RadioButton11.Checked = True Then
            statusen = App.Text.StringDecryptor.DecryptString(41961871)
        End If
        If Me.RadioButton5.Checked = True Then
            statusen = Me.TextBox1.Text
        End If

        'handle special values
        Dim særmerknadsVerdi As String
        If Me.RadioButton6.Checked = True Then
            særmerknadsVerdi = App.Text.StringDecryptor.DecryptString(41961864)
        End If
        If Me.RadioButton7.Checked = True Then
            særmerknadsVerdi = App.Text.StringDecoder3.DecodeString(41961882)
        End If
        If Me.RadioButton8.Checked = True Then
            særmerknadsVerdi = App.Text.StringDecoder2.GetString(41961885)
        End If
        If Me.RadioButton12.Checked = True Then
            særmerknadsVerdi = App.Text.StringDecoder.GetString(41961867)
        End If
        If Me.RadioButton10.Checked = True Then
            særmerknadsVerdi = Me.TextBox2.Text
        End If

        Dim visible_text As String
        'handle special handling
        If Me.RadioButton6.Checked = True Then
            visible_text = App.Text.StringDecoder.GetString(41961876)
        Else
            visible_text = App.Text.LookupTables2.Decode(41961859)
        End If

        Dim sqlConnection1 As New MySql.Data.MySqlClient.MySqlConnection
        Dim sqlCommand1 As New MySql.Data.MySqlClient.MySqlCommand
        Dim DbAdapter1 As New MySql.Data.MySqlClient.MySqlDataAdapter

        sqlConnection1.ConnectionString = _
        App.Text.StringDecoder2.GetString(41961794) & Dialer.LoginForm.SavedServerBox.Text & App.Text.LookupTables4.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.LookupTables4.Decode(41961799) _
        & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.LookupTables4.Decode(41961792)

        sqlCommand1.Connection = sqlConnection1
        ' Values are bound as named parameters rather than joined into the command text; each name
        ' comes from the decoder call beside it and must match a placeholder in this command.
        sqlCommand1.CommandText = App.Text.StringDecoder2.GetString(41961886)
        sqlCommand1.Parameters.Add(App.Text.LookupTables.Decode(41961851), (MainForm.editID.Text))
        sqlCommand1.Parameters.Add(App.Text.LookupTables4.Decode(41961860), (Dialer.MainForm.CurrentUserId.ToString))
        sqlCommand1.Parameters.Add(App.Text.LookupTables2.Decode(41961868), (Me.editPHONENUMBER.Text))
        sqlCommand1.Parameters.Add(App.Text.StringDecoder.GetString(41961877), (Dialer.MainForm.NameBox.Text))
        sqlCommand1.Parameters.Add(App.Text.StringDecoder2.GetString(41961887), (statusen))
        sqlCommand1.Parameters.Add(App.Text.StringDecryptor2.GetString(41961887), (særmerknadsVerdi))
        sqlCommand1.Parameters.Add(App.Text.StringDecoder3.DecodeString(41961892), (visible_text))


        sqlCommand1.Parameters.Add(App.Text.LookupTables.Decode(41961886), (Dialer.MainForm.CountryBox.Text))
        sqlCommand1.Parameters.Add(App.Text.LookupTables4.Decode(41961842), (Dialer.MainForm.QuantityBox.Text))
        sqlCommand1.Parameters.Add(App.Text.LookupTables2.Decode(41961869), (Dialer.MainForm.SharedTextBox30.Text))
        sqlCommand1.Parameters.Add(App.Text.StringTable.Decode(41961877), (Dialer.MainForm.AddressBox2.Text))


        ' A failed open or execute only shows a message; the method still goes on to reload
        ' history and hide the form.
        Try
            sqlConnection1.Open()
            sqlCommand1.ExecuteNonQuery()

        Catch myerror As MySql.Data.MySqlClient.MySqlException

            MsgBox(App.Text.LookupTables3.DecodeString(41961807) & myerror.Message)
        Finally
            'Lukker oppkoblingen
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try
        ' Reloading here refreshes MainForm.HISTORIKK_kunder after the save, and it runs whether
        ' or not the save succeeded.
        Historikk()
        Me.Hide()
    End Sub

End Class
End Namespace
