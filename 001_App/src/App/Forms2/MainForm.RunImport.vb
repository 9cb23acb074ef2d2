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
    Private Sub RunImport(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton.Click
        StartButton = ApplyButton
        ResetButton = Button01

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
        RegionCombo.Items.Clear()
        SizeCombo.Items.Clear()
        ZoneCombo.Items.Clear()
        UnitCombo.Items.Clear()
        FormatCombo.Items.Clear()
        ThemeCombo.Items.Clear()
        LanguageCombo.Items.Clear()

        GroupCombo.Items.Clear()
        SortCombo.Items.Clear()
        FilterCombo.Items.Clear()
        TargetCombo.Items.Clear()
        SourceCombo.Items.Clear()
        ScaleCombo.Items.Clear()
        FontCombo.Items.Clear()
        ColorCombo.Items.Clear()
        StyleCombo.Items.Clear()
        ModeCombo.Items.Clear()
        LevelCombo.Items.Clear()
        ComboBoxSlot05.Items.Clear()
        ComboBoxSlot04.Items.Clear()
        ComboBoxSlot03.Items.Clear()
        ComboBoxSlot02.Items.Clear()
        ComboBoxSlot01.Items.Clear()
        PriorityCombo.Items.Clear()
        OrderCombo.Items.Clear()
        ComboBoxSlot12.Items.Clear()
        ComboBoxSlot11.Items.Clear()
        ComboBoxSlot10.Items.Clear()
        ComboBoxSlot09.Items.Clear()
        ComboBoxSlot08.Items.Clear()
        ComboBoxSlot07.Items.Clear()
        ComboBoxSlot06.Items.Clear()
        ComboBoxSlot24.Items.Clear()
        ComboBoxSlot23.Items.Clear()
        ComboBoxSlot22.Items.Clear()
        ComboBoxSlot21.Items.Clear()
        ComboBoxSlot20.Items.Clear()
        ComboBoxSlot19.Items.Clear()
        ComboBoxSlot18.Items.Clear()
        ComboBoxSlot17.Items.Clear()
        ComboBoxSlot16.Items.Clear()
        ComboBoxSlot15.Items.Clear()
        ComboBoxSlot14.Items.Clear()
        ComboBoxSlot13.Items.Clear()
        ComboBoxSlot36.Items.Clear()
        ComboBoxSlot35.Items.Clear()
        ComboBoxSlot34.Items.Clear()
        ComboBoxSlot33.Items.Clear()
        ComboBoxSlot32.Items.Clear()
        ComboBoxSlot31.Items.Clear()
        ComboBoxSlot30.Items.Clear()
        ComboBoxSlot29.Items.Clear()
        ComboBoxSlot28.Items.Clear()
        ComboBoxSlot27.Items.Clear()
        ComboBoxSlot26.Items.Clear()
        ComboBoxSlot25.Items.Clear()
        Selector28.Items.Clear()
        Selector27.Items.Clear()
        Selector26.Items.Clear()
        Selector25.Items.Clear()
        Selector24.Items.Clear()
        Selector23.Items.Clear()
        Selector22.Items.Clear()
        Selector21.Items.Clear()
        Selector20.Items.Clear()
        Selector19.Items.Clear()
        Selector18.Items.Clear()
        Selector17.Items.Clear()
        Selector16.Items.Clear()
        Selector15.Items.Clear()
        Selector14.Items.Clear()
        Selector13.Items.Clear()
        Selector12.Items.Clear()
        Selector11.Items.Clear()
        Selector10.Items.Clear()
        Selector09.Items.Clear()
        Selector08.Items.Clear()
        Selector07.Items.Clear()
        Selector06.Items.Clear()
        Selector05.Items.Clear()
        Selector04.Items.Clear()
        Selector03.Items.Clear()
        Selector02.Items.Clear()
        ComboBoxSlot39.Items.Clear()
        ComboBoxSlot38.Items.Clear()
        ComboBoxSlot37.Items.Clear()
        ComboSlot21.Items.Clear()
        ComboSlot20.Items.Clear()
        ComboSlot19.Items.Clear()
        ComboSlot18.Items.Clear()
        ComboSlot17.Items.Clear()
        ComboSlot16.Items.Clear()
        ComboSlot15.Items.Clear()
        ComboSlot14.Items.Clear()
        ComboSlot13.Items.Clear()
        ComboSlot12.Items.Clear()
        ComboSlot11.Items.Clear()
        ComboSlot10.Items.Clear()
        ComboSlot9.Items.Clear()
        ComboSlot8.Items.Clear()
        ComboSlot7.Items.Clear()
        ComboSlot6.Items.Clear()
        ComboSlot5.Items.Clear()
        ComboSlot4.Items.Clear()
        ComboSlot3.Items.Clear()
        ComboSlot2.Items.Clear()
        Selector38.Items.Clear()
        Selector37.Items.Clear()
        Selector36.Items.Clear()
        Selector35.Items.Clear()
        Selector34.Items.Clear()
        Selector33.Items.Clear()
        Selector32.Items.Clear()
        Selector31.Items.Clear()
        Selector30.Items.Clear()
        Selector29.Items.Clear()
        ComboBox16.Items.Clear()
        ComboBox15.Items.Clear()
        ComboBox14.Items.Clear()
        ComboBox13.Items.Clear()
        ComboBox12.Items.Clear()
        ComboBox11.Items.Clear()
        ComboBox10.Items.Clear()
        ComboBox09.Items.Clear()
        ComboBox08.Items.Clear()
        ComboBox07.Items.Clear()
        ComboBox06.Items.Clear()
        ComboBox05.Items.Clear()
        ComboBox04.Items.Clear()
        ComboBox03.Items.Clear()
        ComboBox02.Items.Clear()
        ComboBox17.Items.Clear()
        ComboBox18.Items.Clear()
        ComboBox19.Items.Clear()
        ModeComboBox.Items.Clear()
        ZoneComboBox.Items.Clear()
        RegionComboBox.Items.Clear()
        ThemeComboBox.Items.Clear()
        LanguageComboBox.Items.Clear()
        DayComboBox.Items.Clear()
        MonthComboBox.Items.Clear()
        YearComboBox.Items.Clear()
        GroupComboBox.Items.Clear()
        SizeComboBox.Items.Clear()
        FilterComboBox.Items.Clear()
        SortComboBox.Items.Clear()
        OutputComboBox.Items.Clear()
        FormatComboBox.Items.Clear()
        EncodingComboBox.Items.Clear()
        FontComboBox.Items.Clear()
        ColorComboBox.Items.Clear()
        StyleComboBox.Items.Clear()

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
        StatusLabel = CountLabel
        ChoiceBox012 = RegionCombo
        ChoiceBox013 = SizeCombo
        ChoiceBox014 = ZoneCombo
        ChoiceBox015 = UnitCombo
        ChoiceBox016 = FormatCombo
        ChoiceBox017 = ThemeCombo
        ChoiceBox018 = LanguageCombo
        ChoiceBox019 = GroupCombo
        ' ChoiceBox020 and ChoiceBox021 are skipped here because they are set further down from
        ' GetComboBox17() and GetComboBox18().
        ChoiceBox022 = SortCombo
        ChoiceBox023 = FilterCombo
        ChoiceBox024 = TargetCombo
        ChoiceBox025 = SourceCombo
        ChoiceBox026 = ScaleCombo
        ChoiceBox027 = FontCombo
        ChoiceBox028 = ColorCombo
        ChoiceBox029 = StyleCombo
        ChoiceBox030 = ModeCombo
        ChoiceBox031 = LevelCombo
        ChoiceBox032 = ComboBoxSlot05
        ChoiceBox033 = ComboBoxSlot04
        ChoiceBox034 = ComboBoxSlot03
        ChoiceBox035 = ComboBoxSlot02
        ChoiceBox036 = ComboBoxSlot01
        ChoiceBox037 = PriorityCombo
        ChoiceBox038 = OrderCombo
        ChoiceBox039 = ComboBoxSlot12
        ChoiceBox040 = ComboBoxSlot11
        ChoiceBox041 = ComboBoxSlot10
        ChoiceBox042 = ComboBoxSlot09
        ChoiceBox043 = ComboBoxSlot08
        ChoiceBox044 = ComboBoxSlot07
        ChoiceBox045 = ComboBoxSlot06
        ChoiceBox046 = ComboBoxSlot24
        ChoiceBox047 = ComboBoxSlot23
        ChoiceBox048 = ComboBoxSlot22
        ChoiceBox049 = ComboBoxSlot21
        ChoiceBox050 = ComboBoxSlot20
        ChoiceBox051 = ComboBoxSlot19
        ChoiceBox052 = ComboBoxSlot18
        ChoiceBox053 = ComboBoxSlot17
        ChoiceBox054 = ComboBoxSlot16
        ChoiceBox055 = ComboBoxSlot15
        ChoiceBox056 = ComboBoxSlot14
        ChoiceBox057 = ComboBoxSlot13
        ChoiceBox058 = ComboBoxSlot36
        ChoiceBox059 = ComboBoxSlot35
        ChoiceBox060 = ComboBoxSlot34
        ChoiceBox061 = ComboBoxSlot33
        ChoiceBox062 = ComboBoxSlot32
        ChoiceBox063 = ComboBoxSlot31
        ChoiceBox064 = ComboBoxSlot30
        ChoiceBox065 = ComboBoxSlot29
        ChoiceBox066 = ComboBoxSlot28
        ChoiceBox067 = ComboBoxSlot27
        ChoiceBox068 = ComboBoxSlot26
        ChoiceBox069 = ComboBoxSlot25
        ChoiceBox070 = Selector28
        ChoiceBox071 = Selector27
        ChoiceBox072 = Selector26
        ChoiceBox073 = Selector25
        ChoiceBox074 = Selector24
        ChoiceBox075 = Selector23
        ChoiceBox076 = Selector22
        ChoiceBox077 = Selector21
        ChoiceBox078 = Selector20
        ChoiceBox079 = Selector19
        ChoiceBox080 = Selector18
        ChoiceBox081 = Selector17
        ChoiceBox082 = Selector16
        ChoiceBox083 = Selector15
        ChoiceBox084 = Selector14
        ChoiceBox085 = Selector13
        ChoiceBox086 = Selector12
        ChoiceBox087 = Selector11
        ChoiceBox088 = Selector10
        ChoiceBox089 = Selector09
        ChoiceBox090 = Selector08
        ChoiceBox091 = Selector07
        ChoiceBox092 = Selector06
        ChoiceBox093 = Selector05
        ChoiceBox094 = Selector04
        ChoiceBox095 = Selector03
        ChoiceBox096 = Selector02
        ChoiceBox097 = ComboBoxSlot39
        ChoiceBox098 = ComboBoxSlot38
        ChoiceBox099 = ComboBoxSlot37
        ChoiceBox100 = ComboSlot21
        ChoiceBox101 = ComboSlot20
        ChoiceBox102 = ComboSlot19
        ChoiceBox103 = ComboSlot18
        ChoiceBox104 = ComboSlot17
        ChoiceBox105 = ComboSlot16
        ChoiceBox106 = ComboSlot15
        ChoiceBox107 = ComboSlot14
        ChoiceBox108 = ComboSlot13
        ChoiceBox109 = ComboSlot12
        ChoiceBox110 = ComboSlot11
        ChoiceBox111 = ComboSlot10
        ChoiceBox112 = ComboSlot9
        ChoiceBox113 = ComboSlot8
        ChoiceBox114 = ComboSlot7
        ChoiceBox115 = ComboSlot6
        ChoiceBox116 = ComboSlot5
        ChoiceBox117 = ComboSlot4
        ChoiceBox118 = ComboSlot3
        ChoiceBox119 = ComboSlot2
        ChoiceBox120 = Selector38
        ChoiceBox121 = Selector37
        ChoiceBox122 = Selector36
        ChoiceBox123 = Selector35
        ChoiceBox124 = Selector34
        ChoiceBox125 = Selector33
        ChoiceBox126 = Selector32
        ChoiceBox127 = Selector31
        ChoiceBox128 = Selector30
        ChoiceBox129 = Selector29
        ChoiceBox130 = ComboBox16
        ChoiceBox131 = ComboBox15
        ChoiceBox132 = ComboBox14
        ChoiceBox133 = ComboBox13
        ChoiceBox134 = ComboBox12
        ChoiceBox135 = ComboBox11
        ChoiceBox136 = ComboBox10
        ChoiceBox137 = ComboBox09
        ChoiceBox138 = ComboBox08
        ChoiceBox139 = ComboBox07
        ChoiceBox140 = ComboBox06
        ChoiceBox141 = ComboBox05
        ChoiceBox142 = ComboBox04
        ChoiceBox143 = ComboBox03
        ChoiceBox144 = ComboBox02
        ChoiceBox145 = ComboBox01
        ' These two fill the gap left after ChoiceBox019 above.
        ChoiceBox020 = ComboBox17
        ChoiceBox021 = ComboBox18
        ChoiceBox146 = ComboBox19
        ChoiceBox147 = ModeComboBox
        ChoiceBox148 = ZoneComboBox
        ChoiceBox149 = RegionComboBox
        ChoiceBox150 = ThemeComboBox
        ChoiceBox151 = LanguageComboBox
        ChoiceBox152 = DayComboBox
        ChoiceBox153 = MonthComboBox
        ChoiceBox154 = YearComboBox
        ChoiceBox155 = GroupComboBox
        ChoiceBox156 = SizeComboBox
        ChoiceBox157 = FilterComboBox
        ChoiceBox158 = SortComboBox
        ChoiceBox159 = OutputComboBox
        ChoiceBox160 = FormatComboBox
        ChoiceBox161 = EncodingComboBox
        ChoiceBox162 = FontComboBox
        ChoiceBox163 = ColorComboBox
        ChoiceBox164 = StyleComboBox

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
            CountLabel.Text = Global.App.Lookup.LookupTables6.GetString(393196463)
            CountLabel.BackColor = Color.Yellow
            ' The timer starts last, after the tab, dialog, grid and notice are in place. Anything
            ' a tick reads from these fields is already set for this import.
            RefreshTimer.Start() 'Start the import timer to display new content...
        End If
    End Sub

    ''' <summary>
    ''' Starts the SymitarImportScreen
    ''' </summary>
    Private Sub ShowResults(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        ' The timer is stopped before the modal dialog opens. A Windows Forms timer keeps raising
        ' Tick while a modal dialog runs its message loop, so without this the timer would go on
        ' firing while CsvImportForm is open.
        RefreshTimer.Stop()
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
