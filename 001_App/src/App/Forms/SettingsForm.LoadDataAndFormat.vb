' Fills ResultTable from a MySQL query over a connection built from the login form's server, user
' and password boxes. It then sets the captions and fonts of many labels on this form from the
' current text of its text boxes. LoadDataAndFormat runs the query and the formatting in one pass.
' RefreshOnLoad calls it during the form's Load only when SearchBox holds a particular lookup
' string, then replaces that text. OpenDetailDialog, run by FirstButton, assigns InputBox's text
' and several of this form's controls to other names, then opens a LetterRateForm modally. Every
' caption and comparison value comes from numbered lookups in the string-table classes, with no
' string literals in this file.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.Forms

    Partial Public NotInheritable Class SettingsForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Reads the text boxes as they stand when called, so any box filled elsewhere must already
        ''' hold its value. The query runs first, but if it fails it only shows a message and the
        ''' label updates below still run. The text-to-number conversions further down are not
        ''' guarded, so a bad size entry stops the method partway.
        ''' </summary>
        Private Sub LoadDataAndFormat()

            ' The connection, command and adapter are created on each call and are used only
            ' inside this method.
            Dim Connection As New MySqlConnection
            Dim Command As New MySqlCommand
            Dim Da As New MySqlDataAdapter
            ' Removes rows left from any earlier call so that Fill does not append to them; any
            ' columns already present stay.
            ResultTable.Clear()

            ' The connection string is built from four lookup pieces interleaved with the text of
            ' LoginForm's last server, user and password boxes, so those boxes must still hold the
            ' login values when this runs.
            Connection.ConnectionString = LookupTables4.GetString(393197369) & App.Controls.LoginForm._lastServerBox.Text & LookupTables6.GetString(393197368) & App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)
            Dim Query As String = LookupTables.GetString(393197561)

            ' The outer Try covers Open and the inner Try covers the command setup and Fill, and
            ' each shows a MySqlException with its own message prefix. Other exception types are
            ' not caught here.
            Try
                Connection.Open() '''''''''''''''''''''''''''''''''''' open connection 
                Try
                    Command.Connection = Connection '''''''''''' define connection 
                    Command.CommandText = Query '''''''''''''''''''' define query 
                    Da.SelectCommand = Command '''''''''''''''''''''' define selection 

                    ' Fill leaves an already open connection open, so the Finally block below is
                    ' what closes it.
                    Da.Fill(ResultTable) '''''''''''''''''''''Filling the data table
                Catch myerror As MySqlException
                    MsgBox(LookupTables6.GetString(393197401) & myerror.Message)
                End Try
            Catch myerror As MySqlException
                MessageBox.Show(StringTable.GetString(393197383) & myerror.Message)
            Finally
                ' Runs whether Open or Fill succeeded or failed; the state check skips Close when
                ' Open never succeeded.
                If Connection.State <> ConnectionState.Closed Then
                    Connection.Close()
                End If
            End Try

            ' Each If/Else from here picks one of several lookup strings for a label by comparing
            ' a box's trimmed text with lookup values. Text that matches none of them falls to the
            ' Else caption.
            If paymentDisbursementEnabledBox2.Text.Trim = LookupTables.GetString(393197322) Then
                HeadingLabel.Text = LookupTables5.GetString(393197461)
            Else
                HeadingLabel.Text = LookupTables4.GetString(393197449)
            End If

            ' Branches are tested in order and the first match wins. For example, if
            ' disburseFirstBox2 holds the second lookup value with surrounding spaces, Trim
            ' removes the spaces, the first test fails, the second matches, and TitleLabel gets
            ' the LookupTables7 caption.
            If disburseFirstBox2.Text.Trim = LookupTables.GetString(393197443) Then
                TitleLabel.Text = LookupTables5.GetString(393197458)
            ElseIf disburseFirstBox2.Text.Trim = LookupTables4.GetString(393197457) Then
                TitleLabel.Text = LookupTables7.GetString(393197529)
            ElseIf disburseFirstBox2.Text.Trim = Lexicon.GetString(393197446) Then
                TitleLabel.Text = LookupTables2.GetText(393197558)
            Else
                TitleLabel.Text = StringTable.GetString(393197363)
            End If

            If disburseSecondBox2.Text.Trim = Lexicon.GetString(393197445) Then
                SubtitleLabel.Text = LookupTables2.GetText(393197564)
            ElseIf disburseSecondBox2.Text.Trim = StringTable.GetString(393197562) Then
                SubtitleLabel.Text = LookupTables3.GetString(393197557)
            ElseIf disburseSecondBox2.Text.Trim = StringTables.GetString(1577520997) Then
                SubtitleLabel.Text = LookupTables6.GetString(393197451)
            Else
                SubtitleLabel.Text = LookupTables.GetString(393197369)
            End If

            If disburseLastBox2.Text.Trim = StringTables.GetString(1577520973) Then
                NoteLabel2.Text = LookupTables6.GetString(393197501)
            ElseIf disburseLastBox2.Text.Trim = LookupTables.GetString(393197560) Then
                NoteLabel2.Text = LookupTables5.GetString(393197460)
            ElseIf disburseLastBox2.Text.Trim = LookupTables4.GetString(393197448) Then
                NoteLabel2.Text = LookupTables7.GetString(393197532)
            Else
                NoteLabel2.Text = Lexicon.GetString(393197374)
            End If

            ' CharBox1 and CharBox2 are compared without Trim, so a trailing space makes the test
            ' fail and the Else caption is used; CharBox3 to CharBox5 below are trimmed first.
            If CharBox1.Text = LookupTables6.GetString(393197430) Then
                InfoLabel.Text = StringTable.GetString(393197565)
            Else
                InfoLabel.Text = LookupTables5.GetString(393197451)
            End If

            If CharBox2.Text = LookupTables4.GetString(393197418) Then
                WarningLabel.Text = LookupTables7.GetString(393197523)
            Else
                WarningLabel.Text = Lexicon.GetString(393197562)
            End If

            If CharBox3.Text.Trim = LookupTables4.GetString(393197418) Then
                UnitLabel.Text = LookupTables7.GetString(393197522)
            Else
                UnitLabel.Text = Lexicon.GetString(393197561)
            End If

            If CharBox4.Text.Trim = LookupTables4.GetString(393197418) Then
                CountLabel.Text = LookupTables7.GetString(393197521)
            Else
                CountLabel.Text = Lexicon.GetString(393197560)
            End If

            If CharBox5.Text.Trim = LookupTables4.GetString(393197418) Then
                StatusLabel.Text = LookupTables7.GetString(393197520)
            Else
                StatusLabel.Text = Lexicon.GetString(393197567)
            End If

            ' Resets the six labels that the font blocks below may overwrite, so a block whose
            ' condition fails leaves its label with this default text. The font is not reset here,
            ' so such a label keeps whatever font an earlier call gave it.
            ColumnLabel.Text = LookupTables4.GetString(393197363)
            MessageLabel.Text = LookupTables.GetString(393197369)
            TotalLabel.Text = StringTables.GetString(1577521140)
            SummaryLabel.Text = StringTable.GetString(393197363)
            DetailLabel.Text = Lexicon.GetString(393197374)
            ValueLabel.Text = LookupTables4.GetString(393197363)

            ' The label is restyled only when the text box, the font-name box and the size box
            ' each differ from their lookup values. VB's And evaluates all three comparisons, and
            ' Not applies to each single comparison because comparison binds tighter than Not.
            If Not NameBox.Text.Trim = LookupTables.GetString(393197369) And Not CharBox11.Text.Trim = LookupTables5.GetString(393197341) And Not CharBox17.Text.Trim = LookupTables7.GetString(393197369) Then
                ' Starts as Regular, and each of the six separate tests below can overwrite it. If
                ' two lookup values were equal, the later test would decide. Only one style is
                ' assigned, never a combination.
                Dim Style1 As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
                ' The box text is trimmed and upper-cased before each comparison, so the letter
                ' case of the entry does not matter as long as the lookup value is upper case.
                If CharBox23.Text.Trim.ToUpper = LookupTables4.GetString(393197455) Then
                    Style1 = System.Drawing.FontStyle.Bold
                End If
                If CharBox23.Text.Trim.ToUpper = LookupTables3.GetString(393197551) Then
                    Style1 = System.Drawing.FontStyle.Italic
                End If
                If CharBox23.Text.Trim.ToUpper = StringTables.GetString(1577520994) Then
                    Style1 = System.Drawing.FontStyle.Underline
                End If
                If CharBox23.Text.Trim.ToUpper = LookupTables7.GetString(393197527) Then
                    Style1 = System.Drawing.FontStyle.Italic
                End If
                If CharBox23.Text.Trim.ToUpper = Lexicon.GetString(393197566) Then
                    Style1 = System.Drawing.FontStyle.Strikeout
                End If
                If CharBox23.Text.Trim.ToUpper = LookupTables6.GetString(393197443) Then
                    Style1 = System.Drawing.FontStyle.Underline
                End If
                Dim FontName1 As String = CharBox11.Text
                ' CInt accepts numeric text and rounds fractions to the nearest even integer, so
                ' "12.5" gives 12 and "13.5" gives 14. Non-numeric text raises
                ' InvalidCastException, which nothing here catches.
                Dim FontSize1 As Integer = CInt(CharBox17.Text)
                ' The Integer size is widened to the Single that this Font constructor takes, and
                ' that constructor measures the size in points.
                Dim NewFont1 As New System.Drawing.Font(FontName1, FontSize1, Style1)
                ColumnLabel.Font = NewFont1
                ' The font is set before the text. The label shows NameBox's untrimmed text, while
                ' the condition above tested the trimmed text.
                ColumnLabel.Text = NameBox.Text
            End If

            ' Same pattern for MessageLabel: CharBox6 supplies the text, CharBox12 the font name,
            ' CharBox18 the size and CharBox24 the style. The even-numbered blocks compare against
            ' a different set of lookup entries than the odd-numbered ones.
            If Not CharBox6.Text.Trim = LookupTables3.GetString(393197369) And Not CharBox12.Text.Trim = Lexicon.GetString(393197374) And Not CharBox18.Text.Trim = StringTable.GetString(393197363) Then
                Dim Style2 As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
                If CharBox24.Text.Trim.ToUpper = LookupTables6.GetString(393197442) Then
                    Style2 = System.Drawing.FontStyle.Bold
                End If
                If CharBox24.Text.Trim.ToUpper = LookupTables.GetString(393197567) Then
                    Style2 = System.Drawing.FontStyle.Italic
                End If
                If CharBox24.Text.Trim.ToUpper = LookupTables2.GetText(393197557) Then
                    Style2 = System.Drawing.FontStyle.Underline
                End If
                If CharBox24.Text.Trim.ToUpper = StringTable.GetString(393197564) Then
                    Style2 = System.Drawing.FontStyle.Italic
                End If
                If CharBox24.Text.Trim.ToUpper = LookupTables5.GetString(393197450) Then
                    Style2 = System.Drawing.FontStyle.Strikeout
                End If
                If CharBox24.Text.Trim.ToUpper = LookupTables4.GetString(393197454) Then
                    Style2 = System.Drawing.FontStyle.Underline
                End If
                Dim FontName2 As String = CharBox12.Text
                Dim FontSize2 As Integer = CInt(CharBox18.Text)
                Dim NewFont2 As New System.Drawing.Font(FontName2, FontSize2, Style2)
                MessageLabel.Font = NewFont2
                MessageLabel.Text = CharBox6.Text
            End If

            ' The third block, for TotalLabel, uses CharBox7, CharBox13, CharBox19 and CharBox25,
            ' and the same lookup entries as the first block.
            If Not CharBox7.Text.Trim = LookupTables.GetString(393197369) And Not CharBox13.Text.Trim = LookupTables5.GetString(393197341) And Not CharBox19.Text.Trim = LookupTables7.GetString(393197369) Then
                Dim Style3 As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
                If CharBox25.Text.Trim.ToUpper = LookupTables4.GetString(393197455) Then
                    Style3 = System.Drawing.FontStyle.Bold
                End If
                If CharBox25.Text.Trim.ToUpper = LookupTables3.GetString(393197551) Then
                    Style3 = System.Drawing.FontStyle.Italic
                End If
                If CharBox25.Text.Trim.ToUpper = StringTables.GetString(1577520994) Then
                    Style3 = System.Drawing.FontStyle.Underline
                End If
                If CharBox25.Text.Trim.ToUpper = LookupTables7.GetString(393197527) Then
                    Style3 = System.Drawing.FontStyle.Italic
                End If
                If CharBox25.Text.Trim.ToUpper = Lexicon.GetString(393197566) Then
                    Style3 = System.Drawing.FontStyle.Strikeout
                End If
                If CharBox25.Text.Trim.ToUpper = LookupTables6.GetString(393197443) Then
                    Style3 = System.Drawing.FontStyle.Underline
                End If
                Dim FontName3 As String = CharBox13.Text
                Dim FontSize3 As Integer = CInt(CharBox19.Text)
                Dim NewFont3 As New System.Drawing.Font(FontName3, FontSize3, Style3)
                TotalLabel.Font = NewFont3
                TotalLabel.Text = CharBox7.Text
            End If

            ' The fourth block sets SummaryLabel from CharBox8 (text), CharBox14 (font), CharBox20
            ' (size) and CharBox26 (style).
            If Not CharBox8.Text.Trim = LookupTables3.GetString(393197369) And Not CharBox14.Text.Trim = Lexicon.GetString(393197374) And Not CharBox20.Text.Trim = StringTable.GetString(393197363) Then
                Dim Style4 As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
                If CharBox26.Text.Trim.ToUpper = LookupTables6.GetString(393197442) Then
                    Style4 = System.Drawing.FontStyle.Bold
                End If
                If CharBox26.Text.Trim.ToUpper = LookupTables.GetString(393197567) Then
                    Style4 = System.Drawing.FontStyle.Italic
                End If
                If CharBox26.Text.Trim.ToUpper = LookupTables2.GetText(393197557) Then
                    Style4 = System.Drawing.FontStyle.Underline
                End If
                If CharBox26.Text.Trim.ToUpper = StringTable.GetString(393197564) Then
                    Style4 = System.Drawing.FontStyle.Italic
                End If
                If CharBox26.Text.Trim.ToUpper = LookupTables5.GetString(393197450) Then
                    Style4 = System.Drawing.FontStyle.Strikeout
                End If
                If CharBox26.Text.Trim.ToUpper = LookupTables4.GetString(393197454) Then
                    Style4 = System.Drawing.FontStyle.Underline
                End If
                Dim FontName4 As String = CharBox14.Text
                Dim FontSize4 As Integer = CInt(CharBox20.Text)
                Dim NewFont4 As New System.Drawing.Font(FontName4, FontSize4, Style4)
                SummaryLabel.Font = NewFont4
                SummaryLabel.Text = CharBox8.Text
            End If

            ' The fifth block sets DetailLabel from CharBox9, CharBox15, CharBox21 and CharBox27
            ' in the same roles.
            If Not CharBox9.Text.Trim = LookupTables.GetString(393197369) And Not CharBox15.Text.Trim = LookupTables5.GetString(393197341) And Not CharBox21.Text.Trim = LookupTables7.GetString(393197369) Then
                Dim Style5 As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
                If CharBox27.Text.Trim.ToUpper = LookupTables4.GetString(393197455) Then
                    Style5 = System.Drawing.FontStyle.Bold
                End If
                If CharBox27.Text.Trim.ToUpper = LookupTables3.GetString(393197551) Then
                    Style5 = System.Drawing.FontStyle.Italic
                End If
                If CharBox27.Text.Trim.ToUpper = StringTables.GetString(1577520994) Then
                    Style5 = System.Drawing.FontStyle.Underline
                End If
                If CharBox27.Text.Trim.ToUpper = LookupTables7.GetString(393197527) Then
                    Style5 = System.Drawing.FontStyle.Italic
                End If
                If CharBox27.Text.Trim.ToUpper = Lexicon.GetString(393197566) Then
                    Style5 = System.Drawing.FontStyle.Strikeout
                End If
                If CharBox27.Text.Trim.ToUpper = LookupTables6.GetString(393197443) Then
                    Style5 = System.Drawing.FontStyle.Underline
                End If
                Dim FontName5 As String = CharBox15.Text
                Dim FontSize5 As Integer = CInt(CharBox21.Text)
                Dim NewFont5 As New System.Drawing.Font(FontName5, FontSize5, Style5)
                DetailLabel.Font = NewFont5
                DetailLabel.Text = CharBox9.Text
            End If

            ' The sixth block sets ValueLabel from CharBox10, CharBox16, CharBox22 and CharBox28
            ' in the same roles.
            If Not CharBox10.Text.Trim = LookupTables3.GetString(393197369) And Not CharBox16.Text.Trim = Lexicon.GetString(393197374) And Not CharBox22.Text.Trim = StringTable.GetString(393197363) Then
                Dim Style6 As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
                If CharBox28.Text.Trim.ToUpper = LookupTables6.GetString(393197442) Then
                    Style6 = System.Drawing.FontStyle.Bold
                End If
                If CharBox28.Text.Trim.ToUpper = LookupTables.GetString(393197567) Then
                    Style6 = System.Drawing.FontStyle.Italic
                End If
                If CharBox28.Text.Trim.ToUpper = LookupTables2.GetText(393197557) Then
                    Style6 = System.Drawing.FontStyle.Underline
                End If
                If CharBox28.Text.Trim.ToUpper = StringTable.GetString(393197564) Then
                    Style6 = System.Drawing.FontStyle.Italic
                End If
                If CharBox28.Text.Trim.ToUpper = LookupTables5.GetString(393197450) Then
                    Style6 = System.Drawing.FontStyle.Strikeout
                End If
                If CharBox28.Text.Trim.ToUpper = LookupTables4.GetString(393197454) Then
                    Style6 = System.Drawing.FontStyle.Underline
                End If
                Dim FontName6 As String = CharBox16.Text
                Dim FontSize6 As Integer = CInt(CharBox22.Text)
                Dim NewFont6 As New System.Drawing.Font(FontName6, FontSize6, Style6)
                ValueLabel.Font = NewFont6
                ValueLabel.Text = CharBox10.Text
            End If

            ' RowLabel embeds CodeBox's text between two lookup pieces only when ValueBox matches;
            ' otherwise it gets a fixed caption. The tests from here down to the
            ' calculateInterestBox branch compare untrimmed text.
            If ValueBox.Text = LookupTables3.GetString(393197334) Then
                RowLabel.Text = Lexicon.GetString(393197565) & CodeBox.Text & LookupTables4.GetString(393197453)
            Else
                RowLabel.Text = LookupTables.GetString(393197566)
            End If

            If promisesBox.Text = LookupTables2.GetText(393197337) Then
                ReminderTitleLabel.Text = LookupTables4.GetString(393197452)
            Else
                ReminderTitleLabel.Text = LookupTables3.GetString(393197550)
            End If

            If SendPromisesLettersBox.Text = StringTables.GetString(1577521144) Then
                ReminderDaysLabel.Text = LookupTables6.GetString(393197441)
            Else
                ReminderDaysLabel.Text = LookupTables.GetString(393197565)
            End If

            ' Both conditions must hold, ValueBox matching and promisesLetterNameBox differing
            ' from its lookup value, before the letter name is appended to a lookup prefix.
            If ValueBox.Text = LookupTables2.GetText(393197337) And Not promisesLetterNameBox.Text = StringTables.GetString(1577521140) Then
                interestLabel.Text = LookupTables3.GetString(393197549) & promisesLetterNameBox.Text
            Else
                interestLabel.Text = StringTable.GetString(393197555)
            End If

            If paymentReminderBox.Text = LookupTables5.GetString(393197333) Then
                interestDayLabel.Text = StringTables.GetString(1577520995)
            Else
                interestDayLabel.Text = LookupTables7.GetString(393197526)
            End If

            ' Any paymentReminderDaysBox text other than the lookup value is inserted between a
            ' prefix and a suffix. For example, a box holding "7" gives prefix & "7" & suffix; no
            ' numeric check is made here.
            If paymentReminderDaysBox.Text <> Lexicon.GetString(393197374) Then
                backupLabel.Text = LookupTables2.GetText(393197501) & paymentReminderDaysBox.Text & LookupTables7.GetString(393197525)
            Else
                backupLabel.Text = LookupTables5.GetString(393197341)
            End If

            ' PromisesLetterLabel shows the reminder letter name only when paymentReminderBox
            ' matches and the name box differs from its lookup value.
            If paymentReminderBox.Text = LookupTables4.GetString(393197418) And Not paymentReminderLetterNameBox.Text = LookupTables6.GetString(393197354) Then
                PromisesLetterLabel.Text = Lexicon.GetString(393197564) & paymentReminderLetterNameBox.Text
            Else
                PromisesLetterLabel.Text = LookupTables3.GetString(393197548)
            End If

            ' A four-way choice on calculateInterestBox sets two labels together. The first case
            ' inserts calculateInterestDayBox and the second inserts
            ' calculateInterestDayOfWeekBox; the third case and the Else use fixed captions for
            ' both labels.
            If calculateInterestBox.Text.Trim = LookupTables2.GetText(393197556) Then
                PromisesDateLabel.Text = LookupTables4.GetString(393197443)
                PromisesNoteLabel.Text = LookupTables.GetString(393197564) & calculateInterestDayBox.Text & StringTables.GetString(1577521004)
            ElseIf calculateInterestBox.Text.Trim = StringTable.GetString(393197554) Then
                PromisesDateLabel.Text = LookupTables3.GetString(393197539)
                PromisesNoteLabel.Text = LookupTables2.GetText(393197547) & calculateInterestDayOfWeekBox.Text & LookupTables7.GetString(393197524)
            ElseIf calculateInterestBox.Text.Trim = LookupTables5.GetString(393197449) Then
                PromisesDateLabel.Text = StringTables.GetString(1577521005)
                PromisesNoteLabel.Text = StringTable.GetString(393197363)
            Else
                PromisesDateLabel.Text = LookupTables5.GetString(393197448)
                PromisesNoteLabel.Text = LookupTables6.GetString(393197354)
            End If

            If backupBox.Text.Trim = LookupTables3.GetString(393197334) Then
                PromisesHeadingLabel.Text = Lexicon.GetString(393197555)
            Else
                PromisesHeadingLabel.Text = LookupTables6.GetString(393197440)
            End If

            ' Appends backupLocationBox's untrimmed text to a prefix when its trimmed text differs
            ' from the lookup value.
            If backupLocationBox.Text.Trim <> LookupTables3.GetString(393197369) Then
                PromisesAmountLabel.Text = Lexicon.GetString(393197554) & backupLocationBox.Text
            Else
                PromisesAmountLabel.Text = LookupTables3.GetString(393197369)
            End If

        End Sub

        ''' <summary>
        ''' Stores InputBox's text in CapturedText00 and pairs each of the other names with one of
        ''' this form's controls. These assignments come before ShowDialog, so they are already in
        ''' place while the dialog is open.
        ''' </summary>
        Private Sub OpenDetailDialog(ByVal sender As Object, ByVal e As EventArgs) Handles FirstButton.Click
            CapturedText00 = InputBox.Text
            CaptionLabel = HeadingLabel
            CategoryStatusLabel = TitleLabel
            StatusLabel2 = SubtitleLabel
            SizeStatusLabel = NoteLabel2
            SearchTextBox = paymentDisbursementEnabledBox2
            FilterTextBox = rateFirstBox2
            CodeTextBox = rateSecondBox2
            FirstValueBox = CharBox1
            SecondValueBox = CharBox2
            StatusLabel5 = CaptionLabel2
            NoteLabel = FooterLabel
            InputBox01 = SearchBox
            ' A new LetterRateForm is made on each click. ShowDialog is modal, so this handler
            ' waits until that form closes, and ShowInTaskbar set to False keeps the dialog off
            ' the taskbar.
            Dim RateForm As New LetterRateForm
            RateForm.ShowInTaskbar = False
            RateForm.ShowDialog()

        End Sub

        ''' <summary>
        ''' Load runs once per form instance, before the form is first shown. The formatting pass
        ''' happens only if SearchBox holds the matching lookup text at that moment.
        ''' </summary>
        Private Sub RefreshOnLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

            If SearchBox.Text = Lexicon.GetString(393197553) Then
                LoadDataAndFormat()
                ' Overwrites SearchBox after the pass, so it no longer holds the triggering value
                ' unless both lookups return the same string. SearchBox is also the control that
                ' OpenDetailDialog assigns to InputBox01.
                SearchBox.Text = LookupTables7.GetString(393197369)
            End If

        End Sub

    End Class
End Namespace
