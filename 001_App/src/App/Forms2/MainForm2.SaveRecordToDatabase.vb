' Writes the main form's input boxes to MySQL through one parameterized command run with
' ExecuteNonQuery. SaveRecordToDatabase first cycles the tab control through its pages and calls
' UpdateDateText. It then builds the connection string from the login form's shared server, user
' and password boxes and joins eighteen looked-up fragments into the command text. It derives
' composite values from trios of boxes, storing eleven of them in form-level fields as well,
' regroups four identifier boxes, joins name parts, and binds a long list of named parameters. On
' success it calls LoadRecordCount and starts PollTimer; on failure it shows the message, resets
' status controls and opens a login dialog.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports App.Lookup
Imports Messages


Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads and writes controls directly, so it has to be called from the thread that owns the
    ''' form. It returns nothing, and a caller can only tell the outcome from what the form shows
    ''' afterwards: either the refreshed count or the error message and login dialog.
    ''' </summary>
    Private Sub SaveRecordToDatabase()
        ' Each assignment that changes the selection raises the tab control's selection-change
        ' events, so any handlers on them run for every listed page before a single box is read.
        ' The order of pages is kept as written; only the final selection stays visible.
        Me.tabHome.SelectedTab = TabPage1
        Me.tabHome.SelectedTab = TabPage4
        Me.tabHome.SelectedTab = TabPage5
        Me.tabHome.SelectedTab = TabPage2
        Me.tabHome.SelectedTab = DetailsTab
        Me.tabHome.SelectedTab = Tab2
        Me.tabHome.SelectedTab = UccInfo
        Me.tabHome.SelectedTab = PointInfo
        ' Ending on TabPage1 leaves that page selected whatever page was open when the save began.
        Me.tabHome.SelectedTab = TabPage1

        ' Runs before any box is read, so anything it changes on the form is already in place when
        ' the values are bound below.
        UpdateDateText()

        ' The connection is opened only inside the Try and closed in the Finally, so it is not
        ' left open when this method returns, whether the command succeeds or throws.
        Dim cn As New MySqlConnection()
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dTable As New DataTable
        Dim curTime As String = DateTime.Now.ToShortTimeString()
        Dim curDate As String = DateTime.Now.ToShortDateString()
        Dim status As String = LookupTables5.GetString(393197062)
        ' Temp is the text form of DBNull.Value. It is bound to many parameters that take no value
        ' from a box, and it is also written into three name boxes when RadioButton2 is checked.
        Dim Temp As String = System.DBNull.Value.ToString

        ' The server, user and password come from the boxes kept as shared fields on
        ' App.Controls.LoginForm, joined with looked-up fragments. If those boxes are empty or do
        ' not match a reachable server, nothing fails here; the error appears at cn.Open inside
        ' the Try and is handled by the Catch, which opens the login dialog.
        cn.ConnectionString = LookupTables5.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)

        ' With the connection bound here, the command needs only its text and parameters before it
        ' can run.
        cmd.Connection = cn

        ' These eighteen fragments are joined later in the order sql1 through sql18 with nothing
        ' inserted between them. Any spacing or punctuation between fragments therefore has to be
        ' inside the fragments, and changing the order of that join changes the statement.
        Dim sql1 As String = LookupTables.GetString(393196175)
        Dim sql2 As String = LookupTables7.GetString(393196044)
        Dim sql3 As String = LookupTables4.GetString(393196262)
        Dim sql4 As String = LookupTables2.Lookup(393196037)
        Dim sql5 As String = Lexicon.GetString(393196269)
        Dim sql6 As String = LookupTables3.GetString(393196038)
        Dim sql7 As String = StringTable.GetString(393196200)
        Dim sql8 As String = LookupTables6.GetString(393196054)
        Dim sql9 As String = StringTables.GetString(1577519618)
        Dim sql10 As String = LookupTables5.GetString(393196128)
        Dim sql11 As String = LookupTables.GetString(393196174)
        Dim sql12 As String = LookupTables7.GetString(393196035)
        Dim sql13 As String = LookupTables4.GetString(393196261)
        Dim sql14 As String = LookupTables2.Lookup(393196036)
        Dim sql15 As String = Lexicon.GetString(393196268)
        Dim sql16 As String = LookupTables3.GetString(393196037)
        Dim sql17 As String = StringTable.GetString(393196207)
        Dim sql18 As String = LookupTables6.GetString(393196053)

        ' The eleven combined blocks share one pattern. A default is set first. If the first box
        ' of a trio equals a looked-up marker, the local value and its paired form field get
        ' looked-up replacements. Otherwise the three boxes are joined with looked-up separators
        ' and the field gets that same text. Because both branches assign the field, it always
        ' holds the value from the latest call.
        Dim combined1 As String = StringTables.GetString(1577521140)
        SharedValue2 = LookupTables5.GetString(393197341)
        ' Only ThirdTextBox is tested. When it matches the marker, SecondTextBox and FirstTextBox
        ' are ignored even if they hold text. The join runs third, second, first: with separators
        ' s1 and s2 and boxes First="C", Second="B", Third="A", the result is "A"+s1+"B"+s2+"C".
        ' combined1 is bound later through SanitizeInput.
        If Me.ThirdTextBox.Text = LookupTables4.GetString(393197363) Then
            combined1 = LookupTables2.Lookup(393197357)
            SharedValue2 = Lexicon.GetString(393197374)
        Else
            combined1 = Me.ThirdTextBox.Text & LookupTables6.GetString(393197544) & Me.SecondTextBox.Text & LookupTables5.GetString(393197426) & Me.FirstTextBox.Text
            SharedValue2 = combined1
        End If

        Dim combined2 As String = LookupTables.GetString(393197369)
        ScanState = LookupTables7.GetString(393197369)
        ' Same pattern, testing SixthTextBox and joining Sixth, Fifth, Fourth in that order. The
        ' result goes to ScanState and, through SanitizeInput, to a parameter as combined2.
        If Me.SixthTextBox.Text = Lexicon.GetString(393197374) Then
            combined2 = LookupTables3.GetString(393197369)
            ScanState = StringTable.GetString(393196206)
        Else
            combined2 = Me.SixthTextBox.Text & LookupTables5.GetString(393197426) & Me.FifthTextBox.Text & LookupTables7.GetString(393197150) & Me.FourthTextBox.Text
            ScanState = combined2
        End If

        Dim combined3 As String = LookupTables4.GetString(393197363)
        PendingItem = LookupTables2.Lookup(393197357)
        ' Tests DetailBox1 and joins DetailBox1, TwentyFirstTextBox and TwentiethTextBox.
        ' PendingItem receives the same text, and combined3 is bound much further down than its
        ' neighbours, after the InputBox242 parameter.
        If Me.DetailBox1.Text = StringTable.GetString(393197363) Then
            combined3 = LookupTables6.GetString(393197354)
            PendingItem = StringTables.GetString(1577519619)
        Else
            combined3 = Me.DetailBox1.Text & LookupTables7.GetString(393197150) & Me.TwentyFirstTextBox.Text & LookupTables2.Lookup(393197095) & Me.TwentiethTextBox.Text
            PendingItem = combined3
        End If

        Dim combined4 As String = Lexicon.GetString(393197374)
        CurrentStep = LookupTables3.GetString(393197369)
        ' Tests NinthTextBox and joins the ninth, eighth and seventh boxes. The result is kept in
        ' CurrentStep and bound as combined4.
        If Me.NinthTextBox.Text = StringTables.GetString(1577521140) Then
            combined4 = LookupTables5.GetString(393197341)
            CurrentStep = LookupTables.GetString(393196173)
        Else
            combined4 = Me.NinthTextBox.Text & LookupTables2.Lookup(393197095) & Me.EighthTextBox.Text & LookupTables3.GetString(393197392) & Me.SeventhTextBox.Text
            CurrentStep = combined4
        End If

        Dim combined5 As String = StringTable.GetString(393197363)
        ActiveRegion = LookupTables6.GetString(393197354)
        ' Tests TwelfthTextBox and joins the twelfth, eleventh and tenth boxes. The result is kept
        ' in ActiveRegion and bound as combined5.
        If Me.TwelfthTextBox.Text = LookupTables.GetString(393197369) Then
            combined5 = LookupTables7.GetString(393197369)
            ActiveRegion = LookupTables4.GetString(393196260)
        Else
            combined5 = Me.TwelfthTextBox.Text & LookupTables3.GetString(393197392) & Me.EleventhTextBox.Text & LookupTables6.GetString(393197544) & Me.TenthTextBox.Text
            ActiveRegion = combined5
        End If

        Dim combined6 As String = StringTables.GetString(1577521140)
        NoteText = LookupTables5.GetString(393197341)
        ' Tests NineteenthTextBox and joins the nineteenth, eighteenth and seventeenth boxes. The
        ' result is kept in NoteText and bound as combined6, after the InputBox362 parameter.
        If Me.NineteenthTextBox.Text = LookupTables4.GetString(393197363) Then
            combined6 = LookupTables2.Lookup(393197357)
            NoteText = Lexicon.GetString(393196259)
        Else
            combined6 = Me.NineteenthTextBox.Text & LookupTables6.GetString(393197544) & Me.EighteenthTextBox.Text & LookupTables5.GetString(393197426) & Me.SeventeenthTextBox.Text
            NoteText = combined6
        End If

        Dim combined7 As String = LookupTables.GetString(393197369)
        FirstCategory = LookupTables7.GetString(393197369)
        ' Tests AliasBox and joins AliasBox, ReferenceBox and TagBox. The result is kept in
        ' FirstCategory and bound as combined7 after the codebtor2 address parameters.
        If Me.AliasBox.Text = Lexicon.GetString(393197374) Then
            combined7 = LookupTables3.GetString(393197369)
            FirstCategory = StringTable.GetString(393196206)
        Else
            combined7 = Me.AliasBox.Text & LookupTables5.GetString(393197426) & Me.ReferenceBox.Text & LookupTables7.GetString(393197150) & Me.TagBox.Text
            FirstCategory = combined7
        End If

        Dim combined8 As String = LookupTables4.GetString(393197363)
        ReferenceCode = LookupTables2.Lookup(393197357)
        ' Tests SixteenthTextBox and joins the sixteenth, fifteenth and fourteenth boxes. The
        ' result is kept in ReferenceCode and bound as combined8.
        If Me.SixteenthTextBox.Text = StringTable.GetString(393197363) Then
            combined8 = LookupTables6.GetString(393197354)
            ReferenceCode = StringTables.GetString(1577519619)
        Else
            combined8 = Me.SixteenthTextBox.Text & LookupTables7.GetString(393197150) & Me.FifteenthTextBox.Text & LookupTables2.Lookup(393197095) & Me.FourteenthTextBox.Text
            ReferenceCode = combined8
        End If

        Dim combined9 As String = Lexicon.GetString(393197374)
        FourthCategory = LookupTables3.GetString(393197369)
        ' Tests MemoBox and joins MemoBox, NameBox and SearchHintBox. The result is kept in
        ' FourthCategory and bound as combined9.
        If Me.MemoBox.Text = StringTables.GetString(1577521140) Then
            combined9 = LookupTables5.GetString(393197341)
            FourthCategory = LookupTables.GetString(393196173)
        Else
            combined9 = Me.MemoBox.Text & LookupTables2.Lookup(393197095) & Me.NameBox.Text & LookupTables3.GetString(393197392) & Me.SearchHintBox.Text
            FourthCategory = combined9
        End If

        Dim combined10 As String = StringTable.GetString(393197363)
        FifthCategory = LookupTables6.GetString(393197354)
        ' Tests RecordBox2 and joins RecordBox2, RecordBox1 and DetailBox10. The result is kept in
        ' FifthCategory and bound as combined10.
        If Me.RecordBox2.Text = LookupTables.GetString(393197369) Then
            combined10 = LookupTables7.GetString(393197369)
            FifthCategory = LookupTables4.GetString(393196260)
        Else
            combined10 = Me.RecordBox2.Text & LookupTables3.GetString(393197392) & Me.RecordBox1.Text & LookupTables6.GetString(393197544) & Me.DetailBox10.Text
            FifthCategory = combined10
        End If

        Dim combined11 As String = StringTables.GetString(1577521140)
        SharedValue12 = LookupTables5.GetString(393197341)
        ' Tests DetailBox7 and joins DetailBox7, DetailBox6 and DetailBox5. The result is kept in
        ' SharedValue12 and bound as combined11.
        If Me.DetailBox7.Text = LookupTables4.GetString(393197363) Then
            combined11 = LookupTables2.Lookup(393197357)
            SharedValue12 = Lexicon.GetString(393196259)
        Else
            combined11 = Me.DetailBox7.Text & LookupTables6.GetString(393197544) & Me.DetailBox6.Text & LookupTables5.GetString(393197426) & Me.DetailBox5.Text
            SharedValue12 = combined11
        End If

        ' formatted1 has two fixed outcomes: one when RecordBox3 equals the marker, and one when
        ' cleaning leaves exactly a looked-up value. Only in the remaining case is the text
        ' regrouped. It is bound later through SanitizeInput.
        Dim formatted1 As String = Me.RecordBox3.Text
        If Me.RecordBox3.Text = LookupTables4.GetString(393197363) Then
            formatted1 = LookupTables2.Lookup(393196320)
        Else
            ' The three Replace calls run in sequence, each on the output of the one before. If a
            ' replacement introduces text that a later search matches, that text is replaced
            ' again.
            Dim clean1 As String = Replace(Me.RecordBox3.Text, LookupTables4.GetString(393197264), LookupTables6.GetString(393197354))
            Dim clean2 As String = Replace(clean1, StringTables.GetString(1577520895), LookupTables2.Lookup(393197357))
            Dim clean3 As String = Replace(clean2, Lexicon.GetString(393196258), LookupTables5.GetString(393197341))
            Dim builder1 As New System.Text.StringBuilder(clean3)
            ' This compares the text after all three replacements, not the raw box, so a box
            ' holding only characters that the replacements reduce to this value also takes the
            ' fixed result.
            If clean3 = LookupTables6.GetString(393197354) Then
                formatted1 = StringTables.GetString(1577520010)
            Else
                ' The second index counts the text inserted first. With one-character separators x
                ' and y, cleaned "ABCDEFGHI" becomes "ABCxDEyFGHI", giving groups of 3, 2 and the
                ' rest. A separator is left out when the text is too short for its position,
                ' that is shorter than 3 characters, or shorter than 6 after the first insert.
                If builder1.Length >= 3 Then builder1.Insert(3, LookupTables2.Lookup(393197095))
                If builder1.Length >= 6 Then builder1.Insert(6, LookupTables3.GetString(393197392))
                formatted1 = builder1.ToString()
            End If
        End If

        ' Unlike formatted1, there is no marker branch. If RecordBox4 differs from the looked-up
        ' value, it is cleaned by three replacements and grouped at positions 3 and 6; otherwise
        ' the raw text is kept. formatted2 is bound later without passing through SanitizeInput.
        Dim formatted2 As String = Me.RecordBox4.Text
        If Me.RecordBox4.Text <> LookupTables6.GetString(393197354) Then
            Dim clean4 As String = Replace(Me.RecordBox4.Text, LookupTables7.GetString(393197150), StringTable.GetString(393197363))
            Dim clean5 As String = Replace(clean4, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
            Dim clean6 As String = Replace(clean5, LookupTables2.Lookup(393196155), StringTables.GetString(1577521140))
            Dim builder2 As New System.Text.StringBuilder(clean6)
            ' The length check runs again after the first insert, so a short text can still get
            ' both separators. With one-character separators x and y, cleaned "12345" becomes
            ' "123x45" (length 6), which passes the second check and becomes "123x45y", so the
            ' second separator lands at the very end.
            If builder2.Length >= 3 Then builder2.Insert(3, LookupTables5.GetString(393197426))
            If builder2.Length >= 6 Then builder2.Insert(6, LookupTables7.GetString(393197150))
            formatted2 = builder2.ToString()
        End If

        ' Same cleaning and 3-then-6 grouping, applied to codebtor2SocialSecurityNumberBox with
        ' its own set of searched strings and separators. The raw text is kept when the box equals
        ' the looked-up value. formatted3 is bound later as is, without SanitizeInput.
        Dim formatted3 As String = Me.codebtor2SocialSecurityNumberBox.Text
        If Me.codebtor2SocialSecurityNumberBox.Text <> LookupTables2.Lookup(393197357) Then
            Dim clean7 As String = Replace(Me.codebtor2SocialSecurityNumberBox.Text, LookupTables6.GetString(393197544), LookupTables4.GetString(393197363))
            Dim clean8 As String = Replace(clean7, LookupTables2.Lookup(393197074), StringTables.GetString(1577521140))
            Dim clean9 As String = Replace(clean8, LookupTables5.GetString(393196067), Lexicon.GetString(393197374))
            Dim builder3 As New System.Text.StringBuilder(clean9)
            If builder3.Length >= 3 Then builder3.Insert(3, LookupTables3.GetString(393197392))
            If builder3.Length >= 6 Then builder3.Insert(6, LookupTables6.GetString(393197544))
            formatted3 = builder3.ToString()
        End If

        ' Same cleaning and grouping for RecordBox5. Unlike formatted2 and formatted3, formatted4
        ' is passed through SanitizeInput when bound.
        Dim formatted4 As String = Me.RecordBox5.Text
        If Me.RecordBox5.Text <> LookupTables5.GetString(393197341) Then
            Dim clean10 As String = Replace(Me.RecordBox5.Text, LookupTables2.Lookup(393197095), StringTables.GetString(1577521140))
            Dim clean11 As String = Replace(clean10, LookupTables5.GetString(393197160), Lexicon.GetString(393197374))
            Dim clean12 As String = Replace(clean11, LookupTables3.GetString(393196480), LookupTables.GetString(393197369))
            Dim builder4 As New System.Text.StringBuilder(clean12)
            If builder4.Length >= 3 Then builder4.Insert(3, LookupTables7.GetString(393197150))
            If builder4.Length >= 6 Then builder4.Insert(6, LookupTables2.Lookup(393197095))
            formatted4 = builder4.ToString()
        End If

        Dim joined1 As String
        ' The middle part, InputBox06, is included only when it differs from the looked-up value.
        ' The order is LastNameBox, separator, InputBox06, separator, InputBox05; without the
        ' middle part only the first separator is used.
        If Me.InputBox06.Text <> StringTable.GetString(393197363) Then
            joined1 = Me.LastNameBox.Text & LookupTables3.GetString(393197309) & Me.InputBox06.Text & LookupTables6.GetString(393197296) & Me.InputBox05.Text
        Else
            joined1 = Me.LastNameBox.Text & LookupTables3.GetString(393197309) & Me.InputBox05.Text
        End If
        ' When RadioButton2 is checked, joined1 becomes FullNameBox, and the three name boxes on
        ' the form are overwritten. This runs before binding, so the LastNameBox, InputBox06 and
        ' InputBox05 parameters below pick up these replaced values, and the form keeps showing
        ' them after the save.
        If Me.RadioButton2.Checked Then
            joined1 = Me.FullNameBox.Text
            Me.LastNameBox.Text = Me.FullNameBox.Text
            Me.InputBox06.Text = Temp
            Me.InputBox05.Text = Temp
        End If

        Dim joined2 As String
        ' Same middle-part rule as joined1, applied to InputBox202, InputBox192 and InputBox182 in
        ' that order. The three parts are also bound one by one just before joined2.
        If Me.InputBox192.Text <> StringTables.GetString(1577521140) Then
            joined2 = Me.InputBox202.Text & LookupTables6.GetString(393197296) & Me.InputBox192.Text & LookupTables5.GetString(393197160) & Me.InputBox182.Text
        Else
            joined2 = Me.InputBox202.Text & LookupTables6.GetString(393197296) & Me.InputBox182.Text
        End If

        Dim joined3 As String
        ' Same rule for InputBox352, InputBox342 and InputBox332. The parts and joined3 are bound
        ' next to each other further down.
        If Me.InputBox342.Text <> LookupTables5.GetString(393197341) Then
            joined3 = Me.InputBox352.Text & StringTables.GetString(1577520895) & Me.InputBox342.Text & LookupTables.GetString(393197070) & Me.InputBox332.Text
        Else
            joined3 = Me.InputBox352.Text & StringTables.GetString(1577520895) & Me.InputBox332.Text
        End If

        Dim joined4 As String
        ' Same rule for the codebtor2 first, middle and last name boxes. Here the first name
        ' leads, unlike joined1, which starts with the last name.
        If Me.codebtor2MiddleNameBox.Text <> LookupTables.GetString(393197369) Then
            joined4 = Me.codebtor2FirstNameBox.Text & LookupTables5.GetString(393197160) & Me.codebtor2MiddleNameBox.Text & LookupTables7.GetString(393197159) & Me.codebtor2LastNameBox.Text
        Else
            joined4 = Me.codebtor2FirstNameBox.Text & LookupTables5.GetString(393197160) & Me.codebtor2LastNameBox.Text
        End If

        ' joined5 is the two boxes joined with no separator. It is bound twice: once through
        ' SanitizeInput and once as is.
        Dim joined5 As String = Me.FilterBox.Text & Me.ReportBox.Text

        Dim sanitizedValue As String
        ' ContactBox5 goes through SanitizeInput only when it differs from the looked-up value;
        ' otherwise a looked-up default is used. Its parameter therefore takes sanitizedValue
        ' directly rather than calling SanitizeInput again.
        If Me.ContactBox5.Text <> StringTables.GetString(1577521140) Then
            sanitizedValue = SanitizeInput(Me.ContactBox5.Text)
        Else
            sanitizedValue = LookupTables7.GetString(393197088)
        End If

        ' ToShortDateString follows the current culture's short date pattern, so the same day can
        ' be bound as different text on machines with different regional settings.
        Dim createdDate As String = DateTime.Now.ToShortDateString()
        ' These three looked-up values are fixed for every save. extra2 is bound to two separate
        ' parameters, and extra1 and extra3 to one each.
        Dim extra1 As String = LookupTables.GetString(393196172)
        Dim extra2 As String = LookupTables7.GetString(393196034)
        Dim extra3 As String = LookupTables4.GetString(393197422)

        Try
            ' Opening inside the Try means that a wrong server, user or password is handled by the
            ' Catch below, which ends in the login dialog.
            cn.Open()
            ' The full statement text is the eighteen fragments in declaration order, set after
            ' the connection is open and before any parameter is added.
            cmd.CommandText = sql1 & sql2 & sql3 & sql4 & sql5 & sql6 & sql7 & sql8 & sql9 & sql10 & sql11 & sql12 & sql13 & sql14 & sql15 & sql16 & sql17 & sql18

            cmd.Prepare()

            ' Parameters are added by name, each name taken from a lookup, and the provider
            ' matches them to placeholders in the command text by name. A name missing from this
            ' list, or one that does not match its placeholder, surfaces as an exception from
            ' ExecuteNonQuery. Most box values pass through SanitizeInput; those that do not are
            ' bound exactly as typed.
            cmd.Parameters.Add(Lexicon.GetString(393197024), SanitizeInput(Me.RecordBox6.Text))
            cmd.Parameters.Add(StringTable.GetString(393196836), SanitizeInput(Me.LastNameBox.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519685), SanitizeInput(Me.InputBox06.Text))
            cmd.Parameters.Add(LookupTables.GetString(393197028), SanitizeInput(Me.InputBox05.Text))
            ' Because the RadioButton2 branch has already run, this receives FullNameBox's text
            ' when that option is checked, and the three parameters above receive the replaced
            ' name boxes.
            cmd.Parameters.Add(LookupTables4.GetString(393196827), SanitizeInput(joined1))
            cmd.Parameters.Add(LookupTables6.GetString(393197023), SanitizeInput(Me.FilteredInputBox04.Text))
            cmd.Parameters.Add(LookupTables5.GetString(393196931), SanitizeInput(Me.FilteredInputBox03.Text))
            cmd.Parameters.Add(LookupTables7.GetString(393196839), SanitizeInput(Me.InputBox02.Text))
            cmd.Parameters.Add(LookupTables2.Lookup(393196943), SanitizeInput(Me.InputBox01.Text))
            cmd.Parameters.Add(LookupTables3.GetString(393196826), SanitizeInput(Me.ContactBox10.Text))
            ' DataContext values are read at the moment of binding, so whatever they hold when
            ' this method runs is what gets written. This one, like several others from
            ' DataContext, skips SanitizeInput.
            cmd.Parameters.Add(LookupTables6.GetString(393196969), DataContext.SharedText3)
            cmd.Parameters.Add(LookupTables2.Lookup(393196154), createdDate)
            ' First of the two bindings of joined5; this one is sanitized.
            cmd.Parameters.Add(LookupTables.GetString(393197269), SanitizeInput(joined5))
            cmd.Parameters.Add(LookupTables3.GetString(393196828), SanitizeInput(Me.ContactBox8.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393197009), SanitizeInput(Me.RecordBox8.Text))
            cmd.Parameters.Add(LookupTables5.GetString(393196135), SanitizeInput(Me.ContactBox6.Text))
            cmd.Parameters.Add(LookupTables7.GetString(393196980), SanitizeInput(Me.ContactBox7.Text))
            ' Already sanitized or defaulted above, so it is bound directly.
            cmd.Parameters.Add(LookupTables2.Lookup(393196829), sanitizedValue)
            cmd.Parameters.Add(LookupTables.GetString(393196163), SanitizeInput(Me.RecordBox10.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196904), SanitizeInput(Me.RecordBox7.Text))
            ' ContactBox3 is bound as typed; ContactBox9, InputBox122, OptionBox4, OptionBox6 and
            ' OptionBox7 below are handled the same way.
            cmd.Parameters.Add(Lexicon.GetString(393196837), Me.ContactBox3.Text)
            cmd.Parameters.Add(StringTables.GetString(1577519628), SanitizeInput(Me.ContactBox2.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196162), SanitizeInput(formatted1))
            cmd.Parameters.Add(LookupTables3.GetString(393196036), SanitizeInput(combined1))
            cmd.Parameters.Add(LookupTables.GetString(393196161), SanitizeInput(combined2))
            cmd.Parameters.Add(LookupTables3.GetString(393196975), SanitizeInput(Me.ThirteenthTextBox.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393196052), SanitizeInput(combined4))
            cmd.Parameters.Add(LookupTables4.GetString(393196214), SanitizeInput(combined5))
            cmd.Parameters.Add(LookupTables6.GetString(393196043), Me.ContactBox9.Text)
            cmd.Parameters.Add(LookupTables7.GetString(393196033), SanitizeInput(Me.InputBox202.Text))
            cmd.Parameters.Add(LookupTables2.Lookup(393196153), SanitizeInput(Me.InputBox192.Text))
            cmd.Parameters.Add(LookupTables3.GetString(393196155), SanitizeInput(Me.InputBox182.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393196042), SanitizeInput(joined2))
            cmd.Parameters.Add(LookupTables4.GetString(393196251), SanitizeInput(Me.InputBox172.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196257), SanitizeInput(Me.InputBox162.Text))
            cmd.Parameters.Add(StringTable.GetString(393196205), SanitizeInput(Me.InputBox152.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519629), SanitizeInput(Me.InputBox142.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196160), SanitizeInput(Me.InputBox132.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196250), SanitizeInput(formatted4))
            cmd.Parameters.Add(LookupTables6.GetString(393196041), SanitizeInput(combined10))
            cmd.Parameters.Add(LookupTables4.GetString(393196249), SanitizeInput(combined11))
            cmd.Parameters.Add(LookupTables6.GetString(393196040), Me.InputBox122.Text)
            cmd.Parameters.Add(LookupTables7.GetString(393196032), SanitizeInput(Me.InputBox112.Text))
            cmd.Parameters.Add(LookupTables2.Lookup(393196152), SanitizeInput(Me.InputBox102.Text))
            cmd.Parameters.Add(LookupTables3.GetString(393196154), SanitizeInput(Me.InputBox09.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393196047), SanitizeInput(Me.InputBox08.Text))
            cmd.Parameters.Add(LookupTables5.GetString(393196134), SanitizeInput(Me.InputBox07.Text))
            cmd.Parameters.Add(LookupTables7.GetString(393196039), SanitizeInput(Me.InputBox302.Text))
            cmd.Parameters.Add(LookupTables2.Lookup(393196159), SanitizeInput(Me.InputBox292.Text))
            cmd.Parameters.Add(LookupTables3.GetString(393196153), SanitizeInput(Me.InputBox282.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393196046), SanitizeInput(Me.InputBox272.Text))
            cmd.Parameters.Add(LookupTables5.GetString(393196133), SanitizeInput(Me.InputBox262.Text))
            ' The first of many Temp bindings. Each one gives its parameter the same value
            ' whatever the form contains.
            cmd.Parameters.Add(LookupTables7.GetString(393196038), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519630), SanitizeInput(Me.InputBox252.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196167), SanitizeInput(Me.InputBox242.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196248), SanitizeInput(combined3))
            cmd.Parameters.Add(LookupTables6.GetString(393196045), SanitizeInput(Me.InputBox352.Text))
            cmd.Parameters.Add(LookupTables5.GetString(393196132), SanitizeInput(Me.InputBox342.Text))
            cmd.Parameters.Add(LookupTables7.GetString(393196037), SanitizeInput(Me.InputBox332.Text))
            cmd.Parameters.Add(LookupTables2.Lookup(393196158), SanitizeInput(joined3))
            cmd.Parameters.Add(StringTables.GetString(1577519631), SanitizeInput(Me.InputBox402.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196166), SanitizeInput(Me.InputBox392.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196255), SanitizeInput(Me.InputBox382.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196256), SanitizeInput(Me.InputBox372.Text))
            cmd.Parameters.Add(StringTable.GetString(393196204), SanitizeInput(Me.InputBox362.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519624), SanitizeInput(combined6))
            cmd.Parameters.Add(LookupTables2.Lookup(393196157), SanitizeInput(combined8))
            cmd.Parameters.Add(StringTables.GetString(1577519625), SanitizeInput(Me.codebtor2FirstNameBox.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196165), SanitizeInput(Me.codebtor2MiddleNameBox.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196254), SanitizeInput(Me.codebtor2LastNameBox.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196263), SanitizeInput(joined4))
            cmd.Parameters.Add(LookupTables5.GetString(393196123), SanitizeInput(Me.codebtor2AddressBox.Text))
            cmd.Parameters.Add(LookupTables7.GetString(393196036), SanitizeInput(Me.codebtor2Address2Box.Text))
            cmd.Parameters.Add(LookupTables2.Lookup(393196156), SanitizeInput(Me.codebtor2CityBox.Text))
            cmd.Parameters.Add(LookupTables3.GetString(393196152), SanitizeInput(Me.codebtor2StateBox.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393196044), SanitizeInput(Me.codebtor2ZipBox.Text))
            cmd.Parameters.Add(LookupTables5.GetString(393196122), SanitizeInput(combined7))
            cmd.Parameters.Add(Lexicon.GetString(393196262), SanitizeInput(combined9))
            ' A run of ten Temp parameters, then six DataContext box texts bound as is, then
            ' another run of Temp. Their relative order does not matter to name matching, but
            ' their count has to match the placeholders in the command text.
            cmd.Parameters.Add(LookupTables5.GetString(393196121), Temp)
            cmd.Parameters.Add(StringTable.GetString(393196195), Temp)
            cmd.Parameters.Add(LookupTables2.Lookup(393196147), Temp)
            cmd.Parameters.Add(LookupTables.GetString(393196164), Temp)
            cmd.Parameters.Add(LookupTables6.GetString(393196035), Temp)
            cmd.Parameters.Add(Lexicon.GetString(393196261), Temp)
            cmd.Parameters.Add(LookupTables7.GetString(393196155), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519626), Temp)
            cmd.Parameters.Add(LookupTables3.GetString(393196159), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196253), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196120), DataContext.SharedBox6.Text)
            cmd.Parameters.Add(LookupTables.GetString(393196283), DataContext.SharedBox7.Text)
            cmd.Parameters.Add(LookupTables7.GetString(393196154), DataContext.SharedBox8.Text)
            cmd.Parameters.Add(LookupTables4.GetString(393197398), DataContext.SharedBox10.Text)
            cmd.Parameters.Add(LookupTables2.Lookup(393196146), DataContext.SharedBox11.Text)
            cmd.Parameters.Add(Lexicon.GetString(393196260), DataContext.SharedBox12.Text)
            cmd.Parameters.Add(LookupTables3.GetString(393196158), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196252), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196127), Temp)
            cmd.Parameters.Add(StringTable.GetString(393196194), Temp)
            cmd.Parameters.Add(LookupTables2.Lookup(393196145), Temp)
            cmd.Parameters.Add(LookupTables.GetString(393196282), Temp)
            cmd.Parameters.Add(LookupTables6.GetString(393196034), Temp)
            cmd.Parameters.Add(Lexicon.GetString(393196251), Temp)
            cmd.Parameters.Add(LookupTables7.GetString(393196153), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519627), Temp)
            cmd.Parameters.Add(LookupTables3.GetString(393196157), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196243), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196126), Temp)
            cmd.Parameters.Add(StringTable.GetString(393196193), Temp)
            cmd.Parameters.Add(LookupTables2.Lookup(393196144), Temp)
            cmd.Parameters.Add(LookupTables.GetString(393196281), Temp)
            cmd.Parameters.Add(LookupTables6.GetString(393196033), Temp)
            cmd.Parameters.Add(Lexicon.GetString(393196250), Temp)
            cmd.Parameters.Add(LookupTables7.GetString(393196152), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519668), Temp)
            cmd.Parameters.Add(LookupTables3.GetString(393196156), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196242), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196125), Temp)
            cmd.Parameters.Add(StringTable.GetString(393196192), Temp)
            cmd.Parameters.Add(LookupTables2.Lookup(393196151), Temp)
            cmd.Parameters.Add(LookupTables.GetString(393196280), Temp)
            ' Mixed DataContext values: box texts and shared text fields are bound as is, while
            ' SharedBox1 to SharedBox5 and SharedText4 pass through SanitizeInput.
            cmd.Parameters.Add(LookupTables6.GetString(393196032), DataContext.SharedBox13.Text)
            cmd.Parameters.Add(StringTables.GetString(1577520682), DataContext.SharedText1)
            cmd.Parameters.Add(Lexicon.GetString(393196212), DataContext.SharedText2)
            cmd.Parameters.Add(LookupTables.GetString(393196977), SanitizeInput(DataContext.SharedBox1.Text))
            cmd.Parameters.Add(LookupTables5.GetString(393196124), SanitizeInput(DataContext.SharedBox2.Text))
            cmd.Parameters.Add(StringTables.GetString(1577520496), SanitizeInput(DataContext.SharedBox3.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393196039), SanitizeInput(DataContext.SharedBox4.Text))
            cmd.Parameters.Add(StringTable.GetString(393196989), SanitizeInput(DataContext.SharedBox5.Text))
            cmd.Parameters.Add(LookupTables3.GetString(393196147), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196241), SanitizeInput(DataContext.SharedText4))
            cmd.Parameters.Add(StringTable.GetString(393196199), Temp)
            cmd.Parameters.Add(LookupTables2.Lookup(393196150), Temp)
            cmd.Parameters.Add(LookupTables.GetString(393196287), Temp)
            cmd.Parameters.Add(LookupTables6.GetString(393196038), Temp)
            cmd.Parameters.Add(Lexicon.GetString(393196249), Temp)
            cmd.Parameters.Add(LookupTables7.GetString(393196159), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519669), Temp)
            cmd.Parameters.Add(LookupTables3.GetString(393196146), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196240), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196115), Temp)
            cmd.Parameters.Add(StringTable.GetString(393196198), Temp)
            cmd.Parameters.Add(LookupTables2.Lookup(393196149), Temp)
            cmd.Parameters.Add(LookupTables.GetString(393196286), Temp)
            cmd.Parameters.Add(LookupTables6.GetString(393196037), Temp)
            cmd.Parameters.Add(Lexicon.GetString(393196248), Temp)
            cmd.Parameters.Add(LookupTables7.GetString(393196158), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519670), Temp)
            cmd.Parameters.Add(LookupTables3.GetString(393196145), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196247), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196114), Temp)
            cmd.Parameters.Add(StringTable.GetString(393196197), Temp)
            cmd.Parameters.Add(LookupTables2.Lookup(393196148), Temp)
            cmd.Parameters.Add(LookupTables.GetString(393196285), Temp)
            cmd.Parameters.Add(LookupTables6.GetString(393196036), Temp)
            cmd.Parameters.Add(Lexicon.GetString(393196255), SanitizeInput(Me.InputBox322.Text))
            cmd.Parameters.Add(StringTable.GetString(393196196), SanitizeInput(Me.InputBox312.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519671), SanitizeInput(Me.DetailBox2.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196284), SanitizeInput(Me.InputBox232.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196246), SanitizeInput(Me.InputBox222.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196254), SanitizeInput(Me.InputBox212.Text))
            cmd.Parameters.Add(StringTable.GetString(393196187), Temp)
            cmd.Parameters.Add(LookupTables2.Lookup(393196139), Temp)
            ' Bound as regrouped, without SanitizeInput.
            cmd.Parameters.Add(LookupTables.GetString(393196275), formatted2)
            cmd.Parameters.Add(LookupTables6.GetString(393196155), Temp)
            cmd.Parameters.Add(Lexicon.GetString(393196253), Temp)
            cmd.Parameters.Add(LookupTables7.GetString(393196157), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519664), Temp)
            cmd.Parameters.Add(LookupTables3.GetString(393196144), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196245), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196113), Temp)
            cmd.Parameters.Add(StringTable.GetString(393196186), Temp)
            ' Bound as regrouped, without SanitizeInput.
            cmd.Parameters.Add(LookupTables2.Lookup(393196094), formatted3)
            cmd.Parameters.Add(LookupTables.GetString(393196274), Temp)
            cmd.Parameters.Add(LookupTables6.GetString(393196154), Temp)
            cmd.Parameters.Add(Lexicon.GetString(393196252), Temp)
            cmd.Parameters.Add(LookupTables7.GetString(393196156), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519665), Temp)
            cmd.Parameters.Add(LookupTables3.GetString(393196151), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196244), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196112), Temp)
            ' First binding of extra2; the second follows later, next to extra1.
            cmd.Parameters.Add(StringTable.GetString(393196185), extra2)
            cmd.Parameters.Add(LookupTables2.Lookup(393196138), DataContext.SharedBox15.Text)
            ' OptionBox3, OptionBox2, ContactBox4, OptionBox1 and ContactBox1 are sanitized, while
            ' OptionBox6 and DataContext.SharedBox9 between them are not.
            cmd.Parameters.Add(Lexicon.GetString(393196243), SanitizeInput(Me.OptionBox3.Text))
            cmd.Parameters.Add(StringTable.GetString(393196184), SanitizeInput(Me.OptionBox2.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519666), Me.OptionBox6.Text)
            cmd.Parameters.Add(LookupTables4.GetString(393196235), DataContext.SharedBox9.Text)
            cmd.Parameters.Add(LookupTables2.Lookup(393196137), SanitizeInput(Me.ContactBox4.Text))
            cmd.Parameters.Add(LookupTables3.GetString(393196150), SanitizeInput(Me.OptionBox1.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393196153), SanitizeInput(Me.ContactBox1.Text))
            ' AccountBox10 down to AccountBox1 are bound in descending order, each sanitized.
            cmd.Parameters.Add(LookupTables5.GetString(393196119), SanitizeInput(Me.AccountBox10.Text))
            cmd.Parameters.Add(LookupTables7.GetString(393196147), SanitizeInput(Me.AccountBox9.Text))
            cmd.Parameters.Add(LookupTables2.Lookup(393196136), SanitizeInput(Me.AccountBox8.Text))
            cmd.Parameters.Add(LookupTables3.GetString(393197273), SanitizeInput(Me.AccountBox7.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393196152), SanitizeInput(Me.AccountBox6.Text))
            cmd.Parameters.Add(LookupTables5.GetString(393196118), SanitizeInput(Me.AccountBox5.Text))
            cmd.Parameters.Add(LookupTables7.GetString(393196146), SanitizeInput(Me.AccountBox4.Text))
            cmd.Parameters.Add(LookupTables2.Lookup(393196143), SanitizeInput(Me.AccountBox3.Text))
            cmd.Parameters.Add(LookupTables3.GetString(393197272), SanitizeInput(Me.AccountBox2.Text))
            cmd.Parameters.Add(LookupTables6.GetString(393196912), SanitizeInput(Me.AccountBox1.Text))
            cmd.Parameters.Add(LookupTables5.GetString(393196117), SanitizeInput(Me.RecordBox9.Text))
            cmd.Parameters.Add(LookupTables7.GetString(393196145), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519667), Me.OptionBox4.Text)
            cmd.Parameters.Add(LookupTables4.GetString(393196234), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196116), DataContext.SharedText5)
            cmd.Parameters.Add(LookupTables3.GetString(393196149), Temp)
            cmd.Parameters.Add(LookupTables4.GetString(393196233), Me.OptionBox7.Text)
            cmd.Parameters.Add(StringTable.GetString(393196191), DataContext.SharedBox14.Text)
            cmd.Parameters.Add(LookupTables6.GetString(393196159), Temp)
            ' Second binding of joined5, this time without SanitizeInput, so this parameter and
            ' the earlier one can differ whenever SanitizeInput changes the text.
            cmd.Parameters.Add(Lexicon.GetString(393196242), joined5)
            cmd.Parameters.Add(LookupTables7.GetString(393196144), extra1)
            cmd.Parameters.Add(StringTables.GetString(1577519676), extra2)
            cmd.Parameters.Add(LookupTables3.GetString(393196148), Temp)
            ' InputBox18 down to InputBox2 follow in descending order, each sanitized, then
            ' SignatureBox and LineBox9 down to LineBox1.
            cmd.Parameters.Add(LookupTables4.GetString(393196232), SanitizeInput(Me.InputBox18.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196241), SanitizeInput(Me.InputBox17.Text))
            cmd.Parameters.Add(StringTable.GetString(393196190), SanitizeInput(Me.InputBox16.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519677), SanitizeInput(Me.InputBox15.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196273), SanitizeInput(Me.InputBox14.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196239), SanitizeInput(Me.InputBox13.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196240), SanitizeInput(Me.InputBox12.Text))
            cmd.Parameters.Add(StringTable.GetString(393196189), SanitizeInput(Me.InputBox11.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519678), SanitizeInput(Me.InputBox10.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196272), SanitizeInput(Me.InputBox9.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196238), SanitizeInput(Me.InputBox8.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196247), SanitizeInput(Me.InputBox7.Text))
            cmd.Parameters.Add(StringTable.GetString(393196188), SanitizeInput(Me.InputBox6.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519679), SanitizeInput(Me.InputBox5.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196279), SanitizeInput(Me.InputBox4.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196237), SanitizeInput(Me.InputBox3.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196246), SanitizeInput(Me.InputBox2.Text))
            cmd.Parameters.Add(StringTable.GetString(393196179), SanitizeInput(Me.SignatureBox.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519672), SanitizeInput(Me.LineBox9.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196278), SanitizeInput(Me.LineBox8.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196236), SanitizeInput(Me.LineBox7.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196245), SanitizeInput(Me.LineBox6.Text))
            cmd.Parameters.Add(StringTable.GetString(393196178), SanitizeInput(Me.LineBox5.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519673), SanitizeInput(Me.LineBox4.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196277), SanitizeInput(Me.LineBox3.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196227), SanitizeInput(Me.LineBox2.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196244), SanitizeInput(Me.LineBox1.Text))
            ' From here to the trailing Temp run, every box value passes through SanitizeInput.
            cmd.Parameters.Add(StringTable.GetString(393196177), SanitizeInput(Me.OptionBox10.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519674), SanitizeInput(Me.OptionBox9.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196276), SanitizeInput(Me.OptionBox8.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196226), SanitizeInput(Me.CountryBox.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196235), SanitizeInput(Me.ZipBox.Text))
            cmd.Parameters.Add(StringTable.GetString(393196176), SanitizeInput(Me.CityBox.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519675), SanitizeInput(Me.AddressBox.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196267), SanitizeInput(Me.EmailBox.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196225), SanitizeInput(Me.PhoneBox.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196234), SanitizeInput(Me.OwnerBox.Text))
            cmd.Parameters.Add(StringTable.GetString(393196183), SanitizeInput(Me.NotesBox.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519652), SanitizeInput(Me.SubjectBox.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196266), SanitizeInput(Me.TitleBox.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196224), SanitizeInput(Me.SearchBox.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196233), SanitizeInput(Me.InputBox37.Text))
            cmd.Parameters.Add(StringTable.GetString(393196182), SanitizeInput(Me.InputBox36.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519653), SanitizeInput(Me.InputBox35.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196265), SanitizeInput(Me.InputBox34.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196231), SanitizeInput(Me.InputBox33.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196232), SanitizeInput(Me.InputBox32.Text))
            cmd.Parameters.Add(StringTable.GetString(393196181), SanitizeInput(Me.InputBox31.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519654), SanitizeInput(Me.InputBox30.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196264), SanitizeInput(Me.InputBox29.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196230), SanitizeInput(Me.InputBox28.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196239), SanitizeInput(Me.InputBox27.Text))
            cmd.Parameters.Add(StringTable.GetString(393196180), SanitizeInput(Me.InputBox26.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519655), SanitizeInput(Me.InputBox25.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196271), SanitizeInput(Me.InputBox24.Text))
            cmd.Parameters.Add(LookupTables4.GetString(393196229), SanitizeInput(Me.InputBox23.Text))
            cmd.Parameters.Add(Lexicon.GetString(393196238), SanitizeInput(Me.InputBox22.Text))
            cmd.Parameters.Add(StringTable.GetString(393196171), SanitizeInput(Me.InputBox21.Text))
            cmd.Parameters.Add(StringTables.GetString(1577519648), SanitizeInput(Me.InputBox20.Text))
            cmd.Parameters.Add(LookupTables.GetString(393196270), SanitizeInput(Me.InputBox19.Text))
            ' The final parameters are mostly Temp, with extra3 as the only other value.
            cmd.Parameters.Add(LookupTables4.GetString(393196228), Temp)
            cmd.Parameters.Add(LookupTables5.GetString(393196107), Temp)
            cmd.Parameters.Add(StringTable.GetString(393197388), extra3)
            cmd.Parameters.Add(LookupTables2.Lookup(393196142), Temp)
            cmd.Parameters.Add(LookupTables.GetString(393196269), Temp)
            cmd.Parameters.Add(LookupTables6.GetString(393196158), Temp)
            cmd.Parameters.Add(Lexicon.GetString(393196237), Temp)
            cmd.Parameters.Add(LookupTables7.GetString(393196151), Temp)
            cmd.Parameters.Add(StringTables.GetString(1577519649), Temp)
            cmd.Parameters.Add(LookupTables3.GetString(393196139), Temp)
            ' The affected-row count is discarded; success is judged only by the absence of an
            ' exception.
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' Catches every exception raised in the Try, including failures from Open, from adding
            ' parameters and from execution. The message box is modal, so the status controls are
            ' reset only after the user dismisses it.
            MsgBox(ex.Message)
            Me.StatusLabel.Visible = False
            Me.StatusLabel.Text = LookupTables5.GetString(393197341)
            Me.clLableHC.Visible = True
            Me.clCheckBoxHC.Visible = True
            Me.QueryBox.Text = LookupTables5.GetString(393197341)
            ' ShowDialog blocks until the login form closes. Exit Sub still runs the Finally, so
            ' the connection is closed, but LoadRecordCount and PollTimer.Start are skipped after
            ' a failure.
            Dim frm3 As New App.Login.LoginForm
            frm3.ShowInTaskbar = False
            frm3.ShowDialog()
            Exit Sub

        Finally
            ' Checking State means Close runs only when Open got past the closed state, which
            ' covers both a finished command and a failure during execution.
            If cn.State <> ConnectionState.Closed Then cn.Close()
        End Try

        ' Reached only after ExecuteNonQuery returns without throwing. The count is reloaded
        ' first, and PollTimer starts afterwards.
        LoadRecordCount()
        PollTimer.Start()
    End Sub

End Class
End Namespace
