' Shows ResultTable's bound row count, plus a decoded suffix, in RecordCountLabel.
Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Sub RefreshRowCount()
        ' The binding manager's Count reflects the rows currently exposed through the form's
        ' binding.
        RecordCountLabel.Text = Me.BindingContext(ResultTable).Count.ToString() + App.Lookup.LookupTables2.DecodeString(393195915)
    End Sub

End Class
End Namespace
