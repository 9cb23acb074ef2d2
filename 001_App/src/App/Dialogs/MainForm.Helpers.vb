Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hidden-string accessors of MainForm.LinksAndExports.vb: each gives its key back as text.
    ''' </summary>
    Private Shared Function dc(ByVal key As String) As String
        Return key
    End Function

    Private Shared Function dtc(ByVal key As String) As String
        Return key
    End Function

    ''' <summary>
    ''' A fresh save dialog for ExportDataToFile and ExportAllData, which set its filter.
    ''' </summary>
    Private Function GetFileName() As SaveFileDialog
        Return New SaveFileDialog
    End Function

    ''' <summary>
    ''' ExportTable's loop counts the rows of ResultTable3, so it steps ResultTable3.
    ''' </summary>
    Private Sub MoveToNextRecord()
        BindingContext(ResultTable3).Position = BindingContext(ResultTable3).Position + 1
    End Sub

    ''' <summary>
    ''' Runs the search by name once more with the current box values.
    ''' </summary>
    Private Sub PerformAutoSearch()
        SubmitButton_Click(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs the record actions over every ResultTable row, as LoadAllRecords does.
    ''' </summary>
    Private Sub ProcessPendingRecords()
        LoadAllRecords()
    End Sub

End Class
End Namespace
