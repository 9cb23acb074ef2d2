' Fills in or checks text boxes on a form that edits the records behind RecordGrid and the Records
' binding. The walking handlers share one pattern: select row 0, read the record count from the
' form's BindingContext, run one pass per record that writes fields and then calls
' MoveToNextRecord, and finally reselect row 0. Some passes split a source box's text on " " or "
' - " and spread the parts over three target boxes, and others copy one box into another. Two
' methods build a MySQL connection string from the text of LoginForm's server, user and password
' boxes and query the bill table. One stores its row count in LastRowCount, and the other checks
' each record's name before calling LoadData.
Imports App.Controls

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click of ResetButton2 only delegates to BuildTableStyleOne.
    ''' </summary>
    Private Sub HandleRefreshClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton2.Click
        Call BuildTableStyleOne()
    End Sub

    ''' <summary>
    ''' Leaving the box is allowed with empty or numeric text. Other text, for example "12a", shows
    ''' an error, clears the box and puts focus back on it.
    ''' </summary>
    Private Sub AmountTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountTextBox.Leave
        If IsNumeric(AmountTextBox.Text) = False And AmountTextBox.Text <> "" Then
            MessageBox.Show("Cannot Convert Caracter to Amount", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            AmountTextBox.Clear()
            AmountTextBox.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same rule as AmountTextBox: only empty or numeric text may stay in CommentTextBox.
    ''' </summary>
    Private Sub CommentTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommentTextBox.Leave
        If IsNumeric(CommentTextBox.Text) = False And CommentTextBox.Text <> "" Then
            MessageBox.Show("Cannot Convert Caracter to Amount", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CommentTextBox.Clear()
            CommentTextBox.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking TotalBox runs one pass per record. SizeBox.Text is read again on every pass,
    ''' after the previous MoveToNextRecord, not once before the loop.
    ''' </summary>
    Private Sub PopulateFieldsFromRow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalBox.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        ' The binding's Count sets the number of passes. With zero records the loop body never
        ' runs, and only the reset to row 0 happens.
        Dim record_count As Integer = Me.BindingContext(Records).Count
        ' Converting through ToString and CInt returns the same number, so limitex equals
        ' record_count.
        Dim subbid As Integer = CInt(record_count.ToString())
        Dim limitex As Integer = subbid

        For counter As Integer = 1 To limitex
            If SizeBox.Text <> "All" Then
                Dim theitems As String = SizeBox.Text
                ' Split on single spaces. "a b c d" gives NoteBox "a", PriceTextBox "b" and
                ' TotalBox "c - d". With "a b c d e", TotalBox is "c - e" and "d" is dropped.
                Dim st1() As String = Split(theitems, " ")
                ' Consecutive spaces produce empty parts. "a  b" splits into "a", "" and "b" and
                ' takes the three-part branch, giving NoteBox "a", PriceTextBox " " and TotalBox
                ' "b".
                If UBound(st1) >= 3 Then
                    Dim dt1 As String = st1(0)
                    Dim mt1 As String = st1(1)
                    Dim yr1 As String = st1(2) & " - " & st1(UBound(st1))
                    TotalBox.Text = yr1
                    NoteBox.Text = dt1
                    PriceTextBox.Text = mt1
                ElseIf UBound(st1) >= 2 Then
                    Dim dt1 As String = st1(0)
                    ' "a b c" gives PriceTextBox "b " with a trailing space, and TotalBox "c".
                    Dim mt1 As String = st1(1) & " "
                    Dim yr1 As String = st1(UBound(st1))

                    TotalBox.Text = yr1
                    NoteBox.Text = dt1
                    PriceTextBox.Text = mt1

                ElseIf UBound(st1) > 0 Then
                    ' With two parts PriceTextBox is left unchanged. A single word or "All"
                    ' changes nothing.
                    Dim dt1 As String = st1(0)
                    Dim yr1 As String = st1(1)
                    Dim mt1 As String = "All"
                    TotalBox.Text = yr1
                    NoteBox.Text = dt1

                End If
            End If

            ' Messages are pumped only when GetInputState reports waiting input, or always when
            ' RadioButton02 is checked, so a long walk can still repaint and respond.
            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

            ' The fields are written while the current record is still selected, and only then
            ' does the position advance.
            Call MoveToNextRecord()
        Next

        ' After the walk, row 0 is current and selected again, whatever position the loop ended
        ' on.
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
    End Sub

    Private Sub HideForm()
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Double-clicking InputBox21 copies QuantityTextBox's current text into InputBox21 once per
    ''' record. Here the move comes before the message pumping, unlike the split handlers, which
    ''' pump first.
    ''' </summary>
    Private Sub CopyFieldAndAdvance(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox21.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim record_count As Integer = Me.BindingContext(Records).Count
        Dim subbid As Integer = CInt(record_count.ToString())
        Dim limitex As Integer = subbid
        For counter As Integer = 1 To limitex

            ' QuantityTextBox is read on each pass, so each record receives whatever that box
            ' shows at that moment.
            InputBox21.Text = QuantityTextBox.Text
            Call MoveToNextRecord()
            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
    End Sub

    ''' <summary>
    ''' Same walk as CopyFieldAndAdvance, copying CategoryComboBox's text into NameTextBox for each
    ''' record.
    ''' </summary>
    Private Sub CopyOtherFieldAndAdvance(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameTextBox.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim record_count As Integer = Me.BindingContext(Records).Count
        Dim subbid As Integer = CInt(record_count.ToString())
        Dim limitex As Integer = subbid
        For counter As Integer = 1 To limitex

            NameTextBox.Text = CategoryComboBox.Text
            Call MoveToNextRecord()
            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
    End Sub

    ''' <summary>
    ''' The timer is stopped before the export, so one tick runs ExportToExcel2 once. Another export
    ''' needs the timer to be started again.
    ''' </summary>
    Private Sub StopFirstTimer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        RefreshTimer.Stop()
        Call ExportToExcel2()
    End Sub


    ''' <summary>
    ''' There is no Handles clause, so this runs only when attached to an event with AddHandler. It
    ''' stops PollTimer before RunPollTask, in the same way as the handler above.
    ''' </summary>
    Private Sub StopSecondTimer(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PollTimer.Stop()
        Call RunPollTask()
    End Sub

    ''' <summary>
    ''' Double-clicking Slot24 walks the records like PopulateFieldsFromRow, but splits Slot25 on
    ''' the three-character separator " - " and joins with a single space.
    ''' </summary>
    Private Sub ReloadGridRows(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot24.DoubleClick
        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)
        Dim record_count As Integer = Me.BindingContext(Records).Count
        Dim subbid As Integer = CInt(record_count.ToString())
        Dim limitex As Integer = subbid
        For counter As Integer = 1 To limitex
            If Slot25.Text <> "All" Then
                Dim theitems As String = Slot25.Text
                ' "a - b - c - d" gives Slot23 "a", TagsTextBox "b" and Slot24 "c d". "a - b - c"
                ' gives TagsTextBox "b " and Slot24 "c". "a - b" sets Slot23 and Slot24 and leaves
                ' TagsTextBox unchanged. "All" changes nothing.
                Dim st1() As String = Split(theitems, " - ")
                If UBound(st1) >= 3 Then
                    Dim dt1 As String = st1(0)
                    Dim mt1 As String = st1(1)
                    Dim yr1 As String = st1(2) & " " & st1(UBound(st1))
                    Slot24.Text = yr1
                    Slot23.Text = dt1
                    TagsTextBox.Text = mt1

                ElseIf UBound(st1) >= 2 Then
                    Dim dt1 As String = st1(0)
                    Dim mt1 As String = st1(1) & " "
                    Dim yr1 As String = st1(UBound(st1))

                    Slot24.Text = yr1
                    Slot23.Text = dt1
                    TagsTextBox.Text = mt1

                ElseIf UBound(st1) > 0 Then
                    Dim dt1 As String = st1(0)
                    Dim yr1 As String = st1(1)
                    Dim mt1 As String = "All"
                    Slot24.Text = yr1
                    Slot23.Text = dt1

                End If
            End If

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

            Call MoveToNextRecord()
        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)
    End Sub


    Private Sub PopulateSecondFieldsFromRow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot15.DoubleClick
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim record_count As Integer = Me.BindingContext(Records).Count
        Dim subbid As Integer = CInt(record_count.ToString())
        Dim limitex As Integer = subbid
        For counter As Integer = 1 To limitex


            If Me.Slot16.Text <> "All" Then

                Dim theitems As String = Me.Slot16.Text
                ' Same " - " split as ReloadGridRows, written to Slot15, Slot14 and
                ' EmailTextBox.
                Dim st1() As String = Split(theitems, " - ")
                If UBound(st1) >= 3 Then
                    Dim dt1 As String = st1(0)
                    Dim mt1 As String = st1(1)
                    Dim yr1 As String = st1(2) & " " & st1(UBound(st1))
                    Me.Slot15.Text = yr1
                    Me.Slot14.Text = dt1
                    EmailTextBox.Text = mt1

                ElseIf UBound(st1) >= 2 Then
                    Dim dt1 As String = st1(0)
                    Dim mt1 As String = st1(1) & " "
                    Dim yr1 As String = st1(UBound(st1))
                    Me.Slot15.Text = yr1
                    Me.Slot14.Text = dt1
                    EmailTextBox.Text = mt1

                ElseIf UBound(st1) > 0 Then
                    Dim dt1 As String = st1(0)
                    Dim yr1 As String = st1(1)
                    Dim mt1 As String = "All"
                    Me.Slot15.Text = yr1
                    Me.Slot14.Text = dt1

                End If

            End If

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If

            Call MoveToNextRecord()
        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
    End Sub


    ''' <summary>
    ''' Opens a connection, runs COUNT(*) on bill through ExecuteScalar and stores the result as
    ''' text in LastRowCount.
    ''' </summary>
    Private Sub QueryRowCount()
        Dim CntRcd As UInteger
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter

        Dim sql As String = "SELECT COUNT( * ) FROM bill "

        connection.ConnectionString = _
        "Server=" & LoginForm._lastServerBox.Text & _
        ";Database=" & App.Controls.LoginForm._lastUserBox.Text & _
        ";User ID=" & LoginForm._lastUserBox.Text & _
        ";Password=" & LoginForm._lastPasswordBox.Text & ";"
        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = sql
                adapter.SelectCommand = command
                ' ExecuteScalar returns the single count value, which is converted to UInteger.
                CntRcd = CType(command.ExecuteScalar(), UInteger)
            Catch ex As MySql.Data.MySqlClient.MySqlException
                ' The inner handler catches MySQL errors from the query, and the outer one catches
                ' MySQL errors from Open. Either way CntRcd keeps its default 0.
                MsgBox("Invalid Password" & ex.Message)
            End Try
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Connection is not handled" & ex.Message)
        Finally
            ' The connection is closed whether or not Open or the query succeeded.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If

        End Try
        ' On failure LastRowCount becomes "0", the same value as an empty table.
        LastRowCount = CntRcd.ToString

    End Sub

    ''' <summary>
    ''' For each record, this checks whether DateBox's name already exists in bill. It stops at the
    ''' first match, and otherwise resets to row 0 and reloads through LoadData.
    ''' </summary>
    Private Sub SaveChangedRow()
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim record_count As Integer = Me.BindingContext(Records).Count
        Dim subbid As Integer = CInt(record_count.ToString())
        Dim limitex As Integer = subbid
        ' The current cell is read just after row 0 was selected, so rowNumber is 0. That first
        ' row is the one unselected when a duplicate is found.
        Dim cell As New DataGridCell
        cell = Me.RecordGrid.CurrentCell
        Dim rowNumber As Integer = cell.RowNumber


        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim sql As String
        connection.ConnectionString = _
        "Server=" & LoginForm._lastServerBox.Text & _
        ";Database=" & App.Controls.LoginForm._lastUserBox.Text & _
        ";User = '" & LoginForm._lastUserBox.Text & _
        "';PASSWORD = '" & LoginForm._lastPasswordBox.Text & "'" & _
        ";"
        ' nam keeps its last value whenever DateBox shows the literal "Name". On the first pass
        ' that value is "Name" itself.
        Dim nam As String = DateBox.Text
        ' Open is outside the Try, so a connection failure goes to the caller before any pass
        ' runs, and LoadData is not called.
        connection.Open()
        Try
        For counter As Integer = 1 To limitex
            If Not DateBox.Text = "Name" Then
                ' Single quotes are removed before the lookup, so "O'Neil" is searched as "ONeil".
                nam = Replace(DateBox.Text, "'", "")
            End If

            sql = "SELECT count(*) FROM bill WHERE name=@name"
            ' The same command object is reused on every pass, so the old @name parameter must be
            ' removed before adding the new one.
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@name", nam)
            command.Connection = connection
            command.CommandText = sql
            adapter.SelectCommand = command
            Dim duplicates As Integer = CInt(command.ExecuteScalar())

            ' On a match the connection is closed, and the grid selects the record that holds the
            ' current cell. The message names the value, and the method exits without calling
            ' LoadData. The Finally block still runs and finds the connection already closed.
            If duplicates > 0 Then
                connection.Close()
                Me.RecordGrid.UnSelect(rowNumber)
                cell = Me.RecordGrid.CurrentCell
                Dim row As Integer = cell.RowNumber
                Me.RecordGrid.CurrentRowIndex = row
                Me.RecordGrid.Select(row)

                MessageBox.Show("Cannot Enter Same Name: " & nam & " Twice")

                Exit Sub
            End If

            duplicates = 0
            ' The move happens only after the current name has passed the check, so a duplicate
            ' leaves the grid on the offending record.
            Call MoveToNextRecord()

            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If

            If RadioButton02.Checked Then
                Application.DoEvents()
            End If
        Next
        Finally
        If connection.State <> ConnectionState.Closed Then
            connection.Close()
        End If
        End Try
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        ' LoadData is reached only when every record's name was absent from bill.
        Call LoadData()

    End Sub
End Class
End Namespace
