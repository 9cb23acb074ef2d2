Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the chosen file into the grid, as the import does (LoadGridData runs once per form:
    ''' a second run would add its grid styles twice).
    ''' </summary>
    Private Sub LoadData()
        LoadFileIntoGrid()
    End Sub

    ''' <summary>
    ''' PollTimer's export task: the Excel export of ExportToExcel.
    ''' </summary>
    Private Sub RunPollTask()
        ExportToExcel()
    End Sub

    ''' <summary>
    ''' The step after a file was chosen (Timer03, then Timer02): PollTimer then loads the file
    ''' into the grid.
    ''' </summary>
    Private Sub ProcessPendingStep()
        PollTimer.Start()
    End Sub

    ''' <summary>
    ''' Per-row steps of SearchRows' second pass: a row whose ZipBox matches is checked for a
    ''' repeated name before it is saved; any other row is saved as it is.
    ''' </summary>
    Private Sub ProcessMatchedRow()
        SaveChangedRow()
    End Sub

    Private Sub ProcessRow()
        SaveRecord()
    End Sub

End Class
End Namespace
