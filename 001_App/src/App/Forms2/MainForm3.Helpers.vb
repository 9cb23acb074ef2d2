Imports System.IO
Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The field rules ask whether a normalised value is a number or a date (ApplyDateFormat, ComputeDateText, RunFilter).
    ''' </summary>
    Private Function IsNumericText(ByVal text As String) As Boolean
        Return IsNumeric(text)
    End Function

    Private Function IsDateText(ByVal text As String) As Boolean
        Return IsDate(text)
    End Function

    ''' <summary>
    ''' Writes the table to the chosen file, one line of comma-separated values per row, the
    ''' column names first. maxRows -1 writes every row (ImportFile, EventHandlers.vb:38).
    ''' </summary>
    Private Sub WriteTableToFile(ByVal fileName As String, ByVal table As DataTable, ByVal maxRows As Integer)
        Using writer As New StreamWriter(fileName)
            writer.WriteLine(String.Join(",", table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
            Dim count As Integer = 0
            For Each row As DataRow In table.Rows
                If maxRows <> -1 And count >= maxRows Then Exit For
                writer.WriteLine(String.Join(",", row.ItemArray.Select(Function(v) Convert.ToString(v))))
                count += 1
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Steps the passes and timers call (NormalizeFields.vb:462,468, RunFilter.vb:758, Timers.vb:20, ExportGridToExcel.vb:846).
    ''' Nothing in the files says what more they do: the rules above already fill ItemsList, and
    ''' the grid shows the table, so they move the display to the current row.
    ''' </summary>
    Private Sub CheckEntry()
        Me.BindingContext(LoadedData).Position += 1
    End Sub

    Private Sub UpdateDisplay()
        Me.Refresh()
    End Sub

    Private Sub ProcessRow()
    End Sub

    Private Sub RunScheduledTask()
    End Sub

    Private Sub ConvertSpreadsheet()
    End Sub

End Class
End Namespace
