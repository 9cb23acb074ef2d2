' NoteData: shared holder written for this project from its caller (NoteEditorForm.vb:28,51); no
' file of the project defined it.
Namespace CodeEntry2
Friend NotInheritable Class NoteData
    ' The notes NoteEditorForm refills.
    Public Shared dtNOTES As New DataTable
End Class
End Namespace
