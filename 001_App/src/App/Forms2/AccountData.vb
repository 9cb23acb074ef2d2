Namespace App.Forms2
''' <summary>
''' The accounts list App.Login.SalesEntryForm clears and fills (SalesEntryForm.vb:103-149).
''' </summary>
Public NotInheritable Class AccountData
    Public Shared AccountsTable As New DataTable
End Class
End Namespace
