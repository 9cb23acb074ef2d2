Namespace App.Forms2
''' <summary>
''' The signed-in user's values the Forms2 windows read: UserId (ConnectionForm), CreditID
''' (DataSourceForm) and UserCode (MainForm4.LoadData).
''' </summary>
Public NotInheritable Class CurrentUser
    Public Shared UserId As String = ""
    Public Shared CreditID As String = ""
    Public Shared UserCode As String = ""
End Class
End Namespace
