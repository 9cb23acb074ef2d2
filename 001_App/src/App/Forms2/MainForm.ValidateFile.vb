' Loads a fixed-layout text file chosen in ImportDialog and applies it to the combo boxes on
' MainForm, one file line per box. ValidateFile reads the first 167 lines into an array and checks
' the first line against a header value, stopping with a message if it differs. Each later line is
' matched exactly against one box's items. A box whose resulting Text equals the value its block
' compares with is put back on its first item, its paired label turns red, and a shared status
' string and a per-field issueNote member are written. After the last field, a test on that status
' string decides whether the MainForm3 dialog opens.
Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every block assigns SelectedIndex, so any SelectedIndexChanged handlers on these boxes run
    ''' during this call, in the order the fields appear in the file. ImportDialog.FileName must
    ''' already name a readable file: the StreamReader constructor throws when it cannot open the
    ''' path, and nothing in this method catches that.
    ''' </summary>
    Private Sub ValidateFile()

        ' An upper bound of 166 gives 167 slots, data(0) through data(166), which matches the loop
        ' bound below. Changing one bound without the other either leaves slots unfilled or
        ' indexes past the end of the array.
        Dim data(166) As String
        ' A StreamReader built from only a path reads UTF-8 and honours a byte order mark. A file
        ' saved in another encoding without a mark can decode into text that no longer matches the
        ' combo items exactly.
        Dim reader As New System.IO.StreamReader(ImportDialog.FileName)
        Dim index As Integer = 0

        ' Exactly 167 reads happen whatever the file holds. ReadLine returns Nothing once the end
        ' is reached, so a 100-line file leaves data(100) through data(166) as Nothing. Any line
        ' after the 167th is never read.
        Do While (index <= 166)
            data(index) = reader.ReadLine()
            index = index + 1
        Loop

        ' The first line is the header, and it is tested before anything on the form is touched.
        Dim master As String = data(0)
        ' Field lines start here. sN is data(N), the file's (N+1)th line, so s1 is the second
        ' line, s37 the 38th and s164 the 165th. The copies stop at s164 although 167 lines were
        ' read.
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
        ' Closing here releases the file before any message box or dialog opens. From this point
        ' only the copied strings are used.
        reader.Close()
        ' The header test comes before the first combo assignment, so a file with the wrong first
        ' line leaves every box, label colour and issueNote exactly as it was. An empty file makes
        ' master Nothing for this comparison.
        If master <> StringTable.Ⴃ(393196500) Then
            ' The cursor is set to Default on this early exit as well as at the end of the method,
            ' so both ways out leave the form with the same cursor.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            ' The Exit Sub after the message means no field at all is applied from a file whose
            ' header fails.
            MessageBox.Show(LookupTables.Ⴃ(393196071))
            Exit Sub
        End If
        ' Every failing block overwrites stib. After the last block it therefore holds the value
        ' from the last field that failed, or this starting value when none failed. Only that
        ' final value reaches the MainForm3 test at the end.
        Dim stib As String = StringTable.Ⴃ(393197321)

        ' Every field block follows this pattern. FindStringExact returns the index of the first
        ' item whose text equals s1 ignoring case, or -1 when none does, and assigning -1 clears
        ' the selection. The whole text must match, so "Ab" finds an item "ab" but not "ab ".
        SortCombo.SelectedIndex = SortCombo.FindStringExact(s1)
        ' A field counts as rejected when the box's Text after that assignment equals the result
        ' of the Ⴃ call it is compared with. The branch then selects item 0, and that assignment
        ' throws if the box holds no items.
        If SortCombo.Text = LookupTables4.Ⴃ(393197363) Then
            SortCombo.SelectedIndex = 0
            ' Only failure branches change label colours, and nothing in this method sets them
            ' back. A label turned red by an earlier import therefore stays red even when this
            ' file's s1 passes. PathLabel is painted again by the s126 block.
            PathLabel.BackColor = Color.Red
            ' Each failing block writes stib from its own Ⴃ call. The same calls recur in a fixed
            ' cycle through the blocks, so many different fields leave stib with an identical
            ' value.
            stib = LookupTables6.Ⴃ(393197430)
            ' issueNote1 is not a local variable, so it outlives this call. It is written only on
            ' failure and never cleared here, so a note from an earlier file remains when s1 now
            ' passes.
            issueNote1 = StringTables.Ⴃ(1577519774)
        End If

        ' s2, the third line, drives FilterCombo. The s23 block assigns FilterCombo again, and
        ' that later assignment is the selection the box keeps.
        Me.FilterCombo.SelectedIndex = Me.FilterCombo.FindStringExact(s2)
        If Me.FilterCombo.Text = LookupTables2.jip(393197357) Then
            Me.FilterCombo.SelectedIndex = 0
            ' CountLabel is also painted by the s93 block, so a red CountLabel alone does not show
            ' which of the two fields failed.
            CountLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote2 = LookupTables5.Ⴃ(393196770)
        End If

        ' s3 drives KindCombo, and no other block sets this box.
        Me.KindCombo.SelectedIndex = Me.KindCombo.FindStringExact(s3)
        If Me.KindCombo.Text = Lexicon.Ⴃ(393197374) Then
            Me.KindCombo.SelectedIndex = 0
            ' TotalLabel is painted by three blocks, for s3, s23 and s92.
            TotalLabel.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote3 = LookupTables.Ⴃ(393196070)
        End If

        ' s4 drives ModeCombo. The s31 block reassigns the same box later, and its result replaces
        ' this selection.
        Me.ModeCombo.SelectedIndex = Me.ModeCombo.FindStringExact(s4)
        If Me.ModeCombo.Text = LookupTables3.Ⴃ(393197369) Then
            Me.ModeCombo.SelectedIndex = 0
            ' FooterLabel is shared with the s107 and s143 blocks.
            FooterLabel.BackColor = Color.Red
            ' The final test compares stib with this same call. It is also assigned by the blocks
            ' for s14, s24, s40, s50, s60, s70, s80, s90, s94, s104, s114, s124, s134, s144, s154
            ' and s164.
            stib = LookupTables.Ⴃ(393197322)
            issueNote4 = LookupTables7.Ⴃ(393196462)
        End If

        ' s5, the sixth line, drives LevelCombo. The s30 block sets this box again later.
        Me.LevelCombo.SelectedIndex = Me.LevelCombo.FindStringExact(s5)
        If Me.LevelCombo.Text = StringTable.Ⴃ(393197363) Then
            Me.LevelCombo.SelectedIndex = 0
            ' ErrorLabel serves three fields: s5, s24 and s109.
            ErrorLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote5 = LookupTables4.Ⴃ(393196038)
        End If

        ' s6 drives ScaleCombo, and the s26 block assigns it a second time.
        Me.ScaleCombo.SelectedIndex = Me.ScaleCombo.FindStringExact(s6)
        If Me.ScaleCombo.Text = LookupTables6.Ⴃ(393197354) Then
            Me.ScaleCombo.SelectedIndex = 0
            ' HintLabel is shared with the s106 and s145 blocks.
            HintLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote6 = LookupTables2.jip(393196353)
        End If

        ' s7 drives ThemeCombo, and the s17 block assigns the same box again. When both fields
        ' match, the box ends on s17's item.
        Me.ThemeCombo.SelectedIndex = Me.ThemeCombo.FindStringExact(s7)
        If Me.ThemeCombo.Text = StringTables.Ⴃ(1577521140) Then
            Me.ThemeCombo.SelectedIndex = 0
            ' NoteLabel is also painted for s108 and s144.
            NoteLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote7 = Lexicon.Ⴃ(393196739)
        End If

        ' s8 drives LocaleCombo. This block's label, SizeLabel, is used by no other field.
        Me.LocaleCombo.SelectedIndex = Me.LocaleCombo.FindStringExact(s8)
        If Me.LocaleCombo.Text = LookupTables5.Ⴃ(393197341) Then
            Me.LocaleCombo.SelectedIndex = 0
            Me.SizeLabel.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote8 = LookupTables3.Ⴃ(393196424)
        End If

        ' s9, the tenth line, drives TypeCombo.
        Me.TypeCombo.SelectedIndex = Me.TypeCombo.FindStringExact(s9)
        If Me.TypeCombo.Text = LookupTables.Ⴃ(393197369) Then
            Me.TypeCombo.SelectedIndex = 0
            ' Visual Basic names are case-insensitive, so CaptionLabel here and captionLabel in
            ' the s112 and s128 blocks refer to one control.
            CaptionLabel.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote9 = StringTable.Ⴃ(393196340)
        End If

        ' s10 drives YearCombo, a different control from YearComboBox in the s100 block.
        Me.YearCombo.SelectedIndex = Me.YearCombo.FindStringExact(s10)
        If Me.YearCombo.Text = LookupTables7.Ⴃ(393197369) Then
            Me.YearCombo.SelectedIndex = 0
            ' TitleLabel is also painted by the s28 and s94 blocks.
            TitleLabel.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote10 = LookupTables6.Ⴃ(393197140)
        End If

        ' From this block on, boxes are named without Me., which still refers to the same form
        ' members.
        MonthCombo.SelectedIndex = MonthCombo.FindStringExact(s11)
        If MonthCombo.Text = LookupTables4.Ⴃ(393197363) Then
            MonthCombo.SelectedIndex = 0
            ' StatusLabel2 is shared with the s121 block. It is a different member from the
            ' StatusLabel20 through StatusLabel29 run further down.
            StatusLabel2.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote11 = StringTables.Ⴃ(1577520810)
        End If

        ' s12 drives RegionCombo, which is separate from RegionComboBox in the s95 block.
        RegionCombo.SelectedIndex = RegionCombo.FindStringExact(s12)
        If RegionCombo.Text = LookupTables2.jip(393197357) Then
            RegionCombo.SelectedIndex = 0
            RowLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote12 = LookupTables5.Ⴃ(393196535)
        End If

        ' s13 drives SizeCombo, a different control from SizeComboBox in the s92 block.
        SizeCombo.SelectedIndex = SizeCombo.FindStringExact(s13)
        If SizeCombo.Text = Lexicon.Ⴃ(393197374) Then
            SizeCombo.SelectedIndex = 0
            ColumnLabel.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote13 = LookupTables.Ⴃ(393196069)
        End If

        ' s14 drives ZoneCombo. A failure here assigns stib from the call the closing test uses.
        ZoneCombo.SelectedIndex = ZoneCombo.FindStringExact(s14)
        If ZoneCombo.Text = LookupTables3.Ⴃ(393197369) Then
            ZoneCombo.SelectedIndex = 0
            LineLabel.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote14 = LookupTables7.Ⴃ(393196461)
        End If

        ' s15, the sixteenth line, drives UnitCombo.
        UnitCombo.SelectedIndex = UnitCombo.FindStringExact(s15)
        If UnitCombo.Text = StringTable.Ⴃ(393197363) Then
            UnitCombo.SelectedIndex = 0
            WordLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote15 = LookupTables4.Ⴃ(393196037)
        End If

        ' s16 drives FormatCombo. Its label, TimeLabel, is shared with the s31 and s96 blocks.
        FormatCombo.SelectedIndex = FormatCombo.FindStringExact(s16)
        If FormatCombo.Text = LookupTables6.Ⴃ(393197354) Then
            FormatCombo.SelectedIndex = 0
            TimeLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote16 = LookupTables2.jip(393196355)
        End If

        ' This second assignment to ThemeCombo replaces the selection made from s7. After it, the
        ' s7 result survives only in NoteLabel's colour and in issueNote7.
        ThemeCombo.SelectedIndex = ThemeCombo.FindStringExact(s17)
        If ThemeCombo.Text = StringTables.Ⴃ(1577521140) Then
            ThemeCombo.SelectedIndex = 0
            ' DateLabel is painted by this block and by the s95 block.
            DateLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote17 = Lexicon.Ⴃ(393196135)
        End If

        ' s18 drives LanguageCombo, which is separate from LanguageComboBox in the s97 block.
        LanguageCombo.SelectedIndex = LanguageCombo.FindStringExact(s18)
        If LanguageCombo.Text = LookupTables5.Ⴃ(393197341) Then
            LanguageCombo.SelectedIndex = 0
            rateLabel.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote18 = LookupTables3.Ⴃ(393196431)
        End If

        ' s19 drives ComboBox17 and s20 drives ComboBox18. The numbers in these box names do not
        ' follow the field order.
        ComboBox17.SelectedIndex = ComboBox17.FindStringExact(s19)
        If ComboBox17.Text = LookupTables.Ⴃ(393197369) Then
            ComboBox17.SelectedIndex = 0
            Label01.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote19 = StringTable.Ⴃ(393196491)
        End If

        ComboBox18.SelectedIndex = ComboBox18.FindStringExact(s20)
        If ComboBox18.Text = LookupTables7.Ⴃ(393197369) Then
            ComboBox18.SelectedIndex = 0
            ' Label02 here and Label01 above each belong to a single field.
            Label02.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote20 = LookupTables6.Ⴃ(393196461)
        End If

        ' s21 drives GroupCombo. UserLabel is the same control as userLabel in the s125 and s138
        ' blocks.
        GroupCombo.SelectedIndex = GroupCombo.FindStringExact(s21)
        If GroupCombo.Text = LookupTables4.Ⴃ(393197363) Then
            GroupCombo.SelectedIndex = 0
            UserLabel.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote21 = StringTables.Ⴃ(1577519775)
        End If

        ' This second assignment to SortCombo replaces the s1 selection. OwnerLabel here is the
        ' same control as ownerLabel in the s117 block.
        SortCombo.SelectedIndex = SortCombo.FindStringExact(s22)
        If SortCombo.Text = LookupTables2.jip(393197357) Then
            SortCombo.SelectedIndex = 0
            OwnerLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote22 = LookupTables5.Ⴃ(393196534)
        End If

        ' FilterCombo is set again, this time from s23. The s2 result now remains only in
        ' CountLabel's colour and in issueNote2.
        FilterCombo.SelectedIndex = FilterCombo.FindStringExact(s23)
        If FilterCombo.Text = Lexicon.Ⴃ(393197374) Then
            FilterCombo.SelectedIndex = 0
            TotalLabel.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote23 = LookupTables.Ⴃ(393196495)
        End If

        ' s24 drives TargetCombo. A failure here sets stib to the value the final dialog test
        ' looks for.
        TargetCombo.SelectedIndex = TargetCombo.FindStringExact(s24)
        If TargetCombo.Text = LookupTables3.Ⴃ(393197369) Then
            TargetCombo.SelectedIndex = 0
            ErrorLabel.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote24 = LookupTables7.Ⴃ(393196460)
        End If

        ' s25, the 26th line, drives SourceCombo.
        SourceCombo.SelectedIndex = SourceCombo.FindStringExact(s25)
        If SourceCombo.Text = StringTable.Ⴃ(393197363) Then
            SourceCombo.SelectedIndex = 0
            nameLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote25 = LookupTables4.Ⴃ(393196036)
        End If

        ' ScaleCombo is assigned again, now from s26, replacing the s6 selection.
        ScaleCombo.SelectedIndex = ScaleCombo.FindStringExact(s26)
        If ScaleCombo.Text = LookupTables6.Ⴃ(393197354) Then
            ScaleCombo.SelectedIndex = 0
            valueLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote26 = LookupTables2.jip(393196452)
        End If

        ' s27 drives FontCombo, a different control from FontComboBox in the s107 block.
        FontCombo.SelectedIndex = FontCombo.FindStringExact(s27)
        If FontCombo.Text = StringTables.Ⴃ(1577521140) Then
            FontCombo.SelectedIndex = 0
            messageLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote27 = Lexicon.Ⴃ(393196054)
        End If

        ' s28 drives ColorCombo. This block is TitleLabel's second use.
        ColorCombo.SelectedIndex = ColorCombo.FindStringExact(s28)
        If ColorCombo.Text = LookupTables5.Ⴃ(393197341) Then
            ColorCombo.SelectedIndex = 0
            TitleLabel.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote28 = LookupTables3.Ⴃ(393196430)
        End If

        ' s29 drives StyleCombo, which is separate from StyleComboBox in the s109 block.
        StyleCombo.SelectedIndex = StyleCombo.FindStringExact(s29)
        If StyleCombo.Text = LookupTables.Ⴃ(393197369) Then
            StyleCombo.SelectedIndex = 0
            detailLabel.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote29 = StringTable.Ⴃ(393196764)
        End If

        ' LevelCombo is assigned again from s30, replacing the selection made from s5.
        LevelCombo.SelectedIndex = LevelCombo.FindStringExact(s30)
        If LevelCombo.Text = LookupTables7.Ⴃ(393197369) Then
            LevelCombo.SelectedIndex = 0
            stateLabel.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote30 = LookupTables6.Ⴃ(393196460)
        End If

        ' ModeCombo is set a second time, from s31. This block ends the run of fields whose notes
        ' hold only the Ⴃ result.
        ModeCombo.SelectedIndex = ModeCombo.FindStringExact(s31)
        If ModeCombo.Text = LookupTables4.Ⴃ(393197363) Then
            ModeCombo.SelectedIndex = 0
            TimeLabel.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote31 = StringTables.Ⴃ(1577520825)
        End If

        ' From s32 through s91, each note also carries the paired label's Text, read after the
        ' label turns red; changing BackColor does not alter that text. If Selector28 rejects s32,
        ' issueNote32 becomes the Ⴃ result followed directly by StatusLabel29.Text, with no
        ' separator added.
        Selector28.SelectedIndex = Selector28.FindStringExact(s32)
        If Selector28.Text = LookupTables2.jip(393197357) Then
            Selector28.SelectedIndex = 0
            StatusLabel29.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote32 = LookupTables5.Ⴃ(393196533) & StatusLabel29.Text
        End If

        ' In this run each selector pairs with the status label numbered one higher: Selector27
        ' with StatusLabel28, down to Selector02 with StatusLabel03.
        Selector27.SelectedIndex = Selector27.FindStringExact(s33)
        If Selector27.Text = LookupTables4.Ⴃ(393197363) Then
            Selector27.SelectedIndex = 0
            StatusLabel28.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote33 = StringTables.Ⴃ(1577519768) & StatusLabel28.Text
        End If

        ' s34, the 35th line, drives Selector26.
        Selector26.SelectedIndex = Selector26.FindStringExact(s34)
        If Selector26.Text = LookupTables7.Ⴃ(393197369) Then
            Selector26.SelectedIndex = 0
            StatusLabel27.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote34 = LookupTables6.Ⴃ(393196451) & StatusLabel27.Text
        End If

        ' s35 drives Selector25. Its note appends StatusLabel26.Text.
        Selector25.SelectedIndex = Selector25.FindStringExact(s35)
        If Selector25.Text = LookupTables.Ⴃ(393197369) Then
            Selector25.SelectedIndex = 0
            StatusLabel26.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote35 = StringTable.Ⴃ(393196490) & StatusLabel26.Text
        End If

        ' s36 drives Selector24, paired with StatusLabel25.
        Selector24.SelectedIndex = Selector24.FindStringExact(s36)
        If Selector24.Text = LookupTables5.Ⴃ(393197341) Then
            Selector24.SelectedIndex = 0
            StatusLabel25.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote36 = LookupTables3.Ⴃ(393196429) & StatusLabel25.Text
        End If

        ' s37, the 38th line, drives Selector23.
        Selector23.SelectedIndex = Selector23.FindStringExact(s37)
        If Selector23.Text = StringTables.Ⴃ(1577521140) Then
            Selector23.SelectedIndex = 0
            StatusLabel24.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote37 = Lexicon.Ⴃ(393196134) & StatusLabel24.Text
        End If

        ' s38 drives Selector22. Its note ends with StatusLabel23's caption.
        Selector22.SelectedIndex = Selector22.FindStringExact(s38)
        If Selector22.Text = LookupTables6.Ⴃ(393197354) Then
            Selector22.SelectedIndex = 0
            StatusLabel23.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote38 = LookupTables2.jip(393196443) & StatusLabel23.Text
        End If

        ' The Me. prefix used in the next two blocks changes nothing; it names the same form
        ' members.
        Selector21.SelectedIndex = Selector21.FindStringExact(s39)
        If Selector21.Text = StringTable.Ⴃ(393197363) Then
            Selector21.SelectedIndex = 0
            Me.StatusLabel22.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote39 = LookupTables4.Ⴃ(393196155) & Me.StatusLabel22.Text
        End If

        ' s40 drives Selector20. A failure here sets stib from the call the final test compares
        ' with.
        Selector20.SelectedIndex = Selector20.FindStringExact(s40)
        If Selector20.Text = LookupTables3.Ⴃ(393197369) Then
            Selector20.SelectedIndex = 0
            Me.StatusLabel21.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote40 = LookupTables7.Ⴃ(393196451) & Me.StatusLabel21.Text
        End If

        ' s41 drives Selector19, paired with StatusLabel20.
        Selector19.SelectedIndex = Selector19.FindStringExact(s41)
        If Selector19.Text = Lexicon.Ⴃ(393197374) Then
            Selector19.SelectedIndex = 0
            StatusLabel20.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote41 = LookupTables.Ⴃ(393196068) & StatusLabel20.Text
        End If

        ' s42 drives Selector18. Its note prefix comes from the same call as the s32 note, so the
        ' two notes differ only by label text.
        Selector18.SelectedIndex = Selector18.FindStringExact(s42)
        If Selector18.Text = LookupTables2.jip(393197357) Then
            Selector18.SelectedIndex = 0
            StatusLabel19.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote42 = LookupTables5.Ⴃ(393196533) & StatusLabel19.Text
        End If

        ' s43, the 44th line, drives Selector17.
        Selector17.SelectedIndex = Selector17.FindStringExact(s43)
        If Selector17.Text = LookupTables4.Ⴃ(393197363) Then
            Selector17.SelectedIndex = 0
            StatusLabel18.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote43 = StringTables.Ⴃ(1577519768) & StatusLabel18.Text
        End If

        ' s44 drives Selector16, paired with StatusLabel17.
        Selector16.SelectedIndex = Selector16.FindStringExact(s44)
        If Selector16.Text = LookupTables7.Ⴃ(393197369) Then
            Selector16.SelectedIndex = 0
            StatusLabel17.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote44 = LookupTables6.Ⴃ(393196451) & StatusLabel17.Text
        End If

        ' s45 drives Selector15. Its note appends StatusLabel16.Text.
        Selector15.SelectedIndex = Selector15.FindStringExact(s45)
        If Selector15.Text = LookupTables.Ⴃ(393197369) Then
            Selector15.SelectedIndex = 0
            StatusLabel16.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote45 = StringTable.Ⴃ(393196490) & StatusLabel16.Text
        End If

        ' s46 drives Selector14, paired with StatusLabel15.
        Selector14.SelectedIndex = Selector14.FindStringExact(s46)
        If Selector14.Text = LookupTables5.Ⴃ(393197341) Then
            Selector14.SelectedIndex = 0
            StatusLabel15.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote46 = LookupTables3.Ⴃ(393196429) & StatusLabel15.Text
        End If

        ' s47 drives Selector13, paired with StatusLabel14.
        Selector13.SelectedIndex = Selector13.FindStringExact(s47)
        If Selector13.Text = StringTables.Ⴃ(1577521140) Then
            Selector13.SelectedIndex = 0
            StatusLabel14.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote47 = Lexicon.Ⴃ(393196134) & StatusLabel14.Text
        End If

        ' s48 drives Selector12. Its note ends with StatusLabel13's caption.
        Selector12.SelectedIndex = Selector12.FindStringExact(s48)
        If Selector12.Text = LookupTables6.Ⴃ(393197354) Then
            Selector12.SelectedIndex = 0
            StatusLabel13.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote48 = LookupTables2.jip(393196443) & StatusLabel13.Text
        End If

        ' s49, the 50th line, drives Selector11.
        Selector11.SelectedIndex = Selector11.FindStringExact(s49)
        If Selector11.Text = StringTable.Ⴃ(393197363) Then
            Selector11.SelectedIndex = 0
            StatusLabel12.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote49 = LookupTables4.Ⴃ(393196155) & StatusLabel12.Text
        End If

        ' s50 drives Selector10, whose failure assigns the final-test value to stib.
        Selector10.SelectedIndex = Selector10.FindStringExact(s50)
        If Selector10.Text = LookupTables3.Ⴃ(393197369) Then
            Selector10.SelectedIndex = 0
            StatusLabel11.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote50 = LookupTables7.Ⴃ(393196451) & StatusLabel11.Text
        End If

        ' s51 drives Selector09, paired with StatusLabel10.
        Selector09.SelectedIndex = Selector09.FindStringExact(s51)
        If Selector09.Text = Lexicon.Ⴃ(393197374) Then
            Selector09.SelectedIndex = 0
            StatusLabel10.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote51 = LookupTables.Ⴃ(393196068) & StatusLabel10.Text
        End If

        ' s52 drives Selector08, paired with StatusLabel09.
        Selector08.SelectedIndex = Selector08.FindStringExact(s52)
        If Selector08.Text = LookupTables2.jip(393197357) Then
            Selector08.SelectedIndex = 0
            StatusLabel09.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote52 = LookupTables5.Ⴃ(393196533) & StatusLabel09.Text
        End If

        ' s53 drives Selector07, paired with StatusLabel08.
        Selector07.SelectedIndex = Selector07.FindStringExact(s53)
        If Selector07.Text = LookupTables4.Ⴃ(393197363) Then
            Selector07.SelectedIndex = 0
            StatusLabel08.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote53 = StringTables.Ⴃ(1577519768) & StatusLabel08.Text
        End If

        ' s54 drives Selector06, paired with StatusLabel07.
        Selector06.SelectedIndex = Selector06.FindStringExact(s54)
        If Selector06.Text = LookupTables7.Ⴃ(393197369) Then
            Selector06.SelectedIndex = 0
            StatusLabel07.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote54 = LookupTables6.Ⴃ(393196451) & StatusLabel07.Text
        End If

        ' s55 drives Selector05, paired with StatusLabel06.
        Selector05.SelectedIndex = Selector05.FindStringExact(s55)
        If Selector05.Text = LookupTables.Ⴃ(393197369) Then
            Selector05.SelectedIndex = 0
            StatusLabel06.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote55 = StringTable.Ⴃ(393196490) & StatusLabel06.Text
        End If

        ' s56 drives Selector04, paired with StatusLabel05.
        Selector04.SelectedIndex = Selector04.FindStringExact(s56)
        If Selector04.Text = LookupTables5.Ⴃ(393197341) Then
            Selector04.SelectedIndex = 0
            StatusLabel05.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote56 = LookupTables3.Ⴃ(393196429) & StatusLabel05.Text
        End If

        ' s57 drives Selector03, paired with StatusLabel04.
        Selector03.SelectedIndex = Selector03.FindStringExact(s57)
        If Selector03.Text = StringTables.Ⴃ(1577521140) Then
            Selector03.SelectedIndex = 0
            StatusLabel04.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote57 = Lexicon.Ⴃ(393196134) & StatusLabel04.Text
        End If

        ' s58 drives Selector02, the last selector in this run, paired with StatusLabel03.
        Selector02.SelectedIndex = Selector02.FindStringExact(s58)
        If Selector02.Text = LookupTables6.Ⴃ(393197354) Then
            Selector02.SelectedIndex = 0
            StatusLabel03.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote58 = LookupTables2.jip(393196443) & StatusLabel03.Text
        End If

        ' s59 drives ComboBoxSlot39, which pairs with StatusLabel02 and closes the status-label
        ' run.
        ComboBoxSlot39.SelectedIndex = ComboBoxSlot39.FindStringExact(s59)
        If ComboBoxSlot39.Text = StringTable.Ⴃ(393197363) Then
            ComboBoxSlot39.SelectedIndex = 0
            StatusLabel02.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote59 = LookupTables4.Ⴃ(393196155) & StatusLabel02.Text
        End If

        ' s60 drives ComboBoxSlot38, paired with LabelSlot40. A failure here sets stib to the
        ' final-test value.
        ComboBoxSlot38.SelectedIndex = ComboBoxSlot38.FindStringExact(s60)
        If ComboBoxSlot38.Text = LookupTables3.Ⴃ(393197369) Then
            ComboBoxSlot38.SelectedIndex = 0
            LabelSlot40.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote60 = LookupTables7.Ⴃ(393196451) & LabelSlot40.Text
        End If

        ' s61 drives ComboBoxSlot37, paired with LabelSlot39. Its note appends that label's
        ' caption.
        ComboBoxSlot37.SelectedIndex = ComboBoxSlot37.FindStringExact(s61)
        If ComboBoxSlot37.Text = Lexicon.Ⴃ(393197374) Then
            ComboBoxSlot37.SelectedIndex = 0
            LabelSlot39.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote61 = LookupTables.Ⴃ(393196068) & LabelSlot39.Text
        End If

        ' s62 starts a run from ComboSlot21 down to ComboSlot3, paired in turn with LabelTwenty
        ' down to LabelTwo.
        ComboSlot21.SelectedIndex = ComboSlot21.FindStringExact(s62)
        If ComboSlot21.Text = LookupTables2.jip(393197357) Then
            ComboSlot21.SelectedIndex = 0
            LabelTwenty.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote62 = LookupTables5.Ⴃ(393196533) & LabelTwenty.Text
        End If

        ' s63 drives ComboSlot20, paired with LabelNineteen.
        ComboSlot20.SelectedIndex = ComboSlot20.FindStringExact(s63)
        If ComboSlot20.Text = LookupTables4.Ⴃ(393197363) Then
            ComboSlot20.SelectedIndex = 0
            LabelNineteen.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote63 = StringTables.Ⴃ(1577519768) & LabelNineteen.Text
        End If

        ' s64, the 65th line, drives ComboSlot19.
        ComboSlot19.SelectedIndex = ComboSlot19.FindStringExact(s64)
        If ComboSlot19.Text = LookupTables7.Ⴃ(393197369) Then
            ComboSlot19.SelectedIndex = 0
            LabelEighteen.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote64 = LookupTables6.Ⴃ(393196451) & LabelEighteen.Text
        End If

        ' s65 drives ComboSlot18. Its note appends LabelSeventeen.Text.
        ComboSlot18.SelectedIndex = ComboSlot18.FindStringExact(s65)
        If ComboSlot18.Text = LookupTables.Ⴃ(393197369) Then
            ComboSlot18.SelectedIndex = 0
            LabelSeventeen.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote65 = StringTable.Ⴃ(393196490) & LabelSeventeen.Text
        End If

        ' s66 drives ComboSlot17, paired with LabelSixteen.
        ComboSlot17.SelectedIndex = ComboSlot17.FindStringExact(s66)
        If ComboSlot17.Text = LookupTables5.Ⴃ(393197341) Then
            ComboSlot17.SelectedIndex = 0
            LabelSixteen.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote66 = LookupTables3.Ⴃ(393196429) & LabelSixteen.Text
        End If

        ' s67 drives ComboSlot16, paired with LabelFifteen.
        ComboSlot16.SelectedIndex = ComboSlot16.FindStringExact(s67)
        If ComboSlot16.Text = StringTables.Ⴃ(1577521140) Then
            ComboSlot16.SelectedIndex = 0
            LabelFifteen.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote67 = Lexicon.Ⴃ(393196134) & LabelFifteen.Text
        End If

        ' s68 drives ComboSlot15. The Me. prefixes from here to the s77 block make no difference.
        ComboSlot15.SelectedIndex = ComboSlot15.FindStringExact(s68)
        If ComboSlot15.Text = LookupTables6.Ⴃ(393197354) Then
            ComboSlot15.SelectedIndex = 0
            Me.LabelFourteen.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote68 = LookupTables2.jip(393196443) & Me.LabelFourteen.Text
        End If

        ' s69 drives ComboSlot14, paired with LabelThirteen.
        ComboSlot14.SelectedIndex = ComboSlot14.FindStringExact(s69)
        If ComboSlot14.Text = StringTable.Ⴃ(393197363) Then
            ComboSlot14.SelectedIndex = 0
            Me.LabelThirteen.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote69 = LookupTables4.Ⴃ(393196155) & Me.LabelThirteen.Text
        End If

        ' s70 drives ComboSlot13. A failure here assigns stib from the final-test call.
        ComboSlot13.SelectedIndex = ComboSlot13.FindStringExact(s70)
        If ComboSlot13.Text = LookupTables3.Ⴃ(393197369) Then
            ComboSlot13.SelectedIndex = 0
            Me.LabelTwelve.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote70 = LookupTables7.Ⴃ(393196451) & Me.LabelTwelve.Text
        End If

        ' s71 drives ComboSlot12, paired with LabelEleven.
        ComboSlot12.SelectedIndex = ComboSlot12.FindStringExact(s71)
        If ComboSlot12.Text = Lexicon.Ⴃ(393197374) Then
            ComboSlot12.SelectedIndex = 0
            Me.LabelEleven.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote71 = LookupTables.Ⴃ(393196068) & Me.LabelEleven.Text
        End If

        ' s72 drives ComboSlot11, paired with LabelTen.
        ComboSlot11.SelectedIndex = ComboSlot11.FindStringExact(s72)
        If ComboSlot11.Text = LookupTables2.jip(393197357) Then
            ComboSlot11.SelectedIndex = 0
            Me.LabelTen.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote72 = LookupTables5.Ⴃ(393196533) & Me.LabelTen.Text
        End If

        ' s73, the 74th line, drives ComboSlot10.
        ComboSlot10.SelectedIndex = ComboSlot10.FindStringExact(s73)
        If ComboSlot10.Text = LookupTables4.Ⴃ(393197363) Then
            ComboSlot10.SelectedIndex = 0
            Me.LabelNine.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote73 = StringTables.Ⴃ(1577519768) & Me.LabelNine.Text
        End If

        ' s74 drives ComboSlot9, paired with LabelEight.
        ComboSlot9.SelectedIndex = ComboSlot9.FindStringExact(s74)
        If ComboSlot9.Text = LookupTables7.Ⴃ(393197369) Then
            ComboSlot9.SelectedIndex = 0
            Me.LabelEight.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote74 = LookupTables6.Ⴃ(393196451) & Me.LabelEight.Text
        End If

        ' s75 drives ComboSlot8, paired with LabelSeven.
        ComboSlot8.SelectedIndex = ComboSlot8.FindStringExact(s75)
        If ComboSlot8.Text = LookupTables.Ⴃ(393197369) Then
            ComboSlot8.SelectedIndex = 0
            Me.LabelSeven.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote75 = StringTable.Ⴃ(393196490) & Me.LabelSeven.Text
        End If

        ' s76 drives ComboSlot7, paired with LabelSix.
        ComboSlot7.SelectedIndex = ComboSlot7.FindStringExact(s76)
        If ComboSlot7.Text = LookupTables5.Ⴃ(393197341) Then
            ComboSlot7.SelectedIndex = 0
            Me.LabelSix.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote76 = LookupTables3.Ⴃ(393196429) & Me.LabelSix.Text
        End If

        ' s77 drives ComboSlot6, paired with LabelFive.
        ComboSlot6.SelectedIndex = ComboSlot6.FindStringExact(s77)
        If ComboSlot6.Text = StringTables.Ⴃ(1577521140) Then
            ComboSlot6.SelectedIndex = 0
            Me.LabelFive.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote77 = Lexicon.Ⴃ(393196134) & Me.LabelFive.Text
        End If

        ' s78 drives ComboSlot5, paired with LabelFour.
        ComboSlot5.SelectedIndex = ComboSlot5.FindStringExact(s78)
        If ComboSlot5.Text = LookupTables6.Ⴃ(393197354) Then
            ComboSlot5.SelectedIndex = 0
            LabelFour.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote78 = LookupTables2.jip(393196443) & LabelFour.Text
        End If

        ' s79 drives ComboSlot4, paired with LabelThree.
        ComboSlot4.SelectedIndex = ComboSlot4.FindStringExact(s79)
        If ComboSlot4.Text = StringTable.Ⴃ(393197363) Then
            ComboSlot4.SelectedIndex = 0
            LabelThree.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote79 = LookupTables4.Ⴃ(393196155) & LabelThree.Text
        End If

        ' s80 drives ComboSlot3, paired with LabelTwo. A failure here sets the final-test value.
        ComboSlot3.SelectedIndex = ComboSlot3.FindStringExact(s80)
        If ComboSlot3.Text = LookupTables3.Ⴃ(393197369) Then
            ComboSlot3.SelectedIndex = 0
            LabelTwo.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote80 = LookupTables7.Ⴃ(393196451) & LabelTwo.Text
        End If

        ' s81 drives ComboSlot2, which pairs with StatusLabel40 rather than a word-named label.
        ComboSlot2.SelectedIndex = ComboSlot2.FindStringExact(s81)
        If ComboSlot2.Text = Lexicon.Ⴃ(393197374) Then
            ComboSlot2.SelectedIndex = 0
            StatusLabel40.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote81 = LookupTables.Ⴃ(393196068) & StatusLabel40.Text
        End If

        ' s82 starts a run from Selector38 down to Selector29, each paired with the status label
        ' one higher.
        Selector38.SelectedIndex = Selector38.FindStringExact(s82)
        If Selector38.Text = LookupTables2.jip(393197357) Then
            Selector38.SelectedIndex = 0
            StatusLabel39.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote82 = LookupTables5.Ⴃ(393196533) & StatusLabel39.Text
        End If

        ' s83 drives Selector37, paired with StatusLabel38.
        Selector37.SelectedIndex = Selector37.FindStringExact(s83)
        If Selector37.Text = LookupTables4.Ⴃ(393197363) Then
            Selector37.SelectedIndex = 0
            StatusLabel38.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote83 = StringTables.Ⴃ(1577519768) & StatusLabel38.Text
        End If

        ' s84 drives Selector36, paired with StatusLabel37.
        Selector36.SelectedIndex = Selector36.FindStringExact(s84)
        If Selector36.Text = LookupTables7.Ⴃ(393197369) Then
            Selector36.SelectedIndex = 0
            StatusLabel37.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote84 = LookupTables6.Ⴃ(393196451) & StatusLabel37.Text
        End If

        ' s85 drives Selector35, paired with StatusLabel36.
        Selector35.SelectedIndex = Selector35.FindStringExact(s85)
        If Selector35.Text = LookupTables.Ⴃ(393197369) Then
            Selector35.SelectedIndex = 0
            StatusLabel36.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote85 = StringTable.Ⴃ(393196490) & StatusLabel36.Text
        End If

        ' s86 drives Selector34, paired with StatusLabel35.
        Selector34.SelectedIndex = Selector34.FindStringExact(s86)
        If Selector34.Text = LookupTables5.Ⴃ(393197341) Then
            Selector34.SelectedIndex = 0
            StatusLabel35.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote86 = LookupTables3.Ⴃ(393196429) & StatusLabel35.Text
        End If

        ' s87 drives Selector33, paired with StatusLabel34.
        Selector33.SelectedIndex = Selector33.FindStringExact(s87)
        If Selector33.Text = StringTables.Ⴃ(1577521140) Then
            Selector33.SelectedIndex = 0
            StatusLabel34.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote87 = Lexicon.Ⴃ(393196134) & StatusLabel34.Text
        End If

        ' s88 drives Selector32, paired with StatusLabel33.
        Selector32.SelectedIndex = Selector32.FindStringExact(s88)
        If Selector32.Text = LookupTables6.Ⴃ(393197354) Then
            Selector32.SelectedIndex = 0
            StatusLabel33.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote88 = LookupTables2.jip(393196443) & StatusLabel33.Text
        End If

        ' s89 drives Selector31, paired with StatusLabel32.
        Selector31.SelectedIndex = Selector31.FindStringExact(s89)
        If Selector31.Text = StringTable.Ⴃ(393197363) Then
            Selector31.SelectedIndex = 0
            StatusLabel32.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote89 = LookupTables4.Ⴃ(393196155) & StatusLabel32.Text
        End If

        ' s90 drives Selector30. A failure here sets stib to the final-test value.
        Selector30.SelectedIndex = Selector30.FindStringExact(s90)
        If Selector30.Text = LookupTables3.Ⴃ(393197369) Then
            Selector30.SelectedIndex = 0
            StatusLabel31.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote90 = LookupTables7.Ⴃ(393196451) & StatusLabel31.Text
        End If

        ' s91 drives Selector29. It is the last field whose note appends a label caption.
        Selector29.SelectedIndex = Selector29.FindStringExact(s91)
        If Selector29.Text = Lexicon.Ⴃ(393197374) Then
            Selector29.SelectedIndex = 0
            StatusLabel30.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote91 = LookupTables.Ⴃ(393196068) & StatusLabel30.Text
        End If

        ' From s92 on, notes again hold only the Ⴃ result. This block is TotalLabel's third use.
        SizeComboBox.SelectedIndex = SizeComboBox.FindStringExact(s92)
        If SizeComboBox.Text = LookupTables2.jip(393197357) Then
            SizeComboBox.SelectedIndex = 0
            TotalLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote92 = LookupTables5.Ⴃ(393196532)
        End If

        ' s93 drives ModeComboBox, a different control from ModeCombo. CountLabel is reused here
        ' from the s2 block.
        ModeComboBox.SelectedIndex = ModeComboBox.FindStringExact(s93)
        If ModeComboBox.Text = Lexicon.Ⴃ(393197374) Then
            ModeComboBox.SelectedIndex = 0
            CountLabel.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote93 = LookupTables.Ⴃ(393196059)
        End If

        ' s94 drives ZoneComboBox. A failure here sets stib from the final-test call and paints
        ' TitleLabel a third time.
        ZoneComboBox.SelectedIndex = ZoneComboBox.FindStringExact(s94)
        If ZoneComboBox.Text = LookupTables3.Ⴃ(393197369) Then
            ZoneComboBox.SelectedIndex = 0
            TitleLabel.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote94 = LookupTables7.Ⴃ(393196450)
        End If

        ' s95 drives RegionComboBox, reusing DateLabel from the s17 block.
        RegionComboBox.SelectedIndex = RegionComboBox.FindStringExact(s95)
        If RegionComboBox.Text = StringTable.Ⴃ(393197363) Then
            RegionComboBox.SelectedIndex = 0
            DateLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote95 = LookupTables4.Ⴃ(393196154)
        End If

        ' s96 drives ThemeComboBox, whose label TimeLabel is already shared with s16 and s31.
        ThemeComboBox.SelectedIndex = ThemeComboBox.FindStringExact(s96)
        If ThemeComboBox.Text = LookupTables6.Ⴃ(393197354) Then
            ThemeComboBox.SelectedIndex = 0
            TimeLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote96 = LookupTables2.jip(393196442)
        End If

        ' s97 drives LanguageComboBox. StatusLabel here is a different member from StatusLabel2.
        LanguageComboBox.SelectedIndex = LanguageComboBox.FindStringExact(s97)
        If LanguageComboBox.Text = StringTables.Ⴃ(1577521140) Then
            LanguageComboBox.SelectedIndex = 0
            StatusLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote97 = Lexicon.Ⴃ(393196133)
        End If

        ' s98 drives DayComboBox. HeaderLabel is painted again by the s142 block.
        DayComboBox.SelectedIndex = DayComboBox.FindStringExact(s98)
        If DayComboBox.Text = LookupTables5.Ⴃ(393197341) Then
            DayComboBox.SelectedIndex = 0
            HeaderLabel.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote98 = LookupTables3.Ⴃ(393196428)
        End If

        ' s99, the 100th line, drives MonthComboBox, paired with Label08.
        MonthComboBox.SelectedIndex = MonthComboBox.FindStringExact(s99)
        If MonthComboBox.Text = LookupTables.Ⴃ(393197369) Then
            MonthComboBox.SelectedIndex = 0
            Label08.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote99 = StringTable.Ⴃ(393196489)
        End If

        ' s100 drives YearComboBox, paired with Label07.
        YearComboBox.SelectedIndex = YearComboBox.FindStringExact(s100)
        If YearComboBox.Text = LookupTables7.Ⴃ(393197369) Then
            YearComboBox.SelectedIndex = 0
            Label07.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote100 = LookupTables6.Ⴃ(393196450)
        End If

        ' s101 drives GroupComboBox, paired with Label06.
        GroupComboBox.SelectedIndex = GroupComboBox.FindStringExact(s101)
        If GroupComboBox.Text = LookupTables4.Ⴃ(393197363) Then
            GroupComboBox.SelectedIndex = 0
            Label06.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote101 = StringTables.Ⴃ(1577519861)
        End If

        ' s102 drives FilterComboBox, a different control from FilterCombo, paired with Label05.
        FilterComboBox.SelectedIndex = FilterComboBox.FindStringExact(s102)
        If FilterComboBox.Text = LookupTables2.jip(393197357) Then
            FilterComboBox.SelectedIndex = 0
            Label05.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote102 = LookupTables5.Ⴃ(393196759)
        End If

        ' s103 drives SortComboBox, paired with Label04.
        SortComboBox.SelectedIndex = SortComboBox.FindStringExact(s103)
        If SortComboBox.Text = Lexicon.Ⴃ(393197374) Then
            SortComboBox.SelectedIndex = 0
            Label04.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote103 = LookupTables.Ⴃ(393196058)
        End If

        ' s104 drives OutputComboBox. A failure here sets the final-test value.
        OutputComboBox.SelectedIndex = OutputComboBox.FindStringExact(s104)
        If OutputComboBox.Text = LookupTables3.Ⴃ(393197369) Then
            OutputComboBox.SelectedIndex = 0
            PrefixLabel.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote104 = LookupTables7.Ⴃ(393196449)
        End If

        ' s105 drives FormatComboBox. SummaryLabel is shared with the s110 block.
        FormatComboBox.SelectedIndex = FormatComboBox.FindStringExact(s105)
        If FormatComboBox.Text = StringTable.Ⴃ(393197363) Then
            FormatComboBox.SelectedIndex = 0
            SummaryLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote105 = LookupTables4.Ⴃ(393196153)
        End If

        ' s106 drives EncodingComboBox. HintLabel is painted here for the second of its three
        ' fields.
        EncodingComboBox.SelectedIndex = EncodingComboBox.FindStringExact(s106)
        If EncodingComboBox.Text = LookupTables6.Ⴃ(393197354) Then
            EncodingComboBox.SelectedIndex = 0
            HintLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote106 = LookupTables2.jip(393196441)
        End If

        ' s107 drives FontComboBox, reusing FooterLabel.
        FontComboBox.SelectedIndex = FontComboBox.FindStringExact(s107)
        If FontComboBox.Text = StringTables.Ⴃ(1577521140) Then
            FontComboBox.SelectedIndex = 0
            FooterLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote107 = Lexicon.Ⴃ(393196316)
        End If

        ' s108 drives ColorComboBox, reusing NoteLabel.
        ColorComboBox.SelectedIndex = ColorComboBox.FindStringExact(s108)
        If ColorComboBox.Text = LookupTables5.Ⴃ(393197341) Then
            ColorComboBox.SelectedIndex = 0
            NoteLabel.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote108 = LookupTables3.Ⴃ(393196450)
        End If

        ' s109 drives StyleComboBox. It is ErrorLabel's third field.
        StyleComboBox.SelectedIndex = StyleComboBox.FindStringExact(s109)
        If StyleComboBox.Text = LookupTables.Ⴃ(393197369) Then
            StyleComboBox.SelectedIndex = 0
            ErrorLabel.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote109 = StringTable.Ⴃ(393196543)
        End If

        ' s110 drives ComboBoxSlot24, which shares SummaryLabel with s105.
        ComboBoxSlot24.SelectedIndex = ComboBoxSlot24.FindStringExact(s110)
        If ComboBoxSlot24.Text = LookupTables7.Ⴃ(393197369) Then
            ComboBoxSlot24.SelectedIndex = 0
            SummaryLabel.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote110 = LookupTables6.Ⴃ(393196449)
        End If

        ' s111 drives ComboBoxSlot23. resultLabel belongs to this field only.
        ComboBoxSlot23.SelectedIndex = ComboBoxSlot23.FindStringExact(s111)
        If ComboBoxSlot23.Text = LookupTables4.Ⴃ(393197363) Then
            ComboBoxSlot23.SelectedIndex = 0
            resultLabel.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote111 = StringTables.Ⴃ(1577519769)
        End If

        ' s112 drives ComboBoxSlot22. captionLabel here is the same control as CaptionLabel in the
        ' s9 block.
        ComboBoxSlot22.SelectedIndex = ComboBoxSlot22.FindStringExact(s112)
        If ComboBoxSlot22.Text = LookupTables2.jip(393197357) Then
            ComboBoxSlot22.SelectedIndex = 0
            captionLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote112 = LookupTables5.Ⴃ(393196523)
        End If

        ' s113 drives ComboBoxSlot21, paired with badgeLabel.
        ComboBoxSlot21.SelectedIndex = ComboBoxSlot21.FindStringExact(s113)
        If ComboBoxSlot21.Text = Lexicon.Ⴃ(393197374) Then
            ComboBoxSlot21.SelectedIndex = 0
            badgeLabel.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote113 = LookupTables.Ⴃ(393196057)
        End If

        ' s114 drives ComboBoxSlot20. A failure here sets stib to the final-test value.
        ComboBoxSlot20.SelectedIndex = ComboBoxSlot20.FindStringExact(s114)
        If ComboBoxSlot20.Text = LookupTables3.Ⴃ(393197369) Then
            ComboBoxSlot20.SelectedIndex = 0
            scoreLabel.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote114 = LookupTables7.Ⴃ(393196448)
        End If

        ' s115 drives ComboBoxSlot19, paired with codeLabel.
        ComboBoxSlot19.SelectedIndex = ComboBoxSlot19.FindStringExact(s115)
        If ComboBoxSlot19.Text = StringTable.Ⴃ(393197363) Then
            ComboBoxSlot19.SelectedIndex = 0
            codeLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote115 = LookupTables4.Ⴃ(393196152)
        End If

        ' s116 drives ComboBoxSlot18, paired with filterLabel.
        ComboBoxSlot18.SelectedIndex = ComboBoxSlot18.FindStringExact(s116)
        If ComboBoxSlot18.Text = LookupTables6.Ⴃ(393197354) Then
            ComboBoxSlot18.SelectedIndex = 0
            filterLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote116 = LookupTables2.jip(393196440)
        End If

        ' s117 drives ComboBoxSlot17. ownerLabel is the same control as OwnerLabel in the s22
        ' block.
        ComboBoxSlot17.SelectedIndex = ComboBoxSlot17.FindStringExact(s117)
        If ComboBoxSlot17.Text = StringTables.Ⴃ(1577521140) Then
            ComboBoxSlot17.SelectedIndex = 0
            ownerLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote117 = Lexicon.Ⴃ(393196132)
        End If

        ' s118 drives ComboBoxSlot16, paired with logLabel.
        ComboBoxSlot16.SelectedIndex = ComboBoxSlot16.FindStringExact(s118)
        If ComboBoxSlot16.Text = LookupTables5.Ⴃ(393197341) Then
            ComboBoxSlot16.SelectedIndex = 0
            logLabel.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote118 = LookupTables3.Ⴃ(393196419)
        End If

        ' s119 drives ComboBoxSlot15. TitleLabel2 is a different member from TitleLabel.
        ComboBoxSlot15.SelectedIndex = ComboBoxSlot15.FindStringExact(s119)
        If ComboBoxSlot15.Text = LookupTables.Ⴃ(393197369) Then
            ComboBoxSlot15.SelectedIndex = 0
            TitleLabel2.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote119 = StringTable.Ⴃ(393196488)
        End If

        ' s120 drives ComboBoxSlot14, paired with SubtitleLabel.
        ComboBoxSlot14.SelectedIndex = ComboBoxSlot14.FindStringExact(s120)
        If ComboBoxSlot14.Text = LookupTables7.Ⴃ(393197369) Then
            ComboBoxSlot14.SelectedIndex = 0
            SubtitleLabel.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote120 = LookupTables6.Ⴃ(393196360)
        End If

        ' s121 drives ComboBoxSlot13, which shares StatusLabel2 with the s11 block.
        ComboBoxSlot13.SelectedIndex = ComboBoxSlot13.FindStringExact(s121)
        If ComboBoxSlot13.Text = LookupTables4.Ⴃ(393197363) Then
            ComboBoxSlot13.SelectedIndex = 0
            StatusLabel2.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote121 = StringTables.Ⴃ(1577519770)
        End If

        ' s122 drives ComboBoxSlot36. The slot numbering jumps here and then counts down again.
        ComboBoxSlot36.SelectedIndex = ComboBoxSlot36.FindStringExact(s122)
        If ComboBoxSlot36.Text = LookupTables2.jip(393197357) Then
            ComboBoxSlot36.SelectedIndex = 0
            VersionLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote122 = LookupTables5.Ⴃ(393196522)
        End If

        ' s123 drives ComboBoxSlot35, paired with TimeLabel2.
        ComboBoxSlot35.SelectedIndex = ComboBoxSlot35.FindStringExact(s123)
        If ComboBoxSlot35.Text = Lexicon.Ⴃ(393197374) Then
            ComboBoxSlot35.SelectedIndex = 0
            TimeLabel2.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote123 = LookupTables.Ⴃ(393196056)
        End If

        ' s124 drives ComboBoxSlot34. A failure here sets the final-test value.
        ComboBoxSlot34.SelectedIndex = ComboBoxSlot34.FindStringExact(s124)
        If ComboBoxSlot34.Text = LookupTables3.Ⴃ(393197369) Then
            ComboBoxSlot34.SelectedIndex = 0
            DateLabel2.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote124 = LookupTables7.Ⴃ(393196455)
        End If

        ' s125 drives ComboBoxSlot33. userLabel is the same control as UserLabel in the s21 block.
        ComboBoxSlot33.SelectedIndex = ComboBoxSlot33.FindStringExact(s125)
        If ComboBoxSlot33.Text = StringTable.Ⴃ(393197363) Then
            ComboBoxSlot33.SelectedIndex = 0
            userLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote125 = LookupTables4.Ⴃ(393196159)
        End If

        ' s126 drives ComboBoxSlot32, which paints PathLabel again after the s1 block.
        ComboBoxSlot32.SelectedIndex = ComboBoxSlot32.FindStringExact(s126)
        If ComboBoxSlot32.Text = LookupTables6.Ⴃ(393197354) Then
            ComboBoxSlot32.SelectedIndex = 0
            PathLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote126 = LookupTables2.jip(393196359)
        End If

        ' s127 drives ComboBoxSlot31, paired with NoteLabel2.
        ComboBoxSlot31.SelectedIndex = ComboBoxSlot31.FindStringExact(s127)
        If ComboBoxSlot31.Text = StringTables.Ⴃ(1577521140) Then
            ComboBoxSlot31.SelectedIndex = 0
            NoteLabel2.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote127 = Lexicon.Ⴃ(393196044)
        End If

        ' s128 drives ComboBoxSlot30. This is the third field that paints CaptionLabel.
        ComboBoxSlot30.SelectedIndex = ComboBoxSlot30.FindStringExact(s128)
        If ComboBoxSlot30.Text = LookupTables5.Ⴃ(393197341) Then
            ComboBoxSlot30.SelectedIndex = 0
            captionLabel.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote128 = LookupTables3.Ⴃ(393196456)
        End If

        ' s129 drives ComboBoxSlot29, paired with InfoLabel.
        ComboBoxSlot29.SelectedIndex = ComboBoxSlot29.FindStringExact(s129)
        If ComboBoxSlot29.Text = LookupTables.Ⴃ(393197369) Then
            ComboBoxSlot29.SelectedIndex = 0
            InfoLabel.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote129 = StringTable.Ⴃ(393196539)
        End If

        ' s130 drives ComboBoxSlot28, paired with WarningLabel.
        ComboBoxSlot28.SelectedIndex = ComboBoxSlot28.FindStringExact(s130)
        If ComboBoxSlot28.Text = LookupTables7.Ⴃ(393197369) Then
            ComboBoxSlot28.SelectedIndex = 0
            WarningLabel.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote130 = LookupTables6.Ⴃ(393196375)
        End If

        ' s131 drives ComboBoxSlot27, paired with ErrorLabel2.
        ComboBoxSlot27.SelectedIndex = ComboBoxSlot27.FindStringExact(s131)
        If ComboBoxSlot27.Text = LookupTables4.Ⴃ(393197363) Then
            ComboBoxSlot27.SelectedIndex = 0
            ErrorLabel2.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote131 = StringTables.Ⴃ(1577519810)
        End If

        ' s132 drives ComboBoxSlot26, paired with HintLabel2.
        ComboBoxSlot26.SelectedIndex = ComboBoxSlot26.FindStringExact(s132)
        If ComboBoxSlot26.Text = LookupTables2.jip(393197357) Then
            ComboBoxSlot26.SelectedIndex = 0
            HintLabel2.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote132 = LookupTables5.Ⴃ(393196439)
        End If

        ' s133 drives ComboBoxSlot25, paired with FooterLabel2.
        ComboBoxSlot25.SelectedIndex = ComboBoxSlot25.FindStringExact(s133)
        If ComboBoxSlot25.Text = Lexicon.Ⴃ(393197374) Then
            ComboBoxSlot25.SelectedIndex = 0
            FooterLabel2.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote133 = LookupTables.Ⴃ(393196481)
        End If

        ' s134 drives ComboBoxSlot05. A failure here sets stib from the final-test call.
        ComboBoxSlot05.SelectedIndex = ComboBoxSlot05.FindStringExact(s134)
        If ComboBoxSlot05.Text = LookupTables3.Ⴃ(393197369) Then
            ComboBoxSlot05.SelectedIndex = 0
            speedLabel.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote134 = LookupTables7.Ⴃ(393196454)
        End If

        ' s135 drives ComboBoxSlot04, paired with limitLabel.
        ComboBoxSlot04.SelectedIndex = ComboBoxSlot04.FindStringExact(s135)
        If ComboBoxSlot04.Text = StringTable.Ⴃ(393197363) Then
            ComboBoxSlot04.SelectedIndex = 0
            limitLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote135 = LookupTables4.Ⴃ(393196158)
        End If

        ' s136 drives ComboBoxSlot03, paired with hostLabel.
        ComboBoxSlot03.SelectedIndex = ComboBoxSlot03.FindStringExact(s136)
        If ComboBoxSlot03.Text = LookupTables6.Ⴃ(393197354) Then
            ComboBoxSlot03.SelectedIndex = 0
            hostLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote136 = LookupTables2.jip(393196793)
        End If

        ' s137 drives ComboBoxSlot02, paired with portLabel.
        ComboBoxSlot02.SelectedIndex = ComboBoxSlot02.FindStringExact(s137)
        If ComboBoxSlot02.Text = StringTables.Ⴃ(1577521140) Then
            ComboBoxSlot02.SelectedIndex = 0
            portLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote137 = Lexicon.Ⴃ(393196321)
        End If

        ' s138 drives ComboBoxSlot01. This is userLabel's third field, after s21 and s125.
        ComboBoxSlot01.SelectedIndex = ComboBoxSlot01.FindStringExact(s138)
        If ComboBoxSlot01.Text = LookupTables5.Ⴃ(393197341) Then
            ComboBoxSlot01.SelectedIndex = 0
            userLabel.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote138 = LookupTables3.Ⴃ(393196418)
        End If

        ' s139, the 140th line, drives PriorityCombo, paired with sourceLabel.
        PriorityCombo.SelectedIndex = PriorityCombo.FindStringExact(s139)
        If PriorityCombo.Text = LookupTables.Ⴃ(393197369) Then
            PriorityCombo.SelectedIndex = 0
            sourceLabel.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote139 = StringTable.Ⴃ(393196495)
        End If

        ' s140 drives OrderCombo, paired with targetLabel.
        OrderCombo.SelectedIndex = OrderCombo.FindStringExact(s140)
        If OrderCombo.Text = LookupTables7.Ⴃ(393197369) Then
            OrderCombo.SelectedIndex = 0
            targetLabel.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote140 = LookupTables6.Ⴃ(393196448)
        End If

        ' s141 drives ComboBoxSlot12, paired with alertLabel.
        ComboBoxSlot12.SelectedIndex = ComboBoxSlot12.FindStringExact(s141)
        If ComboBoxSlot12.Text = LookupTables4.Ⴃ(393197363) Then
            ComboBoxSlot12.SelectedIndex = 0
            alertLabel.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote141 = StringTables.Ⴃ(1577519771)
        End If

        ' s142 drives ComboBoxSlot11. HeaderLabel is reused here from the s98 block.
        ComboBoxSlot11.SelectedIndex = ComboBoxSlot11.FindStringExact(s142)
        If ComboBoxSlot11.Text = LookupTables2.jip(393197357) Then
            ComboBoxSlot11.SelectedIndex = 0
            HeaderLabel.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote142 = LookupTables5.Ⴃ(393196767)
        End If

        ' s143 drives ComboBoxSlot10. This is FooterLabel's third field.
        ComboBoxSlot10.SelectedIndex = ComboBoxSlot10.FindStringExact(s143)
        If ComboBoxSlot10.Text = Lexicon.Ⴃ(393197374) Then
            ComboBoxSlot10.SelectedIndex = 0
            FooterLabel.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote143 = LookupTables.Ⴃ(393196063)
        End If

        ' s144 drives ComboBoxSlot09. A failure here sets stib to the final-test value.
        ComboBoxSlot09.SelectedIndex = ComboBoxSlot09.FindStringExact(s144)
        If ComboBoxSlot09.Text = LookupTables3.Ⴃ(393197369) Then
            ComboBoxSlot09.SelectedIndex = 0
            NoteLabel.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote144 = LookupTables7.Ⴃ(393196453)
        End If

        ' s145 drives ComboBoxSlot08. This is HintLabel's third field.
        ComboBoxSlot08.SelectedIndex = ComboBoxSlot08.FindStringExact(s145)
        If ComboBoxSlot08.Text = StringTable.Ⴃ(393197363) Then
            ComboBoxSlot08.SelectedIndex = 0
            HintLabel.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote145 = LookupTables4.Ⴃ(393196157)
        End If

        ' s146 drives ComboBoxSlot07, paired with stepLabel.
        ComboBoxSlot07.SelectedIndex = ComboBoxSlot07.FindStringExact(s146)
        If ComboBoxSlot07.Text = LookupTables6.Ⴃ(393197354) Then
            ComboBoxSlot07.SelectedIndex = 0
            stepLabel.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote146 = LookupTables2.jip(393196447)
        End If

        ' s147 drives ComboBoxSlot06, paired with modeLabel.
        ComboBoxSlot06.SelectedIndex = ComboBoxSlot06.FindStringExact(s147)
        If ComboBoxSlot06.Text = StringTables.Ⴃ(1577521140) Then
            ComboBoxSlot06.SelectedIndex = 0
            modeLabel.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote147 = Lexicon.Ⴃ(393196324)
        End If

        ' s148 starts a run from ComboBox16 down to ComboBox02, paired in turn with LabelSlot23 up
        ' to LabelSlot37.
        ComboBox16.SelectedIndex = ComboBox16.FindStringExact(s148)
        If ComboBox16.Text = LookupTables5.Ⴃ(393197341) Then
            ComboBox16.SelectedIndex = 0
            LabelSlot23.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote148 = LookupTables3.Ⴃ(393196417)
        End If

        ' s149 drives ComboBox15, paired with LabelSlot24.
        ComboBox15.SelectedIndex = ComboBox15.FindStringExact(s149)
        If ComboBox15.Text = LookupTables.Ⴃ(393197369) Then
            ComboBox15.SelectedIndex = 0
            LabelSlot24.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote149 = StringTable.Ⴃ(393196494)
        End If

        ' s150 drives ComboBox14, paired with LabelSlot25.
        ComboBox14.SelectedIndex = ComboBox14.FindStringExact(s150)
        If ComboBox14.Text = LookupTables7.Ⴃ(393197369) Then
            ComboBox14.SelectedIndex = 0
            LabelSlot25.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote150 = LookupTables6.Ⴃ(393196455)
        End If

        ' s151 drives ComboBox13, paired with LabelSlot26.
        ComboBox13.SelectedIndex = ComboBox13.FindStringExact(s151)
        If ComboBox13.Text = LookupTables4.Ⴃ(393197363) Then
            ComboBox13.SelectedIndex = 0
            LabelSlot26.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote151 = StringTables.Ⴃ(1577519748)
        End If

        ' s152 drives ComboBox12, paired with LabelSlot27.
        ComboBox12.SelectedIndex = ComboBox12.FindStringExact(s152)
        If ComboBox12.Text = LookupTables2.jip(393197357) Then
            ComboBox12.SelectedIndex = 0
            LabelSlot27.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote152 = LookupTables5.Ⴃ(393196521)
        End If

        ' s153 drives ComboBox11, paired with LabelSlot28.
        ComboBox11.SelectedIndex = ComboBox11.FindStringExact(s153)
        If ComboBox11.Text = Lexicon.Ⴃ(393197374) Then
            ComboBox11.SelectedIndex = 0
            LabelSlot28.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote153 = LookupTables.Ⴃ(393196924)
        End If

        ' s154 drives ComboBox10. A failure here sets the final-test value.
        ComboBox10.SelectedIndex = ComboBox10.FindStringExact(s154)
        If ComboBox10.Text = LookupTables3.Ⴃ(393197369) Then
            ComboBox10.SelectedIndex = 0
            LabelSlot29.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote154 = LookupTables7.Ⴃ(393196452)
        End If

        ' s155 drives ComboBox09, paired with LabelSlot30.
        ComboBox09.SelectedIndex = ComboBox09.FindStringExact(s155)
        If ComboBox09.Text = StringTable.Ⴃ(393197363) Then
            ComboBox09.SelectedIndex = 0
            LabelSlot30.BackColor = Color.Red
            stib = LookupTables7.Ⴃ(393197412)
            issueNote155 = LookupTables4.Ⴃ(393196156)
        End If

        ' s156 drives ComboBox08, paired with LabelSlot31.
        ComboBox08.SelectedIndex = ComboBox08.FindStringExact(s156)
        If ComboBox08.Text = LookupTables6.Ⴃ(393197354) Then
            ComboBox08.SelectedIndex = 0
            LabelSlot31.BackColor = Color.Red
            stib = LookupTables4.Ⴃ(393197418)
            issueNote156 = LookupTables2.jip(393196446)
        End If

        ' s157 drives ComboBox07, paired with LabelSlot32.
        ComboBox07.SelectedIndex = ComboBox07.FindStringExact(s157)
        If ComboBox07.Text = StringTables.Ⴃ(1577521140) Then
            ComboBox07.SelectedIndex = 0
            LabelSlot32.BackColor = Color.Red
            stib = LookupTables2.jip(393197337)
            issueNote157 = Lexicon.Ⴃ(393196986)
        End If

        ' s158 drives ComboBox06, paired with LabelSlot33.
        ComboBox06.SelectedIndex = ComboBox06.FindStringExact(s158)
        If ComboBox06.Text = LookupTables5.Ⴃ(393197341) Then
            ComboBox06.SelectedIndex = 0
            LabelSlot33.BackColor = Color.Red
            stib = Lexicon.Ⴃ(393197401)
            issueNote158 = LookupTables3.Ⴃ(393196351)
        End If

        ' s159 drives ComboBox05, paired with LabelSlot34.
        ComboBox05.SelectedIndex = ComboBox05.FindStringExact(s159)
        If ComboBox05.Text = LookupTables.Ⴃ(393197369) Then
            ComboBox05.SelectedIndex = 0
            LabelSlot34.BackColor = Color.Red
            stib = LookupTables3.Ⴃ(393197334)
            issueNote159 = StringTable.Ⴃ(393196493)
        End If

        ' s160 drives ComboBox04, paired with LabelSlot35.
        ComboBox04.SelectedIndex = ComboBox04.FindStringExact(s160)
        If ComboBox04.Text = LookupTables7.Ⴃ(393197369) Then
            ComboBox04.SelectedIndex = 0
            LabelSlot35.BackColor = Color.Red
            stib = StringTable.Ⴃ(393197437)
            issueNote160 = LookupTables6.Ⴃ(393196454)
        End If

        ' s161 drives ComboBox03, paired with LabelSlot36.
        ComboBox03.SelectedIndex = ComboBox03.FindStringExact(s161)
        If ComboBox03.Text = LookupTables4.Ⴃ(393197363) Then
            ComboBox03.SelectedIndex = 0
            LabelSlot36.BackColor = Color.Red
            stib = LookupTables6.Ⴃ(393197430)
            issueNote161 = StringTables.Ⴃ(1577519749)
        End If

        ' s162 drives ComboBox02, which closes the run with LabelSlot37.
        ComboBox02.SelectedIndex = ComboBox02.FindStringExact(s162)
        If ComboBox02.Text = LookupTables2.jip(393197357) Then
            ComboBox02.SelectedIndex = 0
            LabelSlot37.BackColor = Color.Red
            stib = StringTables.Ⴃ(1577521144)
            issueNote162 = LookupTables5.Ⴃ(393196520)
        End If

        ' s163 drives ComboBox19, paired with Label03.
        ComboBox19.SelectedIndex = ComboBox19.FindStringExact(s163)
        If ComboBox19.Text = Lexicon.Ⴃ(393197374) Then
            ComboBox19.SelectedIndex = 0
            Label03.BackColor = Color.Red
            stib = LookupTables5.Ⴃ(393197333)
            issueNote163 = LookupTables.Ⴃ(393196062)
        End If

        ' s164, the 165th line, is the last field. Because its failure branch assigns stib from
        ' the same call the closing test uses, a rejection here is the final write to stib.
        ComboBox01.SelectedIndex = ComboBox01.FindStringExact(s164)
        If ComboBox01.Text = LookupTables3.Ⴃ(393197369) Then
            ComboBox01.SelectedIndex = 0
            LabelSlot38.BackColor = Color.Red
            stib = LookupTables.Ⴃ(393197322)
            issueNote164 = LookupTables7.Ⴃ(393196443)
        End If

        ' The cursor is reset once all 164 fields are processed, before the optional dialog opens.
        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' stib holds the value from the last field that failed, or its starting value when none
        ' failed. The dialog opens only when that value equals this call's result.
        If stib = LookupTables.Ⴃ(393197322) Then
            ' The data file check, which lists each rejected field by this form's ChoiceBox captions.
            Dim CLA As New MainForm3
            ' Keeps the modal dialog off the taskbar, so only MainForm shows there while it is
            ' open.
            CLA.ShowInTaskbar = False
            ' ShowDialog blocks until MainForm3 closes, so ValidateFile returns only after the
            ' user dismisses it.
            CLA.ShowDialog()
            ' A form shown with ShowDialog is hidden rather than disposed when it closes, so
            ' Dispose releases it here.
            CLA.Dispose()
        End If
    End Sub

End Class
End Namespace
