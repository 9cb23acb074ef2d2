Namespace Activation
''' <summary>
''' Values PaymentEntryForm reads when trans is "Admin" (PaymentEntryForm.vb:53-359).
''' </summary>
Public NotInheritable Class EditForm
    Public Shared trans As String = ""
    Public Shared TempCommand As String = ""
    Public Shared FirstName As String = ""
    Public Shared LastName As String = ""
    Public Shared Company As String = ""
    Public Shared Address As String = ""
    Public Shared City As String = ""
    Public Shared State As String = ""
    Public Shared Zip As String = ""
    Public Shared UserId As String = ""
End Class
End Namespace
