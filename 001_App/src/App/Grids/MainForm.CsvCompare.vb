' Loads a comma-separated file into a DataTable, shows it in RecordGrid, binds FilterBox and 106
' other boxes to the table, and fills one column across all rows by subtraction. Two timer
' handlers start the loads: each stops a timer and then calls a loader, so the load runs from a
' tick rather than directly from the code that started the timer. LoadFileIntoGrid reads the file
' through LoadCsvTable and then stores the table in Records. ComputeDifference depends on that,
' because it walks the rows through the form's BindingContext entry for Records, which is the same
' position the grid and the bound boxes follow.
Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Mehtods Timer8"
    ''' <summary>
    ''' Runs on each Timer8 tick. It stops RefreshTimer and then runs LoadFileIntoGrid2.
    ''' </summary>
    Private Sub HandleLoadTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        RefreshTimer.Stop()
        LoadFileIntoGrid2()
    End Sub

    ''' <summary>
    ''' The first line of the file becomes the column names, and each later line becomes one row of
    ''' strings. Nothing is caught here, so a missing file or a malformed line reaches the caller as
    ''' an exception, and the reader is closed either way.
    ''' </summary>
    Public Function LoadCsvTable(ByVal fileName As String, ByVal delimiter As String) As System.Data.DataTable

        Dim oDataTable As New System.Data.DataTable
        Dim oFirstLine As Boolean
        Dim oStreamReader As System.IO.StreamReader

        Try
            oFirstLine = False
            ' If this constructor throws, for example because the file is missing, oStreamReader
            ' is still Nothing, and the check in Finally skips the Close.
            oStreamReader = New System.IO.StreamReader(fileName)
            ' Peek returns -1 at end of stream. An empty file therefore yields a table with no
            ' columns and no rows.
            While oStreamReader.Peek >= 0
                ' The delimiter is used as a regular-expression pattern, not as literal text. ","
                ' matches itself, but characters such as "|" or "." would be read as regex syntax.
                ' Quotes get no special handling, so a quoted field that contains a comma splits
                ' into two fields.
                Dim oRow As String() = System.Text.RegularExpressions.Regex.Split(oStreamReader.ReadLine, delimiter)
                If oFirstLine = False Then
                    ' Each header field becomes a column name. A repeated name makes Columns.Add
                    ' throw, which aborts the whole load.
                    For Each columnName As String In oRow
                        oDataTable.Columns.Add(columnName)
                    Next
                    oFirstLine = True
                    Continue While
                End If
                Dim oDataRow As System.Data.DataRow
                oDataRow = oDataTable.NewRow
                Dim I As Integer = 0
                ' Filling runs by column count, not by field count. Extra fields on a line are
                ' dropped. Too few fields throw: with header "a,b,c" and line "1,2", oRow has
                ' length 2, so I = 2 is out of range.
                For I = 0 To oDataTable.Columns.Count - 1
                    oDataRow(I) = oRow(I)
                Next
                oDataTable.Rows.Add(oDataRow)
            End While
            ' Finally still runs after this Return, so the reader is closed before the caller
            ' receives the table.
            Return oDataTable
        Finally
            If Not oStreamReader Is Nothing Then
                oStreamReader.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Builds the table from the file chosen in FileDialog, shows it in RecordGrid, changes menu
    ''' and button state, binds every edit box to a column, and publishes the table in Records for
    ''' ComputeDifference.
    ''' </summary>
    Private Sub LoadFileIntoGrid()
        InitializeTableStyle()
        Dim oDataTable As System.Data.DataTable
        ' If LoadCsvTable throws, none of the code below runs. In that case the grid, the menus,
        ' Records and the cursor all stay as they were.
        oDataTable = LoadCsvTable(FileDialog.FileName, ",")

        RecordGrid.DataSource = oDataTable
        ' From here to the last Enabled line, loading a file shows the menus, disables
        ' PrimaryButton and enables the other buttons.
        FileMenuItem.Visible = True
        ToolsMenuItem.Visible = True
        RecentMenuItem.Visible = True
        ClearMenuItem.Visible = True
        FirstMenuItem.Visible = True
        PrimaryButton.Enabled = False
        ExportButton.Enabled = True
        ActionButton.Enabled = True
        ToolButton1.Enabled = True
        ToolButton2.Enabled = True
        BrowseButton.Enabled = True
        ToolButton3.Enabled = True
        ToolButton4.Enabled = True
        ToolButton5.Enabled = True
        ToolButton6.Enabled = True
        ToolButton7.Enabled = True
        ToolButton8.Enabled = True
        SaveButton.Enabled = True
        CancelButton.Enabled = True
        ResetButton.Enabled = True
        CloseButton.Enabled = True
        ExportButton.Enabled = True
        RefreshButton.Enabled = True
        CancelButton.Enabled = True
        ApplyButton.Enabled = True
        OkButton.Enabled = True
        EditButton.Enabled = True
        DeleteButton.Enabled = True
        RefreshButton.Enabled = True
        SubmitButton.Enabled = True
        CancelButton2.Enabled = True
        ApplyButton.Enabled = True
        CloseButton.Enabled = True
        SearchButton.Enabled = True
        ResetButton3.Enabled = True
        ApplyButton3.Enabled = True
        ConfirmButton.Enabled = True
        SaveButton.Enabled = True
        CancelButton.Enabled = True
        ApplyButton2.Enabled = True
        ResetButton2.Enabled = True
        ' FilterBox is given an empty data member instead of a column name, so it is bound to the
        ' table's current item rather than to a numbered column.
        FilterBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, String.Empty))
        ' The numbers passed as data members are converted to the strings "1" to "106". The file's
        ' header must therefore contain columns with those exact names, or applying the binding
        ' fails. A control accepts only one binding per property, so a second run of this method
        ' on the same form would add duplicate Text bindings and raise an exception.
        NameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 1))
        CodeBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 2))
        NoteBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 3))
        TertiaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 4))
        PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 5))
        TotalBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 6))
        SizeBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 7))
        PriceBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 8))
        AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 9))
        QuantityBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 10))
        AddressBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 11))
        PhoneBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 12))
        TitleBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 13))
        DateBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 14))
        StatusBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 15))
        EmailBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 16))
        RegionBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 17))
        CityBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 18))
        UserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 19))
        CountryBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 20))
        ZipBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 21))
        ReferenceBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 22))
        KeywordBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 23))
        LabelBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 24))
        CommentBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 25))
        SourceBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 26))
        UserBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 27))
        PasswordBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 28))
        ConfirmBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 29))
        InputBox08.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 30))
        InputBox09.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 31))
        MemoBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 32))
        Slot02.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 33))
        Slot03.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 34))
        Slot04.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 35))
        Slot05.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 36))
        Me.Slot07.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 37))
        Me.Slot08.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 38))
        Me.Slot09.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 39))
        Me.Slot10.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 40))
        Me.Slot11.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 41))
        Me.Slot12.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 42))
        Me.Slot13.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 43))
        InputBox31.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 44))
        Me.Slot14.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 45))
        EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 46))
        Me.Slot15.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 47))
        Me.Slot16.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 48))
        Slot17.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 49))
        NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 50))
        Slot18.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 51))
        Slot19.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 52))
        Slot20.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 53))
        Slot21.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 54))
        Slot22.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 55))
        InputBox32.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 56))
        Slot23.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 57))
        Slot24.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 58))
        TagsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 59))
        Slot25.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 60))
        Slot26.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 61))
        SearchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 62))
        Slot27.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 63))
        Slot28.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 64))
        Slot29.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 65))
        Slot30.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 66))
        Slot31.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 67))
        Slot32.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 68))
        Slot33.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 69))
        Slot34.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 70))
        Slot35.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 71))
        Slot36.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 72))
        Slot37.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 73))
        Slot38.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 74))
        InputBox01.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 75))
        InputBox02.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 76))
        InputBox03.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 77))
        InputBox04.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 78))
        InputBox05.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 79))
        InputBox06.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 80))
        InputBox07.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 81))
        InputBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 82))
        InputBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 83))
        InputBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 84))
        InputBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 85))
        InputBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 86))
        InputBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 87))
        InputBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 88))
        InputBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 89))
        InputBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 90))
        InputBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 91))
        InputBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 92))
        NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 93))

        InputBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 94))
        Me.InputBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 95))
        InputBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 96))
        InputBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 97))
        InputBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 98))
        InputBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 99))
        LogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 100))
        PrimaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 101))
        SecondaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 102))
        InputBox28.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 103))
        InputBox29.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 104))
        InputBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 105))
        PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", oDataTable, 106))
        ' Records must be the same object the boxes and grid are bound to. ComputeDifference looks
        ' up BindingContext(Records), and only this object gives it the shared row position.
        Records = oDataTable
        UpdateRowCountLabel()
        ' The cursor is restored only on success, because an exception from the load skips this
        ' line.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub HandleCompareTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PollTimer.Tick
        ' Stopping the timer first makes one tick produce one load. Without it, every later tick
        ' would call LoadFileIntoGrid again and try to add the same bindings a second time.
        PollTimer.Stop()
        LoadFileIntoGrid()
    End Sub
    ''' <summary>
    ''' Steps through every record once, starting at the current position. For each one it writes
    ''' the value in CountryBox minus the value in UserTextBox into InputBox19. For example,
    ''' 150.5 and 40 give "110.5".
    ''' </summary>
    Private Sub ComputeDifference(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox19.DoubleClick
        Dim m As Integer
        ' Count is the number of rows in the table's currency manager, and the round trip through
        ' a string leaves it unchanged. With 3 rows the loop makes 3 passes, whatever the starting
        ' position.
        m = CInt(Me.BindingContext(Records).Count.ToString())
        For I As Integer = 1 To m Step 1

            Dim m1, m2, m3 As Double
            ' CDbl parses with the current culture. Empty or non-numeric text, such as "abc",
            ' throws and ends the loop part way, leaving the rows already processed changed.
            m1 = CDbl(CountryBox.Text())
            m2 = CDbl(UserTextBox.Text)
            m3 = m1 - m2
            ' The result reaches the record only through InputBox19's binding to column "90".
            InputBox19.Text() = m3.ToString()
            MoveToNextRecord()
            ' GetInputState is the Win32 call that returns nonzero when keyboard or mouse input is
            ' waiting. Messages are pumped only in that case, so the form stays responsive without
            ' pumping on every pass. During DoEvents, other handlers can run in the middle of the
            ' loop.
            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If
            ' When RadioButton02 is checked, messages are pumped on every pass, whether or not
            ' input is waiting.
            If RadioButton02.Checked = True Then
                Application.DoEvents()
            End If
        Next
        ' After the loop the grid goes back to the first row and selects it, so the bound boxes
        ' show row 0 again.
        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub
#End Region
End Class
End Namespace
