' Two save routines on the data-entry form check the input fields, build values from the form,
' send one parameterised command to a MySQL server, and then reload the grid. SaveRecord and
' SaveAmendment follow the same path. Each runs checks that return early with an error box, then
' derives the date text, the crCheck and mycheck values and the amount forms. Next it opens a
' connection built from the shared LoginForm text fields, binds the parameters by name and runs a
' single ExecuteNonQuery. The connection is closed in Finally before LoadGrid runs and
' StatusMessage is set. The checks must come first, because the later CDbl calls depend on
' CodeTextBox already being numeric.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages


Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops at the first failing check in the order InputBox, TextBox7, CodeTextBox,
    ''' ReferenceTextBox, and focuses that control, so nothing reaches the database. A
    ''' MySqlException from the database is shown but not rethrown, so LoadGrid and the status
    ''' update still run after it.
    ''' </summary>
    Private Sub SaveRecord()
        ' And evaluates both sides, but the outcome only matters when FirstRadio is checked, which
        ' is the one case where InputBox.Text is used as crCheck further down.
        If FirstRadio.Checked And InputBox.Text.Trim = StringTable.GetString(393197363) Then
            MessageBox.Show(StringTable.GetString(393196865), LookupTables7.GetString(393197363), MessageBoxButtons.OK, MessageBoxIcon.Error)
            InputBox.Focus()
            Exit Sub
        End If

        ' The text is trimmed before the comparison, so leading or trailing spaces typed around
        ' the value do not change whether this check matches.
        If TextBox7.Text.Trim = LookupTables.GetString(393197369) Then
            MessageBox.Show(LookupTables7.GetString(393196982), StringTable.GetString(393197322), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox7.Focus()
            Exit Sub
        End If

        ' Or evaluates both tests. IsNumeric looks at the untrimmed text, so a value such as
        ' "12.50" passes and "abc" stops here, before CDbl can throw on it.
        If CodeTextBox.Text.Trim = LookupTables3.GetString(393197369) Or Not IsNumeric(CodeTextBox.Text) Then
            MessageBox.Show(StringTable.GetString(393197151), LookupTables7.GetString(393197363), MessageBoxButtons.OK, MessageBoxIcon.Error)
            CodeTextBox.Focus()
            Exit Sub
        End If
        ' The reference is required only with OptionTwoRadio checked, because that is the only
        ' case where it becomes mycheck.
        If ReferenceTextBox.Text.Trim = LookupTables.GetString(393197369) And OptionTwoRadio.Checked = True Then
            MessageBox.Show(LookupTables2.GetString(393196970), StringTables.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ReferenceTextBox.Focus()
            Exit Sub
        End If

        ' Only the radio chain further down assigns mycheck. If none of those radios is checked,
        ' it is still Nothing when it is bound as a parameter.
        Dim mycheck As String

        Dim myConnection As New MySqlConnection
        Dim myCmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        ' ToShortTimeString and ToShortDateString both follow the current culture's formats.
        Dim adminTime As String = Date.Now.ToShortTimeString
        Dim adminDate As String = Date.Now.ToShortDateString
        Dim TransType As String = LookupTables6.GetString(393197093)
        Dim AdminCommand As String = SearchTextBox.Text & LookupTables7.GetString(393197159) & FilterTextBox.Text
        ' DBNull.Value.ToString returns an empty string, so every parameter given AdminAction
        ' receives empty text rather than a database NULL.
        Dim AdminAction As String = DBNull.Value.ToString
        Dim cpYear As String = CStr(StartDatePicker.Value.Year)
        Dim cpMonthNum As String = CStr(StartDatePicker.Value.Month)
        Dim cpDay As String = CStr(StartDatePicker.Value.Day)
        Dim dateSeparator As String = LookupTables5.GetString(393197426)
        ' Month and day are not zero-padded, so month 3 and day 7 become "3" and "7". The parts
        ' are joined in year, separator, month, separator, day order.
        Dim cpmonth As String = cpYear & dateSeparator & cpMonthNum & dateSeparator & cpDay
        Dim AccountChanges As String = LookupTables7.GetString(393197152)
        Dim crCheck As String
        ' The checks are independent Ifs, so when several of these radios are checked the last
        ' assignment wins. RadioButton22 is tested last and overrides the other four. If none is
        ' checked, crCheck stays Nothing.
        If FourthRadio.Checked Then crCheck = LookupTables.GetString(393196871)
        If ThirdRadio.Checked Then crCheck = LookupTables5.GetString(393196971)
        If SecondRadio.Checked Then crCheck = StringTables.GetString(1577520731)
        If FirstRadio.Checked Then crCheck = InputBox.Text
        ' RadioButton22 also sets mycheck below. SaveAmendment looks at this radio in neither
        ' place.
        If RadioButton22.Checked Then crCheck = Lexicon.GetString(393196840)

        ' HWID is set from a fixed lookup string and not from any control on the form.
        Dim HWID As String = LookupTables3.GetString(393197069)
        ' CDbl parses with the current culture. The field check above has already refused text
        ' that is not a number, so it does not throw here.
        Dim amt_paid As Double = CDbl(CodeTextBox.Text)
        ' The amount is sent in three forms: this formatted text, the negated Decimal built below,
        ' and the raw CodeTextBox text.
        Dim formatAmtPd As String = Format(amt_paid, LookupTables7.GetString(393197244))
        ' As with crCheck, later Ifs override earlier ones. OptionTwoRadio is tested last, so the
        ' typed reference wins over any fixed value chosen above it.
        If RadioButton2.Checked Then mycheck = LookupTables3.GetString(393196984)
        If RadioButton1.Checked Then mycheck = Lexicon.GetString(393196841)
        If OptionThreeRadio.Checked Then mycheck = LookupTables2.GetString(393196969)
        If OptionOneRadio.Checked Then mycheck = LookupTables4.GetString(393196845)
        If RadioButton22.Checked Then mycheck = LookupTables7.GetString(393197222)
        If OptionTwoRadio.Checked Then mycheck = ReferenceTextBox.Text

        ' CodeTextBox is parsed again and negated before conversion to Decimal. For "12.5" this
        ' gives 12.5, then -12.5, and ToString gives "-12.5" in current-culture form.
        Dim changetoDecimal As Decimal = CDec(CDbl(CodeTextBox.Text) * -1)
        ' The connection string joins lookup fragments with the current text of LoginForm's shared
        ' server, user and password boxes. Those fields are read at call time, so they must hold
        ' values before a save.
        myConnection.ConnectionString = LookupTables7.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text _
                                        & StringTable.GetString(393197374) & App.Controls.LoginForm._lastUserBox.Text _
                                        & StringTable.GetString(393197373) & App.Controls.LoginForm._lastPasswordBox.Text _
                                        & StringTable.GetString(393197372)
        myCmd.Connection = myConnection
        ' Open sits inside the Try, so a MySqlException raised while connecting is reported by the
        ' Catch below in the same way as a failed command.
        Try
            myConnection.Open()
            ' The command text comes from a lookup. Parameters are bound by name, so every name
            ' added below has to match a placeholder in that text.
            myCmd.CommandText = LookupTables2.GetString(393196968)
            myCmd.Prepare()
            Dim accountLongName As String = FilterBox.Text & LookupTables5.GetString(393197426) & ExcludeBox.Text & LookupTables7.GetString(393197150) & SearchTextBox2.Text
            ' Most values are passed as the raw control text, without trimming or type conversion;
            ' only the amount and the date parts are derived.
            myCmd.Parameters.Add(LookupTables5.GetString(393197085), TextBox3.Text)
            myCmd.Parameters.Add(LookupTables2.GetString(393197073), TextBox4.Text)
            myCmd.Parameters.Add(LookupTables6.GetString(393197232), cpmonth)
            myCmd.Parameters.Add(Lexicon.GetString(393197218), StartDatePicker.Text)
            myCmd.Parameters.Add(StringTables.GetString(1577520718), cpMonthNum)
            myCmd.Parameters.Add(LookupTables3.GetString(393197225), cpYear)
            myCmd.Parameters.Add(LookupTables4.GetString(393197236), TextBox7.Text)
            myCmd.Parameters.Add(StringTable.GetString(393196864), AdminCommand)
            myCmd.Parameters.Add(LookupTables2.GetString(393196844), TextBox5.Text)
            myCmd.Parameters.Add(LookupTables6.GetString(393196990), TextBox6.Text)
            myCmd.Parameters.Add(LookupTables7.GetString(393196981), TextBox9.Text)
            myCmd.Parameters.Add(LookupTables3.GetString(393196991), TextBox12.Text)
            myCmd.Parameters.Add(LookupTables5.GetString(393196970), crCheck)
            myCmd.Parameters.Add(StringTable.GetString(393196844), HWID)
            myCmd.Parameters.Add(LookupTables2.GetString(393196975), TextBox13.Text)
            myCmd.Parameters.Add(LookupTables6.GetString(393196989), TextBox14.Text)
            myCmd.Parameters.Add(LookupTables7.GetString(393196980), TextBox15.Text)
            ' From here on, many parameters receive AdminAction, the empty string, while the
            ' values that carry content sit in between.
            myCmd.Parameters.Add(LookupTables3.GetString(393197140), AccountChanges)
            myCmd.Parameters.Add(LookupTables4.GetString(393197142), AdminAction)
            myCmd.Parameters.Add(LookupTables5.GetString(393197141), AdminAction)
            myCmd.Parameters.Add(StringTable.GetString(393197127), AdminAction)
            myCmd.Parameters.Add(LookupTables2.GetString(393197092), AdminAction)
            myCmd.Parameters.Add(LookupTables.GetString(393197121), AdminAction)
            myCmd.Parameters.Add(LookupTables6.GetString(393197154), AdminAction)
            myCmd.Parameters.Add(Lexicon.GetString(393197126), AdminAction)
            myCmd.Parameters.Add(LookupTables7.GetString(393197124), AdminAction)
            myCmd.Parameters.Add(StringTables.GetString(1577520829), AdminAction)
            myCmd.Parameters.Add(LookupTables3.GetString(393197131), AdminAction)
            myCmd.Parameters.Add(LookupTables4.GetString(393197141), AdminAction)
            myCmd.Parameters.Add(LookupTables5.GetString(393197100), AdminAction)
            myCmd.Parameters.Add(StringTable.GetString(393197126), AdminAction)
            myCmd.Parameters.Add(LookupTables2.GetString(393196974), AdminAction)
            myCmd.Parameters.Add(LookupTables.GetString(393196870), AdminAction)
            myCmd.Parameters.Add(LookupTables6.GetString(393197235), AdminAction)
            myCmd.Parameters.Add(Lexicon.GetString(393197124), AdminAction)
            myCmd.Parameters.Add(LookupTables7.GetString(393197156), AdminAction)
            myCmd.Parameters.Add(StringTables.GetString(1577520463), AdminAction)
            myCmd.Parameters.Add(LookupTables3.GetString(393196990), AdminAction)
            myCmd.Parameters.Add(LookupTables4.GetString(393197085), AdminAction)
            ' formatAmtPd, changetoDecimal.ToString and CodeTextBox.Text all come from the same
            ' entry but go to separate parameters.
            myCmd.Parameters.Add(LookupTables5.GetString(393196969), formatAmtPd)
            myCmd.Parameters.Add(StringTable.GetString(393196871), changetoDecimal.ToString)
            myCmd.Parameters.Add(StringTables.GetString(1577520456), CodeTextBox.Text)
            myCmd.Parameters.Add(LookupTables4.GetString(393196960), mycheck)
            myCmd.Parameters.Add(LookupTables5.GetString(393196834), TextBox22.Text)
            myCmd.Parameters.Add(LookupTables2.GetString(393196973), TextBox26.Text)
            myCmd.Parameters.Add(LookupTables6.GetString(393196988), TextBox27.Text)
            myCmd.Parameters.Add(LookupTables7.GetString(393196971), TextBox28.Text)
            myCmd.Parameters.Add(LookupTables3.GetString(393196989), TextBox29.Text)
            myCmd.Parameters.Add(LookupTables5.GetString(393196968), TextBox30.Text)
            myCmd.Parameters.Add(LookupTables2.GetString(393196972), AdminAction)
            myCmd.Parameters.Add(LookupTables.GetString(393197188), AdminAction)
            myCmd.Parameters.Add(LookupTables6.GetString(393196979), AdminAction)
            myCmd.Parameters.Add(Lexicon.GetString(393196983), AdminAction)
            ' The affected-row count returned by ExecuteNonQuery is ignored.
            myCmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            ' Only MySqlException is caught here. Any other exception type leaves the method after
            ' Finally has run, so in that case LoadGrid and the status update are skipped.
            MsgBox(StringTables.GetString(1577521119) & myerror.Message)
        Finally
            ' Close is called only when the connection is not already closed, which covers the
            ' case where Open itself failed.
            If myConnection.State = ConnectionState.Closed Then
            Else
                myConnection.Close()
            End If
        End Try
        ' The reload runs after the connection has been closed. Because errors are swallowed
        ' above, it also runs after a failed insert, and StatusMessage is then set as well.
        LoadGrid()
        StatusMessage = StringTables.GetString(1577521144)
    End Sub

    ''' <summary>
    ''' Same flow as SaveRecord, with these differences: RadioButton22 is ignored, the amount is
    ''' never negated, and the lookup strings for messages, SQL text and parameter names differ.
    ''' </summary>
    Private Sub SaveAmendment()
        ' As in SaveRecord, And evaluates both sides, and the InputBox value only matters when
        ' FirstRadio makes it crCheck.
        If FirstRadio.Checked And InputBox.Text.Trim = LookupTables5.GetString(393197341) Then
            MessageBox.Show(LookupTables5.GetString(393196975), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
            InputBox.Focus()
            Exit Sub
        End If

        If TextBox7.Text.Trim = LookupTables2.GetString(393197357) Then
            MessageBox.Show(Lexicon.GetString(393196982), LookupTables5.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox7.Focus()
            Exit Sub
        End If

        ' As in SaveRecord, this also refuses text that is not a number, which CDbl below could
        ' not convert.
        If CodeTextBox.Text.Trim = StringTables.GetString(1577521140) Or Not IsNumeric(CodeTextBox.Text) Then
            MessageBox.Show(LookupTables5.GetString(393196974), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
            CodeTextBox.Focus()
            Exit Sub
        End If
        ' The reference is only used as mycheck when OptionTwoRadio is checked, so this check
        ' applies only in that case.
        If ReferenceTextBox.Text.Trim = LookupTables2.GetString(393197357) And OptionTwoRadio.Checked = True Then
            MessageBox.Show(StringTable.GetString(393196870), LookupTables7.GetString(393197363), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ReferenceTextBox.Focus()
            Exit Sub
        End If

        ' mycheck remains Nothing if none of the five radios tested below is checked.
        Dim mycheck As String

        Dim myConnection As New MySqlConnection
        Dim myCmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim adminTime As String = Date.Now.ToShortTimeString
        Dim adminDate As String = Date.Now.ToShortDateString
        Dim TransType As String = LookupTables.GetString(393197228)
        Dim AdminCommand As String = SearchTextBox.Text & Lexicon.GetString(393197078) & FilterTextBox.Text
        ' DBNull.Value.ToString gives an empty string, so the many AdminAction parameters are sent
        ' as empty text.
        Dim AdminAction As String = DBNull.Value.ToString
        Dim cpYear As String = CStr(StartDatePicker.Value.Year)
        Dim cpMonthNum As String = CStr(StartDatePicker.Value.Month)
        Dim cpDay As String = CStr(StartDatePicker.Value.Day)
        Dim dateSeparator As String = LookupTables4.GetString(393197264)
        ' Year, month and day are joined with this method's own separator lookup, and month and
        ' day are not zero-padded.
        Dim cpmonth As String = cpYear & dateSeparator & cpMonthNum & dateSeparator & cpDay
        Dim AccountChanges As String = Lexicon.GetString(393196981)
        Dim crCheck As String
        ' The Ifs are independent and FirstRadio is tested last, so the InputBox text wins when
        ' several of these radios are checked. With none checked, crCheck stays Nothing.
        If FourthRadio.Checked Then crCheck = LookupTables2.GetString(393197127)
        If ThirdRadio.Checked Then crCheck = LookupTables4.GetString(393196967)
        If SecondRadio.Checked Then crCheck = LookupTables7.GetString(393196970)
        If FirstRadio.Checked Then crCheck = InputBox.Text

        ' HWID is again a fixed lookup string rather than a value read from the form.
        Dim HWID As String = LookupTables5.GetString(393197302)
        ' CDbl parses with the current culture. The numeric check above has already refused text
        ' it could not convert.
        Dim amt_paid As Double = CDbl(CodeTextBox.Text)
        Dim formatAmtPd As String = Format(amt_paid, LookupTables3.GetString(393197123))
        ' OptionTwoRadio is tested last, so the reference text overrides any fixed value set by
        ' the radios checked before it.
        If RadioButton2.Checked Then mycheck = LookupTables5.GetString(393197162)
        If RadioButton1.Checked Then mycheck = StringTables.GetString(1577520457)
        If OptionThreeRadio.Checked Then mycheck = LookupTables6.GetString(393197267)
        If OptionOneRadio.Checked Then mycheck = StringTable.GetString(393197237)
        If OptionTwoRadio.Checked Then mycheck = ReferenceTextBox.Text

        ' This string is built from LoginForm's shared server, user and password fields, read when
        ' the save runs.
        myConnection.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text _
                                        & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text _
                                        & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text _
                                        & LookupTables4.GetString(393197373)
        myCmd.Connection = myConnection
        ' Opening inside the Try lets the Catch report a connection failure as well as a command
        ' failure.
        Try
            myConnection.Open()
            ' The amendment's command text also comes from a lookup, and the parameter names added
            ' below must match its placeholders.
            myCmd.CommandText = LookupTables5.GetString(393196973)
            myCmd.Prepare()
            Dim accountLongName As String = FilterBox.Text & LookupTables3.GetString(393197392) & ExcludeBox.Text & LookupTables6.GetString(393197544) & SearchTextBox2.Text
            myCmd.Parameters.Add(LookupTables3.GetString(393196861), TextBox3.Text)
            myCmd.Parameters.Add(LookupTables5.GetString(393197397), TextBox4.Text)
            myCmd.Parameters.Add(LookupTables2.GetString(393196963), cpmonth)
            myCmd.Parameters.Add(LookupTables.GetString(393196869), StartDatePicker.Text)
            myCmd.Parameters.Add(Lexicon.GetString(393196980), cpMonthNum)
            myCmd.Parameters.Add(LookupTables7.GetString(393196969), cpYear)
            myCmd.Parameters.Add(StringTables.GetString(1577520458), TextBox7.Text)
            myCmd.Parameters.Add(LookupTables4.GetString(393196966), AdminCommand)
            myCmd.Parameters.Add(LookupTables5.GetString(393196817), TextBox5.Text)
            myCmd.Parameters.Add(LookupTables2.GetString(393196962), TextBox6.Text)
            myCmd.Parameters.Add(LookupTables6.GetString(393196978), TextBox9.Text)
            myCmd.Parameters.Add(LookupTables7.GetString(393196968), TextBox12.Text)
            myCmd.Parameters.Add(LookupTables3.GetString(393196988), crCheck)
            myCmd.Parameters.Add(LookupTables4.GetString(393197133), HWID)
            myCmd.Parameters.Add(LookupTables5.GetString(393196972), TextBox13.Text)
            myCmd.Parameters.Add(LookupTables2.GetString(393196961), TextBox14.Text)
            myCmd.Parameters.Add(LookupTables6.GetString(393196977), TextBox15.Text)
            myCmd.Parameters.Add(LookupTables7.GetString(393196975), AccountChanges)
            ' A long run of parameters receives the empty AdminAction text, with the amount and
            ' mycheck values following after it.
            myCmd.Parameters.Add(StringTables.GetString(1577520459), AdminAction)
            myCmd.Parameters.Add(LookupTables3.GetString(393197074), AdminAction)
            myCmd.Parameters.Add(LookupTables4.GetString(393196965), AdminAction)
            myCmd.Parameters.Add(LookupTables5.GetString(393196963), AdminAction)
            myCmd.Parameters.Add(StringTable.GetString(393196869), AdminAction)
            myCmd.Parameters.Add(LookupTables2.GetString(393196960), AdminAction)
            myCmd.Parameters.Add(LookupTables.GetString(393196868), AdminAction)
            myCmd.Parameters.Add(LookupTables6.GetString(393196976), AdminAction)
            myCmd.Parameters.Add(Lexicon.GetString(393196971), AdminAction)
            myCmd.Parameters.Add(LookupTables7.GetString(393197176), AdminAction)
            myCmd.Parameters.Add(StringTables.GetString(1577520500), AdminAction)
            myCmd.Parameters.Add(LookupTables3.GetString(393197224), AdminAction)
            myCmd.Parameters.Add(LookupTables4.GetString(393196964), AdminAction)
            myCmd.Parameters.Add(LookupTables5.GetString(393197229), AdminAction)
            myCmd.Parameters.Add(StringTable.GetString(393197160), AdminAction)
            myCmd.Parameters.Add(LookupTables2.GetString(393197154), AdminAction)
            myCmd.Parameters.Add(LookupTables.GetString(393197216), AdminAction)
            myCmd.Parameters.Add(LookupTables6.GetString(393197238), AdminAction)
            myCmd.Parameters.Add(Lexicon.GetString(393197064), AdminAction)
            myCmd.Parameters.Add(LookupTables7.GetString(393197213), AdminAction)
            myCmd.Parameters.Add(StringTables.GetString(1577520719), AdminAction)
            ' The formatted amount is followed by the raw CodeTextBox text bound under two
            ' parameter names. That text is untrimmed, exactly as typed.
            myCmd.Parameters.Add(LookupTables3.GetString(393196979), formatAmtPd)
            myCmd.Parameters.Add(LookupTables4.GetString(393196955), CodeTextBox.Text)
            myCmd.Parameters.Add(StringTable.GetString(393196868), CodeTextBox.Text)
            myCmd.Parameters.Add(LookupTables.GetString(393196987), mycheck)
            myCmd.Parameters.Add(LookupTables6.GetString(393196983), TextBox22.Text)
            myCmd.Parameters.Add(LookupTables7.GetString(393196974), TextBox26.Text)
            myCmd.Parameters.Add(LookupTables3.GetString(393196978), TextBox27.Text)
            myCmd.Parameters.Add(LookupTables5.GetString(393196962), TextBox28.Text)
            myCmd.Parameters.Add(LookupTables2.GetString(393196967), TextBox29.Text)
            myCmd.Parameters.Add(LookupTables6.GetString(393196982), TextBox30.Text)
            myCmd.Parameters.Add(LookupTables7.GetString(393196973), AdminAction)
            myCmd.Parameters.Add(StringTables.GetString(1577520659), AdminAction)
            myCmd.Parameters.Add(LookupTables3.GetString(393197130), AdminAction)
            myCmd.Parameters.Add(LookupTables4.GetString(393196954), AdminAction)
            ' The number of affected rows is not checked.
            myCmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            ' Only MySqlException is handled. Other exception types leave after Finally without
            ' reloading the grid.
            MsgBox(StringTable.GetString(393197426) & myerror.Message)
        Finally
            ' The connection is closed only if it is open, which covers a failed Open.
            If myConnection.State = ConnectionState.Closed Then
            Else
                myConnection.Close()
            End If
        End Try
        ' LoadGrid and the status update run after a caught database error too, so the grid is
        ' reloaded whether or not the amendment was stored.
        LoadGrid()
        StatusMessage = StringTable.GetString(393197437)
    End Sub
End Class
End Namespace
