' Handles the billing form's payment and record navigation. It shows the difference between two
' typed amounts, walks the rows bound to MainTable by reading EmailTextBox after each move, opens
' a payment entry dialog for the selected grid row, and loads MySQL rows for one date or a date
' range into a records dialog. These handlers share form fields such as RowCount, SelectedKind and
' ActiveFilter, and they copy control references into fields before each modal dialog opens. The
' print and reset handlers stop early when a file under the startup path is missing.
Imports MySql.Data.MySqlClient
Imports Activation
Imports App.Controls
Imports App.Lookup
Imports App.Ui
Imports Messages

Namespace Billing
Partial Public NotInheritable Class MainForm
	Inherits Form

#Region "declarations"

#End Region


	''' <summary>
	''' Runs on every keystroke in PaymentAmountPositiveBox and subtracts that amount from
	''' SearchTextBox. For example, 100 and 35.5 give "64.5", and 100 and 100 give "0" because of
	''' the trailing 0 placeholder. Non-numeric text in either box, including an empty
	''' SearchTextBox, shows the error box once per keystroke.
	''' </summary>
	Private Sub CalculateDifference(ByVal sender As Object, ByVal e As EventArgs) Handles PaymentAmountPositiveBox.TextChanged
		If PaymentAmountPositiveBox.Text.Trim() = "" Then
			UnitLabel.Text = "Empty Entry"
		Else
			Try
				Dim decCurrAmt As Double = CDbl(PaymentAmountPositiveBox.Text)
				Dim decOrigAmt As Double = CDbl(SearchTextBox.Text)

				UnitLabel.Text = Format((decOrigAmt - decCurrAmt), "#######0.##")
			Catch ex As Exception
				MessageBox.Show("Please enter valid amounts.", "Format Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			End Try
		End If
	End Sub

	''' <summary>
	''' Does the same calculation with no Try, so non-numeric text throws to the caller. Its pattern
	''' has no 0 placeholder, so a difference of 0.5 shows as ".5".
	''' </summary>
	Private Sub UpdateDifference()
		If PaymentAmountPositiveBox.Text.Trim() = "" Then
			UnitLabel.Text = "Empty Entry"
		Else
			Dim dblCurrentAmt As Double = CDbl(PaymentAmountPositiveBox.Text)
			Dim dblOriginalAmt As Double = CDbl(SearchTextBox.Text)

			UnitLabel.Text = Format((dblOriginalAmt - dblCurrentAmt), "########.##")
		End If
	End Sub

	''' <summary>
	''' On Yes, reopens NavigationPanel and restarts the row scan from the first row. On No, nothing
	''' changes.
	''' </summary>
	Private Sub ConfirmAndShowPanel(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton2.Click
		Dim resp As DialogResult
		resp = MessageBox.Show(Lexicon.GetString(393196801), LookupTables5.GetString(393196812), MessageBoxButtons.YesNo, MessageBoxIcon.Question)
		If resp = DialogResult.Yes Then
			NavigationPanel.Visible = True
			NavigateRecords()
		End If

	End Sub

	''' <summary>
	''' Each check exits before any state changes: a missing file opens the activation dialog, three
	''' EmailTextBox values each show a warning, and ModeTextBox must match one value exactly.
	''' </summary>
	Private Sub LoadRecords(ByVal sender As Object, ByVal e As EventArgs) Handles PrintButton.Click
		Dim strImage As String = Application.StartupPath & LookupTables4.GetString(393197442)
		If Not System.IO.File.Exists(strImage) Then
			Dim frmActivation As New ActivationForm
			frmActivation.ShowInTaskbar = False
			frmActivation.ShowDialog()
			Exit Sub
		End If
		If EmailTextBox.Text.Trim() = LookupTables3.GetString(393196833) Then
			MessageBox.Show(StringTable.GetString(393196816), LookupTables7.GetString(393197363), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Exit Sub
		End If
		If EmailTextBox.Text.Trim() = Lexicon.GetString(393196830) Then
			MessageBox.Show(LookupTables3.GetString(393196821), LookupTables.GetString(393197373), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Exit Sub
		End If
		If EmailTextBox.Text.Trim() = LookupTables2.GetString(393196814) Then
			MessageBox.Show(Lexicon.GetString(393196800), LookupTables5.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Exit Sub
		End If
		If ModeTextBox.Text <> LookupTables6.GetString(393197174) Then
			MessageBox.Show(StringTables.GetString(1577520519))
			Exit Sub
		End If

		' Copies control references, not their text, into form fields. Anything that reads these
		' fields works on the same live controls.
		CodeBox = NameTextBox
		StatusLabel = TotalLabel2
		EntryTextBox31 = FilterBox
		EntryTextBox30 = NotesTextBox
		EntryTextBox79 = PrimaryPhoneBox
		EndTextBox = BirthDateBox
		EntryTextBox02 = SearchBox
		CodeBox2 = SearchTextBox2
		EntryTextBox04 = TitleBox
		EntryTextBox05 = InfoTextBox1
		EntryTextBox06 = NoteBox
		EntryTextBox07 = InfoTextBox2
		DescriptionBox = PathBox
		EntryTextBox09 = InfoTextBox3
		CategoryBox = UserBox
		DateBox = EmailBox3
		AddressBox = PasswordBox
		EntryTextBox13 = NameTextBox2
		EmailBox = EmailTextBox2
		CityBox = PhoneTextBox2
		EntryTextBox16 = AddressTextBox
		BarcodeBox = CityTextBox
		ColorBox = ZipTextBox
		ContactBox = PhoneBox
		EntryTextBox20 = CityBox3
		DimensionBox = CountryBox
		EntryTextBox22 = ZipBox
		DiscountBox = StreetBox
		EntryTextBox24 = RegionBox
		EntryTextBox25 = CompanyBox
		ContactBox2 = SearchTextBox
		AddressBox2 = WebsiteBox

		' Saves the grid row before the modal dialog and the Submit clicks run, so the selection
		' can be restored at the end.
		Dim currentCell As DataGridCell = ResultsGrid.CurrentCell
		Dim rowIndex As Integer = currentCell.RowNumber
		Dim frmDetail As New PaymentEntryForm
		frmDetail.ShowInTaskbar = False
		frmDetail.ShowDialog()
		' When this filter is active, ProcessFilteredRecord takes over and the row selection is
		' not restored.
		If ActiveFilter = LookupTables6.GetString(393197430) Then
			ProcessFilteredRecord()
			Exit Sub
		End If
		' Raises SubmitButton's Click twice in a row, so its handlers run two times before
		' StatusMessage is checked.
		SubmitButton.PerformClick()
		SubmitButton.PerformClick()
		' StatusMessage is read through the PaymentEntryForm class name. A matching value is
		' swapped for another and the method returns without restoring the selection.
		If PaymentEntryForm.StatusMessage = LookupTables.GetString(393197322) Then
			PaymentEntryForm.StatusMessage = LookupTables7.GetString(393197369)
			Exit Sub
		End If
		ResultsGrid.CurrentRowIndex = rowIndex
		ResultsGrid.Select(rowIndex)
	End Sub

	''' <summary>
	''' Passes three gates before querying: the file under the startup path, the user's role and the
	''' active filter.
	''' </summary>
	Private Sub FillRecordsFromDatabase(ByVal sender As Object, ByVal e As EventArgs) Handles ResetButton2.Click
		Dim strSQL As String = Nothing
		Dim strImage As String = Application.StartupPath & LookupTables3.GetString(393196820)
		If Not System.IO.File.Exists(strImage) Then
			Dim frmActivation As New ActivationForm2
			frmActivation.ShowInTaskbar = False
			frmActivation.ShowDialog()
			Exit Sub
		End If
		If AppState.UserRole = LookupTables3.GetString(393197134) Then
			MessageBox.Show(StringTable.GetString(393196823), LookupTables7.GetString(393197292), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Exit Sub
		End If
		If ActiveFilter = LookupTables7.GetString(393197412) Then
			MessageBox.Show(LookupTables4.GetString(393196803), LookupTables6.GetString(393197230), MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End If

		Dim MySqlConn As New MySqlConnection()
		Dim MySqlCmd As New MySqlCommand()
		Dim MySqlDA As New MySqlDataAdapter()
		Dim DS As New DataTable()

		' Builds the connection string from the server, user and password text boxes kept on
		' LoginForm.
		MySqlConn.ConnectionString =
			StringTable.GetString(393197409) & LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) &
			LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & LoginForm._lastPasswordBox.Text &
			LookupTables7.GetString(393197497)

		Dim strQuote As String = StringTable.GetString(393197427)
		Dim strFromDate As String = DateTimePicker1.Value.ToString(LookupTables4.GetString(393197298))
		Dim strStartDate As String = StartDatePicker.Value.ToString(LookupTables2.GetString(393196813))
		Dim strEndDate As String = EndDatePicker.Value.ToString(Lexicon.GetString(393197301))
		Dim strSuffix As String

		' RadioButton1 builds a single-date query from DateTimePicker1. RadioButton2 builds a
		' range query from StartDatePicker and EndDatePicker. If both were checked, the range
		' query would be used because it is assigned second.
		If RadioButton1.Checked Then
			strSQL = LookupTables5.GetString(393197296)
			strSuffix = LookupTables.GetString(393196821)
			strSQL = strSQL & strFromDate & strQuote & strSuffix
		End If
		If RadioButton2.Checked Then
			strSQL = Lexicon.GetString(393196807)
			Dim strMiddle As String = LookupTables3.GetString(393196811)
			strSuffix = StringTable.GetString(393196817)
			Dim strTail As String = LookupTables6.GetString(393196820)
			strSQL = strSQL & strStartDate & strQuote & strMiddle & strQuote & strEndDate & strQuote & strSuffix & strTail
		End If

		MySqlConn.ConnectionString =
			LookupTables6.GetString(393197373) & LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) &
			LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & LoginForm._lastPasswordBox.Text &
			LookupTables4.GetString(393197373)

		' The inner Catch reports errors from the command or the fill. The outer Catch reports
		' errors from Open. Finally closes the connection only when it is not already closed.
		Try
			MySqlConn.Open()

			Try
				MySqlCmd.Connection = MySqlConn
				MySqlCmd.CommandText = strSQL
				MySqlDA.SelectCommand = MySqlCmd
				MySqlDA.Fill(DS)

			Catch myerror As MySqlException
				MsgBox(LookupTables6.GetString(393197401) & myerror.Message)
			End Try

		Catch myerror As MySqlException
			MessageBox.Show(StringTable.GetString(393197383) & myerror.Message)
		Finally
			If MySqlConn.State <> ConnectionState.Closed Then
				MySqlConn.Close()
			End If
		End Try

		' After any caught error, DS stays empty, so the count is 0 and the no-records message
		' appears instead of the dialog.
		Dim count As Integer = Me.BindingContext(DS).Count

		If count = 0 Then
			MessageBox.Show(StringTables.GetString(1577520512), LookupTables2.GetString(393196812), MessageBoxButtons.OK, MessageBoxIcon.Information)
			DS.Clear()
			Exit Sub
		End If

		' Publishes the mode radios and the date pickers through fields before PaymentRecordsForm
		' opens. Note that ToDatePicker receives StartDatePicker and ExportDatePicker receives
		' EndDatePicker.
		ModeAllRadio = RadioButton1
		ModeSelectedRadio = RadioButton2
		FromDatePicker = DateTimePicker1
		ToDatePicker = StartDatePicker
		ExportDatePicker = EndDatePicker
		EntryTextBox31 = FilterBox
		Dim ItemList2 As New PaymentRecordsForm()
		ItemList2.ShowInTaskbar = False
		ItemList2.ShowDialog()
	End Sub

#Region "Methods"

	''' <summary>
	''' Sets RowCount to the number of MainTable rows, then scans forward from row 0. Five
	''' EmailTextBox values each use up one row of RowCount and advance. Two other values stop the
	''' scan on the current row. Several checks can match in one pass because EmailTextBox is read
	''' again after each move. For example, with three rows whose values are skip, skip, stop,
	''' RowCount goes 3, 2, 1 and the scan stops on the third row.
	''' </summary>
	Private Sub NavigateRecords()
		RowCount = Me.BindingContext(MainTable).Count
		If RowCount = 0 Then
			SelectedKind = Lexicon.GetString(393197321)
			ComputeRowTotals()
			Exit Sub
		End If
		ResultsGrid.CurrentRowIndex = 0
		ResultsGrid.Select(0)

		' Ends on either stop value or when RowCount reaches 0.
		Do Until EmailTextBox.Text.Trim() = LookupTables3.GetString(393197069) Or EmailTextBox.Text.Trim() = LookupTables3.GetString(393196810) Or RowCount = 0
			If EmailTextBox.Text.Trim() = LookupTables.GetString(393197369) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = LookupTables.GetString(393197321)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
			If EmailTextBox.Text.Trim() = LookupTables6.GetString(393196811) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = LookupTables6.GetString(393197329)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
			If EmailTextBox.Text.Trim() = Lexicon.GetString(393196806) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = Lexicon.GetString(393197321)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
			If EmailTextBox.Text.Trim() = LookupTables7.GetString(393196815) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = LookupTables7.GetString(393197334)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
			If EmailTextBox.Text.Trim() = StringTables.GetString(1577521140) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = StringTables.GetString(1577521145)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
		Loop

		If RowCount = 0 Then
			SelectedKind = LookupTables3.GetString(393197323)
			ComputeRowTotals()
			Exit Sub
		End If
		' Reached when the scan stopped on a stop value. The position stays on that row for the
		' ResetButton click.
		SelectedKind = StringTable.GetString(393197437)
		ResetButton.PerformClick()
	End Sub

	''' <summary>
	''' Advances the MainTable binding position by one. The grid and the bound controls follow that
	''' position.
	''' </summary>
	Private Sub MoveNext()
		Me.BindingContext(MainTable).Position = Me.BindingContext(MainTable).Position + 1
	End Sub

	''' <summary>
	''' Continues from the RowCount left by an earlier scan instead of recounting. It uses up the
	''' current row and moves forward first, so the row it starts on is never tested. It then scans
	''' with its own value set. Unlike NavigateRecords, it clicks ResetButton without setting
	''' SelectedKind first.
	''' </summary>
	Private Sub MovePrevious()
		RowCount = RowCount - 1
		If RowCount = 0 Then
			SelectedKind = StringTables.GetString(1577521145)
			ComputeRowTotals()
			Exit Sub
		End If
		MoveNext()
		RefreshStatusIndicator()

		Do Until EmailTextBox.Text.Trim() = LookupTables2.GetString(393197063) Or EmailTextBox.Text.Trim() = LookupTables2.GetString(393196814) Or RowCount = 0
			If EmailTextBox.Text.Trim() = StringTables.GetString(1577521140) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = StringTables.GetString(1577521145)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
			If EmailTextBox.Text.Trim() = LookupTables3.GetString(393196833) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = LookupTables3.GetString(393197323)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
			If EmailTextBox.Text.Trim() = LookupTables4.GetString(393196802) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = LookupTables4.GetString(393197333)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
			If EmailTextBox.Text.Trim() = LookupTables5.GetString(393196843) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = LookupTables5.GetString(393197327)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
			If EmailTextBox.Text.Trim() = StringTable.GetString(393197363) Then
				RowCount = RowCount - 1
				If RowCount = 0 Then
					SelectedKind = StringTable.GetString(393197321)
					ComputeRowTotals()
					Exit Sub
				End If
				MoveNext()
			End If
		Loop

		If RowCount = 0 Then
			SelectedKind = LookupTables2.GetString(393197341)
			ComputeRowTotals()
			Exit Sub
		End If
		ResetButton.PerformClick()
	End Sub

	''' <summary>
	''' Lets the user refresh the status indicator on demand.
	''' </summary>
	Private Sub OnRefreshClicked(ByVal sender As Object, ByVal e As EventArgs) Handles Button68.Click
		RefreshStatusIndicator()
	End Sub

	''' <summary>
	''' Rewinds to the first row and calls ValidateRowEntries once per row. With zero rows the
	''' loop body never runs, but the submit click and the message still happen.
	''' </summary>
	Private Sub ComputeRowTotals()
		NavigationPanel.Visible = False
		ResultsGrid.CurrentRowIndex = 0
		ResultsGrid.Select(0)
		Dim count As Integer = Me.BindingContext(MainTable).Count
		' Each pass checks the current row and then moves forward, so after the loop the position
		' is on the last row, not back at row 0.
		For i As Integer = 1 To count
			ValidateRowEntries()
			MoveNext()
		Next
		NavigationPanel.Visible = False
		' Submits once after every row has been checked, then sets SelectedKind and confirms with
		' an information message.
		SubmitButton.PerformClick()
		SelectedKind = LookupTables4.GetString(393197333)
		MessageBox.Show(LookupTables4.GetString(393196801), LookupTables6.GetString(393197303), MessageBoxButtons.OK, MessageBoxIcon.Information)
	End Sub

#End Region


End Class
End Namespace
