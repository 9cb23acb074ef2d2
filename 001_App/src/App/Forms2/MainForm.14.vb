Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub ValidateFile()

        ' 166 is the upper bound in Visual Basic, so this array holds 167 slots, indexes 0 to 166,
        ' one per line read below.
        Dim data(166) As String
        ' A StreamReader built from a path alone decodes UTF-8 and honours a byte order mark. A
        ' file saved in another encoding without a mark can decode to text that no longer matches
        ' the list items.
        Dim reader As New System.IO.StreamReader(ImportDialog.FileName)
        Dim index As Integer = 0

        Do While (index <= 166)
            ' ReadLine strips the line ending, so each slot holds the bare value. Trailing spaces
            ' are kept, though, and they stop the exact match against list items further down.
            data(index) = reader.ReadLine()
            index = index + 1
        Loop

        Dim master As String = data(0)
        ' s1 to s164 map one to one onto the dropdown blocks in the order they appear. For
        ' example, s1 goes to SortCombo, s12 to GetRegionCombo and s164 to GetComboBox01. The
        ' number in each issueNoteN field matches the number in its sN.
        Dim s1 As String = data(1)
        Dim s2 As String = data(2)
        Dim s3 As String = data(3)
        Dim s4 As String = data(4)
        Dim s5 As String = data(5)
        Dim s6 As String = data(6)
        Dim s7 As String = data(7)
        Dim s8 As String = data(8)
        Dim s9 As String = data(9)
        Dim s10 As String = data(10)
        Dim s11 As String = data(11)
        Dim s12 As String = data(12)
        Dim s13 As String = data(13)
        Dim s14 As String = data(14)
        Dim s15 As String = data(15)
        Dim s16 As String = data(16)
        Dim s17 As String = data(17)
        Dim s18 As String = data(18)
        Dim s19 As String = data(19)
        Dim s20 As String = data(20)
        Dim s21 As String = data(21)
        Dim s22 As String = data(22)
        Dim s23 As String = data(23)
        Dim s24 As String = data(24)
        Dim s25 As String = data(25)
        Dim s26 As String = data(26)
        Dim s27 As String = data(27)
        Dim s28 As String = data(28)
        Dim s29 As String = data(29)
        Dim s30 As String = data(30)
        Dim s31 As String = data(31)
        Dim s32 As String = data(32)
        Dim s33 As String = data(33)
        Dim s34 As String = data(34)
        Dim s35 As String = data(35)
        Dim s36 As String = data(36)
        Dim s37 As String = data(37)
        Dim s38 As String = data(38)
        Dim s39 As String = data(39)
        Dim s40 As String = data(40)
        Dim s41 As String = data(41)
        Dim s42 As String = data(42)
        Dim s43 As String = data(43)
        Dim s44 As String = data(44)
        Dim s45 As String = data(45)
        Dim s46 As String = data(46)
        Dim s47 As String = data(47)
        Dim s48 As String = data(48)
        Dim s49 As String = data(49)
        Dim s50 As String = data(50)
        Dim s51 As String = data(51)
        Dim s52 As String = data(52)
        Dim s53 As String = data(53)
        Dim s54 As String = data(54)
        Dim s55 As String = data(55)
        Dim s56 As String = data(56)
        Dim s57 As String = data(57)
        Dim s58 As String = data(58)
        Dim s59 As String = data(59)
        Dim s60 As String = data(60)
        Dim s61 As String = data(61)
        Dim s62 As String = data(62)
        Dim s63 As String = data(63)
        Dim s64 As String = data(64)
        Dim s65 As String = data(65)
        Dim s66 As String = data(66)
        Dim s67 As String = data(67)
        Dim s68 As String = data(68)
        Dim s69 As String = data(69)
        Dim s70 As String = data(70)
        Dim s71 As String = data(71)
        Dim s72 As String = data(72)
        Dim s73 As String = data(73)
        Dim s74 As String = data(74)
        Dim s75 As String = data(75)
        Dim s76 As String = data(76)
        Dim s77 As String = data(77)
        Dim s78 As String = data(78)
        Dim s79 As String = data(79)
        Dim s80 As String = data(80)
        Dim s81 As String = data(81)
        Dim s82 As String = data(82)
        Dim s83 As String = data(83)
        Dim s84 As String = data(84)
        Dim s85 As String = data(85)
        Dim s86 As String = data(86)
        Dim s87 As String = data(87)
        Dim s88 As String = data(88)
        Dim s89 As String = data(89)
        Dim s90 As String = data(90)
        Dim s91 As String = data(91)
        Dim s92 As String = data(92)
        Dim s93 As String = data(93)
        Dim s94 As String = data(94)
        Dim s95 As String = data(95)
        Dim s96 As String = data(96)
        Dim s97 As String = data(97)
        Dim s98 As String = data(98)
        Dim s99 As String = data(99)
        Dim s100 As String = data(100)
        Dim s101 As String = data(101)
        Dim s102 As String = data(102)
        Dim s103 As String = data(103)
        Dim s104 As String = data(104)
        Dim s105 As String = data(105)
        Dim s106 As String = data(106)
        Dim s107 As String = data(107)
        Dim s108 As String = data(108)
        Dim s109 As String = data(109)
        Dim s110 As String = data(110)
        Dim s111 As String = data(111)
        Dim s112 As String = data(112)
        Dim s113 As String = data(113)
        Dim s114 As String = data(114)
        Dim s115 As String = data(115)
        Dim s116 As String = data(116)
        Dim s117 As String = data(117)
        Dim s118 As String = data(118)
        Dim s119 As String = data(119)
        Dim s120 As String = data(120)
        Dim s121 As String = data(121)
        Dim s122 As String = data(122)
        Dim s123 As String = data(123)
        Dim s124 As String = data(124)
        Dim s125 As String = data(125)
        Dim s126 As String = data(126)
        Dim s127 As String = data(127)
        Dim s128 As String = data(128)
        Dim s129 As String = data(129)
        Dim s130 As String = data(130)
        Dim s131 As String = data(131)
        Dim s132 As String = data(132)
        Dim s133 As String = data(133)
        Dim s134 As String = data(134)
        Dim s135 As String = data(135)
        Dim s136 As String = data(136)
        Dim s137 As String = data(137)
        Dim s138 As String = data(138)
        Dim s139 As String = data(139)
        Dim s140 As String = data(140)
        Dim s141 As String = data(141)
        Dim s142 As String = data(142)
        Dim s143 As String = data(143)
        Dim s144 As String = data(144)
        Dim s145 As String = data(145)
        Dim s146 As String = data(146)
        Dim s147 As String = data(147)
        Dim s148 As String = data(148)
        Dim s149 As String = data(149)
        Dim s150 As String = data(150)
        Dim s151 As String = data(151)
        Dim s152 As String = data(152)
        Dim s153 As String = data(153)
        Dim s154 As String = data(154)
        Dim s155 As String = data(155)
        Dim s156 As String = data(156)
        Dim s157 As String = data(157)
        Dim s158 As String = data(158)
        Dim s159 As String = data(159)
        Dim s160 As String = data(160)
        Dim s161 As String = data(161)
        Dim s162 As String = data(162)
        Dim s163 As String = data(163)
        Dim s164 As String = data(164)
        ' Closing here, before the header check, releases the file on both ways out: the early
        ' exit on a wrong header and the normal path that may end in a modal dialog.
        reader.Close()
        ' No control is touched until this check passes. On a mismatch, every dropdown, label
        ' colour, note and stib-driven dialog keeps its current state.
        If master <> StringTable.Ⴃ(393196500) Then
            ' The cursor is reset on this early exit as well as before the dialog at the end, so
            ' both ways out leave the form with the default cursor.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MessageBox.Show(LookupTables.Ⴃ(393196071))
            Exit Sub
        End If
        ' stib starts from this value and is overwritten by each rejected field. After the last
        ' block it holds the value set by the last rejected field in file order, or this starting
        ' value if nothing was rejected.
        Dim stib As String = StringTable.Ⴃ(393197321)

        ' FindStringExact matches the whole item text and is not case-sensitive, so a saved value
        ' that differs only in case still selects the list's own item. When nothing matches it
        ' returns -1, which clears the selection. Setting SelectedIndex raises
        ' SelectedIndexChanged whenever the index actually changes. Any handler therefore runs
        ' while later dropdowns still hold their previous values.
        SortCombo.SelectedIndex = SortCombo.FindStringExact(s1)
        ' Rejection is judged from the Text left after the lookup, not from the index. Any outcome
        ' that leaves exactly this Text counts as rejected, including a list item whose text
        ' equals it.
        If SortCombo.Text = LookupTables4.Ⴃ(393197363) Then
            ' Falls back to the first item. Every dropdown here must hold at least one item.
            ' Setting SelectedIndex to 0 on an empty list throws ArgumentOutOfRangeException, and
            ' the load stops part way with the earlier fields already changed.
            SortCombo.SelectedIndex = 0
            ' This method only ever sets the red back colour and never resets it. A label marked
            ' red by an earlier load stays red even when this file's value is accepted.
            PathLabel.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            ' The issueNote fields are assigned only on rejection and are never cleared here. A
            ' note left by an earlier load survives a later load whose value for that field is
            ' accepted.
            issueNote1 = StringTables.Ⴃ(1577519774)
        End If

        ' Same steps as the SortCombo block: lookup, Text check, fall back to item 0, red label,
        ' stib, note. Each block pairs one dropdown, one label and one issueNote field, and
        ' swapping the label or note between blocks misreports which field failed.
        Me.FilterCombo.SelectedIndex = Me.FilterCombo.FindStringExact(s2)
        If Me.FilterCombo.Text = LookupTables2.jip(393197357) Then
            Me.FilterCombo.SelectedIndex = 0
            CountLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote2 = LookupTables5.Ⴃ(393196770)
        End If

        Me.KindCombo.SelectedIndex = Me.KindCombo.FindStringExact(s3)
        If Me.KindCombo.Text = Lexicon.Ⴃ(393197374) Then
            Me.KindCombo.SelectedIndex = 0
            TotalLabel.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote3 = LookupTables.Ⴃ(393196070)
        End If

        ' A rejection here sets stib through the same LookupTables.Ⴃ(393197322) call used in the
        ' final check. If this turns out to be the last rejected field, the dialog opens. Blocks
        ' s4, s14, s24, s40, s50, s60, s70, s80, s90, s94, s104, s114, s124, s134, s144, s154 and
        ' s164 set stib through that same call.
        Me.ModeCombo.SelectedIndex = Me.ModeCombo.FindStringExact(s4)
        If Me.ModeCombo.Text = LookupTables3.Ⴃ(393197369) Then
            Me.ModeCombo.SelectedIndex = 0
            FooterLabel.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote4 = LookupTables7.Ⴃ(393196462)
        End If

        Me.LevelCombo.SelectedIndex = Me.LevelCombo.FindStringExact(s5)
        If Me.LevelCombo.Text = StringTable.Ⴃ(393197363) Then
            Me.LevelCombo.SelectedIndex = 0
            ErrorLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote5 = LookupTables4.Ⴃ(393196038)
        End If

        Me.ScaleCombo.SelectedIndex = Me.ScaleCombo.FindStringExact(s6)
        If Me.ScaleCombo.Text = LookupTables6.Ⴃ(393197354) Then
            Me.ScaleCombo.SelectedIndex = 0
            HintLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote6 = LookupTables2.jip(393196353)
        End If

        Me.ThemeCombo.SelectedIndex = Me.ThemeCombo.FindStringExact(s7)
        If Me.ThemeCombo.Text = StringTables.Ⴃ(1577521140) Then
            Me.ThemeCombo.SelectedIndex = 0
            NoteLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote7 = Lexicon.Ⴃ(393196739)
        End If

        Me.LocaleCombo.SelectedIndex = Me.LocaleCombo.FindStringExact(s8)
        If Me.LocaleCombo.Text = LookupTables5.Ⴃ(393197341) Then
            Me.LocaleCombo.SelectedIndex = 0
            Me.SizeLabel.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote8 = LookupTables3.Ⴃ(393196424)
        End If

        Me.TypeCombo.SelectedIndex = Me.TypeCombo.FindStringExact(s9)
        If Me.TypeCombo.Text = LookupTables.Ⴃ(393197369) Then
            Me.TypeCombo.SelectedIndex = 0
            CaptionLabel.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote9 = StringTable.Ⴃ(393196340)
        End If

        Me.YearCombo.SelectedIndex = Me.YearCombo.FindStringExact(s10)
        If Me.YearCombo.Text = LookupTables7.Ⴃ(393197369) Then
            Me.YearCombo.SelectedIndex = 0
            TitleLabel.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote10 = LookupTables6.Ⴃ(393197140)
        End If

        MonthCombo.SelectedIndex = MonthCombo.FindStringExact(s11)
        If MonthCombo.Text = LookupTables4.Ⴃ(393197363) Then
            MonthCombo.SelectedIndex = 0
            StatusLabel2.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote11 = StringTables.Ⴃ(1577520810)
        End If

        ' From here on, most dropdowns and labels are reached through accessor methods. Each block
        ' calls its dropdown accessor four times and relies on every call returning the same
        ' ComboBox.
        GetRegionCombo().SelectedIndex = GetRegionCombo().FindStringExact(s12)
        If GetRegionCombo().Text = LookupTables2.jip(393197357) Then
            GetRegionCombo().SelectedIndex = 0
            RowLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote12 = LookupTables5.Ⴃ(393196535)
        End If

        GetSizeCombo().SelectedIndex = GetSizeCombo().FindStringExact(s13)
        If GetSizeCombo().Text = Lexicon.Ⴃ(393197374) Then
            GetSizeCombo().SelectedIndex = 0
            ColumnLabel.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote13 = LookupTables.Ⴃ(393196069)
        End If

        GetZoneCombo().SelectedIndex = GetZoneCombo().FindStringExact(s14)
        If GetZoneCombo().Text = LookupTables3.Ⴃ(393197369) Then
            GetZoneCombo().SelectedIndex = 0
            LineLabel.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote14 = LookupTables7.Ⴃ(393196461)
        End If

        GetUnitCombo().SelectedIndex = GetUnitCombo().FindStringExact(s15)
        If GetUnitCombo().Text = StringTable.Ⴃ(393197363) Then
            GetUnitCombo().SelectedIndex = 0
            WordLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote15 = LookupTables4.Ⴃ(393196037)
        End If

        GetFormatCombo().SelectedIndex = GetFormatCombo().FindStringExact(s16)
        If GetFormatCombo().Text = LookupTables6.Ⴃ(393197354) Then
            GetFormatCombo().SelectedIndex = 0
            TimeLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote16 = LookupTables2.jip(393196355)
        End If

        GetThemeCombo().SelectedIndex = GetThemeCombo().FindStringExact(s17)
        If GetThemeCombo().Text = StringTables.Ⴃ(1577521140) Then
            GetThemeCombo().SelectedIndex = 0
            DateLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote17 = Lexicon.Ⴃ(393196135)
        End If

        GetLanguageCombo().SelectedIndex = GetLanguageCombo().FindStringExact(s18)
        If GetLanguageCombo().Text = LookupTables5.Ⴃ(393197341) Then
            GetLanguageCombo().SelectedIndex = 0
            get_RateLabel().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote18 = LookupTables3.Ⴃ(393196431)
        End If

        GetComboBox17().SelectedIndex = GetComboBox17().FindStringExact(s19)
        If GetComboBox17().Text = LookupTables.Ⴃ(393197369) Then
            GetComboBox17().SelectedIndex = 0
            GetLabel01().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote19 = StringTable.Ⴃ(393196491)
        End If

        GetComboBox18().SelectedIndex = GetComboBox18().FindStringExact(s20)
        If GetComboBox18().Text = LookupTables7.Ⴃ(393197369) Then
            GetComboBox18().SelectedIndex = 0
            GetLabel02().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote20 = LookupTables6.Ⴃ(393196461)
        End If

        GetGroupCombo().SelectedIndex = GetGroupCombo().FindStringExact(s21)
        If GetGroupCombo().Text = LookupTables4.Ⴃ(393197363) Then
            GetGroupCombo().SelectedIndex = 0
            UserLabel.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote21 = StringTables.Ⴃ(1577519775)
        End If

        GetSortCombo().SelectedIndex = GetSortCombo().FindStringExact(s22)
        If GetSortCombo().Text = LookupTables2.jip(393197357) Then
            GetSortCombo().SelectedIndex = 0
            OwnerLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote22 = LookupTables5.Ⴃ(393196534)
        End If

        GetFilterCombo().SelectedIndex = GetFilterCombo().FindStringExact(s23)
        If GetFilterCombo().Text = Lexicon.Ⴃ(393197374) Then
            GetFilterCombo().SelectedIndex = 0
            get_TotalLabel().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote23 = LookupTables.Ⴃ(393196495)
        End If

        GetTargetCombo().SelectedIndex = GetTargetCombo().FindStringExact(s24)
        If GetTargetCombo().Text = LookupTables3.Ⴃ(393197369) Then
            GetTargetCombo().SelectedIndex = 0
            get_ErrorLabel().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote24 = LookupTables7.Ⴃ(393196460)
        End If

        GetSourceCombo().SelectedIndex = GetSourceCombo().FindStringExact(s25)
        If GetSourceCombo().Text = StringTable.Ⴃ(393197363) Then
            GetSourceCombo().SelectedIndex = 0
            get_NameLabel().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote25 = LookupTables4.Ⴃ(393196036)
        End If

        GetScaleCombo().SelectedIndex = GetScaleCombo().FindStringExact(s26)
        If GetScaleCombo().Text = LookupTables6.Ⴃ(393197354) Then
            GetScaleCombo().SelectedIndex = 0
            get_ValueLabel().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote26 = LookupTables2.jip(393196452)
        End If

        GetFontCombo().SelectedIndex = GetFontCombo().FindStringExact(s27)
        If GetFontCombo().Text = StringTables.Ⴃ(1577521140) Then
            GetFontCombo().SelectedIndex = 0
            get_MessageLabel().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote27 = Lexicon.Ⴃ(393196054)
        End If

        GetColorCombo().SelectedIndex = GetColorCombo().FindStringExact(s28)
        If GetColorCombo().Text = LookupTables5.Ⴃ(393197341) Then
            GetColorCombo().SelectedIndex = 0
            get_TitleLabel().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote28 = LookupTables3.Ⴃ(393196430)
        End If

        GetStyleCombo().SelectedIndex = GetStyleCombo().FindStringExact(s29)
        If GetStyleCombo().Text = LookupTables.Ⴃ(393197369) Then
            GetStyleCombo().SelectedIndex = 0
            get_DetailLabel().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote29 = StringTable.Ⴃ(393196764)
        End If

        GetLevelCombo().SelectedIndex = GetLevelCombo().FindStringExact(s30)
        If GetLevelCombo().Text = LookupTables7.Ⴃ(393197369) Then
            GetLevelCombo().SelectedIndex = 0
            get_StateLabel().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote30 = LookupTables6.Ⴃ(393196460)
        End If

        GetModeCombo().SelectedIndex = GetModeCombo().FindStringExact(s31)
        If GetModeCombo().Text = LookupTables4.Ⴃ(393197363) Then
            GetModeCombo().SelectedIndex = 0
            get_TimeLabel().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote31 = StringTables.Ⴃ(1577520825)
        End If

        ' Blocks s32 to s91 append the paired label's current Text to the note. Such a note
        ' carries whatever caption the label shows at load time, so changing those captions
        ' changes the stored notes. The blocks before s32 and from s92 on store the value alone.
        get_Selector28().SelectedIndex = get_Selector28().FindStringExact(s32)
        If get_Selector28().Text = LookupTables2.jip(393197357) Then
            get_Selector28().SelectedIndex = 0
            get_StatusLabel29().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            ' The label Text is read after BackColor is set. Only the colour changes, so the
            ' caption appended here is the label's existing text.
            issueNote32 = LookupTables5.Ⴃ(393196533) & get_StatusLabel29().Text
        End If

        get_Selector27().SelectedIndex = get_Selector27().FindStringExact(s33)
        If get_Selector27().Text = LookupTables4.Ⴃ(393197363) Then
            get_Selector27().SelectedIndex = 0
            get_StatusLabel28().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote33 = StringTables.Ⴃ(1577519768) & get_StatusLabel28().Text
        End If

        get_Selector26().SelectedIndex = get_Selector26().FindStringExact(s34)
        If get_Selector26().Text = LookupTables7.Ⴃ(393197369) Then
            get_Selector26().SelectedIndex = 0
            get_StatusLabel27().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote34 = LookupTables6.Ⴃ(393196451) & get_StatusLabel27().Text
        End If

        get_Selector25().SelectedIndex = get_Selector25().FindStringExact(s35)
        If get_Selector25().Text = LookupTables.Ⴃ(393197369) Then
            get_Selector25().SelectedIndex = 0
            get_StatusLabel26().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote35 = StringTable.Ⴃ(393196490) & get_StatusLabel26().Text
        End If

        get_Selector24().SelectedIndex = get_Selector24().FindStringExact(s36)
        If get_Selector24().Text = LookupTables5.Ⴃ(393197341) Then
            get_Selector24().SelectedIndex = 0
            get_StatusLabel25().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote36 = LookupTables3.Ⴃ(393196429) & get_StatusLabel25().Text
        End If

        get_Selector23().SelectedIndex = get_Selector23().FindStringExact(s37)
        If get_Selector23().Text = StringTables.Ⴃ(1577521140) Then
            get_Selector23().SelectedIndex = 0
            get_StatusLabel24().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote37 = Lexicon.Ⴃ(393196134) & get_StatusLabel24().Text
        End If

        get_Selector22().SelectedIndex = get_Selector22().FindStringExact(s38)
        If get_Selector22().Text = LookupTables6.Ⴃ(393197354) Then
            get_Selector22().SelectedIndex = 0
            get_StatusLabel23().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote38 = LookupTables2.jip(393196443) & get_StatusLabel23().Text
        End If

        get_Selector21().SelectedIndex = get_Selector21().FindStringExact(s39)
        If get_Selector21().Text = StringTable.Ⴃ(393197363) Then
            get_Selector21().SelectedIndex = 0
            Me.get_StatusLabel22().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote39 = LookupTables4.Ⴃ(393196155) & Me.get_StatusLabel22().Text
        End If

        get_Selector20().SelectedIndex = get_Selector20().FindStringExact(s40)
        If get_Selector20().Text = LookupTables3.Ⴃ(393197369) Then
            get_Selector20().SelectedIndex = 0
            Me.get_StatusLabel21().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote40 = LookupTables7.Ⴃ(393196451) & Me.get_StatusLabel21().Text
        End If

        get_Selector19().SelectedIndex = get_Selector19().FindStringExact(s41)
        If get_Selector19().Text = Lexicon.Ⴃ(393197374) Then
            get_Selector19().SelectedIndex = 0
            get_StatusLabel20().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote41 = LookupTables.Ⴃ(393196068) & get_StatusLabel20().Text
        End If

        get_Selector18().SelectedIndex = get_Selector18().FindStringExact(s42)
        If get_Selector18().Text = LookupTables2.jip(393197357) Then
            get_Selector18().SelectedIndex = 0
            get_StatusLabel19().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote42 = LookupTables5.Ⴃ(393196533) & get_StatusLabel19().Text
        End If

        get_Selector17().SelectedIndex = get_Selector17().FindStringExact(s43)
        If get_Selector17().Text = LookupTables4.Ⴃ(393197363) Then
            get_Selector17().SelectedIndex = 0
            get_StatusLabel18().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote43 = StringTables.Ⴃ(1577519768) & get_StatusLabel18().Text
        End If

        get_Selector16().SelectedIndex = get_Selector16().FindStringExact(s44)
        If get_Selector16().Text = LookupTables7.Ⴃ(393197369) Then
            get_Selector16().SelectedIndex = 0
            get_StatusLabel17().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote44 = LookupTables6.Ⴃ(393196451) & get_StatusLabel17().Text
        End If

        get_Selector15().SelectedIndex = get_Selector15().FindStringExact(s45)
        If get_Selector15().Text = LookupTables.Ⴃ(393197369) Then
            get_Selector15().SelectedIndex = 0
            get_StatusLabel16().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote45 = StringTable.Ⴃ(393196490) & get_StatusLabel16().Text
        End If

        get_Selector14().SelectedIndex = get_Selector14().FindStringExact(s46)
        If get_Selector14().Text = LookupTables5.Ⴃ(393197341) Then
            get_Selector14().SelectedIndex = 0
            get_StatusLabel15().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote46 = LookupTables3.Ⴃ(393196429) & get_StatusLabel15().Text
        End If

        get_Selector13().SelectedIndex = get_Selector13().FindStringExact(s47)
        If get_Selector13().Text = StringTables.Ⴃ(1577521140) Then
            get_Selector13().SelectedIndex = 0
            get_StatusLabel14().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote47 = Lexicon.Ⴃ(393196134) & get_StatusLabel14().Text
        End If

        get_Selector12().SelectedIndex = get_Selector12().FindStringExact(s48)
        If get_Selector12().Text = LookupTables6.Ⴃ(393197354) Then
            get_Selector12().SelectedIndex = 0
            get_StatusLabel13().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote48 = LookupTables2.jip(393196443) & get_StatusLabel13().Text
        End If

        get_Selector11().SelectedIndex = get_Selector11().FindStringExact(s49)
        If get_Selector11().Text = StringTable.Ⴃ(393197363) Then
            get_Selector11().SelectedIndex = 0
            get_StatusLabel12().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote49 = LookupTables4.Ⴃ(393196155) & get_StatusLabel12().Text
        End If

        get_Selector10().SelectedIndex = get_Selector10().FindStringExact(s50)
        If get_Selector10().Text = LookupTables3.Ⴃ(393197369) Then
            get_Selector10().SelectedIndex = 0
            get_StatusLabel11().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote50 = LookupTables7.Ⴃ(393196451) & get_StatusLabel11().Text
        End If

        get_Selector09().SelectedIndex = get_Selector09().FindStringExact(s51)
        If get_Selector09().Text = Lexicon.Ⴃ(393197374) Then
            get_Selector09().SelectedIndex = 0
            get_StatusLabel10().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote51 = LookupTables.Ⴃ(393196068) & get_StatusLabel10().Text
        End If

        get_Selector08().SelectedIndex = get_Selector08().FindStringExact(s52)
        If get_Selector08().Text = LookupTables2.jip(393197357) Then
            get_Selector08().SelectedIndex = 0
            get_StatusLabel09().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote52 = LookupTables5.Ⴃ(393196533) & get_StatusLabel09().Text
        End If

        get_Selector07().SelectedIndex = get_Selector07().FindStringExact(s53)
        If get_Selector07().Text = LookupTables4.Ⴃ(393197363) Then
            get_Selector07().SelectedIndex = 0
            get_StatusLabel08().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote53 = StringTables.Ⴃ(1577519768) & get_StatusLabel08().Text
        End If

        get_Selector06().SelectedIndex = get_Selector06().FindStringExact(s54)
        If get_Selector06().Text = LookupTables7.Ⴃ(393197369) Then
            get_Selector06().SelectedIndex = 0
            get_StatusLabel07().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote54 = LookupTables6.Ⴃ(393196451) & get_StatusLabel07().Text
        End If

        get_Selector05().SelectedIndex = get_Selector05().FindStringExact(s55)
        If get_Selector05().Text = LookupTables.Ⴃ(393197369) Then
            get_Selector05().SelectedIndex = 0
            get_StatusLabel06().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote55 = StringTable.Ⴃ(393196490) & get_StatusLabel06().Text
        End If

        get_Selector04().SelectedIndex = get_Selector04().FindStringExact(s56)
        If get_Selector04().Text = LookupTables5.Ⴃ(393197341) Then
            get_Selector04().SelectedIndex = 0
            get_StatusLabel05().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote56 = LookupTables3.Ⴃ(393196429) & get_StatusLabel05().Text
        End If

        get_Selector03().SelectedIndex = get_Selector03().FindStringExact(s57)
        If get_Selector03().Text = StringTables.Ⴃ(1577521140) Then
            get_Selector03().SelectedIndex = 0
            get_StatusLabel04().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote57 = Lexicon.Ⴃ(393196134) & get_StatusLabel04().Text
        End If

        get_Selector02().SelectedIndex = get_Selector02().FindStringExact(s58)
        If get_Selector02().Text = LookupTables6.Ⴃ(393197354) Then
            get_Selector02().SelectedIndex = 0
            get_StatusLabel03().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote58 = LookupTables2.jip(393196443) & get_StatusLabel03().Text
        End If

        GetComboBoxSlot39().SelectedIndex = GetComboBoxSlot39().FindStringExact(s59)
        If GetComboBoxSlot39().Text = StringTable.Ⴃ(393197363) Then
            GetComboBoxSlot39().SelectedIndex = 0
            get_StatusLabel02().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote59 = LookupTables4.Ⴃ(393196155) & get_StatusLabel02().Text
        End If

        GetComboBoxSlot38().SelectedIndex = GetComboBoxSlot38().FindStringExact(s60)
        If GetComboBoxSlot38().Text = LookupTables3.Ⴃ(393197369) Then
            GetComboBoxSlot38().SelectedIndex = 0
            GetLabelSlot40().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote60 = LookupTables7.Ⴃ(393196451) & GetLabelSlot40().Text
        End If

        GetComboBoxSlot37().SelectedIndex = GetComboBoxSlot37().FindStringExact(s61)
        If GetComboBoxSlot37().Text = Lexicon.Ⴃ(393197374) Then
            GetComboBoxSlot37().SelectedIndex = 0
            GetLabelSlot39().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote61 = LookupTables.Ⴃ(393196068) & GetLabelSlot39().Text
        End If

        GetComboSlot21().SelectedIndex = GetComboSlot21().FindStringExact(s62)
        If GetComboSlot21().Text = LookupTables2.jip(393197357) Then
            GetComboSlot21().SelectedIndex = 0
            get_LabelTwenty().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote62 = LookupTables5.Ⴃ(393196533) & get_LabelTwenty().Text
        End If

        GetComboSlot20().SelectedIndex = GetComboSlot20().FindStringExact(s63)
        If GetComboSlot20().Text = LookupTables4.Ⴃ(393197363) Then
            GetComboSlot20().SelectedIndex = 0
            get_LabelNineteen().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote63 = StringTables.Ⴃ(1577519768) & get_LabelNineteen().Text
        End If

        GetComboSlot19().SelectedIndex = GetComboSlot19().FindStringExact(s64)
        If GetComboSlot19().Text = LookupTables7.Ⴃ(393197369) Then
            GetComboSlot19().SelectedIndex = 0
            get_LabelEighteen().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote64 = LookupTables6.Ⴃ(393196451) & get_LabelEighteen().Text
        End If

        GetComboSlot18().SelectedIndex = GetComboSlot18().FindStringExact(s65)
        If GetComboSlot18().Text = LookupTables.Ⴃ(393197369) Then
            GetComboSlot18().SelectedIndex = 0
            get_LabelSeventeen().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote65 = StringTable.Ⴃ(393196490) & get_LabelSeventeen().Text
        End If

        GetComboSlot17().SelectedIndex = GetComboSlot17().FindStringExact(s66)
        If GetComboSlot17().Text = LookupTables5.Ⴃ(393197341) Then
            GetComboSlot17().SelectedIndex = 0
            get_LabelSixteen().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote66 = LookupTables3.Ⴃ(393196429) & get_LabelSixteen().Text
        End If

        GetComboSlot16().SelectedIndex = GetComboSlot16().FindStringExact(s67)
        If GetComboSlot16().Text = StringTables.Ⴃ(1577521140) Then
            GetComboSlot16().SelectedIndex = 0
            get_LabelFifteen().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote67 = Lexicon.Ⴃ(393196134) & get_LabelFifteen().Text
        End If

        GetComboSlot15().SelectedIndex = GetComboSlot15().FindStringExact(s68)
        If GetComboSlot15().Text = LookupTables6.Ⴃ(393197354) Then
            GetComboSlot15().SelectedIndex = 0
            Me.get_LabelFourteen().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote68 = LookupTables2.jip(393196443) & Me.get_LabelFourteen().Text
        End If

        GetComboSlot14().SelectedIndex = GetComboSlot14().FindStringExact(s69)
        If GetComboSlot14().Text = StringTable.Ⴃ(393197363) Then
            GetComboSlot14().SelectedIndex = 0
            Me.get_LabelThirteen().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote69 = LookupTables4.Ⴃ(393196155) & Me.get_LabelThirteen().Text
        End If

        GetComboSlot13().SelectedIndex = GetComboSlot13().FindStringExact(s70)
        If GetComboSlot13().Text = LookupTables3.Ⴃ(393197369) Then
            GetComboSlot13().SelectedIndex = 0
            Me.get_LabelTwelve().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote70 = LookupTables7.Ⴃ(393196451) & Me.get_LabelTwelve().Text
        End If

        GetComboSlot12().SelectedIndex = GetComboSlot12().FindStringExact(s71)
        If GetComboSlot12().Text = Lexicon.Ⴃ(393197374) Then
            GetComboSlot12().SelectedIndex = 0
            Me.get_LabelEleven().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote71 = LookupTables.Ⴃ(393196068) & Me.get_LabelEleven().Text
        End If

        GetComboSlot11().SelectedIndex = GetComboSlot11().FindStringExact(s72)
        If GetComboSlot11().Text = LookupTables2.jip(393197357) Then
            GetComboSlot11().SelectedIndex = 0
            Me.get_LabelTen().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote72 = LookupTables5.Ⴃ(393196533) & Me.get_LabelTen().Text
        End If

        GetComboSlot10().SelectedIndex = GetComboSlot10().FindStringExact(s73)
        If GetComboSlot10().Text = LookupTables4.Ⴃ(393197363) Then
            GetComboSlot10().SelectedIndex = 0
            Me.get_LabelNine().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote73 = StringTables.Ⴃ(1577519768) & Me.get_LabelNine().Text
        End If

        GetComboSlot9().SelectedIndex = GetComboSlot9().FindStringExact(s74)
        If GetComboSlot9().Text = LookupTables7.Ⴃ(393197369) Then
            GetComboSlot9().SelectedIndex = 0
            Me.get_LabelEight().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote74 = LookupTables6.Ⴃ(393196451) & Me.get_LabelEight().Text
        End If

        GetComboSlot8().SelectedIndex = GetComboSlot8().FindStringExact(s75)
        If GetComboSlot8().Text = LookupTables.Ⴃ(393197369) Then
            GetComboSlot8().SelectedIndex = 0
            Me.get_LabelSeven().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote75 = StringTable.Ⴃ(393196490) & Me.get_LabelSeven().Text
        End If

        GetComboSlot7().SelectedIndex = GetComboSlot7().FindStringExact(s76)
        If GetComboSlot7().Text = LookupTables5.Ⴃ(393197341) Then
            GetComboSlot7().SelectedIndex = 0
            Me.get_LabelSix().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote76 = LookupTables3.Ⴃ(393196429) & Me.get_LabelSix().Text
        End If

        GetComboSlot6().SelectedIndex = GetComboSlot6().FindStringExact(s77)
        If GetComboSlot6().Text = StringTables.Ⴃ(1577521140) Then
            GetComboSlot6().SelectedIndex = 0
            Me.get_LabelFive().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote77 = Lexicon.Ⴃ(393196134) & Me.get_LabelFive().Text
        End If

        GetComboSlot5().SelectedIndex = GetComboSlot5().FindStringExact(s78)
        If GetComboSlot5().Text = LookupTables6.Ⴃ(393197354) Then
            GetComboSlot5().SelectedIndex = 0
            get_LabelFour().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote78 = LookupTables2.jip(393196443) & get_LabelFour().Text
        End If

        GetComboSlot4().SelectedIndex = GetComboSlot4().FindStringExact(s79)
        If GetComboSlot4().Text = StringTable.Ⴃ(393197363) Then
            GetComboSlot4().SelectedIndex = 0
            get_LabelThree().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote79 = LookupTables4.Ⴃ(393196155) & get_LabelThree().Text
        End If

        GetComboSlot3().SelectedIndex = GetComboSlot3().FindStringExact(s80)
        If GetComboSlot3().Text = LookupTables3.Ⴃ(393197369) Then
            GetComboSlot3().SelectedIndex = 0
            get_LabelTwo().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote80 = LookupTables7.Ⴃ(393196451) & get_LabelTwo().Text
        End If

        GetComboSlot2().SelectedIndex = GetComboSlot2().FindStringExact(s81)
        If GetComboSlot2().Text = Lexicon.Ⴃ(393197374) Then
            GetComboSlot2().SelectedIndex = 0
            get_StatusLabel40().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote81 = LookupTables.Ⴃ(393196068) & get_StatusLabel40().Text
        End If

        get_Selector38().SelectedIndex = get_Selector38().FindStringExact(s82)
        If get_Selector38().Text = LookupTables2.jip(393197357) Then
            get_Selector38().SelectedIndex = 0
            get_StatusLabel39().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote82 = LookupTables5.Ⴃ(393196533) & get_StatusLabel39().Text
        End If

        get_Selector37().SelectedIndex = get_Selector37().FindStringExact(s83)
        If get_Selector37().Text = LookupTables4.Ⴃ(393197363) Then
            get_Selector37().SelectedIndex = 0
            get_StatusLabel38().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote83 = StringTables.Ⴃ(1577519768) & get_StatusLabel38().Text
        End If

        get_Selector36().SelectedIndex = get_Selector36().FindStringExact(s84)
        If get_Selector36().Text = LookupTables7.Ⴃ(393197369) Then
            get_Selector36().SelectedIndex = 0
            get_StatusLabel37().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote84 = LookupTables6.Ⴃ(393196451) & get_StatusLabel37().Text
        End If

        get_Selector35().SelectedIndex = get_Selector35().FindStringExact(s85)
        If get_Selector35().Text = LookupTables.Ⴃ(393197369) Then
            get_Selector35().SelectedIndex = 0
            get_StatusLabel36().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote85 = StringTable.Ⴃ(393196490) & get_StatusLabel36().Text
        End If

        get_Selector34().SelectedIndex = get_Selector34().FindStringExact(s86)
        If get_Selector34().Text = LookupTables5.Ⴃ(393197341) Then
            get_Selector34().SelectedIndex = 0
            get_StatusLabel35().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote86 = LookupTables3.Ⴃ(393196429) & get_StatusLabel35().Text
        End If

        get_Selector33().SelectedIndex = get_Selector33().FindStringExact(s87)
        If get_Selector33().Text = StringTables.Ⴃ(1577521140) Then
            get_Selector33().SelectedIndex = 0
            get_StatusLabel34().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote87 = Lexicon.Ⴃ(393196134) & get_StatusLabel34().Text
        End If

        get_Selector32().SelectedIndex = get_Selector32().FindStringExact(s88)
        If get_Selector32().Text = LookupTables6.Ⴃ(393197354) Then
            get_Selector32().SelectedIndex = 0
            get_StatusLabel33().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote88 = LookupTables2.jip(393196443) & get_StatusLabel33().Text
        End If

        get_Selector31().SelectedIndex = get_Selector31().FindStringExact(s89)
        If get_Selector31().Text = StringTable.Ⴃ(393197363) Then
            get_Selector31().SelectedIndex = 0
            get_StatusLabel32().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote89 = LookupTables4.Ⴃ(393196155) & get_StatusLabel32().Text
        End If

        get_Selector30().SelectedIndex = get_Selector30().FindStringExact(s90)
        If get_Selector30().Text = LookupTables3.Ⴃ(393197369) Then
            get_Selector30().SelectedIndex = 0
            get_StatusLabel31().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote90 = LookupTables7.Ⴃ(393196451) & get_StatusLabel31().Text
        End If

        get_Selector29().SelectedIndex = get_Selector29().FindStringExact(s91)
        If get_Selector29().Text = Lexicon.Ⴃ(393197374) Then
            get_Selector29().SelectedIndex = 0
            get_StatusLabel30().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote91 = LookupTables.Ⴃ(393196068) & get_StatusLabel30().Text
        End If

        ' From s92 on, the note again holds the value alone, without the label caption.
        GetSizeComboBox().SelectedIndex = GetSizeComboBox().FindStringExact(s92)
        If GetSizeComboBox().Text = LookupTables2.jip(393197357) Then
            GetSizeComboBox().SelectedIndex = 0
            GetTotalLabel().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote92 = LookupTables5.Ⴃ(393196532)
        End If

        GetModeComboBox().SelectedIndex = GetModeComboBox().FindStringExact(s93)
        If GetModeComboBox().Text = Lexicon.Ⴃ(393197374) Then
            GetModeComboBox().SelectedIndex = 0
            GetCountLabel().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote93 = LookupTables.Ⴃ(393196059)
        End If

        GetZoneComboBox().SelectedIndex = GetZoneComboBox().FindStringExact(s94)
        If GetZoneComboBox().Text = LookupTables3.Ⴃ(393197369) Then
            GetZoneComboBox().SelectedIndex = 0
            GetTitleLabel().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote94 = LookupTables7.Ⴃ(393196450)
        End If

        GetRegionComboBox().SelectedIndex = GetRegionComboBox().FindStringExact(s95)
        If GetRegionComboBox().Text = StringTable.Ⴃ(393197363) Then
            GetRegionComboBox().SelectedIndex = 0
            GetDateLabel().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote95 = LookupTables4.Ⴃ(393196154)
        End If

        GetThemeComboBox().SelectedIndex = GetThemeComboBox().FindStringExact(s96)
        If GetThemeComboBox().Text = LookupTables6.Ⴃ(393197354) Then
            GetThemeComboBox().SelectedIndex = 0
            GetTimeLabel().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote96 = LookupTables2.jip(393196442)
        End If

        GetLanguageComboBox().SelectedIndex = GetLanguageComboBox().FindStringExact(s97)
        If GetLanguageComboBox().Text = StringTables.Ⴃ(1577521140) Then
            GetLanguageComboBox().SelectedIndex = 0
            GetStatusLabel().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote97 = Lexicon.Ⴃ(393196133)
        End If

        GetDayComboBox().SelectedIndex = GetDayComboBox().FindStringExact(s98)
        If GetDayComboBox().Text = LookupTables5.Ⴃ(393197341) Then
            GetDayComboBox().SelectedIndex = 0
            GetHeaderLabel().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote98 = LookupTables3.Ⴃ(393196428)
        End If

        GetMonthComboBox().SelectedIndex = GetMonthComboBox().FindStringExact(s99)
        If GetMonthComboBox().Text = LookupTables.Ⴃ(393197369) Then
            GetMonthComboBox().SelectedIndex = 0
            GetLabel08().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote99 = StringTable.Ⴃ(393196489)
        End If

        GetYearComboBox().SelectedIndex = GetYearComboBox().FindStringExact(s100)
        If GetYearComboBox().Text = LookupTables7.Ⴃ(393197369) Then
            GetYearComboBox().SelectedIndex = 0
            GetLabel07().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote100 = LookupTables6.Ⴃ(393196450)
        End If

        GetGroupComboBox().SelectedIndex = GetGroupComboBox().FindStringExact(s101)
        If GetGroupComboBox().Text = LookupTables4.Ⴃ(393197363) Then
            GetGroupComboBox().SelectedIndex = 0
            GetLabel06().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote101 = StringTables.Ⴃ(1577519861)
        End If

        GetFilterComboBox().SelectedIndex = GetFilterComboBox().FindStringExact(s102)
        If GetFilterComboBox().Text = LookupTables2.jip(393197357) Then
            GetFilterComboBox().SelectedIndex = 0
            GetLabel05().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote102 = LookupTables5.Ⴃ(393196759)
        End If

        GetSortComboBox().SelectedIndex = GetSortComboBox().FindStringExact(s103)
        If GetSortComboBox().Text = Lexicon.Ⴃ(393197374) Then
            GetSortComboBox().SelectedIndex = 0
            GetLabel04().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote103 = LookupTables.Ⴃ(393196058)
        End If

        GetOutputComboBox().SelectedIndex = GetOutputComboBox().FindStringExact(s104)
        If GetOutputComboBox().Text = LookupTables3.Ⴃ(393197369) Then
            GetOutputComboBox().SelectedIndex = 0
            GetPrefixLabel().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote104 = LookupTables7.Ⴃ(393196449)
        End If

        GetFormatComboBox().SelectedIndex = GetFormatComboBox().FindStringExact(s105)
        If GetFormatComboBox().Text = StringTable.Ⴃ(393197363) Then
            GetFormatComboBox().SelectedIndex = 0
            GetSummaryLabel().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote105 = LookupTables4.Ⴃ(393196153)
        End If

        GetEncodingComboBox().SelectedIndex = GetEncodingComboBox().FindStringExact(s106)
        If GetEncodingComboBox().Text = LookupTables6.Ⴃ(393197354) Then
            GetEncodingComboBox().SelectedIndex = 0
            GetHintLabel().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote106 = LookupTables2.jip(393196441)
        End If

        GetFontComboBox().SelectedIndex = GetFontComboBox().FindStringExact(s107)
        If GetFontComboBox().Text = StringTables.Ⴃ(1577521140) Then
            GetFontComboBox().SelectedIndex = 0
            GetFooterLabel().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote107 = Lexicon.Ⴃ(393196316)
        End If

        GetColorComboBox().SelectedIndex = GetColorComboBox().FindStringExact(s108)
        If GetColorComboBox().Text = LookupTables5.Ⴃ(393197341) Then
            GetColorComboBox().SelectedIndex = 0
            GetNoteLabel().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote108 = LookupTables3.Ⴃ(393196450)
        End If

        GetStyleComboBox().SelectedIndex = GetStyleComboBox().FindStringExact(s109)
        If GetStyleComboBox().Text = LookupTables.Ⴃ(393197369) Then
            GetStyleComboBox().SelectedIndex = 0
            GetErrorLabel().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote109 = StringTable.Ⴃ(393196543)
        End If

        GetComboBoxSlot24().SelectedIndex = GetComboBoxSlot24().FindStringExact(s110)
        If GetComboBoxSlot24().Text = LookupTables7.Ⴃ(393197369) Then
            GetComboBoxSlot24().SelectedIndex = 0
            get_SummaryLabel().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote110 = LookupTables6.Ⴃ(393196449)
        End If

        GetComboBoxSlot23().SelectedIndex = GetComboBoxSlot23().FindStringExact(s111)
        If GetComboBoxSlot23().Text = LookupTables4.Ⴃ(393197363) Then
            GetComboBoxSlot23().SelectedIndex = 0
            get_ResultLabel().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote111 = StringTables.Ⴃ(1577519769)
        End If

        GetComboBoxSlot22().SelectedIndex = GetComboBoxSlot22().FindStringExact(s112)
        If GetComboBoxSlot22().Text = LookupTables2.jip(393197357) Then
            GetComboBoxSlot22().SelectedIndex = 0
            get_CaptionLabel().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote112 = LookupTables5.Ⴃ(393196523)
        End If

        GetComboBoxSlot21().SelectedIndex = GetComboBoxSlot21().FindStringExact(s113)
        If GetComboBoxSlot21().Text = Lexicon.Ⴃ(393197374) Then
            GetComboBoxSlot21().SelectedIndex = 0
            get_BadgeLabel().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote113 = LookupTables.Ⴃ(393196057)
        End If

        GetComboBoxSlot20().SelectedIndex = GetComboBoxSlot20().FindStringExact(s114)
        If GetComboBoxSlot20().Text = LookupTables3.Ⴃ(393197369) Then
            GetComboBoxSlot20().SelectedIndex = 0
            get_ScoreLabel().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote114 = LookupTables7.Ⴃ(393196448)
        End If

        GetComboBoxSlot19().SelectedIndex = GetComboBoxSlot19().FindStringExact(s115)
        If GetComboBoxSlot19().Text = StringTable.Ⴃ(393197363) Then
            GetComboBoxSlot19().SelectedIndex = 0
            get_CodeLabel().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote115 = LookupTables4.Ⴃ(393196152)
        End If

        GetComboBoxSlot18().SelectedIndex = GetComboBoxSlot18().FindStringExact(s116)
        If GetComboBoxSlot18().Text = LookupTables6.Ⴃ(393197354) Then
            GetComboBoxSlot18().SelectedIndex = 0
            get_FilterLabel().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote116 = LookupTables2.jip(393196440)
        End If

        GetComboBoxSlot17().SelectedIndex = GetComboBoxSlot17().FindStringExact(s117)
        If GetComboBoxSlot17().Text = StringTables.Ⴃ(1577521140) Then
            GetComboBoxSlot17().SelectedIndex = 0
            get_OwnerLabel().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote117 = Lexicon.Ⴃ(393196132)
        End If

        GetComboBoxSlot16().SelectedIndex = GetComboBoxSlot16().FindStringExact(s118)
        If GetComboBoxSlot16().Text = LookupTables5.Ⴃ(393197341) Then
            GetComboBoxSlot16().SelectedIndex = 0
            get_LogLabel().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote118 = LookupTables3.Ⴃ(393196419)
        End If

        GetComboBoxSlot15().SelectedIndex = GetComboBoxSlot15().FindStringExact(s119)
        If GetComboBoxSlot15().Text = LookupTables.Ⴃ(393197369) Then
            GetComboBoxSlot15().SelectedIndex = 0
            GetTitleLabel2().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote119 = StringTable.Ⴃ(393196488)
        End If

        GetComboBoxSlot14().SelectedIndex = GetComboBoxSlot14().FindStringExact(s120)
        If GetComboBoxSlot14().Text = LookupTables7.Ⴃ(393197369) Then
            GetComboBoxSlot14().SelectedIndex = 0
            GetSubtitleLabel().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote120 = LookupTables6.Ⴃ(393196360)
        End If

        GetComboBoxSlot13().SelectedIndex = GetComboBoxSlot13().FindStringExact(s121)
        If GetComboBoxSlot13().Text = LookupTables4.Ⴃ(393197363) Then
            GetComboBoxSlot13().SelectedIndex = 0
            GetStatusLabel2().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote121 = StringTables.Ⴃ(1577519770)
        End If

        GetComboBoxSlot36().SelectedIndex = GetComboBoxSlot36().FindStringExact(s122)
        If GetComboBoxSlot36().Text = LookupTables2.jip(393197357) Then
            GetComboBoxSlot36().SelectedIndex = 0
            GetVersionLabel().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote122 = LookupTables5.Ⴃ(393196522)
        End If

        GetComboBoxSlot35().SelectedIndex = GetComboBoxSlot35().FindStringExact(s123)
        If GetComboBoxSlot35().Text = Lexicon.Ⴃ(393197374) Then
            GetComboBoxSlot35().SelectedIndex = 0
            GetTimeLabel2().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote123 = LookupTables.Ⴃ(393196056)
        End If

        GetComboBoxSlot34().SelectedIndex = GetComboBoxSlot34().FindStringExact(s124)
        If GetComboBoxSlot34().Text = LookupTables3.Ⴃ(393197369) Then
            GetComboBoxSlot34().SelectedIndex = 0
            GetDateLabel2().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote124 = LookupTables7.Ⴃ(393196455)
        End If

        GetComboBoxSlot33().SelectedIndex = GetComboBoxSlot33().FindStringExact(s125)
        If GetComboBoxSlot33().Text = StringTable.Ⴃ(393197363) Then
            GetComboBoxSlot33().SelectedIndex = 0
            GetUserLabel().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote125 = LookupTables4.Ⴃ(393196159)
        End If

        GetComboBoxSlot32().SelectedIndex = GetComboBoxSlot32().FindStringExact(s126)
        If GetComboBoxSlot32().Text = LookupTables6.Ⴃ(393197354) Then
            GetComboBoxSlot32().SelectedIndex = 0
            GetPathLabel().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote126 = LookupTables2.jip(393196359)
        End If

        GetComboBoxSlot31().SelectedIndex = GetComboBoxSlot31().FindStringExact(s127)
        If GetComboBoxSlot31().Text = StringTables.Ⴃ(1577521140) Then
            GetComboBoxSlot31().SelectedIndex = 0
            GetNoteLabel2().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote127 = Lexicon.Ⴃ(393196044)
        End If

        GetComboBoxSlot30().SelectedIndex = GetComboBoxSlot30().FindStringExact(s128)
        If GetComboBoxSlot30().Text = LookupTables5.Ⴃ(393197341) Then
            GetComboBoxSlot30().SelectedIndex = 0
            GetCaptionLabel().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote128 = LookupTables3.Ⴃ(393196456)
        End If

        GetComboBoxSlot29().SelectedIndex = GetComboBoxSlot29().FindStringExact(s129)
        If GetComboBoxSlot29().Text = LookupTables.Ⴃ(393197369) Then
            GetComboBoxSlot29().SelectedIndex = 0
            GetInfoLabel().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote129 = StringTable.Ⴃ(393196539)
        End If

        GetComboBoxSlot28().SelectedIndex = GetComboBoxSlot28().FindStringExact(s130)
        If GetComboBoxSlot28().Text = LookupTables7.Ⴃ(393197369) Then
            GetComboBoxSlot28().SelectedIndex = 0
            GetWarningLabel().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote130 = LookupTables6.Ⴃ(393196375)
        End If

        GetComboBoxSlot27().SelectedIndex = GetComboBoxSlot27().FindStringExact(s131)
        If GetComboBoxSlot27().Text = LookupTables4.Ⴃ(393197363) Then
            GetComboBoxSlot27().SelectedIndex = 0
            GetErrorLabel2().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote131 = StringTables.Ⴃ(1577519810)
        End If

        GetComboBoxSlot26().SelectedIndex = GetComboBoxSlot26().FindStringExact(s132)
        If GetComboBoxSlot26().Text = LookupTables2.jip(393197357) Then
            GetComboBoxSlot26().SelectedIndex = 0
            GetHintLabel2().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote132 = LookupTables5.Ⴃ(393196439)
        End If

        GetComboBoxSlot25().SelectedIndex = GetComboBoxSlot25().FindStringExact(s133)
        If GetComboBoxSlot25().Text = Lexicon.Ⴃ(393197374) Then
            GetComboBoxSlot25().SelectedIndex = 0
            GetFooterLabel2().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote133 = LookupTables.Ⴃ(393196481)
        End If

        GetComboBoxSlot05().SelectedIndex = GetComboBoxSlot05().FindStringExact(s134)
        If GetComboBoxSlot05().Text = LookupTables3.Ⴃ(393197369) Then
            GetComboBoxSlot05().SelectedIndex = 0
            get_SpeedLabel().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote134 = LookupTables7.Ⴃ(393196454)
        End If

        GetComboBoxSlot04().SelectedIndex = GetComboBoxSlot04().FindStringExact(s135)
        If GetComboBoxSlot04().Text = StringTable.Ⴃ(393197363) Then
            GetComboBoxSlot04().SelectedIndex = 0
            get_LimitLabel().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote135 = LookupTables4.Ⴃ(393196158)
        End If

        GetComboBoxSlot03().SelectedIndex = GetComboBoxSlot03().FindStringExact(s136)
        If GetComboBoxSlot03().Text = LookupTables6.Ⴃ(393197354) Then
            GetComboBoxSlot03().SelectedIndex = 0
            get_HostLabel().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote136 = LookupTables2.jip(393196793)
        End If

        GetComboBoxSlot02().SelectedIndex = GetComboBoxSlot02().FindStringExact(s137)
        If GetComboBoxSlot02().Text = StringTables.Ⴃ(1577521140) Then
            GetComboBoxSlot02().SelectedIndex = 0
            get_PortLabel().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote137 = Lexicon.Ⴃ(393196321)
        End If

        GetComboBoxSlot01().SelectedIndex = GetComboBoxSlot01().FindStringExact(s138)
        If GetComboBoxSlot01().Text = LookupTables5.Ⴃ(393197341) Then
            GetComboBoxSlot01().SelectedIndex = 0
            get_UserLabel().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote138 = LookupTables3.Ⴃ(393196418)
        End If

        GetPriorityCombo().SelectedIndex = GetPriorityCombo().FindStringExact(s139)
        If GetPriorityCombo().Text = LookupTables.Ⴃ(393197369) Then
            GetPriorityCombo().SelectedIndex = 0
            get_SourceLabel().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote139 = StringTable.Ⴃ(393196495)
        End If

        GetOrderCombo().SelectedIndex = GetOrderCombo().FindStringExact(s140)
        If GetOrderCombo().Text = LookupTables7.Ⴃ(393197369) Then
            GetOrderCombo().SelectedIndex = 0
            get_TargetLabel().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote140 = LookupTables6.Ⴃ(393196448)
        End If

        GetComboBoxSlot12().SelectedIndex = GetComboBoxSlot12().FindStringExact(s141)
        If GetComboBoxSlot12().Text = LookupTables4.Ⴃ(393197363) Then
            GetComboBoxSlot12().SelectedIndex = 0
            get_AlertLabel().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote141 = StringTables.Ⴃ(1577519771)
        End If

        GetComboBoxSlot11().SelectedIndex = GetComboBoxSlot11().FindStringExact(s142)
        If GetComboBoxSlot11().Text = LookupTables2.jip(393197357) Then
            GetComboBoxSlot11().SelectedIndex = 0
            get_HeaderLabel().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote142 = LookupTables5.Ⴃ(393196767)
        End If

        GetComboBoxSlot10().SelectedIndex = GetComboBoxSlot10().FindStringExact(s143)
        If GetComboBoxSlot10().Text = Lexicon.Ⴃ(393197374) Then
            GetComboBoxSlot10().SelectedIndex = 0
            get_FooterLabel().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote143 = LookupTables.Ⴃ(393196063)
        End If

        GetComboBoxSlot09().SelectedIndex = GetComboBoxSlot09().FindStringExact(s144)
        If GetComboBoxSlot09().Text = LookupTables3.Ⴃ(393197369) Then
            GetComboBoxSlot09().SelectedIndex = 0
            get_NoteLabel().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote144 = LookupTables7.Ⴃ(393196453)
        End If

        GetComboBoxSlot08().SelectedIndex = GetComboBoxSlot08().FindStringExact(s145)
        If GetComboBoxSlot08().Text = StringTable.Ⴃ(393197363) Then
            GetComboBoxSlot08().SelectedIndex = 0
            get_HintLabel().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote145 = LookupTables4.Ⴃ(393196157)
        End If

        GetComboBoxSlot07().SelectedIndex = GetComboBoxSlot07().FindStringExact(s146)
        If GetComboBoxSlot07().Text = LookupTables6.Ⴃ(393197354) Then
            GetComboBoxSlot07().SelectedIndex = 0
            get_StepLabel().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote146 = LookupTables2.jip(393196447)
        End If

        GetComboBoxSlot06().SelectedIndex = GetComboBoxSlot06().FindStringExact(s147)
        If GetComboBoxSlot06().Text = StringTables.Ⴃ(1577521140) Then
            GetComboBoxSlot06().SelectedIndex = 0
            get_ModeLabel().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote147 = Lexicon.Ⴃ(393196324)
        End If

        GetComboBox16().SelectedIndex = GetComboBox16().FindStringExact(s148)
        If GetComboBox16().Text = LookupTables5.Ⴃ(393197341) Then
            GetComboBox16().SelectedIndex = 0
            GetLabelSlot23().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote148 = LookupTables3.Ⴃ(393196417)
        End If

        GetComboBox15().SelectedIndex = GetComboBox15().FindStringExact(s149)
        If GetComboBox15().Text = LookupTables.Ⴃ(393197369) Then
            GetComboBox15().SelectedIndex = 0
            GetLabelSlot24().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote149 = StringTable.Ⴃ(393196494)
        End If

        GetComboBox14().SelectedIndex = GetComboBox14().FindStringExact(s150)
        If GetComboBox14().Text = LookupTables7.Ⴃ(393197369) Then
            GetComboBox14().SelectedIndex = 0
            GetLabelSlot25().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote150 = LookupTables6.Ⴃ(393196455)
        End If

        GetComboBox13().SelectedIndex = GetComboBox13().FindStringExact(s151)
        If GetComboBox13().Text = LookupTables4.Ⴃ(393197363) Then
            GetComboBox13().SelectedIndex = 0
            GetLabelSlot26().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote151 = StringTables.Ⴃ(1577519748)
        End If

        GetComboBox12().SelectedIndex = GetComboBox12().FindStringExact(s152)
        If GetComboBox12().Text = LookupTables2.jip(393197357) Then
            GetComboBox12().SelectedIndex = 0
            GetLabelSlot27().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote152 = LookupTables5.Ⴃ(393196521)
        End If

        GetComboBox11().SelectedIndex = GetComboBox11().FindStringExact(s153)
        If GetComboBox11().Text = Lexicon.Ⴃ(393197374) Then
            GetComboBox11().SelectedIndex = 0
            GetLabelSlot28().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote153 = LookupTables.Ⴃ(393196924)
        End If

        GetComboBox10().SelectedIndex = GetComboBox10().FindStringExact(s154)
        If GetComboBox10().Text = LookupTables3.Ⴃ(393197369) Then
            GetComboBox10().SelectedIndex = 0
            GetLabelSlot29().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote154 = LookupTables7.Ⴃ(393196452)
        End If

        GetComboBox09().SelectedIndex = GetComboBox09().FindStringExact(s155)
        If GetComboBox09().Text = StringTable.Ⴃ(393197363) Then
            GetComboBox09().SelectedIndex = 0
            GetLabelSlot30().BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote155 = LookupTables4.Ⴃ(393196156)
        End If

        GetComboBox08().SelectedIndex = GetComboBox08().FindStringExact(s156)
        If GetComboBox08().Text = LookupTables6.Ⴃ(393197354) Then
            GetComboBox08().SelectedIndex = 0
            GetLabelSlot31().BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote156 = LookupTables2.jip(393196446)
        End If

        GetComboBox07().SelectedIndex = GetComboBox07().FindStringExact(s157)
        If GetComboBox07().Text = StringTables.Ⴃ(1577521140) Then
            GetComboBox07().SelectedIndex = 0
            GetLabelSlot32().BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote157 = Lexicon.Ⴃ(393196986)
        End If

        GetComboBox06().SelectedIndex = GetComboBox06().FindStringExact(s158)
        If GetComboBox06().Text = LookupTables5.Ⴃ(393197341) Then
            GetComboBox06().SelectedIndex = 0
            GetLabelSlot33().BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote158 = LookupTables3.Ⴃ(393196351)
        End If

        GetComboBox05().SelectedIndex = GetComboBox05().FindStringExact(s159)
        If GetComboBox05().Text = LookupTables.Ⴃ(393197369) Then
            GetComboBox05().SelectedIndex = 0
            GetLabelSlot34().BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote159 = StringTable.Ⴃ(393196493)
        End If

        GetComboBox04().SelectedIndex = GetComboBox04().FindStringExact(s160)
        If GetComboBox04().Text = LookupTables7.Ⴃ(393197369) Then
            GetComboBox04().SelectedIndex = 0
            GetLabelSlot35().BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote160 = LookupTables6.Ⴃ(393196454)
        End If

        GetComboBox03().SelectedIndex = GetComboBox03().FindStringExact(s161)
        If GetComboBox03().Text = LookupTables4.Ⴃ(393197363) Then
            GetComboBox03().SelectedIndex = 0
            GetLabelSlot36().BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote161 = StringTables.Ⴃ(1577519749)
        End If

        GetComboBox02().SelectedIndex = GetComboBox02().FindStringExact(s162)
        If GetComboBox02().Text = LookupTables2.jip(393197357) Then
            GetComboBox02().SelectedIndex = 0
            GetLabelSlot37().BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote162 = LookupTables5.Ⴃ(393196520)
        End If

        GetComboBox19().SelectedIndex = GetComboBox19().FindStringExact(s163)
        If GetComboBox19().Text = Lexicon.Ⴃ(393197374) Then
            GetComboBox19().SelectedIndex = 0
            GetLabel03().BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote163 = LookupTables.Ⴃ(393196062)
        End If

        ' This is the last block, so a rejection here always leaves stib at
        ' LookupTables.Ⴃ(393197322). The dialog then opens regardless of which fields were
        ' rejected earlier.
        GetComboBox01().SelectedIndex = GetComboBox01().FindStringExact(s164)
        If GetComboBox01().Text = LookupTables3.Ⴃ(393197369) Then
            GetComboBox01().SelectedIndex = 0
            GetLabelSlot38().BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote164 = LookupTables7.Ⴃ(393196443)
        End If

        ' Reset before the modal dialog below, so the form shows the default cursor while
        ' ShowDialog blocks.
        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' Only the final value of stib is compared, not a count of rejections. Suppose s4 is the
        ' only rejected field: stib keeps the s4 value and the dialog opens. If s5 is rejected as
        ' well, the s5 block overwrites stib, and the dialog opens only if that block's value
        ' compares equal to this one. Moving blocks, or changing which call a block assigns to
        ' stib, therefore changes when the dialog appears.
        If stib = LookupTables.Ⴃ(393197322) Then
            ' The data file check, which lists each rejected field by this form's ChoiceBox captions.
            Dim CLA As New MainForm3
            ' Keeps the dialog from getting its own taskbar button alongside this form's.
            CLA.ShowInTaskbar = False
            ' ShowDialog is modal, so ValidateFile does not return until this dialog is closed.
            CLA.ShowDialog()
        End If
    End Sub

End Class
End Namespace
