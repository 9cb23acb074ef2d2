' Highlights the row whose cell enters edit and clears the previous highlight, keeping the last
' index between calls.
Namespace App.Accounts
    Friend NotInheritable Class SelectingTextBoxColumn
        Inherits DataGridTextBoxColumn
        ''' <summary>
        ''' -1 means no row has been highlighted yet.
        ''' </summary>
        Private selectedRow As Integer = -1

        Protected Overrides Sub Edit(ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal bounds As Rectangle, ByVal [readOnly] As Boolean, ByVal displayText As String, ByVal cellIsVisible As Boolean)
            ' Clears the earlier row only if its index is still in range, up to and including
            ' Count.
            If Me.selectedRow > -1 And Me.selectedRow < source.List.Count + 1 Then
                Me.DataGridTableStyle.DataGrid.UnSelect((Me.selectedRow))
            End If

            Me.selectedRow = rowNum

            Me.DataGridTableStyle.DataGrid.Select((Me.selectedRow))
        End Sub
    End Class
End Namespace
