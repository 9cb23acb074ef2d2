' Walks the records bound to the grid one after another when ToolButton2 is clicked, stopping
' early with a message if a form field holds a listed value. While AutoSaveCheck is unchecked, it
' also stops if a field is shorter than six characters. Each pass runs the checks, copies
' FilterBox's text into SharedStringFour, calls MoveToNextRecord and may pump Windows messages. A
' run that completes every pass returns the grid to row 0. It then either reloads through LoadData
' or saves through SaveChangedRow, depending on CheckBox02. Any early stop leaves by Exit Sub and
' skips that ending.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Math
Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs as the ToolButton2 click handler and returns nothing. Its effects are on the grid
	''' selection and, after a full pass, on the data through LoadData or SaveChangedRow.
	''' </summary>
	Private Sub ShowCellMessages() Handles ToolButton2.Click
		' Starting from row 0 makes the loop move forward from the first record. The selection is
		' set before CurrentCell is read, so oldrow below reflects this starting row.
		RecordGrid.CurrentRowIndex = 0
		RecordGrid.Select(0)
		' The count comes from the form's BindingContext for Records, so it counts the rows of the
		' bound list rather than the rows visible in the grid.
		Dim holdrowcount As Integer = Me.BindingContext(Records).Count
		' realrowcount ends up equal to holdrowcount; the value only passes through a string and
		' back.
		Dim realrowcount As Integer = CInt(holdrowcount.ToString)
		Dim cell As DataGridCell = RecordGrid.CurrentCell
		' oldrow is read once here and never updated, so every UnSelect below targets this
		' starting row, even after MoveToNextRecord has moved the position.
		Dim oldrow As Integer = cell.RowNumber
		Dim newrow As Integer
		Dim star2 As Integer = 0
		' rowto fixes the number of passes at the count taken above. With 5 records the loop runs
		' rowfrom from 1 to 5; with 0 records the body never runs and control goes straight to the
		' ending after the loop.
		Dim rowto As Integer = realrowcount

		' rowfrom is only a counter and nothing inside reads it, so the record actually visited on
		' each pass depends on MoveToNextRecord.
		For rowfrom = 1 To rowto
			' Each block from here compares one field with one exact string. A match unselects the
			' starting row, selects the row that is current now, shows the message and leaves the
			' method, which also skips the reset and the LoadData or SaveChangedRow ending. The
			' checks run again on every pass, so a value typed while messages are pumped stops the
			' loop at the next record.
			If FilterBox.Text = "ASC" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				' Re-reading CurrentCell picks up the row the grid is on now, which after earlier
				' passes can differ from oldrow.
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			' The blocks are tested in order, and the first matching field decides the stop, so
			' later checks never run once one matches.
			If TitleBox.Text = "DESC" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If DateBox.Text = "DEPT" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If StatusBox.Text = "DOC ID" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If CountryBox.Text = "INV DT" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If UserTextBox.Text = "CUST ID" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If Slot32.Text = "SPAN" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If Slot33.Text = "DOC ID" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If Slot34.Text = "TERM" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If Slot35.Text = "ALL" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If Slot38.Text = "ASC" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If InputBox12.Text = "DESC" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If InputBox30.Text = "DEPT" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If InputBox03.Text = "DOC ID" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If InputBox04.Text = "INV DT" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If InputBox05.Text = "CUST ID" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If InputBox06.Text = "SPAN" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If InputBox07.Text = "DOC ID" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If RegionBox.Text = "TERM" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If EmailBox.Text = "ALL" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If InputBox21.Text = "ASC" Then
				RecordGrid.UnSelect(oldrow)
				' find new row
				cell = RecordGrid.CurrentCell
				newrow = cell.RowNumber
				RecordGrid.CurrentRowIndex = newrow
				RecordGrid.Select(newrow)
				MessageBox.Show("There are no records above this one", "Message", _
											 MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			If EnableCheck.Checked = False Then
				If KeywordBox.Text = "ALL" Then
					star2 = star2 + 1
				End If
			End If

			' The minimum-length rule applies only while AutoSaveCheck is unchecked.
			If AutoSaveCheck.Checked = False Then
				' Each field in this group is exempt when it holds its one listed value; otherwise
				' fewer than 6 characters stops the loop. For LabelBox, "ALL" passes, "ABCDEF"
				' passes, "ABC" stops, and an empty box, with length 0, stops as well.
				If LabelBox.Text <> "ALL" Then
					If Len(LabelBox.Text) < 6 Then
						RecordGrid.UnSelect(oldrow)
						' find new row
						cell = RecordGrid.CurrentCell
						newrow = cell.RowNumber
						RecordGrid.CurrentRowIndex = newrow
						RecordGrid.Select(newrow)
						' These stops show the text through MsgBox with only an OK button, but the
						' unselect, select and Exit Sub steps around it match the blocks above.
						MsgBox("There are no records above this one", MsgBoxStyle.OkOnly)
						Exit Sub
					End If
				End If

				' CommentBox, Slot09, UserBox, PasswordBox, Slot21, Slot30, Slot22 and Slot31
				' follow the same rule, each with its own exempt value. They are checked in this
				' order, so the first short field is the one that ends the run.
				If CommentBox.Text <> "TERM" Then
					If Len(CommentBox.Text) < 6 Then
						RecordGrid.UnSelect(oldrow)
						' find new row
						cell = RecordGrid.CurrentCell
						newrow = cell.RowNumber
						RecordGrid.CurrentRowIndex = newrow
						RecordGrid.Select(newrow)
						MsgBox("There are no records above this one", MsgBoxStyle.OkOnly)
						Exit Sub
					End If
				End If

				If Me.Slot09.Text <> "DOC ID" Then
					If Len(Me.Slot09.Text) < 6 Then
						RecordGrid.UnSelect(oldrow)
						' find new row
						cell = RecordGrid.CurrentCell
						newrow = cell.RowNumber
						RecordGrid.CurrentRowIndex = newrow
						RecordGrid.Select(newrow)
						MsgBox("There are no records above this one", MsgBoxStyle.OkOnly)
						Exit Sub
					End If
				End If

				If UserBox.Text <> "SPAN" Then
					If Len(UserBox.Text) < 6 Then
						RecordGrid.UnSelect(oldrow)
						' find new row
						cell = RecordGrid.CurrentCell
						newrow = cell.RowNumber
						RecordGrid.CurrentRowIndex = newrow
						RecordGrid.Select(newrow)
						MsgBox("There are no records above this one", MsgBoxStyle.OkOnly)
						Exit Sub
					End If
				End If

				If PasswordBox.Text <> "CUST ID" Then
					If Len(PasswordBox.Text) < 6 Then
						RecordGrid.UnSelect(oldrow)
						' find new row
						cell = RecordGrid.CurrentCell
						newrow = cell.RowNumber
						RecordGrid.CurrentRowIndex = newrow
						RecordGrid.Select(newrow)
						MsgBox("There are no records above this one", MsgBoxStyle.OkOnly)
						Exit Sub
					End If
				End If

				If Slot21.Text <> "INV DT" Then
					If Len(Slot21.Text) < 6 Then
						RecordGrid.UnSelect(oldrow)
						' find new row
						cell = RecordGrid.CurrentCell
						newrow = cell.RowNumber
						RecordGrid.CurrentRowIndex = newrow
						RecordGrid.Select(newrow)
						MsgBox("There are no records above this one", MsgBoxStyle.OkOnly)
						Exit Sub
					End If
				End If

				If Slot30.Text <> "DOC ID" Then
					If Len(Slot30.Text) < 6 Then
						RecordGrid.UnSelect(oldrow)
						' find new row
						cell = RecordGrid.CurrentCell
						newrow = cell.RowNumber
						RecordGrid.CurrentRowIndex = newrow
						RecordGrid.Select(newrow)
						MsgBox("There are no records above this one", MsgBoxStyle.OkOnly)
						Exit Sub
					End If
				End If

				If Slot22.Text <> "DEPT" Then
					If Len(Slot22.Text) < 6 Then
						RecordGrid.UnSelect(oldrow)
						' find new row
						cell = RecordGrid.CurrentCell
						newrow = cell.RowNumber
						RecordGrid.CurrentRowIndex = newrow
						RecordGrid.Select(newrow)
						MsgBox("There are no records above this one", MsgBoxStyle.OkOnly)
						Exit Sub
					End If
				End If

				If Slot31.Text <> "DESC" Then
					If Len(Slot31.Text) < 6 Then
						RecordGrid.UnSelect(oldrow)
						' find new row
						cell = RecordGrid.CurrentCell
						newrow = cell.RowNumber
						RecordGrid.CurrentRowIndex = newrow
						RecordGrid.Select(newrow)
						MsgBox("There are no records above this one", MsgBoxStyle.OkOnly)
						Exit Sub
					End If
				End If
			End If

			' SharedStringFour is assigned just before MoveToNextRecord, so that call runs with
			' this pass's FilterBox text already stored. The value is replaced by "ALL" only after
			' every pass completes.
			SharedStringFour = FilterBox.Text
			Call MoveToNextRecord()

			' Messages are pumped here only when GetInputState returns nonzero, which keeps the
			' form responsive without paying for DoEvents on every record.
			If GetInputState() <> 0 Then
				Application.DoEvents()
			End If

			' With RadioButton02 checked, messages are pumped on every row, so the user can
			' pause or interact between records.
			If RadioButton02.Checked = True Then
				' DoEvents processes pending input, so other handlers on this form can run in the
				' middle of the loop and change the fields that the next pass checks.
				Application.DoEvents()
			End If
		Next

		' Reached only when no check stopped the loop, so an early exit leaves SharedStringFour
		' holding the last FilterBox text.
		SharedStringFour = "ALL"
		' The grid returns to the first row before the ending, so LoadData or SaveChangedRow runs
		' with row 0 current and selected.
		RecordGrid.CurrentRowIndex = 0
		RecordGrid.Select(0)
		If EnableCheck.Checked = True Then
		End If
		' CheckBox02 chooses between the two endings: checked reloads the data, unchecked saves
		' the changed row instead.
		If CheckBox02.Checked = True Then
			' Exactly one of the two endings runs: LoadData when CheckBox02 is checked, and
			' SaveChangedRow otherwise.
			LoadData()
		Else
			SaveChangedRow()
		End If
	End Sub


End Class
End Namespace
