' EditDialog: shared holder written for this project from its caller (ImportForm.vb:102,119); no
' file of the project defined it.
Namespace App.Accounts
Friend NotInheritable Class EditDialog
    ' The current client's document rows, refilled by ImportForm.
    Public Shared dshet As New DataTable
End Class
End Namespace
