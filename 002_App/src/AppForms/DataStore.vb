' DataStore: shared holder written for this project from its caller (ADDContactForm.vb:31,52); no
' file of the project defined it.
Namespace AppForms
Friend NotInheritable Class DataStore
    ' The current user's contact rows ADDContactForm refills.
    Public Shared Records2 As New DataTable
End Class
End Namespace
