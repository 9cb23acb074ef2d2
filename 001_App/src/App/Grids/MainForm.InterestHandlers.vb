' Runs batch operations over the records grid. Each handler rewinds to row 0 and walks every
' record bound to Records with MoveToNextRecord. It reads and writes the form's text boxes,
' relying on them to show the current record's fields. HandleNextRowClick and HandleCheckRowClick
' are validation passes: they stop at the first bad row, select it and report, and only when every
' row passes do they rewind and call an interest pass. RecalculateInterest adds interest onto
' CountryBox after saving the old value in UserTextBox, while RecalculateAccruedInterest always
' starts from UserTextBox. Every loop yields to the message queue while input is pending, or on
' every row when RadioButton02 is checked.
Namespace App.Grids
    Partial Public NotInheritable Class MainForm
        Inherits Form

#Region "Procedures and functions associated with this form"
        ''' <summary>
        ''' Stopping AutoSaveTimer before exporting makes each Start of the timer produce a single
        ''' export rather than a repeating one.
        ''' </summary>
        Private Sub HandleTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoSaveTimer.Tick

            AutoSaveTimer.Stop()

            ExportToExcel()

        End Sub
        Private Sub HandleBlankEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        End Sub
        ''' <summary>
        ''' Checks every record for a parseable date in InputBox16, a numeric rate in InputBox21 and
        ''' a numeric balance in CountryBox. It halts on the first failing row with that row
        ''' selected. Only a full clean pass reaches RecalculateInterest, which converts these same
        ''' boxes without checking them.
        ''' </summary>
        Private Sub HandleNextRowClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton7.Click

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim rowCount As Integer = Me.BindingContext(Records).Count
            ' The count goes to text and back to Integer implicitly, so lastRow equals rowCount.
            ' With zero records the loop body never runs and control goes straight to the rewind.
            Dim lastRow As Integer = rowCount.ToString()
            For rowIndex As Integer = 1 To lastRow
                If Not IsDate(InputBox16.Text) Then
                    Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                    Dim currentRow As Integer = cell.RowNumber
                    Me.RecordGrid.CurrentRowIndex = currentRow
                    Me.RecordGrid.Select(currentRow)

                    MessageBox.Show("NO DATE WAS FOUND", "DATE ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' Trim applies only to the MEMO comparison. IsNumeric sees the raw text, and
                ' surrounding spaces are accepted there.
                If InputBox21.Text.Trim() = "MEMO" Or Not IsNumeric(InputBox21.Text) Then
                    Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                    Dim currentRow As Integer = cell.RowNumber
                    Me.RecordGrid.CurrentRowIndex = currentRow
                    Me.RecordGrid.Select(currentRow)

                    MessageBox.Show("MULTIPLYING RATE MUST BE FILLED IN", "MESSAGE", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                If CountryBox.Text.Trim() = "DELETE" Or Not IsNumeric(CountryBox.Text) Then
                    Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                    Dim currentRow As Integer = cell.RowNumber
                    Me.RecordGrid.CurrentRowIndex = currentRow
                    Me.RecordGrid.Select(currentRow)

                    MessageBox.Show("TRANSACTION TYPE NOT FOUND", "TRAN ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' Advancing here is what makes the next iteration test the following record. A row
                ' is left only after all three checks pass.
                MoveToNextRecord()
                ' When GetInputState reports nonzero, DoEvents lets the form process pending
                ' messages, so the window keeps responding during a long pass.
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If RadioButton02.Checked = True Then
                    Application.DoEvents()
                End If

            Next rowIndex

            ' RecalculateInterest does not rewind by itself, so this reset is what makes it start
            ' at the first record.
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            RecalculateInterest()

        End Sub
        ''' <summary>
        ''' Applies simple daily interest to every record, starting from whatever row is current.
        ''' The result is written back into CountryBox, so each run adds interest onto the previous
        ''' run's result.
        ''' </summary>
        Private Sub RecalculateInterest()

            Dim rowCount As Integer = Me.BindingContext(Records).Count
            Dim lastRow As Integer = rowCount.ToString()
            For rowIndex As Integer = 1 To lastRow

                ' Date.Now is read on each row, so a pass that crosses midnight uses the later
                ' date for later rows. ToShortDateString drops the time, so CDate reparses today
                ' as midnight and DateDiff counts whole calendar days.
                Dim today As Date = Date.Now
                Dim todayText As String = today.ToShortDateString
                Dim dueText As String = InputBox16.Text
                Dim dayDiff As String
                Dim daysElapsed As String
                Try
                    ' DateDiff runs from today to the due date, so a past due date gives a
                    ' negative count. The sign flip turns 10 days ago into 10, and a future date
                    ' gives negative days and so negative interest. HandleNextRowClick has already
                    ' stopped at any row whose due date is not a date, so both dates parse here.
                    dayDiff = DateDiff(DateInterval.Day, CDate(todayText), CDate(dueText))
                    daysElapsed = ((CDbl(dayDiff) * -1))
                Catch
                End Try

                Dim days As Integer = CInt(daysElapsed)

                Dim balance As Double = CountryBox.Text
                Dim rate As Double = InputBox21.Text
                ' Worked example: balance 1000 and rate 5 give 5000, then 50 a year, then about
                ' 0.136986 a day. Over 10 days that is about 1.36986, which rounds to 1.37.
                Dim yearlyProduct As Double = (balance * rate)
                Dim yearlyInterest As Double = (yearlyProduct / 100)
                Dim interest As Decimal = (yearlyInterest / 365)
                Dim rawInterest As Object = (interest * CDec(days))
                ' rawInterest holds a Decimal, so Math.Round uses the Decimal overload with its
                ' default round-half-to-even rule: 0.125 becomes 0.12 and 0.135 becomes 0.14.
                interest = Math.Round(rawInterest, 2)

                Dim newBalance As Double = (balance + interest)
                ' The pre-interest balance is kept in UserTextBox before CountryBox is
                ' overwritten; in the example above, UserTextBox gets 1000 and CountryBox 1001.37.
                ' RecalculateAccruedInterest and HandleCheckRowClick read that saved value.
                UserTextBox.Text = CountryBox.Text
                CountryBox.Text = newBalance.ToString
                InputBox19.Text = interest.ToString
                StatusBox.Text = CountryBox.Text
                MoveToNextRecord()
                If GetInputState() <> 0 Then

                    Application.DoEvents()
                End If
                If RadioButton02.Checked = True Then Application.DoEvents()

            Next rowIndex
            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)

        End Sub

        ''' <summary>
        ''' Stopping ClockTimer before opening the dialog means one tick yields one
        ''' CreditIntakeForm. ShowDialog blocks this handler until the dialog closes.
        ''' </summary>
        Private Sub ClockTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClockTimer.Tick
            ClockTimer.Stop()
            ErrorLabel.BackColor = Color.WhiteSmoke

            UpdateRowCountLabel()
            Dim intakeForm As New CreditIntakeForm()
            intakeForm.ShowInTaskbar = False
            intakeForm.ShowDialog()

        End Sub
        ''' <summary>
        ''' Copies every record's CountryBox into UserTextBox. This makes the current balance the
        ''' base that RecalculateAccruedInterest will add interest to.
        ''' </summary>
        Private Sub HandleScrollRows(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserTextBox.DoubleClick

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim rowCount As Integer = Me.BindingContext(Records).Count
            Dim lastRow As Integer = rowCount.ToString()
            For rowIndex As Integer = 1 To lastRow

                UserTextBox.Text = CountryBox.Text
                MoveToNextRecord()
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If RadioButton02.Checked = True Then
                    Application.DoEvents()
                End If
            Next rowIndex

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)

        End Sub

        ''' <summary>
        ''' Upper-cases and trims eight text fields on every record. The two steps are independent,
        ''' so their order does not change the result.
        ''' </summary>
        Private Sub NormalizeTextFields(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoteBox.DoubleClick

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim rowCount As Integer = Me.BindingContext(Records).Count
            Dim lastRow As Integer = rowCount.ToString()
            For rowIndex As Integer = 1 To lastRow

                NoteBox.Text = NoteBox.Text.ToUpper()
                NoteBox.Text = NoteBox.Text.Trim()
                PriceTextBox.Text = PriceTextBox.Text.ToUpper()
                PriceTextBox.Text = PriceTextBox.Text.Trim()
                TotalBox.Text = TotalBox.Text.ToUpper()
                TotalBox.Text = TotalBox.Text.Trim()
                SizeBox.Text = SizeBox.Text.ToUpper()
                SizeBox.Text = SizeBox.Text.Trim()
                PriceBox.Text = PriceBox.Text.ToUpper()
                PriceBox.Text = PriceBox.Text.Trim()
                QuantityBox.Text = QuantityBox.Text.ToUpper()
                QuantityBox.Text = QuantityBox.Text.Trim()
                AddressBox.Text = AddressBox.Text.ToUpper()
                AddressBox.Text = AddressBox.Text.Trim()
                EmailBox.Text = EmailBox.Text.ToUpper()
                EmailBox.Text = EmailBox.Text.Trim()
                MoveToNextRecord()
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If RadioButton02.Checked = True Then
                    Application.DoEvents()
                End If
            Next rowIndex

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
        End Sub

        ''' <summary>
        ''' Adds InputBox19 onto CountryBox for every record; for example, 1001.37 plus 1.37 gives
        ''' 1002.74. Both boxes are converted implicitly to Double, and text that is not numeric
        ''' raises a conversion error.
        ''' </summary>
        Private Sub HandleSumClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CountryBox.DoubleClick

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim rowCount As Integer = Me.BindingContext(Records).Count
            Dim lastRow As Integer = rowCount.ToString()
            For rowIndex As Integer = 1 To lastRow

                Dim balance As Double = CountryBox.Text
                Dim interest As Double = InputBox19.Text
                Dim total As Double = 0.0
                total = (balance + interest)
                CountryBox.Text = total.ToString
                MoveToNextRecord()
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If RadioButton02.Checked = True Then
                    Application.DoEvents()
                End If
            Next rowIndex

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)

        End Sub


        ''' <summary>
        ''' Scans KeywordBox on every record. The first DELETE calls InitializeLayout and stops. The
        ''' first value whose length is not 11 is selected and reported. The closing message appears
        ''' only if every row passed both tests.
        ''' </summary>
        Private Sub HandleValidateClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton8.Click

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim rowCount As Integer = Me.BindingContext(Records).Count
            Dim lastRow As Integer = rowCount.ToString()

            Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
            Dim startRow As Integer = cell.RowNumber
            Dim deleteCount As Integer = 0
            Dim loopEnd As Integer = lastRow
            For rowIndex As Integer = 1 To loopEnd
                ' The DELETE test must come before the length test. DELETE has six characters and
                ' would otherwise be reported as a bad number instead of triggering
                ' InitializeLayout.
                If KeywordBox.Text = "DELETE" Then
                    deleteCount += 1
                End If
                If deleteCount > 0 Then
                    InitializeLayout()
                    Exit Sub
                End If
                If Len(KeywordBox.Text) <> 11 Then
                    ' The row selected at the start is unselected, so only the offending row stays
                    ' highlighted.
                    Me.RecordGrid.UnSelect(startRow)
                    cell = Me.RecordGrid.CurrentCell
                    Dim currentRow As Integer = cell.RowNumber
                    Me.RecordGrid.CurrentRowIndex = currentRow
                    Me.RecordGrid.Select(currentRow)
                    MsgBox("NUMBER MUST BE 11 DIGITS", vbOKOnly)
                    Exit Sub
                End If
                MoveToNextRecord()
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If RadioButton02.Checked = True Then
                    Application.DoEvents()
                End If
            Next rowIndex

            MessageBox.Show("NO DELETION WAS FOUND", "DELETE", MessageBoxButtons.OK, MessageBoxIcon.None)

        End Sub

        ''' <summary>
        ''' Replaces any KeywordBox value whose length is not 11 with a run of spaces, on every
        ''' record, and leaves 11-character values alone.
        ''' </summary>
        Private Sub HandleResetClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles KeywordBox.DoubleClick

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim rowCount As Integer = Me.BindingContext(Records).Count
            Dim lastRow As Integer = rowCount.ToString()

            Dim loopEnd As Integer = lastRow
            For rowIndex As Integer = 1 To loopEnd
                If Len(KeywordBox.Text) <> 11 Then
                    KeywordBox.Text = "                                   "
                End If
                MoveToNextRecord()
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If RadioButton02.Checked = True Then
                    Application.DoEvents()
                End If
            Next rowIndex

            ' This message is shown after every completed pass, whether or not any value was
            ' replaced.
            MessageBox.Show("NO NULL DATE WAS FOUND", "NULL DATE", MessageBoxButtons.OK, MessageBoxIcon.None)

        End Sub
        ''' <summary>
        ''' Checks that every record has a date in InputBox16, a numeric rate in InputBox21 and a
        ''' numeric saved balance in UserTextBox. It halts at the first failure with that row
        ''' selected. A clean pass rewinds and runs RecalculateAccruedInterest.
        ''' </summary>
        Private Sub HandleCheckRowClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolButton1.Click

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)
            Dim rowCount As Integer = Me.BindingContext(Records).Count
            Dim lastRow As Integer = rowCount.ToString()
            For rowIndex As Integer = 1 To lastRow
                If Not IsDate(InputBox16.Text) Then
                    Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                    Dim currentRow As Integer = cell.RowNumber
                    Me.RecordGrid.CurrentRowIndex = currentRow
                    Me.RecordGrid.Select(currentRow)

                    MessageBox.Show("DESCRIPTION MUST BE ENTERD ", "BLANK DESCRIPTION", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                If InputBox21.Text.Trim() = "DELETE" Or Not IsNumeric(InputBox21.Text) Then
                    Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                    Dim currentRow As Integer = cell.RowNumber
                    Me.RecordGrid.CurrentRowIndex = currentRow
                    Me.RecordGrid.Select(currentRow)

                    MessageBox.Show("DATE WAS FOUND OUTSIDE ALLOWED RANGE", "RANGE ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' UserTextBox is checked rather than CountryBox because RecalculateAccruedInterest
                ' takes its base balance from UserTextBox.
                If UserTextBox.Text.Trim() = "DEFAULT" Or Not IsNumeric(UserTextBox.Text) Then
                    Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                    Dim currentRow As Integer = cell.RowNumber
                    Me.RecordGrid.CurrentRowIndex = currentRow
                    Me.RecordGrid.Select(currentRow)

                    MessageBox.Show("NO CODE NUMBER WAS FOUND", "CODE ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                MoveToNextRecord()
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If RadioButton02.Checked = True Then
                    Application.DoEvents()
                End If

            Next rowIndex

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)

            ' Called only after the rewind above, since RecalculateAccruedInterest starts from the
            ' current row.
            RecalculateAccruedInterest()
        End Sub

        ''' <summary>
        ''' Uses the same daily-interest formula as RecalculateInterest but always starts from the
        ''' balance saved in UserTextBox and never overwrites it. Running it twice on the same day
        ''' therefore gives the same CountryBox instead of adding interest twice.
        ''' </summary>
        Private Sub RecalculateAccruedInterest()

            Dim rowCount As Integer = Me.BindingContext(Records).Count
            Dim lastRow As Integer = rowCount.ToString()
            For rowIndex As Integer = 1 To lastRow

                Dim today As Date = Date.Now
                Dim todayText As String = today.ToShortDateString
                Dim dueText As String = InputBox16.Text
                Dim dayDiff As String
                Dim daysElapsed As String
                Try
                    dayDiff = DateDiff(DateInterval.Day, CDate(todayText), CDate(dueText))
                    daysElapsed = ((CDbl(dayDiff) * -1))
                Catch
                End Try

                Dim days As Integer = CInt(daysElapsed)

                ' Worked example: a base of 2000 at rate 3 over 30 days gives 6000, then 60 a
                ' year, then about 0.164384 a day. Over 30 days that is about 4.93151, so 4.93 is
                ' added and the new balance is 2004.93.
                Dim balance As Double = UserTextBox.Text
                Dim rate As Double = InputBox21.Text
                Dim yearlyProduct As Double = (balance * rate)
                Dim yearlyInterest As Double = (yearlyProduct / 100)
                Dim interest As Decimal = (yearlyInterest / 365)
                Dim rawInterest As Object = (interest * CDec(days))
                interest = Math.Round(rawInterest, 2)

                Dim newBalance As Double = (balance + interest)

                ' CountryBox and StatusBox both receive the new balance and InputBox19 receives
                ' the interest. UserTextBox keeps the base for later runs.
                CountryBox.Text = newBalance.ToString
                InputBox19.Text = interest.ToString
                StatusBox.Text = CountryBox.Text
                MoveToNextRecord()
                If GetInputState() <> 0 Then
                    Application.DoEvents()
                End If
                If RadioButton02.Checked = True Then
                    Application.DoEvents()
                End If
            Next rowIndex

            Me.RecordGrid.CurrentRowIndex = 0
            Me.RecordGrid.Select(0)

        End Sub
#End Region

    End Class

End Namespace
