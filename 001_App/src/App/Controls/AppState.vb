Namespace App.Controls
''' <summary>
''' Values shared by the 001 windows after sign-in. Written from its readers; it holds
''' only the members they use. The sign-in's window is App.LinkEditor.MainMenuForm.
''' </summary>
Public NotInheritable Class AppState

    Public Shared UserRole As String
    Public Shared UserGroup As String
    Public Shared ExportType As String
    Public Shared manualEULA As String

    ''' <summary>
    ''' The text ClientManagement.StartupForm shows. The main window sets it as StartupMode and
    ''' App.Dialogs.MainForm as RequestedForm just before they open that form.
    ''' </summary>
    Public Shared ActiveDatabase As String

    Public Shared Property StartupMode() As String
        Get
            Return ActiveDatabase
        End Get
        Set(ByVal value As String)
            ActiveDatabase = value
        End Set
    End Property

    Public Shared Property RequestedForm() As String
        Get
            Return ActiveDatabase
        End Get
        Set(ByVal value As String)
            ActiveDatabase = value
        End Set
    End Property

    ' The links and lockers grids of the Shortcuts module; their readers Clear before Fill.
    Public Shared LinksTable As New DataTable
    Public Shared LockerTable As New DataTable
    Public Shared CurrentIdent As String

End Class
End Namespace
