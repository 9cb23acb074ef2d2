' Hides this form's window by setting it invisible, without closing or disposing the form.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form


    Private Sub HideWindow()
        Me.Hide()
    End Sub



End Class
End Namespace
