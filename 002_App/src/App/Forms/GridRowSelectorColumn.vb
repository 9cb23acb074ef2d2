' Makes editing any cell in this grid column select that cell's whole row, unselecting the row it
' selected before.
Namespace App.Forms
Friend NotInheritable Class GridRowSelectorColumn
    Inherits AutoHeightTextColumn

    ''' <summary>
    ''' Row last selected by this column, or -1 before the first edit.
    ''' </summary>
    Private selectedRow As Integer = -1

    Protected Overrides Sub Edit(ByVal source As System.Windows.Forms.CurrencyManager, ByVal rowNum As Integer, ByVal bounds As System.Drawing.Rectangle, ByVal [readOnly] As Boolean, ByVal instantText As String, ByVal cellIsVisible As Boolean)
        If Me.selectedRow > -1 And Me.selectedRow < source.List.Count + 1 Then
            Me.DataGridTableStyle.DataGrid.UnSelect(Me.selectedRow)
        End If
        Me.selectedRow = rowNum
        Me.DataGridTableStyle.DataGrid.Select(Me.selectedRow)
    End Sub

End Class
End Namespace
