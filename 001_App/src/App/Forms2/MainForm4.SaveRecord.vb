' Saves the form as one database record: every field on the tab pages is gathered, a few values
' are reformatted or joined, and all of them are bound as named parameters to a single MySQL
' command. The command text and the parameter names come from lookup-table calls. The connection
' uses the server, user and password text still held in LoginForm's last-used boxes, and the user
' parameter comes from ReportDialog.CurrentUserName. Control runs in a fixed order: cycle the
' tabs, build the connection and the query, format the values, bind them, execute, and close in
' Finally. After that, whether or not the command succeeded, the form hides and ReportDialog moves
' to its last row and then selects row gint.
Imports MySql.Data.MySqlClient
Imports System.Text
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on ApplyButton.Click. Nothing is checked before the save, so each click sends one
    ''' command with whatever the controls hold at that moment. Errors other than MySqlException are
    ''' not caught and leave this handler before the form hides.
    ''' </summary>
    Private Sub SaveRecord() Handles ApplyButton.Click
        ' Each tab page is selected once, in this order, before any field is read, and MainTab is
        ' left selected at the end. Every change of SelectedTab raises the TabControl's selection
        ' events, so any handlers attached to those events run once per page here. Reordering or
        ' removing these lines changes those runs and which page the user is left on.
        Tabs.SelectedTab = FirstPage
        Tabs.SelectedTab = SecondPage
        Tabs.SelectedTab = ThirdPage
        Tabs.SelectedTab = FifthPage
        Tabs.SelectedTab = Editor37
        Tabs.SelectedTab = SixthPage
        Tabs.SelectedTab = FourthPage
        Tabs.SelectedTab = SeventhPage
        Tabs.SelectedTab = MainTab

        ' The connection and command live only for this call. The connection is opened inside the
        ' Try block and closed in its Finally block.
        Dim cn As New MySqlConnection
        Dim coms As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim ss As String = Date.Now.ToShortTimeString
        Dim sd As String = Date.Now.ToShortDateString
        Dim sn As String = Lexicon.GetString(393197245)
        ' ins holds the string form of DBNull.Value. It is written into TextSlot07 and TextSlot06
        ' when RadioButton2 is checked, and those two boxes are then bound as parameters.
        Dim ins As String = DBNull.Value.ToString

        ' The connection string interleaves fixed lookup pieces with the text of LoginForm's last
        ' server, user and password boxes, so the save connects with whatever was entered at
        ' login. Those values are concatenated exactly as typed, with no escaping.
        cn.ConnectionString = Lexicon.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables5.GetString(393197360) & App.Controls.LoginForm._lastUserBox.Text & LookupTables5.GetString(393197367) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables5.GetString(393197366)
        coms.Connection = cn

        ' The eleven fragments are joined in this order to form the command text. Every parameter
        ' name bound below has to match a placeholder in the joined text, so changing a fragment
        ' means checking the parameter list as well.
        Dim query As String = LookupTables3.GetString(393196482)
        Dim query1 As String = StringTable.GetString(393196034)
        Dim query2 As String = LookupTables6.GetString(393196502)
        Dim query3 As String = StringTables.GetString(1577519684)
        Dim query4 As String = LookupTables5.GetString(393196076)
        Dim query5 As String = LookupTables.GetString(393196126)
        Dim query6 As String = LookupTables7.GetString(393196502)
        Dim query7 As String = LookupTables4.GetString(393196215)
        Dim query8 As String = LookupTables2.Lookup(393196090)
        Dim query9 As String = Lexicon.GetString(393196223)
        Dim query10 As String = LookupTables3.GetString(393196481)

        ' stu2 starts as the raw LastNameBox text. When that text equals one lookup value, a fixed
        ' replacement is saved instead. Otherwise the text is cleaned by three replacements and
        ' then given separators.
        Dim stu2 As String = LastNameBox.Text
        If (LastNameBox.Text = StringTables.GetString(1577521140)) Then

            stu2 = LookupTables5.GetString(393196396)

        Else

            ' The three Replace calls are chained, and each works on the previous result. The
            ' output of one replacement can therefore be matched by a later pattern, so the order
            ' of these calls decides the cleaned text.
            Dim stu1 As String = Replace(LastNameBox.Text, StringTables.GetString(1577520711), LookupTables2.Lookup(393197357))
            Dim stu0 As String = Replace(stu1, Lexicon.GetString(393197078), LookupTables5.GetString(393197341))
            Dim stu As String = Replace(stu0, LookupTables.GetString(393196125), LookupTables3.GetString(393197369))
            Dim st2 As New StringBuilder(stu)

            ' The cleaned text is compared with the same lookup value that the first replacement
            ' writes. On a match, a fixed lookup string is stored and no separators are inserted.
            If stu = LookupTables2.Lookup(393197357) Then

                stu2 = Lexicon.GetString(393196369)

            Else

                ' Each insert is made only when the cleaned text is long enough for its index, 3
                ' and then 6 once the first insert is counted; shorter text is saved without that
                ' separator. The second
                ' index counts the text added by the first: with one-character inserts, "abcdefg"
                ' becomes "abcXdefg" and then "abcXdeYfg".
                If st2.Length >= 3 Then st2.Insert(3, LookupTables5.GetString(393197426))
                If st2.Length >= 6 Then st2.Insert(6, LookupTables7.GetString(393197150))
                ' The formatted value is bound further down through SanitizeText, next to the
                ' other name parts.
                stu2 = st2.ToString
            End If

        End If


        ' stu3 follows the same pattern as stu2, using Editor27 and its own lookup pieces. When
        ' the raw text equals the first lookup value, the empty Then branch keeps it unchanged.
        ' Otherwise it is cleaned by three chained replacements, then separators are inserted at 3
        ' and 6. For example, with one-character inserts, cleaned text "abcd" becomes "abcXd"
        ' (length 5), so the second insert is skipped. Text "ab" gets neither insert.
        Dim stu3 As String = Editor27.Text
        ' These intermediates are assigned only in the Else branch. Nothing reads them outside it.
        Dim sts As String
        Dim sts1 As String
        Dim sts3 As String
        Dim sts2 As StringBuilder

        If (stu3 = LookupTables2.Lookup(393197357)) Then

        Else

            sts = Replace(Editor27.Text, LookupTables6.GetString(393197544), LookupTables4.GetString(393197363))
            sts1 = Replace(sts, LookupTables2.Lookup(393197074), StringTables.GetString(1577521140))
            sts3 = Replace(sts1, LookupTables5.GetString(393196067), Lexicon.GetString(393197374))
            sts2 = New StringBuilder(sts3)

            ' As with stu2, index 6 counts the text added at index 3, so the two insert positions
            ' depend on each other.
            If sts2.Length >= 3 Then sts2.Insert(3, LookupTables3.GetString(393197392))
            If sts2.Length >= 6 Then sts2.Insert(6, LookupTables6.GetString(393197544))
            stu3 = sts2.ToString
        End If

        ' stu4 is formatted from SeventhTextBox in the same way: it is left as is when it equals
        ' the lookup value, and otherwise gets three chained replacements and inserts at 3 and 6
        ' when the length allows.
        Dim stu4 As String = SeventhTextBox.Text
        Dim stu5 As String
        Dim stu6 As String
        Dim stu61 As String
        Dim stu7 As StringBuilder

        If (stu4 = LookupTables5.GetString(393197341)) Then

        Else

            stu5 = Replace(SeventhTextBox.Text, LookupTables2.Lookup(393197095), StringTables.GetString(1577521140))
            stu6 = Replace(stu5, LookupTables5.GetString(393197160), Lexicon.GetString(393197374))
            stu61 = Replace(stu6, LookupTables3.GetString(393196480), LookupTables.GetString(393197369))
            stu7 = New StringBuilder(stu61)

            ' The length checks keep Insert within range. StringBuilder.Insert throws when the
            ' index is beyond the current length, and an index equal to the length appends.
            If stu7.Length >= 3 Then stu7.Insert(3, LookupTables7.GetString(393197150))
            If stu7.Length >= 6 Then stu7.Insert(6, LookupTables2.Lookup(393197095))
            stu4 = stu7.ToString
        End If

        ' stu8 is formatted from TenthInputBox with the same rules. Only the lookup pieces for the
        ' comparison, the replacements and the separators differ.
        Dim stu8 As String = TenthInputBox.Text
        Dim stu9 As String
        Dim stu10 As String
        Dim stu101 As String
        Dim stu11 As StringBuilder

        If (stu8 = LookupTables3.GetString(393197369)) Then

        Else

            stu9 = Replace(TenthInputBox.Text, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
            stu10 = Replace(stu9, LookupTables3.GetString(393197309), LookupTables.GetString(393197369))
            stu101 = Replace(stu10, LookupTables7.GetString(393196501), StringTable.GetString(393197363))
            stu11 = New StringBuilder(stu101)

            If stu11.Length >= 3 Then stu11.Insert(3, LookupTables6.GetString(393197544))
            If stu11.Length >= 6 Then stu11.Insert(6, LookupTables5.GetString(393197426))
            stu8 = stu11.ToString
        End If

        ' stu21 joins TextSlot08, a separator, TextSlot07, a second separator and TextSlot06. When
        ' TextSlot07 equals the lookup value, TextSlot07 and the second separator are left out.
        ' For example, parts "A", "B" and "C" give A+sep1+B+sep2+C, while a matching middle part
        ' gives A+sep1+C.
        Dim stu21 As String
        If Not (TextSlot07.Text = LookupTables4.GetString(393197363)) Then

            stu21 = TextSlot08.Text & LookupTables7.GetString(393197159) & TextSlot07.Text & LookupTables2.Lookup(393197074) & TextSlot06.Text
        Else

            stu21 = TextSlot08.Text & LookupTables7.GetString(393197159) & TextSlot06.Text
        End If

        ' When RadioButton2 is checked, FULLNAMEBOX replaces the composed value and also
        ' overwrites the three slot boxes on the form. This step must stay after stu21 is built
        ' and before the parameters are bound. The parameters read TextSlot08, TextSlot07 and
        ' TextSlot06 afterwards, so they store FULLNAMEBOX and ins rather than what the user typed
        ' there.
        If RadioButton2.Checked = True Then

            stu21 = FULLNAMEBOX.Text
            TextSlot08.Text = FULLNAMEBOX.Text
            TextSlot07.Text = ins
            TextSlot06.Text = ins


        End If

        ' stu22 is composed the same way from NinthInputBox, EighthInputBox and SeventhInputBox.
        ' The middle part and its following separator are dropped when EighthInputBox equals the
        ' lookup value.
        Dim stu22 As String
        If Not (EighthInputBox.Text = Lexicon.GetString(393197374)) Then

            stu22 = NinthInputBox.Text & LookupTables2.Lookup(393197074) & EighthInputBox.Text & LookupTables3.GetString(393197309) & SeventhInputBox.Text
        Else

            stu22 = NinthInputBox.Text & LookupTables2.Lookup(393197074) & SeventhInputBox.Text
        End If

        ' stu23 combines Editor26, Editor25 and Editor24 by the same rule, and the middle part
        ' drops out when Editor25 matches.
        Dim stu23 As String
        If Not (Editor25.Text = LookupTables3.GetString(393197369)) Then

            stu23 = Editor26.Text & Lexicon.GetString(393197078) & Editor25.Text & StringTable.GetString(393197120) & Editor24.Text
        Else

            stu23 = Editor26.Text & Lexicon.GetString(393197078) & Editor24.Text
        End If

        ' stu24 combines TenthTextBox, NinthTextBox and EighthTextBox by the same rule, and the
        ' middle part drops out when NinthTextBox matches.
        Dim stu24 As String
        If Not (NinthTextBox.Text = StringTable.GetString(393197363)) Then

            stu24 = TenthTextBox.Text & LookupTables3.GetString(393197309) & NinthTextBox.Text & LookupTables6.GetString(393197296) & EighthTextBox.Text
        Else

            stu24 = TenthTextBox.Text & LookupTables3.GetString(393197309) & EighthTextBox.Text
        End If

        ' Opening, building, binding and executing all sit in this Try block. Only MySqlException
        ' is caught, and Finally closes the connection whatever happens.
        Try

            cn.Open()
            ' The command text is the concatenation of the eleven fragments read above, in their
            ' declared order.
            coms.CommandText = query & query1 & query2 & query3 & query4 & query5 & query6 & query7 & query8 & query9 & query10

            coms.Prepare()

            ' Parameters are added by name, and the names come from lookup calls. The first
            ' parameter carries ReportDialog.CurrentUserName, which is read from the dialog rather
            ' than this form. Most values pass through SanitizeText before binding.
            coms.Parameters.Add(StringTables.GetString(1577520766), ReportDialog.CurrentUserName)
            coms.Parameters.Add(Lexicon.GetString(393197024), SanitizeText(NameBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196836), SanitizeText(TextSlot08.Text))
            coms.Parameters.Add(StringTables.GetString(1577519685), SanitizeText(TextSlot07.Text))
            coms.Parameters.Add(LookupTables.GetString(393197028), SanitizeText(TextSlot06.Text))
            ' The composed value stu21 is bound next to its three separate parts, so the record
            ' holds both the joined form and each piece.
            coms.Parameters.Add(LookupTables4.GetString(393196827), SanitizeText(stu21))
            coms.Parameters.Add(LookupTables6.GetString(393197023), SanitizeText(TextSlot05.Text))
            coms.Parameters.Add(LookupTables5.GetString(393196931), SanitizeText(TextSlot04.Text))
            coms.Parameters.Add(LookupTables7.GetString(393196839), SanitizeText(TextSlot03.Text))
            coms.Parameters.Add(LookupTables2.Lookup(393196943), SanitizeText(TextSlot02.Text))
            coms.Parameters.Add(LookupTables3.GetString(393196826), SanitizeText(TextSlot01.Text))
            coms.Parameters.Add(LookupTables6.GetString(393196971), SanitizeText(Editor28.Text))
            coms.Parameters.Add(LookupTables5.GetString(393196834), SanitizeText(MiddleNameBox.Text))
            coms.Parameters.Add(LookupTables7.GetString(393196816), SanitizeText(TitleBox.Text))
            coms.Parameters.Add(LookupTables2.Lookup(393196961), SanitizeText(RegionBox.Text))
            coms.Parameters.Add(LookupTables3.GetString(393196971), SanitizeText(FirstNameBox.Text))
            coms.Parameters.Add(LookupTables6.GetString(393197149), SanitizeText(CountryBox.Text))
            coms.Parameters.Add(LookupTables5.GetString(393197286), SanitizeText(EmailBox.Text))
            coms.Parameters.Add(LookupTables7.GetString(393196903), SanitizeText(CodeBox.Text))
            ' CityBox text is bound as typed, without SanitizeText, unlike the entries around it.
            coms.Parameters.Add(LookupTables2.Lookup(393196828), CityBox.Text)
            coms.Parameters.Add(LookupTables6.GetString(393196501), SanitizeText(AddressBox.Text))
            ' The formatted stu2 is bound here instead of the raw LastNameBox text.
            coms.Parameters.Add(LookupTables5.GetString(393196817), SanitizeText(stu2))
            coms.Parameters.Add(Lexicon.GetString(393196222), SanitizeText(Editor32.Text))
            coms.Parameters.Add(StringTable.GetString(393196033), SanitizeText(Editor31.Text))
            coms.Parameters.Add(StringTables.GetString(1577520497), SanitizeText(FaxBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196124), SanitizeText(Editor29.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196214), SanitizeText(Editor30.Text))
            ' WebBox text is bound directly, without SanitizeText.
            coms.Parameters.Add(Lexicon.GetString(393196221), WebBox.Text)
            coms.Parameters.Add(StringTables.GetString(1577519686), SanitizeText(NinthInputBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196115), SanitizeText(EighthInputBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196213), SanitizeText(SeventhInputBox.Text))
            ' stu22 is bound after its three parts, matching the order used for stu21.
            coms.Parameters.Add(Lexicon.GetString(393196220), SanitizeText(stu22))
            coms.Parameters.Add(LookupTables5.GetString(393196066), SanitizeText(SixthInputBox.Text))
            coms.Parameters.Add(LookupTables7.GetString(393196500), SanitizeText(FifthInputBox2.Text))
            coms.Parameters.Add(LookupTables2.Lookup(393196089), SanitizeText(FourthInputBox2.Text))
            coms.Parameters.Add(LookupTables3.GetString(393196487), SanitizeText(ThirdInputBox.Text))
            coms.Parameters.Add(LookupTables6.GetString(393196500), SanitizeText(SecondInputBox2.Text))
            ' stu8, the formatted TenthInputBox value, is bound here. TenthInputBox itself is not
            ' bound on its own in this list.
            coms.Parameters.Add(LookupTables5.GetString(393196065), SanitizeText(stu8))
            coms.Parameters.Add(Lexicon.GetString(393196211), SanitizeText(Editor36.Text))
            coms.Parameters.Add(StringTable.GetString(393196032), SanitizeText(Editor35.Text))
            coms.Parameters.Add(StringTables.GetString(1577519687), FirstInputBox2.Text)
            coms.Parameters.Add(LookupTables4.GetString(393196212), SanitizeText(PanelTextBox20.Text))
            coms.Parameters.Add(Lexicon.GetString(393196210), SanitizeText(PanelTextBox19.Text))
            coms.Parameters.Add(StringTable.GetString(393196039), SanitizeText(PanelTextBox18.Text))
            coms.Parameters.Add(StringTables.GetString(1577519680), SanitizeText(PanelTextBox17.Text))
            coms.Parameters.Add(LookupTables.GetString(393196114), SanitizeText(PanelTextBox16.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196203), SanitizeText(EleventhValueBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196209), SanitizeText(TenthValueBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196038), SanitizeText(NinthValueBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519681), SanitizeText(EighthValueBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196113), SanitizeText(SeventhValueBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196202), SanitizeText(SixthValueBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196208), SanitizeText(FifthValueBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196037), SanitizeText(Editor33.Text))
            coms.Parameters.Add(StringTables.GetString(1577519682), SanitizeText(Editor26.Text))
            coms.Parameters.Add(LookupTables.GetString(393196112), SanitizeText(Editor25.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196201), SanitizeText(Editor24.Text))
            ' stu23 is bound right after Editor26, Editor25 and Editor24, whose text it was built
            ' from.
            coms.Parameters.Add(Lexicon.GetString(393196215), SanitizeText(stu23))
            coms.Parameters.Add(LookupTables5.GetString(393196064), SanitizeText(Editor23.Text))
            coms.Parameters.Add(LookupTables7.GetString(393196491), SanitizeText(Editor22.Text))
            coms.Parameters.Add(LookupTables2.Lookup(393196088), SanitizeText(Editor21.Text))
            coms.Parameters.Add(LookupTables3.GetString(393196486), SanitizeText(Editor20.Text))
            coms.Parameters.Add(LookupTables6.GetString(393196491), SanitizeText(Editor19.Text))
            coms.Parameters.Add(LookupTables5.GetString(393196071), SanitizeText(Editor18.Text))
            coms.Parameters.Add(LookupTables7.GetString(393196490), SanitizeText(Editor17.Text))
            coms.Parameters.Add(LookupTables2.Lookup(393196095), SanitizeText(TenthTextBox.Text))
            coms.Parameters.Add(LookupTables3.GetString(393196485), SanitizeText(NinthTextBox.Text))
            coms.Parameters.Add(LookupTables6.GetString(393196490), SanitizeText(EighthTextBox.Text))
            ' stu24 follows the three text boxes it was composed from.
            coms.Parameters.Add(LookupTables5.GetString(393196070), SanitizeText(stu24))
            coms.Parameters.Add(Lexicon.GetString(393196214), SanitizeText(SixthTextBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196036), SanitizeText(FifthTextBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519683), SanitizeText(FourthTextBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196119), SanitizeText(ThirdTextBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196200), SanitizeText(SecondTextBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196213), SanitizeText(Editor39.Text))
            coms.Parameters.Add(StringTable.GetString(393196155), SanitizeText(Editor38.Text))
            ' The picker's Text property is bound as a string. The stored value is therefore
            ' whatever text the control currently shows, and no date conversion happens here.
            coms.Parameters.Add(StringTables.GetString(1577519692), StartDatePicker.Text)
            coms.Parameters.Add(LookupTables4.GetString(393196207), SanitizeText(HostBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196212), SanitizeText(SALESMANPERCENTAGEBOX.Text))
            coms.Parameters.Add(StringTable.GetString(393196154), SanitizeText(PortBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577520510), SanitizeText(UserBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393197167), SanitizeText(SearchBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196958), SanitizeText(PathBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196203), SanitizeText(NameBox2.Text))
            coms.Parameters.Add(StringTable.GetString(393196153), SanitizeText(ThirteenthValueBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519693), SanitizeText(TwelfthValueBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196118), SanitizeText(FourthValueBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196206), SanitizeText(ThirdValueBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196202), SanitizeText(SecondValueBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196152), SanitizeText(FirstValueBox.Text))
            ' stu3 and stu4 are bound in place of Editor27 and SeventhTextBox, which are not bound
            ' directly.
            coms.Parameters.Add(StringTables.GetString(1577519694), SanitizeText(stu3))
            coms.Parameters.Add(LookupTables2.Lookup(393196094), SanitizeText(stu4))
            coms.Parameters.Add(StringTables.GetString(1577519695), SanitizeText(TwelfthTextBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196117), SanitizeText(GetThirdTextBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196205), SanitizeText(GetSecondTextBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196201), GetFourthTextBox.Text)
            ' The end picker is also bound by its display text, as with the start picker.
            coms.Parameters.Add(StringTables.GetString(1577519688), EndDatePicker.Text)
            coms.Parameters.Add(LookupTables4.GetString(393196204), SanitizeText(ZipBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196200), SanitizeText(SixteenthTextBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196159), SanitizeText(PhoneBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519689), SanitizeText(FifteenthTextBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196116), SanitizeText(FourteenthTextBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393197274), SanitizeText(GetThirteenthTextBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196207), SanitizeText(GetTwelfthTextBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196158), SanitizeText(GetEleventhTextBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519690), SanitizeText(GetTenthTextBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196107), SanitizeText(GetNinthTextBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393197273), SanitizeText(GetEighthTextBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196206), SanitizeText(GetSeventhTextBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196157), SanitizeText(GetSixthTextBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519691), SanitizeText(NotesBox.Text))
            ' Editor34 and GetFifthTextBox are bound without SanitizeText.
            coms.Parameters.Add(LookupTables.GetString(393196106), Editor34.Text)
            coms.Parameters.Add(Lexicon.GetString(393196205), GetFifthTextBox.Text)
            coms.Parameters.Add(StringTables.GetString(1577520675), SanitizeText(EleventhTextBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196105), SanitizeText(ThirtiethTextBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196195), SanitizeText(TwentyNinthTextBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196204), SanitizeText(TwentyEighthTextBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196156), SanitizeText(TwentySeventhTextBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519732), SanitizeText(TwentySixthTextBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196104), SanitizeText(TwentyFifthTextBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196194), SanitizeText(TwentyFourthTextBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196195), SanitizeText(TwentyThirdTextBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196147), SanitizeText(TwentySecondTextBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519733), SanitizeText(TwentyFirstTextBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196111), SanitizeText(QuindenaryTextBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196193), SanitizeText(QuattuordenaryTextBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196194), SanitizeText(TredenaryTextBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196146), SanitizeText(DuodenaryTextBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519734), SanitizeText(UndenaryTextBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196110), SanitizeText(SenaryTextBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196192), SanitizeText(QuinaryTextBox.Text))
            coms.Parameters.Add(Lexicon.GetString(393196193), SanitizeText(QuaternaryTextBox.Text))
            coms.Parameters.Add(StringTable.GetString(393196145), SanitizeText(TertiaryTextBox.Text))
            coms.Parameters.Add(StringTables.GetString(1577519735), SanitizeText(SecondaryTextBox.Text))
            coms.Parameters.Add(LookupTables.GetString(393196109), SanitizeText(PrimaryTextBox.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196199), SanitizeText(TextSlot17.Text))
            coms.Parameters.Add(Lexicon.GetString(393196192), SanitizeText(TextSlot16.Text))
            coms.Parameters.Add(StringTable.GetString(393196144), SanitizeText(TextSlot15.Text))
            coms.Parameters.Add(StringTables.GetString(1577519728), SanitizeText(TextSlot14.Text))
            coms.Parameters.Add(LookupTables.GetString(393196108), SanitizeText(TextSlot13.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196198), SanitizeText(TextSlot12.Text))
            coms.Parameters.Add(Lexicon.GetString(393196199), SanitizeText(TextSlot11.Text))
            coms.Parameters.Add(StringTable.GetString(393196151), SanitizeText(TextSlot10.Text))
            coms.Parameters.Add(StringTables.GetString(1577519729), SanitizeText(TextSlot09.Text))
            coms.Parameters.Add(LookupTables.GetString(393196099), SanitizeText(PanelTextBox15.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196197), SanitizeText(PanelTextBox14.Text))
            coms.Parameters.Add(Lexicon.GetString(393196198), SanitizeText(PanelTextBox13.Text))
            coms.Parameters.Add(StringTable.GetString(393196150), SanitizeText(PanelTextBox12.Text))
            coms.Parameters.Add(StringTables.GetString(1577519730), SanitizeText(PanelTextBox11.Text))
            coms.Parameters.Add(LookupTables.GetString(393196098), SanitizeText(PanelTextBox10.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196196), SanitizeText(PanelTextBox9.Text))
            coms.Parameters.Add(Lexicon.GetString(393196197), SanitizeText(PanelTextBox8.Text))
            coms.Parameters.Add(StringTable.GetString(393196149), SanitizeText(PanelTextBox7.Text))
            coms.Parameters.Add(StringTables.GetString(1577519731), SanitizeText(PanelTextBox6.Text))
            coms.Parameters.Add(LookupTables.GetString(393196097), SanitizeText(PanelTextBox5.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196187), SanitizeText(PanelTextBox4.Text))
            coms.Parameters.Add(Lexicon.GetString(393196196), SanitizeText(PanelTextBox3.Text))
            coms.Parameters.Add(StringTable.GetString(393196148), SanitizeText(PanelTextBox2.Text))
            coms.Parameters.Add(StringTables.GetString(1577519740), SanitizeText(PanelTextBox1.Text))
            coms.Parameters.Add(LookupTables.GetString(393196096), SanitizeText(TextBox15.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196186), SanitizeText(TextBox14.Text))
            coms.Parameters.Add(Lexicon.GetString(393196187), SanitizeText(TextBox13.Text))
            coms.Parameters.Add(StringTable.GetString(393196139), SanitizeText(TextBox12.Text))
            coms.Parameters.Add(StringTables.GetString(1577519741), SanitizeText(TextBox11.Text))
            coms.Parameters.Add(LookupTables.GetString(393196103), SanitizeText(TextBox10.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196185), SanitizeText(TextBox09.Text))
            coms.Parameters.Add(Lexicon.GetString(393196186), SanitizeText(TextBox08.Text))
            coms.Parameters.Add(StringTable.GetString(393196138), SanitizeText(TextBox07.Text))
            coms.Parameters.Add(StringTables.GetString(1577519742), SanitizeText(TextBox06.Text))
            coms.Parameters.Add(LookupTables.GetString(393196102), SanitizeText(TextBox05.Text))
            coms.Parameters.Add(LookupTables4.GetString(393196184), SanitizeText(TextBox04.Text))
            coms.Parameters.Add(Lexicon.GetString(393196185), SanitizeText(TextBox03.Text))
            coms.Parameters.Add(StringTable.GetString(393196137), SanitizeText(TextBox02.Text))
            coms.Parameters.Add(StringTables.GetString(1577519743), SanitizeText(TextBox01.Text))
            ' The command is executed once. The number of affected rows that ExecuteNonQuery
            ' returns is not used.
            coms.ExecuteNonQuery()

        Catch myerror As MySqlException

            ' The lookup prefix and the database error text are shown to the user. Execution then
            ' continues past the Try block, so the form still hides and the report dialog still
            ' refreshes.
            MsgBox(LookupTables6.GetString(393197393) & myerror.Message)

        Finally
            ' The connection is closed only when it is not already closed. If Open failed, the
            ' state is still Closed and nothing more is done.
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If

        End Try

        ' Hide keeps this form instance and its field values, so the same controls hold the last
        ' entries if the form is shown again. It runs whether or not the save succeeded.
        Me.Hide()
        ' PerformClick runs btnLast's click handler on ReportDialog. After that, the grid's
        ' current row is moved to the stored index gint. The order matters: gint is applied after
        ' the last-row move.
        ReportDialog.btnLast.PerformClick()
        ReportDialog.DataGrid1.CurrentRowIndex = ReportDialog.gint
        ' Select highlights row gint in the grid, so the current row and the highlighted row
        ' agree.
        ReportDialog.DataGrid1.Select(ReportDialog.gint)

    End Sub

End Class
End Namespace
