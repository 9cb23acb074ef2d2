Namespace Dialogs
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one audit row for the current user with the short time, the date, and the date and
    ''' time joined by the separator.
    ''' </summary>
    Private Sub SaveRecord()
        Dim connection As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim timeText As String = Date.Now.ToShortTimeString
        Dim dateText As String = Date.Now.ToShortDateString
        Dim separator As String = App.Text.StringDecoder.GetString(41961748)
        connection.ConnectionString = App.Text.StringDecoder2.GetString(41961794) & Dialer.LoginForm.SavedServerBox.Text & App.Text.LookupTables4.Decode(41961798) _
                            & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.LookupTables4.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.LookupTables4.Decode(41961792)
        command.Connection = connection
        Dim description As String = App.Text.LookupTables.Decode(41961477) & DeviceBox.Text & App.Text.LookupTables2.Decode(41961598) & PortBox.Text
        Try
            connection.Open()
            command.CommandText = App.Text.LookupTables2.Decode(41961805)
            command.Prepare()
            command.Parameters.Add(App.Text.LookupTables4.Decode(41961802), Dialer.MainForm.StatusText.ToString)
            command.Parameters.Add(App.Text.StringDecoder.GetString(41961805), Dialer.LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add(App.Text.StringDecryptor2.GetString(41961803), Date.Now.ToShortTimeString)
            command.Parameters.Add(App.Text.StringDecryptor2.GetString(41961812), dateText & separator & timeText)
            command.Parameters.Add(App.Text.LookupTables.Decode(41961804), dateText.ToString)
            command.Parameters.Add(App.Text.StringTable.Decode(41961813), description)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox(App.Text.StringDecryptor2.GetString(41961801) & ex.Message)
        Finally
            ' Runs on every outcome, so the connection is closed even when an exception other than
            ' MySqlException leaves this method.
            If connection.State <> ConnectionState.Closed Then connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fields are checked in order, and only the first one that fails is reported and focused.
    ''' PathBox is checked only while ModeRadio is selected.
    ''' </summary>
    Private Sub OnSubmitClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _payButton.Click
        If TextBox1.Text.Trim = App.Text.StringTable.Decode(41961797) Then
            MessageBox.Show(App.Text.StringDecoder3.DecodeString(41961473), App.Text.LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Focus()
            Exit Sub
        ElseIf Me.TextBox2.Text.Trim = App.Text.StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(App.Text.LookupTables2.Decode(41961599), App.Text.StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.TextBox2.Focus()
            Exit Sub
        ElseIf TextBox4.Text.Trim = App.Text.StringTable.Decode(41961797) Then
            MessageBox.Show(App.Text.StringDecoder3.DecodeString(41961474), App.Text.LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox4.Focus()
            Exit Sub
        ElseIf InputBox.Text.Trim = App.Text.StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(App.Text.LookupTables2.Decode(41961592), App.Text.StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            InputBox.Focus()
            Exit Sub
        ElseIf TextBox5.Text.Trim = App.Text.StringTable.Decode(41961797) Then
            MessageBox.Show(App.Text.StringDecoder3.DecodeString(41961475), App.Text.LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox5.Focus()
            Exit Sub
        ElseIf ModeRadio.Checked And PathBox.Text.Trim = App.Text.LookupTables.Decode(41961839) Then
            MessageBox.Show(App.Text.LookupTables.Decode(41961478), App.Text.StringDecoder.GetString(41961831), MessageBoxButtons.OK, MessageBoxIcon.Error)
            PathBox.Focus()
            Exit Sub
        ElseIf InputTextBox.Text.Trim = App.Text.LookupTables4.Decode(41961805) Then
            MessageBox.Show(App.Text.StringDecoder.GetString(41961477), App.Text.LookupTables.Decode(41961921), MessageBoxButtons.OK, MessageBoxIcon.Error)
            InputTextBox.Focus()
            Exit Sub
        ElseIf SecondaryTextBox.Text.Trim = App.Text.StringDecoder2.GetString(41961792) Then
            MessageBox.Show(App.Text.LookupTables.Decode(41961479), App.Text.StringDecoder.GetString(41961831), MessageBoxButtons.OK, MessageBoxIcon.Error)
            SecondaryTextBox.Focus()
            Exit Sub
        ElseIf TextBox3.Text.Trim = App.Text.LookupTables4.Decode(41961805) Then
            MessageBox.Show(App.Text.StringDecoder.GetString(41961478), App.Text.LookupTables.Decode(41961921), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox3.Focus()
            Exit Sub
        Else
            DatePicker = _datePicker
            NoteBox = InputBox
            CommentBox = DenaryTextBox
            Dim scheduleForm As New PaymentScheduleForm
            scheduleForm.ShowInTaskbar = False
            ' ShowDialog blocks until the schedule form closes.
            scheduleForm.ShowDialog()
        End If
    End Sub

    Private Sub OnProgressTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuinaryTimer.Tick
        If DenaryTextBox.Text = App.Text.LookupTables.Decode(41961983) Then
            QuinaryPanel.Visible = True
            ' Lets the panel paint before the timer starts.
            Application.DoEvents()
            QuinaryTimer.Start()
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped before any payments are entered so it can't tick again while they are
    ''' entered.
    ''' </summary>
    Private Sub OnStopClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TertiaryButton.Click
        QuinaryTimer.Stop()
        ApplyPeriodSelection()
    End Sub

    ''' <summary>
    ''' Enters PaymentNumber payments through the Click handler of _cancelButton. The first uses
    ''' the date and amount already on the form, each middle one moves the date and uses
    ''' RecurringAmount, and the last moves the date and uses LastAmount. For N = 5 that is 1 + 3 +
    ''' 1 = 5 clicks. With N of 1 or 0 the loop is skipped but the closing click still runs, so two
    ''' entries are made.
    ''' </summary>
    Private Sub ApplyPeriodSelection()
        Dim count As Integer = PaymentScheduleForm.PaymentNumber
        FullRadio.Checked = True
        _cancelButton.PerformClick()
        count -= 1
        ' The upper bound is read once, from count after the first entry. The loop stops when
        ' count - 1 reaches 0, which leaves exactly one entry for the closing block.
        For i As Integer = 1 To count
            If count - 1 = 0 Then Exit For
            ' Each step adds to the date already in the picker, so a day clamped by AddMonths
            ' stays clamped: 31 Jan, then 28 Feb, then 28 Mar. A Frequency that matches none of
            ' the three values leaves the date unchanged.
            If PaymentScheduleForm.Frequency = App.Text.StringDecryptor.DecryptString(41961593) Then
                _datePicker.Value = _datePicker.Value.AddMonths(1)
            End If
            If PaymentScheduleForm.Frequency = App.Text.StringDecoder2.GetString(41961593) Then
                _datePicker.Value = _datePicker.Value.AddDays(7)
            End If
            If PaymentScheduleForm.Frequency = App.Text.StringDecoder.GetString(41961479) Then
                _datePicker.Value = _datePicker.Value.AddDays(14)
            End If
            InputBox.Text = PaymentScheduleForm.RecurringAmount
            FullRadio.Checked = True
            _cancelButton.PerformClick()
            count -= 1
        Next
        If PaymentScheduleForm.Frequency = App.Text.StringDecoder3.DecodeString(41961484) Then
            _datePicker.Value = _datePicker.Value.AddMonths(1)
        End If
        If PaymentScheduleForm.Frequency = App.Text.StringDecoder.GetString(41961556) Then
            _datePicker.Value = _datePicker.Value.AddDays(7)
        End If
        If PaymentScheduleForm.Frequency = App.Text.LookupTables3.DecodeString(41961891) Then
            _datePicker.Value = _datePicker.Value.AddDays(14)
        End If
        InputBox.Text = PaymentScheduleForm.LastAmount
        ' Only the last payment can switch to CompactRadio. The earlier ones always go in with
        ' FullRadio.
        If PaymentScheduleForm.RecurrenceSummary = App.Text.StringDecoder.GetString(41961876) Then
            CompactRadio.Checked = True
        End If
        _cancelButton.PerformClick()
        ' The shared schedule state is cleared here so the next dialog starts from nothing and a
        ' later call can't replay these values.
        PaymentScheduleForm.PaymentNumber = 0
        count = 0
        PaymentScheduleForm.Frequency = Nothing
        PaymentScheduleForm.FirstAmount = Nothing
        PaymentScheduleForm.RecurringAmount = Nothing
        PaymentScheduleForm.LastAmount = Nothing
        DenaryTextBox.Text = App.Text.StringDecoder2.GetString(41961792)
        QuinaryPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Writes the same audit row layout as SaveRecord, with the formatted amount in the
    ''' description.
    ''' </summary>
    Private Sub SaveTotal()
        Dim connection As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim timeText As String = Date.Now.ToShortTimeString
        Dim dateText As String = Date.Now.ToShortDateString
        Dim separator As String = App.Text.LookupTables.Decode(41961742)
        ' CDbl throws on text that isn't numeric. That happens before the connection is created,
        ' and nothing in this method catches it.
        Dim amount As Double = CDbl(InputBox.Text)
        Dim amountText As String = Format(amount, App.Text.StringDecryptor2.GetString(41961786))
        connection.ConnectionString = App.Text.StringDecoder.GetString(41961792) & Dialer.LoginForm.SavedServerBox.Text & App.Text.LookupTables.Decode(41961798) _
                            & Dialer.LoginForm.SavedUsernameBox.Text & App.Text.LookupTables.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & App.Text.LookupTables.Decode(41961792)
        command.Connection = connection
        Dim description As String = App.Text.StringDecryptor2.GetString(41961480) & amountText
        Try
            connection.Open()
            command.CommandText = App.Text.StringDecoder2.GetString(41961812)
            command.Prepare()
            command.Parameters.Add(App.Text.StringDecoder.GetString(41961806), Dialer.MainForm.StatusText.ToString)
            command.Parameters.Add(App.Text.StringDecryptor2.GetString(41961813), Dialer.LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add(App.Text.StringDecryptor.DecryptString(41961804), Date.Now.ToShortTimeString)
            command.Parameters.Add(App.Text.StringDecryptor.DecryptString(41961805), dateText & separator & timeText)
            command.Parameters.Add(App.Text.LookupTables3.DecodeString(41961801), dateText.ToString)
            command.Parameters.Add(App.Text.StringDecoder3.DecodeString(41961800), description)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox(App.Text.StringDecryptor.DecryptString(41961806) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then connection.Close()
        End Try
    End Sub

End Class
End Namespace
