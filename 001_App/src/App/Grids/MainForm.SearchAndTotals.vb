' Walks the records bound to RecordGrid one row at a time, starting at row 0 and returning there
' afterwards, and applies a per-row action: a check-then-process search, a copy from one box to
' another, or adding a fixed amount or a percentage to a running value. Each walk takes its row
' count from the form's BindingContext for Records, advances with MoveToNextRecord and may yield
' to the message loop between rows, and the pumpingMessages flag lets the Reset and Apply handlers
' ignore clicks handled during those yields. The Apply button picks the calculation from two radio
' buttons, and with EnableCheckBox unchecked each row's computed value is also written to one of
' nine boxes chosen by ModeComboBox. Two builders define column layouts for the grid as
' DataGridTableStyle objects, and a menu handler hands five boxes to shared variables before
' showing an about dialog.
Imports App.Lookup
Imports Messages

Namespace App.Grids
    Partial Public NotInheritable Class MainForm
        Inherits Form


        ''' <summary>
        ''' Runs two passes over the bound records. The first pass only tests two boxes at each
        ''' position and leaves the whole method with a message on the first iteration where either
        ''' test matches, so the second pass never starts. The second pass restarts at row 0 and
        ''' calls ProcessMatchedRow or ProcessRow per row depending on ZipBox. With three records,
        ''' the first pass tests and advances three times, then the second processes three rows.
        ''' </summary>
        Private Sub SearchRows()
            ' Start on the first row as both the current row and the highlighted selection, so the
            ' MoveToNextRecord calls in the loop step through the rows in order.
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            ' The count is taken once, before the loop. The loop runs this many times even if rows
            ' change while messages are pumped, and the string round trip below leaves the value
            ' unchanged.
            Dim recordCount As Integer = Me.BindingContext(Records).Count
            Dim rowTotal As Integer = CInt(recordCount.ToString)
            Dim rowCount As Integer = rowTotal
            Dim index As Integer
            ' With zero records the For body never runs, and the grid is only put on row 0.
            For index = 1 To rowCount
                ' Both tests are read again after every MoveToNextRecord. Exit Sub leaves the grid
                ' at whatever row was reached, not at row 0.
                If Me.AddressBox.Text = LookupTables5.GetString(393197341) Then
                    MessageBox.Show(LookupTables.GetString(393195847), LookupTables3.GetString(393195818), MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    Exit Sub
                End If
                If Me.InputBox16.Text = LookupTables2.Lookup(393197357) Then
                    MessageBox.Show(Lexicon.GetString(393195967), LookupTables5.GetString(393195792), MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    Exit Sub
                End If
                ' DoEvents runs only when GetInputState returns nonzero, so rows are not slowed by
                ' a pump on every step. With RadioButton02 checked, a second call below pumps on
                ' every row regardless.
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                Me.MoveToNextRecord()
                If Me.RadioButton02.Checked Then
                    Application.DoEvents()
                End If
            Next
            ' The second pass must restart at row 0 because the first pass advanced the position
            ' once per record.
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            For index = 1 To rowCount
                ' ZipBox is tested per row, so matched and unmatched rows can be mixed within one
                ' pass.
                If Me.ZipBox.Text = LookupTables2.Lookup(393197357) Then
                    Me.ProcessMatchedRow()
                Else
                    Me.ProcessRow()
                End If
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                Me.MoveToNextRecord()
                If Me.RadioButton02.Checked Then
                    Application.DoEvents()
                End If
            Next
        End Sub

        Private Sub OnSearchClick(ByVal sender As Object, ByVal e As EventArgs) Handles SearchButton.Click
            Me.InitializeTableStyle()
        End Sub

        ' True while an Apply, Reset or Calculate pass pumps messages: a second click on one of them,
        ' taken there, is dropped instead of starting another pass from row 0 inside this one.
        Private pumpingMessages As Boolean

        ''' <summary>
        ''' Copies CountryBox into InputBox29 once per record, then returns the grid to row 0. The
        ''' copy happens before MoveToNextRecord, so each value is written while the row it was read
        ''' at is still current.
        ''' </summary>
        Private Sub OnResetGridClick(ByVal sender As Object, ByVal e As EventArgs) Handles ResetButton.Click
            If Me.pumpingMessages Then Exit Sub
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim recordCount As Integer = Me.BindingContext(Records).Count
            Dim rowTotal As Integer = CInt(recordCount.ToString)
            Dim rowCount As Integer = rowTotal
            Dim index As Integer
            For index = 1 To rowCount
                Me.InputBox29.Text = Me.CountryBox.Text
                Me.MoveToNextRecord()
                ' The flag is raised only around the DoEvents calls and lowered before the next
                ' row, so a click handled outside that window runs normally.
                Me.pumpingMessages = True
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If Me.RadioButton02.Checked Then
                    Application.DoEvents()
                End If
                Me.pumpingMessages = False
            Next
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
        End Sub

        ''' <summary>
        ''' The two radio buttons are tested independently. If both were checked, ComputeTotals
        ''' would run and then ComputeByCategory would start again from row 0. With neither checked,
        ''' the click does nothing.
        ''' </summary>
        Private Sub OnApplyFiltersClick(ByVal sender As Object, ByVal e As EventArgs) Handles ConfirmButton.Click
            If Me.pumpingMessages Then Exit Sub
            If Me.FirstRadio.Checked Then
                Call Me.ComputeTotals()
            End If
            If Me.SecondRadio.Checked Then
                Call Me.ComputeByCategory()
            End If
        End Sub

        ''' <summary>
        ''' Adds the amount in InputTextBox to CountryBox once per row. Unless EnableCheckBox is
        ''' checked, it also writes the amount into the box that ModeComboBox selects. Example: with
        ''' CountryBox "100", amount "5" and index 3, LogTextBox gets "5" and CountryBox becomes
        ''' "105" before the move.
        ''' </summary>
        Private Sub ComputeTotals()
            ' An entry of "0" after trimming, or one that is empty or not a number, is caught here
            ' before CDbl reads it in the loop.
            If Me.InputTextBox.Text.Trim = "0" Or Not IsNumeric(Me.InputTextBox.Text) Then
                MessageBox.Show(LookupTables.GetString(393195844), LookupTables3.GetString(393197379), MessageBoxButtons.OK, MessageBoxIcon.Hand)
                ' Focus goes back to the rejected box so it can be corrected. The grid has not
                ' moved yet.
                Me.InputTextBox.Focus()
                Exit Sub
            End If
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim recordCount As Integer = Me.BindingContext(Records).Count
            Dim rowTotal As Integer = CInt(recordCount.ToString)
            Dim rowCount As Integer = rowTotal
            Dim index As Integer
            Dim currentTotal As Double
            Dim amount As Double
            For index = 1 To rowCount
                ' CountryBox is read again on every row, so each sum starts from whatever that box
                ' shows at the current position. An empty or non-numeric value there makes CDbl
                ' throw, and nothing in this method catches it.
                currentTotal = CDbl(Me.CountryBox.Text)
                amount = CDbl(Me.InputTextBox.Text)
                If Not Me.EnableCheckBox.Checked Then
                    ' Indexes 0 to 8 each map to one box. Any other index, such as -1 when nothing
                    ' is selected, writes to no box, but the total below is still updated.
                    If Me.ModeComboBox.SelectedIndex = 0 Then
                        Me.InputBox20.Text = amount.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 1 Then
                        Me.InputBox22.Text = amount.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 2 Then
                        Me.InputBox23.Text = amount.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 3 Then
                        Me.LogTextBox.Text = amount.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 4 Then
                        Me.InputBox24.Text = amount.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 5 Then
                        Me.InputBox25.Text = amount.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 6 Then
                        Me.InputBox26.Text = amount.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 7 Then
                        Me.InputBox27.Text = amount.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 8 Then
                        Me.PrimaryTextBox.Text = amount.ToString
                    End If
                End If
                ' The new total is written before MoveToNextRecord, while the row it was computed
                ' from is still current.
                Me.CountryBox.Text = (currentTotal + amount).ToString
                Me.MoveToNextRecord()
                Me.pumpingMessages = True
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If Me.RadioButton02.Checked Then
                    Application.DoEvents()
                End If
                Me.pumpingMessages = False
            Next
            ' Putting the grid back on row 0 happens only after a complete loop; an exception
            ' inside the loop skips it.
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
        End Sub

        ''' <summary>
        ''' Adds a percentage of a base value to CountryBox on each row. The base is CountryBox
        ''' itself when ModeComboBox2 is at index 0, and StatusBox otherwise. Example: with
        ''' PathTextBox "15", CountryBox 200 and index 0, the rate is 0.15, the share is 30 and
        ''' CountryBox becomes "230". With StatusBox at 80 as the base, the share is 12 and
        ''' CountryBox becomes "212".
        ''' </summary>
        Private Sub ComputeByCategory()
            ' This one entered value, or an entry that is empty or not a number, is rejected up
            ' front before CDbl reads it in the loop.
            If Me.PathTextBox.Text.Trim = LookupTables4.GetString(393197363) Or Not IsNumeric(Me.PathTextBox.Text) Then
                MessageBox.Show(LookupTables2.Lookup(393195801), StringTables.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Me.PathTextBox.Focus()
                Exit Sub
            End If
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim recordCount As Integer = Me.BindingContext(Records).Count
            Dim rowTotal As Integer = CInt(recordCount.ToString)
            Dim rowCount As Integer = rowTotal
            Dim index As Integer
            Dim baseAmount As Double
            Dim currentTotal As Double
            Dim rate As Decimal
            Dim share As Double
            For index = 1 To rowCount
                ' Any index other than 0, including -1 when nothing is selected, takes StatusBox
                ' as the base.
                If Me.ModeComboBox2.SelectedIndex = 0 Then
                    baseAmount = CDbl(Me.CountryBox.Text)
                Else
                    baseAmount = CDbl(Me.StatusBox.Text)
                End If
                currentTotal = CDbl(Me.CountryBox.Text)
                ' The percent is divided as a Double, held as a Decimal and widened back to Double
                ' for the multiply, so share is a Double in both branches.
                rate = CDec(CDbl(Me.PathTextBox.Text) / 100)
                share = baseAmount * CDbl(rate)
                ' Uses the same nine-way routing as ComputeTotals, but writes the computed share,
                ' not the entered percentage.
                If Not Me.EnableCheckBox.Checked Then
                    If Me.ModeComboBox.SelectedIndex = 0 Then
                        Me.InputBox20.Text = share.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 1 Then
                        Me.InputBox22.Text = share.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 2 Then
                        Me.InputBox23.Text = share.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 3 Then
                        Me.LogTextBox.Text = share.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 4 Then
                        Me.InputBox24.Text = share.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 5 Then
                        Me.InputBox25.Text = share.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 6 Then
                        Me.InputBox26.Text = share.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 7 Then
                        Me.InputBox27.Text = share.ToString
                    ElseIf Me.ModeComboBox.SelectedIndex = 8 Then
                        Me.PrimaryTextBox.Text = share.ToString
                    End If
                End If
                ' currentTotal is read apart from baseAmount. With the StatusBox base, the share
                ' comes from one box and is added to another.
                Me.CountryBox.Text = (currentTotal + share).ToString
                Me.MoveToNextRecord()
                Me.pumpingMessages = True
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If Me.RadioButton02.Checked Then
                    Application.DoEvents()
                End If
                Me.pumpingMessages = False
            Next
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
        End Sub

        ''' <summary>
        ''' Defines a nine-column layout for RecordGrid whose mapping names, headers and null texts
        ''' all come from the lookup tables. Columns appear in the order they are added: the first
        ''' five are 130 pixels wide and the last four 150, all left-aligned and editable. NullText
        ''' is what a cell shows when its value is DBNull.
        ''' </summary>
        Private Sub BuildTableStyleOne()
            Dim tableStyle As New DataGridTableStyle
            tableStyle.AlternatingBackColor = Color.GhostWhite
            tableStyle.SelectionBackColor = Color.LightSteelBlue

            Dim column1 As New DataGridTextBoxColumn
            column1.MappingName = LookupTables4.GetString(393195947)
            column1.HeaderText = LookupTables3.GetString(393195822)
            column1.Width = 130
            column1.NullText = LookupTables7.GetString(393197369)
            column1.Alignment = HorizontalAlignment.Left
            column1.ReadOnly = False
            tableStyle.GridColumnStyles.Add(column1)

            Dim column2 As New DataGridTextBoxColumn
            column2.MappingName = LookupTables2.Lookup(393195800)
            column2.HeaderText = StringTable.GetString(393195896)
            column2.Width = 130
            column2.NullText = LookupTables4.GetString(393197363)
            column2.Alignment = HorizontalAlignment.Left
            column2.ReadOnly = False
            tableStyle.GridColumnStyles.Add(column2)

            Dim column3 As New DataGridTextBoxColumn
            column3.MappingName = Lexicon.GetString(393195893)
            column3.HeaderText = LookupTables6.GetString(393196073)
            column3.Width = 130
            column3.NullText = LookupTables2.Lookup(393197357)
            column3.Alignment = HorizontalAlignment.Left
            column3.ReadOnly = False
            tableStyle.GridColumnStyles.Add(column3)

            Dim column4 As New DataGridTextBoxColumn
            column4.MappingName = LookupTables7.GetString(393195839)
            column4.HeaderText = LookupTables6.GetString(393196148)
            column4.Width = 130
            column4.NullText = LookupTables5.GetString(393197341)
            column4.Alignment = HorizontalAlignment.Left
            column4.ReadOnly = False
            tableStyle.GridColumnStyles.Add(column4)

            Dim column5 As New DataGridTextBoxColumn
            column5.MappingName = StringTable.GetString(393195903)
            column5.HeaderText = LookupTables4.GetString(393196091)
            column5.Width = 130
            column5.NullText = Lexicon.GetString(393197374)
            column5.Alignment = HorizontalAlignment.Left
            column5.ReadOnly = False
            tableStyle.GridColumnStyles.Add(column5)

            Dim column6 As New DataGridTextBoxColumn
            column6.MappingName = LookupTables7.GetString(393196619)
            column6.HeaderText = LookupTables6.GetString(393195832)
            column6.Width = 150
            column6.NullText = LookupTables5.GetString(393197341)
            column6.Alignment = HorizontalAlignment.Left
            column6.ReadOnly = False
            tableStyle.GridColumnStyles.Add(column6)

            Dim column7 As New DataGridTextBoxColumn
            column7.MappingName = StringTable.GetString(393196708)
            column7.HeaderText = LookupTables4.GetString(393195946)
            column7.Width = 150
            column7.NullText = Lexicon.GetString(393197374)
            column7.Alignment = HorizontalAlignment.Left
            column7.ReadOnly = False
            tableStyle.GridColumnStyles.Add(column7)

            Dim column8 As New DataGridTextBoxColumn
            column8.MappingName = LookupTables7.GetString(393195838)
            column8.HeaderText = LookupTables6.GetString(393195839)
            column8.Width = 150
            column8.NullText = LookupTables5.GetString(393197341)
            column8.Alignment = HorizontalAlignment.Left
            column8.ReadOnly = False
            tableStyle.GridColumnStyles.Add(column8)

            Dim column9 As New DataGridTextBoxColumn
            column9.MappingName = StringTable.GetString(393196453)
            column9.HeaderText = LookupTables4.GetString(393195945)
            column9.Width = 150
            column9.NullText = Lexicon.GetString(393197374)
            column9.Alignment = HorizontalAlignment.Left
            column9.ReadOnly = False
            tableStyle.GridColumnStyles.Add(column9)

            ' Adding the style to TableStyles is what lets the grid use it. Until then, the column
            ' styles built above have no effect on the display.
            Me.RecordGrid.TableStyles.Add(tableStyle)
        End Sub

        Private Sub OnLayoutClick(ByVal sender As Object, ByVal e As EventArgs) Handles EditButton.Click
            Call Me.BuildTableStyleTwo()
        End Sub

        ''' <summary>
        ''' Defines a seven-column layout, mostly with literal mapping names. Six columns use the
        ''' custom format "$#,##0.00", which applies only to numeric cell values: 1234.5 shows as
        ''' "$1,234.50", with group and decimal symbols taken from the current culture. Cells
        ''' holding DBNull show the column's NullText, which is "0" for most of the amount columns.
        ''' </summary>
        Private Sub BuildTableStyleTwo()
            Dim tableStyle As New DataGridTableStyle

            tableStyle.AlternatingBackColor = Color.GhostWhite
            tableStyle.SelectionBackColor = Color.LightSteelBlue

            Dim typeColumn As New DataGridTextBoxColumn
            typeColumn.MappingName = "Collection Type"
            typeColumn.HeaderText = "Collection Type"
            typeColumn.Width = 130
            typeColumn.NullText = LookupTables6.GetString(393197354)
            typeColumn.Format = "$#,##0.00"
            typeColumn.Alignment = HorizontalAlignment.Left
            typeColumn.ReadOnly = False
            tableStyle.GridColumnStyles.Add(typeColumn)

            Dim deductionsColumn As New DataGridTextBoxColumn
            deductionsColumn.MappingName = "Deductions"
            deductionsColumn.HeaderText = "Deductions"
            deductionsColumn.Width = 130
            ' An empty NullText leaves DBNull cells in this column blank.
            deductionsColumn.NullText = ""
            deductionsColumn.Format = "$#,##0.00"
            deductionsColumn.Alignment = HorizontalAlignment.Left
            deductionsColumn.ReadOnly = False
            tableStyle.GridColumnStyles.Add(deductionsColumn)

            Dim copiesColumn As New DataGridTextBoxColumn
            copiesColumn.MappingName = "Copies"
            copiesColumn.HeaderText = LookupTables5.GetString(393195786)
            copiesColumn.Format = "$#,##0.00"
            copiesColumn.Width = 130
            copiesColumn.NullText = "0"
            copiesColumn.Alignment = HorizontalAlignment.Left
            copiesColumn.ReadOnly = False
            tableStyle.GridColumnStyles.Add(copiesColumn)

            Dim compColumn As New DataGridTextBoxColumn
            compColumn.MappingName = "Collect. Comp"
            compColumn.HeaderText = LookupTables4.GetString(393195951)
            compColumn.Format = "$#,##0.00"
            compColumn.Width = 130
            compColumn.NullText = "0"
            compColumn.Alignment = HorizontalAlignment.Left
            compColumn.ReadOnly = False
            tableStyle.GridColumnStyles.Add(compColumn)

            Dim paymentColumn As New DataGridTextBoxColumn
            paymentColumn.MappingName = "Total Pmt"
            paymentColumn.HeaderText = LookupTables2.Lookup(393195807)
            paymentColumn.NullText = "0"
            paymentColumn.Format = "$#,##0.00"
            paymentColumn.Width = 130
            paymentColumn.Alignment = HorizontalAlignment.Left
            paymentColumn.ReadOnly = False
            tableStyle.GridColumnStyles.Add(paymentColumn)

            Dim amountColumn As New DataGridTextBoxColumn
            amountColumn.MappingName = StringTables.GetString(1577519442)
            amountColumn.HeaderText = Lexicon.GetString(393196175)
            amountColumn.NullText = "0"
            amountColumn.Format = "$#,##0.00"
            amountColumn.Width = 160
            amountColumn.Alignment = HorizontalAlignment.Left
            amountColumn.ReadOnly = False
            tableStyle.GridColumnStyles.Add(amountColumn)

            ' This column sets no Format, so its values are shown without the currency pattern
            ' used by the other six.
            Dim materialColumn As New DataGridTextBoxColumn
            materialColumn.MappingName = "Material"
            materialColumn.HeaderText = "Copies"
            materialColumn.NullText = LookupTables6.GetString(393197354)
            materialColumn.Width = 160
            materialColumn.Alignment = HorizontalAlignment.Left
            materialColumn.ReadOnly = False
            tableStyle.GridColumnStyles.Add(materialColumn)

            Me.RecordGrid.TableStyles.Add(tableStyle)
        End Sub

        ''' <summary>
        ''' Assigns five of this form's text boxes to shared variables before the about dialog is
        ''' created, so they already refer to this form's boxes by the time it opens.
        ''' </summary>
        Private Sub OnShowAboutClick(ByVal sender As Object, ByVal e As EventArgs) Handles ToolsMenuItem.Click
            FirstInput = Me.FilterBox2
            SecondInput = Me.PhoneBox2
            SharedTextBox3 = Me.EmailBox2
            FourthInput = Me.UserBox2
            FifthInput = Me.SortBox
            Dim about As New App.Controls.AboutDialog
            ' ShowInTaskbar False keeps the dialog off the taskbar, and ShowDialog blocks this
            ' handler until the dialog closes.
            about.ShowInTaskbar = False
            about.ShowDialog()
        End Sub

    End Class
End Namespace
