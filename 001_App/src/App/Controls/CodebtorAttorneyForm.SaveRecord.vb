' Runs a batch pass over the rows of RecordTable when the save button is clicked, sending each
' record to the routines chosen by the five SourceCheck boxes. OnSyncClick checks the ticked
' options against their selection boxes and then walks the rows, moving the binding position one
' step after each record while the progress bar counts up. SaveRecord and CountBlankFields read
' the current record from the form's controls and add to the shared MissingCount when required
' address fields match their lookup comparison values. The handler reports that count, can open a
' print preview, then resets it; SaveRecord writes each row through a parameterized MySQL command
' built from LoginForm's last server, user and password.
Imports ChilkatDotNet
Imports MySql.Data.MySqlClient
Imports App.Dialogs
Imports App.Lookup
Imports Messages

Namespace App.Controls
    Partial Public NotInheritable Class CodebtorAttorneyForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Validation runs as one ElseIf chain, so only the first failing condition is reported and
        ''' nothing is processed; each check pairs a ticked option with its own selection box.
        ''' </summary>
        Private Sub OnSyncClick(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
            ' And is not short-circuiting, so both the checkbox and the trimmed text comparison
            ' are evaluated even when the box is unticked; the result is the same, only the error
            ' path differs per option.
            If (SourceCheck1.Checked And ComboBox1.Text.Trim = LookupTables6.GetString(393197354)) Then
                MessageBox.Show(LookupTables6.GetString(393197025), LookupTables4.GetString(393197190), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            ElseIf (SourceCheck2.Checked And SelectionBox2.Text.Trim = StringTables.GetString(1577521140)) Then
                MessageBox.Show(StringTables.GetString(1577520416), LookupTables2.GetText(393197138), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            ElseIf (SourceCheck3.Checked And SelectionBox3.Text.Trim = LookupTables5.GetString(393197341)) Then
                MessageBox.Show(LookupTables5.GetString(393197029), Lexicon.GetString(393197416), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            ElseIf (SourceCheck4.Checked And SelectionBox4.Text.Trim = LookupTables.GetString(393197369)) Then
                MessageBox.Show(LookupTables.GetString(393197029), LookupTables3.GetString(393197390), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            ElseIf (SourceCheck5.Checked And SelectionBox5.Text.Trim = LookupTables7.GetString(393197369)) Then
                MessageBox.Show(LookupTables7.GetString(393196994), StringTable.GetString(393196982), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            ElseIf (SourceCheck2.Checked = False And SourceCheck1.Checked = False And SourceCheck3.Checked = False And SourceCheck4.Checked = False And SourceCheck5.Checked = False) Then
                MessageBox.Show(StringTables.GetString(1577520416), LookupTables2.GetText(393197138), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                ' The row count fixes how many passes the loop makes; an empty table shows an
                ' error and exits before the progress bar or MissingCount are touched.
                Dim recordCount As Integer = Me.BindingContext(RecordTable).Count
                Dim maximum As Integer
                If recordCount >= 1 Then
                    ' Moves the grid to its first row before the pass so processing starts from
                    ' the top rather than from wherever the user left the selection.
                    DataGrid2.CurrentRowIndex = 0
                    DataGrid2.Select(0)
                    Dim total As Integer = Me.BindingContext(RecordTable).Count
                    ' The string round trip gives back the same integer as total, so maximum
                    ' equals the row count, for example 12 rows give 12 passes and a progress
                    ' maximum of 12.
                    maximum = CInt(total.ToString())
                    ProcessProgressBar.Maximum = maximum
                Else
                    MessageBox.Show(LookupTables3.GetString(393197031), LookupTables.GetString(393197373), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                ' The bar starts at zero and gains one per record, so after the last pass its
                ' value equals maximum and it never passes that limit.
                ProcessProgressBar.Value = 0
                ' Every ticked option runs for the same record before the position moves on, so
                ' with options 1 and 2 both ticked each row gets SaveRecord and then
                ' CountBlankFields.
                For index As Integer = 1 To maximum
                    If SourceCheck1.Checked Then
                        SaveRecord()
                    End If
                    If SourceCheck2.Checked Then
                        CountBlankFields()
                    End If
                    If SourceCheck3.Checked Then
                        ValidateAndInsertRecord()
                    End If
                    If SourceCheck4.Checked Then
                        InsertRecord2()
                    End If
                    If SourceCheck5.Checked Then
                        InsertAlternateRecord()
                    End If
                    ' Advancing after the routines, not before, makes the first pass handle row 0
                    ' and the last pass handle the final row.
                    AdvanceRecord()
                    ProcessProgressBar.Value = ProcessProgressBar.Value + 1
                Next
                ProcessProgressBar.Value = 0
            End If
            ' MissingCount holds the records skipped or flagged during this pass by the routines
            ' that increment it; a nonzero count offers the user the preview, zero shows an
            ' information message instead.
            If MissingCount > 0 Then
                If MessageBox.Show(LookupTables6.GetString(393197024) + MissingCount.ToString() + LookupTables4.GetString(393197021), LookupTables4.GetString(393197020), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Global.System.Windows.Forms.DialogResult.Yes Then
                    StatusMessage = LookupTables5.GetString(393197333)
                    If SourceCheck1.Checked Then
                        ReportText = LookupTables6.GetString(393197031)
                    End If
                    If SourceCheck2.Checked Then
                        ReportText = LookupTables3.GetString(393197030)
                    End If
                    ' This check comes after the two single-option assignments, so when options 1
                    ' and 2 are both ticked its text replaces whichever of them was set.
                    If (SourceCheck2.Checked And SourceCheck1.Checked) Then
                        ReportText = LookupTables5.GetString(393197028)
                    End If
                    ' The preview opens modally, so the counter reset and status update below run
                    ' only after it is closed.
                    Dim preview As New PrintPreviewForm()
                    preview.ShowInTaskbar = False
                    preview.ShowDialog()
                End If
            Else
                MessageBox.Show(LookupTables2.GetText(393197024), StringTables.GetString(1577520765), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Resetting here lets the next click start counting from zero; the early validation
            ' exits return before any counting happens, so they need no reset.
            MissingCount = 0
            StatusMessage = StringTables.GetString(1577521145)
        End Sub

        ''' <summary>
        ''' Changing the binding position changes which row the bound manager exposes, which is how
        ''' the next pass sees the next record.
        ''' </summary>
        Private Sub AdvanceRecord()
            Me.BindingContext(RecordTable).Position = Me.BindingContext(RecordTable).Position + 1
        End Sub

        ''' <summary>
        ''' Handles one record: skips it when address fields, record type or amounts fail their
        ''' checks, otherwise formats the values and sends them as named parameters to a single
        ''' MySQL command on its own connection.
        ''' </summary>
        Private Sub SaveRecord()
            ' Any one of the four address parts matching its comparison value marks the record as
            ' missing, counts it, and stops before a connection is opened.
            If (AddressBox.Text.Trim = LookupTables.GetString(393197369) Or CityBox.Text.Trim = LookupTables.GetString(393197369) Or StateBox.Text.Trim = LookupTables2.GetText(393197357) Or ZipBox.Text.Trim = StringTable.GetString(393197363)) Then
                MissingCount = MissingCount + 1
                Exit Sub
            End If
            ' A record type equal to this value is skipped silently, without being added to
            ' MissingCount.
            If (RecordTypeBox.Text = StringTables.GetString(1577521144)) Then
                Exit Sub
            End If
            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim note As String = StringTable.GetString(393197025) + FileNumberBox.Text + Lexicon.GetString(393196847)
            Dim current As Date = Date.Now
            Dim timeText As String = current.ToShortTimeString
            current = Date.Now
            Dim dateText As String = current.ToShortDateString
            Dim sourceText As String = LookupTables2.GetText(393196819)
            current = DateTimePicker1.Value
            Dim yearText As String = CStr(current.Year)
            current = DateTimePicker1.Value
            Dim monthText As String = CStr(current.Month)
            current = DateTimePicker1.Value
            Dim dayText As String = CStr(current.Day)
            Dim separator As String = LookupTables6.GetString(393197544)
            ' Year, month and day come from CStr of integers, so they are not zero padded: month 3
            ' and day 7 give "3" and "7" between the separators.
            Dim dueDate As String = yearText & separator & monthText & separator & dayText
            Dim entryType As String = LookupTables5.GetString(393197019)
            ' The single address string joins street, second line, city, state and zip with
            ' separators from the lookups, and is sent as its own parameter alongside the separate
            ' fields.
            Dim fullAddress As String = AddressBox.Text & LookupTables7.GetString(393196833) & Address2Box.Text & LookupTables2.GetText(393197031) & CityBox.Text & LookupTables3.GetString(393197029) & LookupTables4.GetString(393197195) & StateBox.Text & Lexicon.GetString(393197078) & ZipBox.Text
            ' A matching main amount ends the record without counting it, unlike the address check
            ' above.
            If (AmountBox.Text.Trim = LookupTables3.GetString(393197369)) Then
                Exit Sub
            End If
            ' CDbl raises InvalidCastException on text that is not numeric, outside the Try below,
            ' so a record whose amounts are not numeric is left out of the batch here.
            If Not IsNumeric(AmountBox.Text) Then
                Exit Sub
            End If
            Dim amount As Double = CDbl(AmountBox.Text)
            ' The raw box text and this formatted value are both sent as parameters, so the
            ' formatting affects only the second one.
            Dim amountText As String = Format(amount, Lexicon.GetString(393197059))
            Dim amount2Text As String
            Dim amount2 As Double
            ' A second amount matching the comparison value gets fallback text and amount2 stays
            ' 0; otherwise the text must be numeric or the whole record is dropped without
            ' counting.
            If (Amount2Box.Text.Trim = StringTables.GetString(1577521140)) Then
                amount2Text = LookupTables5.GetString(393196821)
            Else
                If Not IsNumeric(Amount2Box.Text) Then
                    Exit Sub
                End If
                amount2 = CDbl(Amount2Box.Text)
                amount2Text = Format(amount2, LookupTables.GetString(393197123))
            End If
            Dim amount3Text As String
            Dim amount3 As Double
            ' Same rule as the second amount: matching text uses fallback text, non-numeric text
            ' drops the record silently.
            If (Amount3Box.Text.Trim = Lexicon.GetString(393197374)) Then
                amount3Text = LookupTables3.GetString(393196829)
            Else
                If Not IsNumeric(Amount3Box.Text) Then
                    Exit Sub
                End If
                amount3 = CDbl(Amount3Box.Text)
                amount3Text = Format(amount3, StringTable.GetString(393197226))
            End If
            ' The credentials come from LoginForm's shared fields, so LoginForm must have been
            ' filled in before a pass runs; a new connection is built and opened for every record.
            connection.ConnectionString = LookupTables3.GetString(393197404) + App.Controls.LoginForm._lastServerBox.Text + LookupTables.GetString(393197431) + App.Controls.LoginForm._lastUserBox.Text & LookupTables.GetString(393197430) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables.GetString(393197429)
            Dim defaultValue As String = LookupTables3.GetString(393197028)
            command.Connection = connection
            ' DBNull.Value.ToString returns an empty string, so every parameter given blankValue
            ' receives empty text rather than SQL NULL.
            Dim blankValue As String = DBNull.Value.ToString
            With command
                Try
                    connection.Open()
                    .CommandText = Lexicon.GetString(393197033)
                    .Prepare()
                    ' Parameters are matched by name, so each name from the lookups must match a
                    ' placeholder in the command text; their order here does not bind them.
                    .Parameters.Add(LookupTables.GetString(393197274), IdBox.Text)
                    .Parameters.Add(Lexicon.GetString(393196937), FileNumberBox.Text)
                    .Parameters.Add(StringTables.GetString(1577520417), Title.Text)
                    .Parameters.Add(LookupTables4.GetString(393197011), FirstNameBox.Text)
                    .Parameters.Add(StringTable.GetString(393197024), MiddleNameBox.Text)
                    .Parameters.Add(LookupTables.GetString(393197028), LastNameBox.Text)
                    .Parameters.Add(Lexicon.GetString(393197032), NameSuffixBox.Text)
                    .Parameters.Add(StringTables.GetString(1577520408), AddressBox.Text)
                    .Parameters.Add(LookupTables4.GetString(393197010), Address2Box.Text)
                    .Parameters.Add(StringTable.GetString(393197031), CityBox.Text)
                    .Parameters.Add(LookupTables.GetString(393197019), StateBox.Text)
                    .Parameters.Add(Lexicon.GetString(393197039), ZipBox.Text)
                    .Parameters.Add(StringTables.GetString(1577520499), DetailBox1.Text)
                    .Parameters.Add(LookupTables4.GetString(393197009), DetailBox2.Text)
                    .Parameters.Add(StringTable.GetString(393197030), DetailBox3.Text)
                    .Parameters.Add(LookupTables.GetString(393197018), AmountBox.Text)
                    .Parameters.Add(Lexicon.GetString(393197038), amountText)
                    .Parameters.Add(LookupTables7.GetString(393196993), DetailBox4.Text)
                    .Parameters.Add(LookupTables3.GetString(393197019), Amount2Box.Text)
                    .Parameters.Add(LookupTables5.GetString(393197018), amount2Text)
                    .Parameters.Add(StringTable.GetString(393197029), DetailBox5.Text)
                    .Parameters.Add(LookupTables.GetString(393197017), Amount3Box.Text)
                    .Parameters.Add(Lexicon.GetString(393197037), amount3Text)
                    .Parameters.Add(LookupTables7.GetString(393196992), dueDate)
                    .Parameters.Add(StringTables.GetString(1577520418), DateTimePicker1.Text)
                    ' SelectedValue is an Object and is passed as is, so an unselected combo box
                    ' sends Nothing for this parameter.
                    .Parameters.Add(LookupTables4.GetString(393196809), ComboBox1.SelectedValue)
                    .Parameters.Add(LookupTables7.GetString(393196999), ReferenceBox.Text)
                    .Parameters.Add(LookupTables3.GetString(393197018), entryType)
                    .Parameters.Add(LookupTables4.GetString(393197008), monthText)
                    .Parameters.Add(LookupTables5.GetString(393197017), dayText)
                    .Parameters.Add(StringTable.GetString(393197028), yearText)
                    .Parameters.Add(LookupTables2.GetText(393197030), fullAddress)
                    .Parameters.Add(LookupTables.GetString(393197016), blankValue)
                    .Parameters.Add(LookupTables6.GetString(393197030), blankValue)
                    .Parameters.Add(Lexicon.GetString(393197036), blankValue)
                    .Parameters.Add(LookupTables7.GetString(393196998), blankValue)
                    .Parameters.Add(StringTables.GetString(1577520419), blankValue)
                    .Parameters.Add(LookupTables3.GetString(393197017), note)
                    .Parameters.Add(LookupTables5.GetString(393197016), defaultValue)
                    .Parameters.Add(StringTable.GetString(393197019), blankValue)
                    .Parameters.Add(LookupTables2.GetText(393197029), blankValue)
                    .Parameters.Add(LookupTables.GetString(393197023), blankValue)
                    .Parameters.Add(LookupTables6.GetString(393197029), blankValue)
                    .Parameters.Add(Lexicon.GetString(393197027), blankValue)
                    .Parameters.Add(LookupTables7.GetString(393196997), blankValue)
                    .Parameters.Add(StringTables.GetString(1577520428), blankValue)
                    .Parameters.Add(LookupTables3.GetString(393197016), blankValue)
                    .Parameters.Add(LookupTables4.GetString(393197015), blankValue)
                    ' The two branches take their parameter names from different lookups, so which
                    ' placeholder gets a value depends on AgreeCheckBox as well as the value
                    ' itself.
                    If AgreeCheckBox.Checked Then
                        .Parameters.Add(LookupTables6.GetString(393197028), DatePicker.Text)
                    Else
                        .Parameters.Add(StringTable.GetString(393197018), blankValue)
                    End If
                    .ExecuteNonQuery()
                Catch ex As MySqlException
                    MsgBox(LookupTables.GetString(393197384) + ex.Message)
                Finally
                    ' The close runs on success and on a caught error, so each record's connection
                    ' is closed before the next one opens.
                    If connection.State <> ConnectionState.Closed Then
                        connection.Close()
                    End If
                End Try
            End With
        End Sub

        ''' <summary>
        ''' Despite sharing MissingCount with SaveRecord, the two codebtors are handled differently:
        ''' the first is passed to InsertRecord when complete, the second is only counted when
        ''' incomplete.
        ''' </summary>
        Private Sub CountBlankFields()
            ' The Not wraps the whole Or chain, so InsertRecord runs only when none of the six
            ' first-codebtor fields matches its comparison value; an incomplete first codebtor is
            ' skipped without counting.
            If Not (Codebtor1FirstNameBox.Text.Trim = LookupTables2.GetText(393197357) Or Codebtor1LastNameBox.Text.Trim = LookupTables2.GetText(393197357) Or Codebtor1AddressBox.Text.Trim = StringTable.GetString(393197363) Or Codebtor1CityBox.Text.Trim = LookupTables5.GetString(393197341) Or Codebtor1StateBox.Text.Trim = LookupTables4.GetString(393197363) Or Codebtor1ZipBox.Text.Trim = LookupTables3.GetString(393197369)) Then
                InsertRecord()
            End If
            ' Any one of the six second-codebtor fields matching adds one to MissingCount, so a
            ' record can add one here even when the first codebtor was inserted.
            If (Codebtor2FirstNameBox.Text.Trim = LookupTables7.GetString(393197369) Or Codebtor2LastNameBox.Text.Trim = LookupTables7.GetString(393197369) Or Codebtor2AddressBox.Text.Trim = Lexicon.GetString(393197374) Or Codebtor2CityBox.Text.Trim = LookupTables6.GetString(393197354) Or Codebtor2StateBox.Text.Trim = LookupTables.GetString(393197369) Or Codebtor2ZipBox.Text.Trim = LookupTables2.GetText(393197357)) Then
                MissingCount = MissingCount + 1
            End If
        End Sub

    End Class
End Namespace
