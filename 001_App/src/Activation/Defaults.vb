Namespace Activation
''' <summary>
''' Values PaymentEntryForm falls back to when EditForm.trans is not "Admin" (PaymentEntryForm.vb:217-367).
''' </summary>
Public NotInheritable Class Defaults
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
