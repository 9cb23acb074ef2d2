' AppData: shared holders written for this project from their callers (CUSTOMERMESSAGE.vb:41,178,
' 229,252); no file of the project defined them.
Namespace App.Records
Friend NotInheritable Class AppData
    ' The group the message form loads and saves under.
    Public Shared GOROUPID As New System.Windows.Forms.TextBox
    ' The current user's message rows, refilled by CUSTOMERMESSAGE.
    Public Shared Customerdatasource As New DataTable
End Class
End Namespace
