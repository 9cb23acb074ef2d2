Namespace App.Export
    Partial Public NotInheritable Class ExportForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' LoadResults deletes one module name per pass (ExportForm.4.vb:130-134): after each
        ''' delete the list moves on to its next row.
        ''' </summary>
        Private Sub RefreshModuleList()
            Me.BindingContext(ResultTable).Position += 1
        End Sub

    End Class
End Namespace
