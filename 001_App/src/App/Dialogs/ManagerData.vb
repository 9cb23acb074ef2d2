Namespace ClientManagement
    ''' <summary>
    ''' Written from its callers (App.Dialogs.ManagerForm): the manager list that ManagerForm
    ''' refills after a save, and the login name whose row ManagerForm reads and updates.
    ''' </summary>
    Public NotInheritable Class ManagerData
        Public Shared ManagerTable As New DataTable
        Public Shared LogNameBox As New TextBox
    End Class
End Namespace
