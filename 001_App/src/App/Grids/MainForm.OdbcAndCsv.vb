Imports System.Text.RegularExpressions
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Printing
Imports System.Text
Imports System.Data.Odbc
Imports OfficeInterop = Microsoft.Office.Interop
Imports App.Lookup
Imports App.Forms2
Imports Messages
Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub ShowSelectedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox01.DoubleClick
        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)
        Dim upperBound As Integer
        Dim firstPart As String
        Dim middlePart As String
        Dim lastPart As String
        Dim rowCount As Integer
        Dim index As Integer
        rowCount = Me.BindingContext(Records).Count

        upperBound = CInt(rowCount.ToString)

        For index = 1 To upperBound

            ' The placeholder text skips parsing, but the record still advances.
            If TextBox02.Text = "Input Source Text" Then
            Else

                Dim sourceText As String = TextBox02.Text
                Dim parts() As String
                parts = Split(sourceText, " ")
                ' With four or more words, the last field is the third word plus the final word,
                ' and the words between are dropped: "A B C D E" gives A, B, "C E". Double spaces
                ' create empty entries that still count.
                If UBound(parts) >= 3 Then
                    firstPart = parts(0)
                    middlePart = parts(1)
                    lastPart = parts(2) & " " & parts(UBound(parts))
                    TextBox01.Text = lastPart
                    FirstPartBox.Text = firstPart
                    MiddlePartBox.Text = middlePart
                ElseIf UBound(parts) >= 2 Then
                    firstPart = parts(0)
                    middlePart = parts(1) & "-"
                    lastPart = parts(UBound(parts))
                    TextBox01.Text = lastPart
                    FirstPartBox.Text = firstPart
                    MiddlePartBox.Text = middlePart
                ElseIf UBound(parts) > 0 Then
                    firstPart = parts(0)
                    lastPart = parts(1)
                    middlePart = "Source"
                    TextBox01.Text = lastPart
                    FirstPartBox.Text = firstPart
                End If

            End If
            MoveToNextRecord()

            ' Pumping messages only when input is pending keeps the loop fast. DoEvents can run
            ' other handlers in the middle of the walk.
            If GetInputState() <> 0 Then
                Application.DoEvents()
            End If
            If RadioButton02.Checked Then
                Application.DoEvents()
            End If
        Next

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)

    End Sub
    Private Sub Timer01_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer01.Tick

        Timer01.Stop()
        ConfigureControls()

    End Sub
    Private Sub Timer02_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer02.Tick

        Timer02.Stop()

        ProcessPendingStep()

    End Sub
    Private Sub Timer03_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer03.Tick
        Timer03.Stop()
        Timer02.Start()

    End Sub
    Public Function LoadTableFromOdbc(ByVal source As String, ByVal table As String) As DataTable
        Dim result As New DataTable
        Dim sourceName As String = source
        Dim tableName As String = table

        Dim connectionString As String

        connectionString = LookupTables4.Ⴃ(393196016) & sourceName & LookupTables.Ⴃ(393195950)

        Dim connection As New OdbcConnection(connectionString)

        Try

            Dim adapter As New OdbcDataAdapter(LookupTables6.Ⴃ(393195872) & tableName & LookupTables3.Ⴃ(393196283), connection)
            ' On failure the error is shown and an empty or partly filled table is returned, not
            ' an exception. Fill opens and closes the connection itself.
            adapter.Fill(result)
        Catch ex As Exception
            MsgBox(ex.ToString, , Nothing)
        End Try

        Return result
    End Function
    Public Function SanitizeName(ByVal name As String) As String
        ' Only the exact value LASTCHR skips this step. For any other name, the opening quote and
        ' modifier letters are unified to ’ first so the pattern keeps them.
        If name <> "LASTCHR" Then
            name = Replace(name, "‘", "’")
            name = Replace(name, "ʻ", "’")
            name = Replace(name, "ʼ", "’")
        End If
        ' Each character outside the allowed set becomes one space, so the result is as long as
        ' the input. For example, "O‘Brien" becomes "O’Brien" and "A_B" becomes "A B".
        Return System.Text.RegularExpressions.Regex.Replace(name, "[^a-zA-Z0-9.-/’ ]", " ")  'removes invalid chars
    End Function

    Private Sub OnBrowseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        SaveDialog01.Filter = "Excel Files|*.xls"
        SaveDialog01.OverwritePrompt = False
        If SaveDialog01.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The wait cursor stays until Timer04_Tick resets it.
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Timer04.Start()
        End If
    End Sub

    Private Sub Timer04_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer04.Tick
        Timer04.Stop()
        ExportToCsv(SaveDialog01.FileName, Records, -1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        System.Windows.Forms.MessageBox.Show("CSV file has been exported!", "Export CSV", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
    End Sub
    Sub ExportToCsv(ByVal path As String, ByVal table As System.Data.DataTable, Optional ByVal skipColumn As Int32 = -1)
        ' The separator is empty for the first field and set after it, so no row starts with one.
        Dim separator As String = ""
        Dim writer As System.IO.StreamWriter

        Try

            ' Append is False and the dialog does not prompt, so an existing file is overwritten
            ' silently.
            writer = New System.IO.StreamWriter(path, False)
            For Each column As DataColumn In table.Columns
                ' skipColumn is 1-based here (Ordinal + 1) and also in the row loop's counter. So
                ' 3 drops the third column, and -1 drops none.
                If column.Ordinal <> (skipColumn - 1) Then
                    writer.Write(separator)
                    writer.Write(column.ColumnName)
                    separator = LookupTables4.Ⴃ(393197173)
                End If
            Next
            writer.WriteLine()

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(LookupTables3.Ⴃ(393195862) & ex.Message, "0", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            Exit Sub
        End Try
        For Each row As DataRow In table.Rows()
            Dim columnIndex As Integer = 0
            ' Reset for each row so every line starts without a leading separator.
            separator = LookupTables2.jip(393197357)
            For Each item As Object In row.ItemArray
                columnIndex += 1
                If columnIndex <> skipColumn Then
                    writer.Write(separator)
                    If TypeOf item Is String Then
                        writer.Write(""""c)
                        writer.Write(item)
                        writer.Write(""""c)
                    Else
                        writer.Write(item)
                    End If
                    separator = StringTables.Ⴃ(1577520779)
                End If
            Next
            Try
                writer.WriteLine()
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(LookupTables3.Ⴃ(393195861) & ex.Message, "0", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                Exit Sub
            End Try

        Next

        Try
            writer.Close()

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(LookupTables7.Ⴃ(393195897) & ex.Message, "0", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub OnAboutClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FifteenthMenuItem.Click
        CurrentStatus = LookupTables6.Ⴃ(393195879)
        With New DataSourceForm
            .ShowInTaskbar = False

            .ShowDialog()
        End With
    End Sub

    Private Sub OnExitClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        InitializeGridColumns()
    End Sub
End Class
End Namespace
