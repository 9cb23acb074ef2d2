Namespace App.Controls
''' <summary>
''' The user list AddressForm reloads after each INSERT into USERS (AddressForm.vb:19,34).
''' </summary>
Public NotInheritable Class AddressStore
    Public Shared UsersTable As New DataTable
End Class
End Namespace
