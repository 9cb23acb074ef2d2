Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits Form

#Region "Variables"
    Public Shared StatusLabel As Label
#End Region

#Region "Events"

    ''' <summary>
    ''' Hide only makes the form invisible and does not dispose it, so the controls held in the
    ''' Shared fields remain usable.
    ''' </summary>
    Private Sub HideForm()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Clears the column-mapping dropdowns and points the Shared fields at this form's controls
    ''' before asking for the export file, so both happen even if the user cancels. After
    ''' cancelling, the dropdowns are left empty and the timer is not started. Only a confirmed,
    ''' non-blank choice switches to the first tab, stores the dialog and grid, shows the yellow
    ''' notice and starts the refresh timer.
    ''' </summary>
    Private Sub RunImport(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StartButton = ApplyButton
        ResetButton = GetButton01()

        'Clear the dropdowns of existing mapping data...
        SortCombo.Items.Clear()
        FilterCombo.Items.Clear()
        KindCombo.Items.Clear()
        ModeCombo.Items.Clear()
        LevelCombo.Items.Clear()
        ScaleCombo.Items.Clear()
        ThemeCombo.Items.Clear()
        LocaleCombo.Items.Clear()
        TypeCombo.Items.Clear()
        YearCombo.Items.Clear()
        MonthCombo.Items.Clear()
        GetRegionCombo().Items.Clear()
        GetSizeCombo().Items.Clear()
        GetZoneCombo().Items.Clear()
        GetUnitCombo().Items.Clear()
        GetFormatCombo().Items.Clear()
        GetThemeCombo().Items.Clear()
        GetLanguageCombo().Items.Clear()

        GetGroupCombo().Items.Clear()
        GetSortCombo().Items.Clear()
        GetFilterCombo().Items.Clear()
        GetTargetCombo().Items.Clear()
        GetSourceCombo().Items.Clear()
        GetScaleCombo().Items.Clear()
        GetFontCombo().Items.Clear()
        GetColorCombo().Items.Clear()
        GetStyleCombo().Items.Clear()
        GetModeCombo().Items.Clear()
        GetLevelCombo().Items.Clear()
        GetComboBoxSlot05().Items.Clear()
        GetComboBoxSlot04().Items.Clear()
        GetComboBoxSlot03().Items.Clear()
        GetComboBoxSlot02().Items.Clear()
        GetComboBoxSlot01().Items.Clear()
        GetPriorityCombo().Items.Clear()
        GetOrderCombo().Items.Clear()
        GetComboBoxSlot12().Items.Clear()
        GetComboBoxSlot11().Items.Clear()
        GetComboBoxSlot10().Items.Clear()
        GetComboBoxSlot09().Items.Clear()
        GetComboBoxSlot08().Items.Clear()
        GetComboBoxSlot07().Items.Clear()
        GetComboBoxSlot06().Items.Clear()
        GetComboBoxSlot24().Items.Clear()
        GetComboBoxSlot23().Items.Clear()
        GetComboBoxSlot22().Items.Clear()
        GetComboBoxSlot21().Items.Clear()
        GetComboBoxSlot20().Items.Clear()
        GetComboBoxSlot19().Items.Clear()
        GetComboBoxSlot18().Items.Clear()
        GetComboBoxSlot17().Items.Clear()
        GetComboBoxSlot16().Items.Clear()
        GetComboBoxSlot15().Items.Clear()
        GetComboBoxSlot14().Items.Clear()
        GetComboBoxSlot13().Items.Clear()
        GetComboBoxSlot36().Items.Clear()
        GetComboBoxSlot35().Items.Clear()
        GetComboBoxSlot34().Items.Clear()
        GetComboBoxSlot33().Items.Clear()
        GetComboBoxSlot32().Items.Clear()
        GetComboBoxSlot31().Items.Clear()
        GetComboBoxSlot30().Items.Clear()
        GetComboBoxSlot29().Items.Clear()
        GetComboBoxSlot28().Items.Clear()
        GetComboBoxSlot27().Items.Clear()
        GetComboBoxSlot26().Items.Clear()
        GetComboBoxSlot25().Items.Clear()
        get_Selector28().Items.Clear()
        get_Selector27().Items.Clear()
        get_Selector26().Items.Clear()
        get_Selector25().Items.Clear()
        get_Selector24().Items.Clear()
        get_Selector23().Items.Clear()
        get_Selector22().Items.Clear()
        get_Selector21().Items.Clear()
        get_Selector20().Items.Clear()
        get_Selector19().Items.Clear()
        get_Selector18().Items.Clear()
        get_Selector17().Items.Clear()
        get_Selector16().Items.Clear()
        get_Selector15().Items.Clear()
        get_Selector14().Items.Clear()
        get_Selector13().Items.Clear()
        get_Selector12().Items.Clear()
        get_Selector11().Items.Clear()
        get_Selector10().Items.Clear()
        get_Selector09().Items.Clear()
        get_Selector08().Items.Clear()
        get_Selector07().Items.Clear()
        get_Selector06().Items.Clear()
        get_Selector05().Items.Clear()
        get_Selector04().Items.Clear()
        get_Selector03().Items.Clear()
        get_Selector02().Items.Clear()
        GetComboBoxSlot39().Items.Clear()
        GetComboBoxSlot38().Items.Clear()
        GetComboBoxSlot37().Items.Clear()
        GetComboSlot21().Items.Clear()
        GetComboSlot20().Items.Clear()
        GetComboSlot19().Items.Clear()
        GetComboSlot18().Items.Clear()
        GetComboSlot17().Items.Clear()
        GetComboSlot16().Items.Clear()
        GetComboSlot15().Items.Clear()
        GetComboSlot14().Items.Clear()
        GetComboSlot13().Items.Clear()
        GetComboSlot12().Items.Clear()
        GetComboSlot11().Items.Clear()
        GetComboSlot10().Items.Clear()
        GetComboSlot9().Items.Clear()
        GetComboSlot8().Items.Clear()
        GetComboSlot7().Items.Clear()
        GetComboSlot6().Items.Clear()
        GetComboSlot5().Items.Clear()
        GetComboSlot4().Items.Clear()
        GetComboSlot3().Items.Clear()
        GetComboSlot2().Items.Clear()
        get_Selector38().Items.Clear()
        get_Selector37().Items.Clear()
        get_Selector36().Items.Clear()
        get_Selector35().Items.Clear()
        get_Selector34().Items.Clear()
        get_Selector33().Items.Clear()
        get_Selector32().Items.Clear()
        get_Selector31().Items.Clear()
        get_Selector30().Items.Clear()
        get_Selector29().Items.Clear()
        GetComboBox16().Items.Clear()
        GetComboBox15().Items.Clear()
        GetComboBox14().Items.Clear()
        GetComboBox13().Items.Clear()
        GetComboBox12().Items.Clear()
        GetComboBox11().Items.Clear()
        GetComboBox10().Items.Clear()
        GetComboBox09().Items.Clear()
        GetComboBox08().Items.Clear()
        GetComboBox07().Items.Clear()
        GetComboBox06().Items.Clear()
        GetComboBox05().Items.Clear()
        GetComboBox04().Items.Clear()
        GetComboBox03().Items.Clear()
        GetComboBox02().Items.Clear()
        GetComboBox17().Items.Clear()
        GetComboBox18().Items.Clear()
        GetComboBox19().Items.Clear()
        GetModeComboBox().Items.Clear()
        GetZoneComboBox().Items.Clear()
        GetRegionComboBox().Items.Clear()
        GetThemeComboBox().Items.Clear()
        GetLanguageComboBox().Items.Clear()
        GetDayComboBox().Items.Clear()
        GetMonthComboBox().Items.Clear()
        GetYearComboBox().Items.Clear()
        GetGroupComboBox().Items.Clear()
        GetSizeComboBox().Items.Clear()
        GetFilterComboBox().Items.Clear()
        GetSortComboBox().Items.Clear()
        GetOutputComboBox().Items.Clear()
        GetFormatComboBox().Items.Clear()
        GetEncodingComboBox().Items.Clear()
        GetFontComboBox().Items.Clear()
        GetColorComboBox().Items.Clear()
        GetStyleComboBox().Items.Clear()

        ' The fields refer to the dropdown controls themselves, not to copies of their items.
        ' Anything added to a dropdown later is therefore visible through its field, and the other
        ' way round.
        ChoiceBox001 = SortCombo
        ChoiceBox002 = FilterCombo
        ChoiceBox003 = KindCombo
        ChoiceBox004 = ModeCombo
        ChoiceBox005 = LevelCombo
        ChoiceBox006 = ScaleCombo
        ChoiceBox007 = ThemeCombo
        ChoiceBox008 = LocaleCombo
        ChoiceBox009 = TypeCombo
        ChoiceBox010 = YearCombo
        ChoiceBox011 = MonthCombo
        ' This is the same count label that receives the yellow notice below.
        StatusLabel = get_CountLabel()
        ChoiceBox012 = GetRegionCombo()
        ChoiceBox013 = GetSizeCombo()
        ChoiceBox014 = GetZoneCombo()
        ChoiceBox015 = GetUnitCombo()
        ChoiceBox016 = GetFormatCombo()
        ChoiceBox017 = GetThemeCombo()
        ChoiceBox018 = GetLanguageCombo()
        ChoiceBox019 = GetGroupCombo()
        ' ChoiceBox020 and ChoiceBox021 are skipped here because they are set further down from
        ' GetComboBox17() and GetComboBox18().
        ChoiceBox022 = GetSortCombo()
        ChoiceBox023 = GetFilterCombo()
        ChoiceBox024 = GetTargetCombo()
        ChoiceBox025 = GetSourceCombo()
        ChoiceBox026 = GetScaleCombo()
        ChoiceBox027 = GetFontCombo()
        ChoiceBox028 = GetColorCombo()
        ChoiceBox029 = GetStyleCombo()
        ChoiceBox030 = GetModeCombo()
        ChoiceBox031 = GetLevelCombo()
        ChoiceBox032 = GetComboBoxSlot05()
        ChoiceBox033 = GetComboBoxSlot04()
        ChoiceBox034 = GetComboBoxSlot03()
        ChoiceBox035 = GetComboBoxSlot02()
        ChoiceBox036 = GetComboBoxSlot01()
        ChoiceBox037 = GetPriorityCombo()
        ChoiceBox038 = GetOrderCombo()
        ChoiceBox039 = GetComboBoxSlot12()
        ChoiceBox040 = GetComboBoxSlot11()
        ChoiceBox041 = GetComboBoxSlot10()
        ChoiceBox042 = GetComboBoxSlot09()
        ChoiceBox043 = GetComboBoxSlot08()
        ChoiceBox044 = GetComboBoxSlot07()
        ChoiceBox045 = GetComboBoxSlot06()
        ChoiceBox046 = GetComboBoxSlot24()
        ChoiceBox047 = GetComboBoxSlot23()
        ChoiceBox048 = GetComboBoxSlot22()
        ChoiceBox049 = GetComboBoxSlot21()
        ChoiceBox050 = GetComboBoxSlot20()
        ChoiceBox051 = GetComboBoxSlot19()
        ChoiceBox052 = GetComboBoxSlot18()
        ChoiceBox053 = GetComboBoxSlot17()
        ChoiceBox054 = GetComboBoxSlot16()
        ChoiceBox055 = GetComboBoxSlot15()
        ChoiceBox056 = GetComboBoxSlot14()
        ChoiceBox057 = GetComboBoxSlot13()
        ChoiceBox058 = GetComboBoxSlot36()
        ChoiceBox059 = GetComboBoxSlot35()
        ChoiceBox060 = GetComboBoxSlot34()
        ChoiceBox061 = GetComboBoxSlot33()
        ChoiceBox062 = GetComboBoxSlot32()
        ChoiceBox063 = GetComboBoxSlot31()
        ChoiceBox064 = GetComboBoxSlot30()
        ChoiceBox065 = GetComboBoxSlot29()
        ChoiceBox066 = GetComboBoxSlot28()
        ChoiceBox067 = GetComboBoxSlot27()
        ChoiceBox068 = GetComboBoxSlot26()
        ChoiceBox069 = GetComboBoxSlot25()
        ChoiceBox070 = get_Selector28()
        ChoiceBox071 = get_Selector27()
        ChoiceBox072 = get_Selector26()
        ChoiceBox073 = get_Selector25()
        ChoiceBox074 = get_Selector24()
        ChoiceBox075 = get_Selector23()
        ChoiceBox076 = get_Selector22()
        ChoiceBox077 = get_Selector21()
        ChoiceBox078 = get_Selector20()
        ChoiceBox079 = get_Selector19()
        ChoiceBox080 = get_Selector18()
        ChoiceBox081 = get_Selector17()
        ChoiceBox082 = get_Selector16()
        ChoiceBox083 = get_Selector15()
        ChoiceBox084 = get_Selector14()
        ChoiceBox085 = get_Selector13()
        ChoiceBox086 = get_Selector12()
        ChoiceBox087 = get_Selector11()
        ChoiceBox088 = get_Selector10()
        ChoiceBox089 = get_Selector09()
        ChoiceBox090 = get_Selector08()
        ChoiceBox091 = get_Selector07()
        ChoiceBox092 = get_Selector06()
        ChoiceBox093 = get_Selector05()
        ChoiceBox094 = get_Selector04()
        ChoiceBox095 = get_Selector03()
        ChoiceBox096 = get_Selector02()
        ChoiceBox097 = GetComboBoxSlot39()
        ChoiceBox098 = GetComboBoxSlot38()
        ChoiceBox099 = GetComboBoxSlot37()
        ChoiceBox100 = GetComboSlot21()
        ChoiceBox101 = GetComboSlot20()
        ChoiceBox102 = GetComboSlot19()
        ChoiceBox103 = GetComboSlot18()
        ChoiceBox104 = GetComboSlot17()
        ChoiceBox105 = GetComboSlot16()
        ChoiceBox106 = GetComboSlot15()
        ChoiceBox107 = GetComboSlot14()
        ChoiceBox108 = GetComboSlot13()
        ChoiceBox109 = GetComboSlot12()
        ChoiceBox110 = GetComboSlot11()
        ChoiceBox111 = GetComboSlot10()
        ChoiceBox112 = GetComboSlot9()
        ChoiceBox113 = GetComboSlot8()
        ChoiceBox114 = GetComboSlot7()
        ChoiceBox115 = GetComboSlot6()
        ChoiceBox116 = GetComboSlot5()
        ChoiceBox117 = GetComboSlot4()
        ChoiceBox118 = GetComboSlot3()
        ChoiceBox119 = GetComboSlot2()
        ChoiceBox120 = get_Selector38()
        ChoiceBox121 = get_Selector37()
        ChoiceBox122 = get_Selector36()
        ChoiceBox123 = get_Selector35()
        ChoiceBox124 = get_Selector34()
        ChoiceBox125 = get_Selector33()
        ChoiceBox126 = get_Selector32()
        ChoiceBox127 = get_Selector31()
        ChoiceBox128 = get_Selector30()
        ChoiceBox129 = get_Selector29()
        ChoiceBox130 = GetComboBox16()
        ChoiceBox131 = GetComboBox15()
        ChoiceBox132 = GetComboBox14()
        ChoiceBox133 = GetComboBox13()
        ChoiceBox134 = GetComboBox12()
        ChoiceBox135 = GetComboBox11()
        ChoiceBox136 = GetComboBox10()
        ChoiceBox137 = GetComboBox09()
        ChoiceBox138 = GetComboBox08()
        ChoiceBox139 = GetComboBox07()
        ChoiceBox140 = GetComboBox06()
        ChoiceBox141 = GetComboBox05()
        ChoiceBox142 = GetComboBox04()
        ChoiceBox143 = GetComboBox03()
        ChoiceBox144 = GetComboBox02()
        ChoiceBox145 = GetComboBox01()
        ' These two fill the gap left after ChoiceBox019 above.
        ChoiceBox020 = GetComboBox17()
        ChoiceBox021 = GetComboBox18()
        ChoiceBox146 = GetComboBox19()
        ChoiceBox147 = GetModeComboBox()
        ChoiceBox148 = GetZoneComboBox()
        ChoiceBox149 = GetRegionComboBox()
        ChoiceBox150 = GetThemeComboBox()
        ChoiceBox151 = GetLanguageComboBox()
        ChoiceBox152 = GetDayComboBox()
        ChoiceBox153 = GetMonthComboBox()
        ChoiceBox154 = GetYearComboBox()
        ChoiceBox155 = GetGroupComboBox()
        ChoiceBox156 = GetSizeComboBox()
        ChoiceBox157 = GetFilterComboBox()
        ChoiceBox158 = GetSortComboBox()
        ChoiceBox159 = GetOutputComboBox()
        ChoiceBox160 = GetFormatComboBox()
        ChoiceBox161 = GetEncodingComboBox()
        ChoiceBox162 = GetFontComboBox()
        ChoiceBox163 = GetColorComboBox()
        ChoiceBox164 = GetStyleComboBox()

        ' The filter text comes from a string table. It must keep the "description|pattern" pairs
        ' that OpenFileDialog expects, or setting Filter throws an ArgumentException.
        ImportDialog.Filter = Global.Messages.StringTables.GetString(1577519848)
        ' Two conditions must both hold: the dialog was confirmed with OK, and the trimmed file
        ' name differs from the string-table entry. Only then is any of the import state below
        ' set.
        If ImportDialog.ShowDialog() = DialogResult.OK And ImportDialog.FileName.Trim() <> Global.Messages.StringTables.GetString(1577521140) Then
            MainTabs.SelectedIndex = 0
            ' This is assigned only on a confirmed selection. Code reading FileOpenDialog or
            ' ResultGrid must allow for Nothing until the first successful pick.
            FileOpenDialog = ImportDialog
            ResultGrid = DataGrid

            ' The notice text is looked up from a lookup table. It goes into the label that was
            ' published as StatusLabel above.
            get_CountLabel().Text = Global.App.Lookup.LookupTables6.GetString(393196463)
            get_CountLabel().BackColor = Color.Yellow
            ' The timer starts last, after the tab, dialog, grid and notice are in place. Anything
            ' a tick reads from these fields is already set for this import.
            get_RefreshTimer().Start() 'Start the import timer to display new content...
        End If
    End Sub

    ''' <summary>
    ''' Starts the SymitarImportScreen
    ''' </summary>
    Private Sub ShowResults(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The timer is stopped before the modal dialog opens. A Windows Forms timer keeps raising
        ' Tick while a modal dialog runs its message loop, so without this the timer would go on
        ' firing while CsvImportForm is open.
        get_RefreshTimer().Stop()
        ' With ShowInTaskbar set to False, the import form gets no taskbar button of its own.
        ' ShowDialog blocks until the form closes, and the timer is not restarted here afterwards.
        Dim frmshow As New Global.App.Login.CsvImportForm With {.ShowInTaskbar = False}
        frmshow.ShowDialog()
    End Sub

#End Region

#Region "Functions"

#End Region

End Class
End Namespace
