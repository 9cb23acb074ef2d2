Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the grids as the form's Load does.
    ''' </summary>
    Private Sub LoadGridData()
        LoadGrids(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The day view's reload.
    ''' </summary>
    Private Sub RefreshDayView()
        LoadDataForDay()
    End Sub

    ''' <summary>
    ''' The delete of CancelButton_Click: DeleteEntry, which nothing else calls.
    ''' </summary>
    Private Sub DeleteRecord()
        DeleteEntry()
    End Sub

    ''' <summary>
    ''' After a delete the grid goes back to its first row.
    ''' </summary>
    Private Sub ResetForm()
        ResultsGrid.CurrentRowIndex = 0
    End Sub

    ''' <summary>
    ''' The filtered path after the detail dialog reloads the grid instead of the two submit clicks.
    ''' </summary>
    Private Sub ProcessFilteredRecord()
        RefreshGrid2()
    End Sub

    ''' <summary>
    ''' Per row of ComputeRowTotals: the entry checks and the receivable insert of ValidateEntries.
    ''' </summary>
    Private Sub ValidateRowEntries()
        ValidateEntries()
    End Sub

    ''' <summary>
    ''' The record update of UpdateEntry, which nothing else calls.
    ''' </summary>
    Private Sub UpdateEntryAfterToggle()
        UpdateEntry()
    End Sub

    Private Sub UpdateEntryAfterEdit()
        UpdateEntry()
    End Sub

End Class
End Namespace
