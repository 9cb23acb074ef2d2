' Loads one row set of settings from a MySQL server and shows it on the form. The connection is
' built from the server, user and password text currently in LoginForm's shared boxes, and the
' query result fills a local DataTable. Dozens of controls are then bound to that table's columns,
' and the rest of the method reads their bound Text to set captions, compose messages and build
' fonts for six display labels. The table is stored in ResultTable only at the end, after a
' successful load and after every label has been set.
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.Forms
Partial Public NotInheritable Class SettingsForm
    Inherits Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; all input comes from LoginForm's shared boxes and
    ''' the query, and all output goes to this form's controls and ResultTable. Binding must come
    ''' before the label logic, because each check below reads a control's Text, which holds the
    ''' table value only after its Binding is added.
    ''' </summary>
    Private Sub LoadAndBindData()
        ' The connection, command, adapter and table are created before the Try blocks so that the
        ' Finally block can still reach oConn after a failure at any step.
        Dim oConn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dt As New DataTable
        ' Pieces from the lookup tables are joined with the server, user and password text in that
        ' order, so LoginForm's boxes must already hold the login values when this runs; the text
        ' is used exactly as typed.
        oConn.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)
        ' The column names used in the bindings below must all exist in the result of this query.
        Dim sSQL As String = StringTables.GetString(1577521019)
        ' The outer Try covers opening the connection and the inner Try covers the query, so each
        ' failure gets its own message prefix. After either message the method returns, so no
        ' control is bound to a table that the failed load left without its columns.
        Try
            ' A failure here skips the inner Try entirely and is handled by the outer Catch with
            ' its own message.
            oConn.Open()
            Try
                cmd.Connection = oConn
                cmd.CommandText = sSQL
                da.SelectCommand = cmd
                ' Fill creates dt's columns from the result and loads its rows; each binding below
                ' then shows the value in the table's current row, which is the first row.
                da.Fill(dt)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                ' The Return leaves the method, but the outer Finally still runs first, so the
                ' open connection is closed even on a query error.
                MsgBox(LookupTables2.Decode(393197373) + myerror.Message)
                Return
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            ' Only MySqlException is caught; any other exception leaves the method uncaught,
            ' though the Finally still closes the connection.
            MessageBox.Show(LookupTables4.GetString(393197372) & myerror.Message)
            Return
        Finally
            ' After a failed Open the state is already Closed, so this check skips a needless
            ' Close in that case.
            If oConn.State <> ConnectionState.Closed Then
                oConn.Close()
            End If
        End Try

        ' Each Binding ties a control property, named by the first argument, to a column of dt,
        ' named by the third. The property keys repeat in a cycle of five through the list. With
        ' the three-argument constructor, a value edited in a control is written back to dt when
        ' the control validates.
        InputBox.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197438)))
        ' The three disbursement boxes bound here are not shown as they are; their trimmed text
        ' picks HeadingLabel, TitleLabel, SubtitleLabel and NoteLabel2 further down.
        paymentDisbursementEnabledBox2.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197562)))
        disburseFirstBox2.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197548)))
        disburseSecondBox2.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197470)))
        disburseLastBox2.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197440)))
        rateFirstBox2.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197477)))
        rateSecondBox2.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197561)))
        HintLabel.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197539)))
        ErrorLabel.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197469)))
        NameBox.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197447)))
        ' CharBox6 through CharBox28 make six groups of four: a display text, a font name, a font
        ' size and a style code. Group one is NameBox, CharBox11, CharBox17 and CharBox23; each
        ' later group shifts every index by one, ending with CharBox10, CharBox16, CharBox22 and
        ' CharBox28.
        CharBox6.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197476)))
        CharBox7.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197560)))
        CharBox8.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197538)))
        CharBox9.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197468)))
        CharBox10.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197446)))
        CharBox11.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197467)))
        CharBox12.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197567)))
        CharBox13.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197537)))
        CharBox14.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197459)))
        CharBox15.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197445)))
        CharBox16.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197466)))
        CharBox17.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197566)))
        CharBox18.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197536)))
        CharBox19.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197458)))
        CharBox20.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197444)))
        CharBox21.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197465)))
        CharBox22.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197565)))
        CharBox23.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197543)))
        CharBox24.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197457)))
        CharBox25.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197563)))
        CharBox26.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197464)))
        CharBox27.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197564)))
        CharBox28.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197542)))
        ' CharBox1 to CharBox5 are bound only so that their values can pick InfoLabel,
        ' WarningLabel, UnitLabel, CountLabel and StatusLabel below.
        CharBox3.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197456)))
        CharBox4.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197562)))
        CharBox5.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197471)))
        LegendLabel.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197555)))
        TipLabel.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197541)))
        CharBox1.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197463)))
        CharBox2.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197561)))
        CaptionLabel2.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197470)))
        FooterLabel.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197554)))
        ValueBox.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197540)))
        CodeBox.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197462)))
        ' The promises, reminder, interest and backup boxes bound from here to the end feed the
        ' composed labels after the font groups.
        promisesBox.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197560)))
        SendPromisesLettersBox.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197469)))
        promisesLetterNameBox.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197553)))
        paymentReminderBox.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197531)))
        paymentReminderDaysBox.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197461)))
        paymentReminderLetterNameBox.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197567)))
        calculateInterestBox.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dt, LookupTables5.GetString(393197468)))
        calculateInterestDayBox.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dt, LookupTables3.GetString(393197552)))
        calculateInterestDayOfWeekBox.DataBindings.Add(New Binding(LookupTables2.Decode(393197344), dt, LookupTables7.GetString(393197530)))
        backupBox.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dt, LookupTables6.GetString(393197460)))
        backupLocationBox.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dt, LookupTables2.Decode(393197566)))

        ' Comparisons are exact and case-sensitive after Trim, so a value that differs only in
        ' letter case takes the Else text.
        If paymentDisbursementEnabledBox2.Text.Trim = StringTable.GetString(393197437) Then
            HeadingLabel.Text = LookupTables3.GetString(393197559)
        Else
            HeadingLabel.Text = StringTables.GetString(1577520996)
        End If
        ' Only the first matching branch runs; a value that matches none of the three keys gets
        ' the default caption from the Else.
        If disburseFirstBox2.Text.Trim = StringTable.GetString(393197563) Then
            TitleLabel.Text = LookupTables3.GetString(393197558)
        ElseIf disburseFirstBox2.Text.Trim = StringTables.GetString(1577520974) Then
            TitleLabel.Text = LookupTables6.GetString(393197496)
        ElseIf disburseFirstBox2.Text.Trim = LookupTables.GetString(393197452) Then
            TitleLabel.Text = LookupTables5.GetString(393197459)
        Else
            TitleLabel.Text = LookupTables4.GetString(393197363)
        End If
        ' Same three-way pattern as TitleLabel, with its own keys, for the second disbursement
        ' value.
        If disburseSecondBox2.Text.Trim = LookupTables.GetString(393197443) Then
            SubtitleLabel.Text = LookupTables5.GetString(393197458)
        ElseIf disburseSecondBox2.Text.Trim = LookupTables4.GetString(393197457) Then
            SubtitleLabel.Text = LookupTables7.GetString(393197529)
        ElseIf disburseSecondBox2.Text.Trim = Lexicon.GetString(393197446) Then
            SubtitleLabel.Text = LookupTables2.Decode(393197565)
        Else
            SubtitleLabel.Text = StringTable.GetString(393197363)
        End If
        ' Same three-way pattern for the last disbursement value, setting NoteLabel2.
        If disburseLastBox2.Text.Trim = Lexicon.GetString(393197445) Then
            NoteLabel2.Text = LookupTables2.Decode(393197564)
        ElseIf disburseLastBox2.Text.Trim = StringTable.GetString(393197562) Then
            NoteLabel2.Text = LookupTables3.GetString(393197557)
        ElseIf disburseLastBox2.Text.Trim = StringTables.GetString(1577520997) Then
            NoteLabel2.Text = LookupTables6.GetString(393197451)
        Else
            NoteLabel2.Text = LookupTables.GetString(393197369)
        End If
        ' CharBox1 and CharBox2 are compared without Trim, unlike CharBox3 to CharBox5, so leading
        ' or trailing spaces in those two always select the Else text.
        If CharBox1.Text = LookupTables2.Decode(393197337) Then
            InfoLabel.Text = LookupTables4.GetString(393197456)
        Else
            InfoLabel.Text = LookupTables3.GetString(393197556)
        End If
        ' CharBox2 through CharBox5 are all tested against the same key; each one then picks
        ' between its own pair of captions.
        If CharBox2.Text = StringTables.GetString(1577521144) Then
            WarningLabel.Text = LookupTables6.GetString(393197450)
        Else
            WarningLabel.Text = LookupTables.GetString(393197442)
        End If
        If CharBox3.Text.Trim = StringTables.GetString(1577521144) Then
            UnitLabel.Text = LookupTables6.GetString(393197449)
        Else
            UnitLabel.Text = LookupTables.GetString(393197441)
        End If
        If CharBox4.Text.Trim = StringTables.GetString(1577521144) Then
            CountLabel.Text = LookupTables6.GetString(393197448)
        Else
            CountLabel.Text = LookupTables.GetString(393197440)
        End If
        If CharBox5.Text.Trim = StringTables.GetString(1577521144) Then
            StatusLabel.Text = LookupTables6.GetString(393197455)
        Else
            StatusLabel.Text = LookupTables.GetString(393197447)
        End If

        ' A group is applied only when none of its three fields, text, font name or size, equals
        ' its key; otherwise the label keeps its designer font and text. Groups one, three and
        ' five use one set of keys and groups two, four and six another. With And, all three
        ' comparisons run every time.
        If Not (NameBox.Text.Trim = StringTables.GetString(1577521140)) And Not (CharBox11.Text.Trim = LookupTables6.GetString(393197354)) And Not (CharBox17.Text.Trim = LookupTables5.GetString(393197341)) Then
            Dim style1 As FontStyle = FontStyle.Regular
            ' These are separate Ifs, not ElseIf, so when several keys match the last one wins.
            ' Six keys map onto four styles, two giving Italic and two Underline, and styles are
            ' never combined. Only the box text is upper-cased; the lookup string is compared as
            ' it is.
            If CharBox23.Text.Trim.ToUpper = LookupTables.GetString(393197446) Then
                style1 = FontStyle.Bold
            End If
            If CharBox23.Text.Trim.ToUpper = LookupTables2.Decode(393197555) Then
                style1 = FontStyle.Italic
            End If
            If CharBox23.Text.Trim.ToUpper = StringTable.GetString(393197561) Then
                style1 = FontStyle.Underline
            End If
            If CharBox23.Text.Trim.ToUpper = LookupTables5.GetString(393197457) Then
                style1 = FontStyle.Italic
            End If
            If CharBox23.Text.Trim.ToUpper = LookupTables4.GetString(393197463) Then
                style1 = FontStyle.Strikeout
            End If
            If CharBox23.Text.Trim.ToUpper = LookupTables3.GetString(393197547) Then
                style1 = FontStyle.Underline
            End If
            Dim fontName1 As String = CharBox11.Text
            ' CInt throws on text that is not numeric, and nothing here catches it. Decimal text
            ' is rounded to even, so "10.5" becomes 10 and "11.5" becomes 12.
            Dim fontSize1 As Integer = CInt(CharBox17.Text)
            ' The Integer size widens to the Single point size that the Font constructor takes.
            Dim newFont1 As New Font(fontName1, fontSize1, style1)
            ColumnLabel.Font = newFont1
            ' The label shows the group's text field only after its font has been set, so both
            ' change together.
            ColumnLabel.Text = NameBox.Text
        End If
        ' Group two: CharBox6 text, CharBox12 font name, CharBox18 size and CharBox24 style,
        ' applied to MessageLabel.
        If Not (CharBox6.Text.Trim = LookupTables2.Decode(393197357)) And Not (CharBox12.Text.Trim = LookupTables4.GetString(393197363)) And Not (CharBox18.Text.Trim = Lexicon.GetString(393197374)) Then
            Dim style2 As FontStyle = FontStyle.Regular
            ' The style chain for the even-numbered groups uses a different set of six keys from
            ' the odd ones, with the same last-match-wins order.
            If CharBox24.Text.Trim.ToUpper = LookupTables3.GetString(393197546) Then
                style2 = FontStyle.Bold
            End If
            If CharBox24.Text.Trim.ToUpper = StringTables.GetString(1577520998) Then
                style2 = FontStyle.Italic
            End If
            If CharBox24.Text.Trim.ToUpper = LookupTables7.GetString(393197528) Then
                style2 = FontStyle.Underline
            End If
            If CharBox24.Text.Trim.ToUpper = Lexicon.GetString(393197444) Then
                style2 = FontStyle.Italic
            End If
            If CharBox24.Text.Trim.ToUpper = LookupTables6.GetString(393197454) Then
                style2 = FontStyle.Strikeout
            End If
            If CharBox24.Text.Trim.ToUpper = LookupTables.GetString(393197445) Then
                style2 = FontStyle.Underline
            End If
            Dim fontName2 As String = CharBox12.Text
            Dim fontSize2 As Integer = CInt(CharBox18.Text)
            Dim newFont2 As New Font(fontName2, fontSize2, style2)
            MessageLabel.Font = newFont2
            MessageLabel.Text = CharBox6.Text
        End If
        ' Group three: CharBox7, CharBox13, CharBox19 and CharBox25, applied to TotalLabel, with
        ' the same keys as group one.
        If Not (CharBox7.Text.Trim = StringTables.GetString(1577521140)) And Not (CharBox13.Text.Trim = LookupTables6.GetString(393197354)) And Not (CharBox19.Text.Trim = LookupTables5.GetString(393197341)) Then
            Dim style3 As FontStyle = FontStyle.Regular
            If CharBox25.Text.Trim.ToUpper = LookupTables.GetString(393197446) Then
                style3 = FontStyle.Bold
            End If
            If CharBox25.Text.Trim.ToUpper = LookupTables2.Decode(393197555) Then
                style3 = FontStyle.Italic
            End If
            If CharBox25.Text.Trim.ToUpper = StringTable.GetString(393197561) Then
                style3 = FontStyle.Underline
            End If
            If CharBox25.Text.Trim.ToUpper = LookupTables5.GetString(393197457) Then
                style3 = FontStyle.Italic
            End If
            If CharBox25.Text.Trim.ToUpper = LookupTables4.GetString(393197463) Then
                style3 = FontStyle.Strikeout
            End If
            If CharBox25.Text.Trim.ToUpper = LookupTables3.GetString(393197547) Then
                style3 = FontStyle.Underline
            End If
            Dim fontName3 As String = CharBox13.Text
            Dim fontSize3 As Integer = CInt(CharBox19.Text)
            Dim newFont3 As New Font(fontName3, fontSize3, style3)
            TotalLabel.Font = newFont3
            TotalLabel.Text = CharBox7.Text
        End If
        ' Group four: CharBox8, CharBox14, CharBox20 and CharBox26, applied to SummaryLabel, with
        ' the same keys as group two.
        If Not (CharBox8.Text.Trim = LookupTables2.Decode(393197357)) And Not (CharBox14.Text.Trim = LookupTables4.GetString(393197363)) And Not (CharBox20.Text.Trim = Lexicon.GetString(393197374)) Then
            Dim style4 As FontStyle = FontStyle.Regular
            If CharBox26.Text.Trim.ToUpper = LookupTables3.GetString(393197546) Then
                style4 = FontStyle.Bold
            End If
            If CharBox26.Text.Trim.ToUpper = StringTables.GetString(1577520998) Then
                style4 = FontStyle.Italic
            End If
            If CharBox26.Text.Trim.ToUpper = LookupTables7.GetString(393197528) Then
                style4 = FontStyle.Underline
            End If
            If CharBox26.Text.Trim.ToUpper = Lexicon.GetString(393197444) Then
                style4 = FontStyle.Italic
            End If
            If CharBox26.Text.Trim.ToUpper = LookupTables6.GetString(393197454) Then
                style4 = FontStyle.Strikeout
            End If
            If CharBox26.Text.Trim.ToUpper = LookupTables.GetString(393197445) Then
                style4 = FontStyle.Underline
            End If
            Dim fontName4 As String = CharBox14.Text
            Dim fontSize4 As Integer = CInt(CharBox20.Text)
            Dim newFont4 As New Font(fontName4, fontSize4, style4)
            SummaryLabel.Font = newFont4
            SummaryLabel.Text = CharBox8.Text
        End If
        ' Group five: CharBox9, CharBox15, CharBox21 and CharBox27, applied to DetailLabel.
        If Not (CharBox9.Text.Trim = StringTables.GetString(1577521140)) And Not (CharBox15.Text.Trim = LookupTables6.GetString(393197354)) And Not (CharBox21.Text.Trim = LookupTables5.GetString(393197341)) Then
            Dim style5 As FontStyle = FontStyle.Regular
            If CharBox27.Text.Trim.ToUpper = LookupTables.GetString(393197446) Then
                style5 = FontStyle.Bold
            End If
            If CharBox27.Text.Trim.ToUpper = LookupTables2.Decode(393197555) Then
                style5 = FontStyle.Italic
            End If
            If CharBox27.Text.Trim.ToUpper = StringTable.GetString(393197561) Then
                style5 = FontStyle.Underline
            End If
            If CharBox27.Text.Trim.ToUpper = LookupTables5.GetString(393197457) Then
                style5 = FontStyle.Italic
            End If
            If CharBox27.Text.Trim.ToUpper = LookupTables4.GetString(393197463) Then
                style5 = FontStyle.Strikeout
            End If
            If CharBox27.Text.Trim.ToUpper = LookupTables3.GetString(393197547) Then
                style5 = FontStyle.Underline
            End If
            Dim fontName5 As String = CharBox15.Text
            Dim fontSize5 As Integer = CInt(CharBox21.Text)
            Dim newFont5 As New Font(fontName5, fontSize5, style5)
            DetailLabel.Font = newFont5
            DetailLabel.Text = CharBox9.Text
        End If
        ' Group six: CharBox10, CharBox16, CharBox22 and CharBox28, applied to ValueLabel.
        If Not (CharBox10.Text.Trim = LookupTables2.Decode(393197357)) And Not (CharBox16.Text.Trim = LookupTables4.GetString(393197363)) And Not (CharBox22.Text.Trim = Lexicon.GetString(393197374)) Then
            Dim style6 As FontStyle = FontStyle.Regular
            If CharBox28.Text.Trim.ToUpper = LookupTables3.GetString(393197546) Then
                style6 = FontStyle.Bold
            End If
            If CharBox28.Text.Trim.ToUpper = StringTables.GetString(1577520998) Then
                style6 = FontStyle.Italic
            End If
            If CharBox28.Text.Trim.ToUpper = LookupTables7.GetString(393197528) Then
                style6 = FontStyle.Underline
            End If
            If CharBox28.Text.Trim.ToUpper = Lexicon.GetString(393197444) Then
                style6 = FontStyle.Italic
            End If
            If CharBox28.Text.Trim.ToUpper = LookupTables6.GetString(393197454) Then
                style6 = FontStyle.Strikeout
            End If
            If CharBox28.Text.Trim.ToUpper = LookupTables.GetString(393197445) Then
                style6 = FontStyle.Underline
            End If
            Dim fontName6 As String = CharBox16.Text
            Dim fontSize6 As Integer = CInt(CharBox22.Text)
            Dim newFont6 As New Font(fontName6, fontSize6, style6)
            ValueLabel.Font = newFont6
            ValueLabel.Text = CharBox10.Text
        End If

        ' When ValueBox matches, CodeBox's text is placed between two fixed fragments; otherwise
        ' RowLabel gets fixed text and CodeBox is ignored.
        If ValueBox.Text = LookupTables2.Decode(393197337) Then
            RowLabel.Text = LookupTables4.GetString(393197462) + CodeBox.Text + LookupTables.GetString(393197444)
        Else
            RowLabel.Text = StringTables.GetString(1577520999)
        End If
        ' Compared without Trim, so the stored value must match exactly, spaces included.
        If promisesBox.Text = LookupTables7.GetString(393197412) Then
            ReminderTitleLabel.Text = LookupTables.GetString(393197563)
        Else
            ReminderTitleLabel.Text = LookupTables2.Decode(393197554)
        End If
        If SendPromisesLettersBox.Text = StringTable.GetString(393197437) Then
            ReminderDaysLabel.Text = LookupTables3.GetString(393197545)
        Else
            ReminderDaysLabel.Text = StringTables.GetString(1577520992)
        End If
        ' This label depends on ValueBox as well as promisesLetterNameBox. The letter name is
        ' appended only when ValueBox matches and the name is not the key value; otherwise a fixed
        ' caption is used.
        If ValueBox.Text = LookupTables7.GetString(393197412) And Not (promisesLetterNameBox.Text = StringTable.GetString(393197363)) Then
            interestLabel.Text = LookupTables2.Decode(393197553) + promisesLetterNameBox.Text
        Else
            interestLabel.Text = Lexicon.GetString(393197563)
        End If
        ' paymentReminderBox is tested here against one key and again at PromisesLetterLabel
        ' against a different key, so the two labels can disagree for the same value.
        If paymentReminderBox.Text = LookupTables6.GetString(393197430) Then
            interestDayLabel.Text = StringTable.GetString(393197560)
        Else
            interestDayLabel.Text = LookupTables5.GetString(393197456)
        End If
        ' Any days value other than the key is wrapped between two fixed fragments; the value is
        ' neither trimmed nor checked to be numeric.
        If paymentReminderDaysBox.Text <> LookupTables4.GetString(393197363) Then
            backupLabel.Text = LookupTables7.GetString(393197535) + paymentReminderDaysBox.Text + LookupTables5.GetString(393197463)
        Else
            backupLabel.Text = LookupTables6.GetString(393197354)
        End If
        ' The letter name is appended only when both conditions hold, as with interestLabel above.
        If paymentReminderBox.Text = LookupTables.GetString(393197322) And Not (paymentReminderLetterNameBox.Text = LookupTables3.GetString(393197369)) Then
            PromisesLetterLabel.Text = LookupTables4.GetString(393197461) + paymentReminderLetterNameBox.Text
        Else
            PromisesLetterLabel.Text = LookupTables2.Decode(393197552)
        End If
        ' The interest mode sets two labels in every branch, so neither keeps text from an earlier
        ' load. The first mode shows the day box, the second shows the day-of-week box, the third
        ' shows fixed text only, and anything else falls to the defaults.
        If calculateInterestBox.Text.Trim = LookupTables7.GetString(393197534) Then
            PromisesDateLabel.Text = LookupTables.GetString(393197562)
            PromisesNoteLabel.Text = StringTables.GetString(1577520993) + calculateInterestDayBox.Text + StringTable.GetString(393197567)
        ElseIf calculateInterestBox.Text.Trim = Lexicon.GetString(393197494) Then
            PromisesDateLabel.Text = LookupTables2.Decode(393197559)
            PromisesNoteLabel.Text = LookupTables7.GetString(393197533) + calculateInterestDayOfWeekBox.Text + LookupTables5.GetString(393197462)
        ElseIf calculateInterestBox.Text.Trim = LookupTables6.GetString(393197453) Then
            PromisesDateLabel.Text = StringTable.GetString(393197566)
            PromisesNoteLabel.Text = Lexicon.GetString(393197374)
        Else
            PromisesDateLabel.Text = LookupTables6.GetString(393197452)
            PromisesNoteLabel.Text = LookupTables3.GetString(393197369)
        End If
        ' The trimmed backup flag picks between two fixed captions.
        If backupBox.Text.Trim = LookupTables2.Decode(393197337) Then
            PromisesHeadingLabel.Text = LookupTables4.GetString(393197460)
        Else
            PromisesHeadingLabel.Text = LookupTables3.GetString(393197544)
        End If
        ' When the trimmed location equals the key, the label shows that same key string instead
        ' of a composed message.
        If backupLocationBox.Text.Trim <> LookupTables2.Decode(393197357) Then
            PromisesAmountLabel.Text = LookupTables4.GetString(393197451) + backupLocationBox.Text
        Else
            PromisesAmountLabel.Text = LookupTables2.Decode(393197357)
        End If
        ' This is reached only after a successful load, so an early Return leaves ResultTable as
        ' it was. It holds the same table the controls are bound to, so edits written back through
        ' the bindings appear in its rows.
        ResultTable = dt
    End Sub
End Class
End Namespace
