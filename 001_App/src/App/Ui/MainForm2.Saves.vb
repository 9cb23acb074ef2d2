' Validates the options chosen on this form, then writes its fields to a MySQL database and copies
' many of them back onto the Billing MainForm. RunStartupChecks rejects invalid checkbox
' combinations before RunCalculation runs. RunSaveSequence chooses one of SaveHeader, SaveSummary
' or SaveFullDetails from CheckBox2 and CheckBox3, optionally adds SaveDescription and SaveRecord,
' then always runs SaveLedgerEntry and hides the form. Each save method builds its own connection
' from the server, user and password boxes held by LoginForm, runs one parameterized command,
' shows any MySqlException in a message box and closes the connection in Finally. Since database
' errors are only reported, the sequence carries on after a failed write.
Imports MySql.Data.MySqlClient
Namespace App.Ui
Partial Public NotInheritable Class MainForm2
    Inherits Form

    ''' <summary>
    ''' Shared by every instance of the form. RunStartupChecks compares it with a resource text to
    ''' decide whether to highlight CloseButton and start RefreshTimer.
    ''' </summary>
    Public Shared CurrentUser As String

    ''' <summary>
    ''' Each failing check exits early and leaves the form open so the user can correct the choice.
    ''' The exception is the confirmation at the top, where a Yes answer hides the form instead.
    ''' </summary>
    Private Sub RunStartupChecks()
        If EnableCheckBox.Checked = True Then
            ' Yes hides the form and skips every later check as well as RunCalculation. No falls
            ' through to the validations below.
            If (MessageBox.Show(CaptionTexts.ErrorCaptions.GetText(1577520674), MessageTexts.SharedErrorTexts.GetString(393197280), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes) Then
                Hide()
                Exit Sub
            End If
        End If

        ' At least one of CheckBox2 and CheckBox3 must be checked, because RunSaveSequence
        ' has no save branch for both unchecked.
        If (CheckBox2.Checked = False And CheckBox3.Checked = False) Then
            MessageBox.Show(MessageTexts.SharedErrorTexts.GetString(393197287), CaptionTexts.ErrorCaptions.GetText(1577521069), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' With CheckBox4 checked, the trimmed PortTextBox text must differ from this resource
        ' text. SaveDescription writes the box untrimmed.
        If (CheckBox4.Checked = True And PortTextBox.Text.Trim = MessageTexts.SixthErrorTexts.GetText(393197374)) Then
            MessageBox.Show(MessageTexts.SixthErrorTexts.GetText(393197274), MessageTexts.FifthErrorTexts.GetText(393197355), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Focus goes back to PortTextBox so the user can edit the rejected value straight
            ' away.
            PortTextBox.Focus()
            Exit Sub
        End If

        ' Reached only when all three checks pass.
        RunCalculation()
        ' For a matching CurrentUser, the close button is relabelled and turned yellow and
        ' RefreshTimer starts. For any other value, nothing on the form changes.
        If CurrentUser = MessageTexts.SharedErrorTexts.GetString(393197337) Then
            CloseButton.Text = MessageTexts.SeventhErrorTexts.GetText(393197284)
            CloseButton.BackColor = Color.Yellow
            RefreshTimer.Start()
        End If
    End Sub

    ''' <summary>
    ''' The three CheckBox2/CheckBox3 tests exclude one another, so at most one of SaveHeader,
    ''' SaveSummary or SaveFullDetails runs. CheckBox4 and AgreeCheckBox each add an independent
    ''' write, and none of the saves depends on another's result.
    ''' </summary>
    Private Sub RunSaveSequence()
        If (CheckBox2.Checked = True And CheckBox3.Checked = False) Then
            SaveHeader()
        End If
        If (CheckBox2.Checked = False And CheckBox3.Checked = True) Then
            SaveSummary()
        End If
        If (CheckBox2.Checked = True And CheckBox3.Checked = True) Then
            SaveFullDetails()
        End If
        If (CheckBox4.Checked = True) Then
            SaveDescription()
        End If
        If (AgreeCheckBox.Checked = True) Then
            SaveRecord()
        End If
        ' Runs on every call whatever the checkboxes say. Hide follows even if an earlier write
        ' failed, because each save method only shows the MySqlException message.
        SaveLedgerEntry()
        Hide()
    End Sub

    ''' <summary>
    ''' Writes CodeBox from the Billing MainForm together with a status text. The status is one of
    ''' two resource texts, chosen by whether that form's StatusBox equals a third resource text.
    ''' </summary>
    Private Sub SaveRecord()
        Dim status As String
        If Global.Billing.MainForm.StatusBox.Text = MessageTexts.ThirdErrorTexts.GetText(393197437) Then
            status = MessageTexts.EighthErrorTexts.GetText(393197277)
        Else
            status = MessageTexts.FirstErrorTexts.GetText(393197287)
        End If
        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        ' Three resource fragments are interleaved with the server, user and password texts from
        ' LoginForm's last-used boxes. Whatever those boxes hold at call time goes straight into
        ' the string.
        con.ConnectionString = (MessageTexts.SecondErrorTexts.GetText(393197404) & Global.App.Controls.LoginForm._lastServerBox.Text & MessageTexts.FirstErrorTexts.GetText(393197431) & Global.App.Controls.LoginForm._lastUserBox.Text) & MessageTexts.FirstErrorTexts.GetText(393197430) & Global.App.Controls.LoginForm._lastPasswordBox.Text & MessageTexts.FirstErrorTexts.GetText(393197429)
        cmd.Connection = con
        cmd.CommandText = MessageTexts.FifthErrorTexts.GetText(393197277)

        ' Parameter names are resource texts and must match the placeholders in CommandText, which
        ' is itself a resource text.
        cmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197372), Global.Billing.MainForm.CodeBox.Text)
        cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520675), status)

        Try
            con.Open()
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException

            ' Only MySqlException is caught here. Any other exception from Open or ExecuteNonQuery
            ' propagates to RunSaveSequence after Finally has run.
            MsgBox(MessageTexts.EighthErrorTexts.GetText(393197393) & ex.Message)

        Finally
            ' Open can fail before the connection leaves the Closed state, so Close is called only
            ' when the connection is not already closed.
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes EntryTextBox30 from the Billing MainForm together with the PortTextBox text, then
    ''' mirrors PortTextBox into that form's EntryTextBox73.
    ''' </summary>
    Private Sub SaveDescription()
        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        con.ConnectionString = MessageTexts.ThirdErrorTexts.GetText(393197409) & Global.App.Controls.LoginForm._lastServerBox.Text & MessageTexts.FourthErrorTexts.GetText(393197499) & Global.App.Controls.LoginForm._lastUserBox.Text & MessageTexts.FourthErrorTexts.GetText(393197498) & Global.App.Controls.LoginForm._lastPasswordBox.Text & MessageTexts.FourthErrorTexts.GetText(393197497)
        cmd.Connection = con
        cmd.CommandText = MessageTexts.FirstErrorTexts.GetText(393197286)

        cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520766), Global.Billing.MainForm.EntryTextBox30.Text)
        cmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197276), PortTextBox.Text)

        Try
            con.Open()
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException

            MsgBox(MessageTexts.SecondErrorTexts.GetText(393197368) & ex.Message)

        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try

        ' This sits after the Try, so the MainForm shows the new value whether or not the database
        ' write succeeded.
        Global.Billing.MainForm.EntryTextBox73.Text = PortTextBox.Text
    End Sub

    ''' <summary>
    ''' Runs when both CheckBox2 and CheckBox3 are checked. It writes the SaveSummary fields
    ''' plus LogTextBox.
    ''' </summary>
    Private Sub SaveFullDetails()

        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter


        con.ConnectionString = MessageTexts.FifthErrorTexts.GetText(393197375) & Global.App.Controls.LoginForm._lastServerBox.Text & MessageTexts.SixthErrorTexts.GetText(393197369) & Global.App.Controls.LoginForm._lastUserBox.Text & MessageTexts.SixthErrorTexts.GetText(393197368) & Global.App.Controls.LoginForm._lastPasswordBox.Text & MessageTexts.SixthErrorTexts.GetText(393197375)
        cmd.Connection = con
        cmd.CommandText = MessageTexts.SharedErrorTexts.GetString(393197286)

        ' Thirteen parameters are bound: CodeBox from the Billing MainForm, then twelve boxes on
        ' this form. Their names come from resource entries different from those SaveSummary uses.
        cmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197398), Global.Billing.MainForm.CodeBox.Text)
        cmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197275), Me.SearchTextBox.Text)
        cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197281), LogTextBox.Text)
        cmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197285), ResultBox.Text)
        cmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197273), InputBox.Text)
        cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520684), SearchBox.Text)
        cmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197274), TitleBox.Text)
        cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197280), NoteBox.Text)
        cmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197284), CommentBox.Text)
        cmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197272), UserBox.Text)
        cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520685), EmailBox.Text)
        cmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197273), PhoneBox.Text)
        cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197287), StreetBox.Text)

        Try
            con.Open()
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException

            ' The message prefix differs from the one SaveSummary and SaveHeader share, so the
            ' failing path can be told apart.
            MsgBox(MessageTexts.SeventhErrorTexts.GetText(393197312) & ex.Message)

        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try

        ' After the write attempt, successful or not, eleven fields are copied to the Billing
        ' MainForm. Names differ between the two forms; for example, NoteBox goes to CityBox2 and
        ' UserBox to BatchBox.
        Global.Billing.MainForm.EntryTextBox71.Text = SearchTextBox.Text
        Global.Billing.MainForm.EntryTextBox32.Text = ResultBox.Text
        Global.Billing.MainForm.EntryTextBox33.Text = InputBox.Text
        Global.Billing.MainForm.EntryTextBox34.Text = SearchBox.Text
        Global.Billing.MainForm.EntryTextBox35.Text = TitleBox.Text
        Global.Billing.MainForm.CityBox2.Text = NoteBox.Text
        Global.Billing.MainForm.EntryTextBox37.Text = CommentBox.Text
        Global.Billing.MainForm.BatchBox.Text = UserBox.Text
        Global.Billing.MainForm.EmailBox2.Text = EmailBox.Text
        Global.Billing.MainForm.EntryTextBox41.Text = PhoneBox.Text
        Global.Billing.MainForm.EntryTextBox42.Text = StreetBox.Text


        ' LogTextBox goes to CategoryBox2, the same target SaveHeader uses for it.
        Global.Billing.MainForm.CategoryBox2.Text = LogTextBox.Text

    End Sub

    ''' <summary>
    ''' Runs when only CheckBox3 is checked. It writes the same fields as SaveFullDetails minus
    ''' LogTextBox.
    ''' </summary>
    Private Sub SaveSummary()
        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter


        con.ConnectionString = MessageTexts.SeventhErrorTexts.GetText(393197369) & Global.App.Controls.LoginForm._lastServerBox.Text & MessageTexts.EighthErrorTexts.GetText(393197368) & Global.App.Controls.LoginForm._lastUserBox.Text & MessageTexts.EighthErrorTexts.GetText(393197375) & Global.App.Controls.LoginForm._lastPasswordBox.Text & MessageTexts.EighthErrorTexts.GetText(393197374)
        cmd.Connection = con

        cmd.CommandText = MessageTexts.ThirdErrorTexts.GetText(393197286)

        ' CodeBox from the Billing MainForm plus eleven boxes of this form, in the same order as
        ' SaveFullDetails. The placeholder names come from separate resource entries, so they must
        ' match this CommandText and not SaveFullDetails'.
        cmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197464), Global.Billing.MainForm.CodeBox.Text)
        cmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197274), Me.SearchTextBox.Text)
        cmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197267), ResultBox.Text)
        cmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetString(393197285), InputBox.Text)
        cmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197280), SearchBox.Text)
        cmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197259), TitleBox.Text)
        cmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197273), NoteBox.Text)
        cmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197266), CommentBox.Text)
        cmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetString(393197284), UserBox.Text)
        cmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197287), EmailBox.Text)
        cmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197258), PhoneBox.Text)
        cmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197272), StreetBox.Text)

        Try
            con.Open()
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException

            ' Uses the same message prefix resource as SaveHeader, so both failures show the same
            ' leading text.
            MsgBox(MessageTexts.FourthErrorTexts.GetText(393197175) & ex.Message)

        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try

        ' The copy-back matches SaveFullDetails, except that CategoryBox2 is left untouched.
        Global.Billing.MainForm.EntryTextBox71.Text = SearchTextBox.Text
        Global.Billing.MainForm.EntryTextBox32.Text = ResultBox.Text
        Global.Billing.MainForm.EntryTextBox33.Text = InputBox.Text
        Global.Billing.MainForm.EntryTextBox34.Text = SearchBox.Text
        Global.Billing.MainForm.EntryTextBox35.Text = TitleBox.Text
        Global.Billing.MainForm.CityBox2.Text = NoteBox.Text
        Global.Billing.MainForm.EntryTextBox37.Text = CommentBox.Text
        Global.Billing.MainForm.BatchBox.Text = UserBox.Text
        Global.Billing.MainForm.EmailBox2.Text = EmailBox.Text
        Global.Billing.MainForm.EntryTextBox41.Text = PhoneBox.Text
        Global.Billing.MainForm.EntryTextBox42.Text = StreetBox.Text

    End Sub

    ''' <summary>
    ''' Builds one ledger row from the Billing MainForm and this form. The row holds a date-based
    ''' reference, a balance equal to ContactBox2 minus EntryTextBox78, the sum of eight charges,
    ''' and the individual charge boxes.
    ''' </summary>
    Private Sub SaveLedgerEntry()
        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ' postdate follows the current culture's short date format. ref below is assembled from
        ' the numeric parts, so the two can differ in field order and separators.
        Dim postdate As String = Date.Now.ToShortDateString
        Dim year As String = Date.Now.Year.ToString
        Dim month As String = Date.Now.Month.ToString
        Dim day As String = Date.Now.Day.ToString
        Dim dash As String = MessageTexts.SharedErrorTexts.GetString(393197095)
        ' Parts are not zero-padded. Month 3 and day 7 appear as 3 and 7 joined by the dash text,
        ' so references vary in length.
        Dim ref As String = year & dash & month & dash & day
        Dim recurring As String = Global.Billing.MainForm.EntryTextBox47.Text

        con.ConnectionString = MessageTexts.SixthErrorTexts.GetText(393197360) & Global.App.Controls.LoginForm._lastServerBox.Text & MessageTexts.FifthErrorTexts.GetText(393197360) & Global.App.Controls.LoginForm._lastUserBox.Text & MessageTexts.FifthErrorTexts.GetText(393197367) & Global.App.Controls.LoginForm._lastPasswordBox.Text & MessageTexts.FifthErrorTexts.GetText(393197366)
        ' The EntryTextBox47 text from the Billing MainForm, followed by a fixed resource suffix.
        Dim description As String = recurring & MessageTexts.FirstErrorTexts.GetText(393197275)
        cmd.Connection = con

        ' CDec raises an exception for text that is not a number. This happens before the Try, so
        ' no ledger row is written, and the exception reaches RunSaveSequence, which then stops
        ' before Hide.
        Dim stax1 As Decimal = CDec(Global.Billing.MainForm.ContactBox2.Text)
        Dim stax2 As Decimal = CDec(Global.Billing.MainForm.EntryTextBox78.Text)
        ' Example: ContactBox2 holding 150.00 and EntryTextBox78 holding 40.25 give newbalance
        ' 109.75.
        Dim newbalance As Decimal = (stax1 - stax2)

        Dim amcha As Decimal
        Dim amchb As Decimal
        Dim amchc As Decimal
        Dim amchd As Decimal
        Dim amche As Decimal
        Dim amchf As Decimal
        Dim amchg As Decimal
        Dim amchh As Decimal
        ' With CheckBox3 unchecked, the eight charges come from resource texts. amchf, amchg and
        ' amchh reuse the entries of amcha, amchb and amchc, so those pairs are equal. With it
        ' checked, the charges are parsed from eight boxes on this form.
        If CheckBox3.Checked = False Then
            amcha = CDec(MessageTexts.FirstErrorTexts.GetText(393197112))
            amchb = CDec(MessageTexts.ThirdErrorTexts.GetText(393197307))
            amchc = CDec(MessageTexts.SeventhErrorTexts.GetText(393197102))
            amchd = CDec(CaptionTexts.ErrorCaptions.GetText(1577520686))
            amche = CDec(MessageTexts.SixthErrorTexts.GetText(393197196))
            amchf = CDec(MessageTexts.FirstErrorTexts.GetText(393197112))
            amchg = CDec(MessageTexts.ThirdErrorTexts.GetText(393197307))
            amchh = CDec(MessageTexts.SeventhErrorTexts.GetText(393197102))
        Else
            amcha = CDec(UserTextBox.Text)
            amchb = CDec(PasswordTextBox.Text)
            amchc = CDec(Me.EmailTextBox.Text)
            amchd = CDec(Me.PhoneTextBox.Text)
            amche = CDec(Me.AddressTextBox.Text)
            amchf = CDec(Me.CityTextBox.Text)
            amchg = CDec(Me.ZipTextBox.Text)
            amchh = CDec(PasswordBox.Text)
        End If
        ' Example: charge boxes holding 10, 5, 0, 2.5, 0, 0, 1 and 1.5 give totalcharges 20.
        Dim totalcharges As Decimal = amcha + amchb + amchc + amchd + amche + amchf + amchg + amchh

        ' EntryTextBox78 is parsed again, this time as Double, only to be formatted with a
        ' resource format string through the VB Format function. The balance above uses the
        ' Decimal stax2 instead.
        Dim theLiabAmt As Double = CDbl(Global.Billing.MainForm.EntryTextBox78.Text)
        Dim theLiabFmt As String = Format(theLiabAmt, MessageTexts.ThirdErrorTexts.GetText(393197285))
        Dim stax3 As String = MessageTexts.SeventhErrorTexts.GetText(393197363)
        Try
            ' The connection is opened before Prepare is called. Parameters are added after
            ' Prepare and before ExecuteNonQuery.
            con.Open()

            cmd.CommandText = MessageTexts.SixthErrorTexts.GetText(393197279)
            cmd.Prepare()

            cmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197274), Global.Billing.MainForm.CodeBox.Text)
            cmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197243), Global.Billing.MainForm.EntryTextBox30.Text)
            cmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197272), ref)
            cmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197265), postdate)
            cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197291), description)
            cmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetString(393197275), Global.Billing.MainForm.ContactBox2.Text)
            ' newbalance and totalcharges are sent as text through ToString, which uses the
            ' current culture's decimal separator.
            cmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197283), newbalance.ToString())
            cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197284), totalcharges.ToString())
            cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520687), NameTextBox.Text)
            cmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197295), PathTextBox.Text)
            cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197275), theLiabFmt)
            ' stax3 is bound twice, here and as the last parameter. CityBox and ZipBox are also
            ' each bound twice under different names, so the command receives these values in
            ' separate placeholders.
            cmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetString(393197274), stax3)
            cmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197291), CityBox.Text)
            cmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197278), ZipBox.Text)
            ' The eight charge boxes are also sent as raw text, even when CheckBox3 is unchecked
            ' and totalcharges came from resource values.
            cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520680), UserTextBox.Text)
            cmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197279), PasswordTextBox.Text)
            cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197274), Me.EmailTextBox.Text)
            cmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197273), Me.PhoneTextBox.Text)
            cmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197277), Me.AddressTextBox.Text)
            cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520681), Me.CityTextBox.Text)
            cmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197278), Me.ZipTextBox.Text)
            cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197273), PasswordBox.Text)
            cmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197290), CityBox.Text)
            cmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197276), ZipBox.Text)
            cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520682), Global.Billing.MainForm.BrandBox.Text)
            cmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197264), Global.Billing.MainForm.ColorBox2.Text)
            cmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197272), stax3)


            cmd.ExecuteNonQuery()

        Catch ex As MySqlException

            ' As in the other saves, only MySqlException is caught, and Finally closes the
            ' connection opened above.
            MsgBox(MessageTexts.SixthErrorTexts.GetText(393197557) & ex.Message)

        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Runs when only CheckBox2 is checked. It writes CodeBox, SearchTextBox and LogTextBox
    ''' only.
    ''' </summary>
    Private Sub SaveHeader()
        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter


        ' Same connection string layout as the other save methods, built from a different set of
        ' resource entries.
        con.ConnectionString = CaptionTexts.ErrorCaptions.GetText(1577521052) & Global.App.Controls.LoginForm._lastServerBox.Text & MessageTexts.SharedErrorTexts.GetString(393197433) & Global.App.Controls.LoginForm._lastUserBox.Text & MessageTexts.SharedErrorTexts.GetString(393197432) & Global.App.Controls.LoginForm._lastPasswordBox.Text & MessageTexts.SharedErrorTexts.GetString(393197439)
        cmd.Connection = con
        cmd.CommandText = MessageTexts.SeventhErrorTexts.GetText(393197277)

        cmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197438), Global.Billing.MainForm.CodeBox.Text)
        cmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197257), SearchTextBox.Text)
        cmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197279), LogTextBox.Text)

        Try
            con.Open()
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException

            MsgBox(MessageTexts.FourthErrorTexts.GetText(393197175) & ex.Message)

        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try

        ' After the write attempt, mirrors the two written boxes onto the same Billing MainForm
        ' targets that SaveFullDetails uses for them.
        Global.Billing.MainForm.EntryTextBox71.Text = SearchTextBox.Text
        Global.Billing.MainForm.CategoryBox2.Text = LogTextBox.Text
    End Sub

End Class
End Namespace
