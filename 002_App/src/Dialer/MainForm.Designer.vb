Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form


    Public Shared DbConnection As New MySql.Data.MySqlClient.MySqlConnection
    Public Shared DbCommand As New MySql.Data.MySqlClient.MySqlCommand
    Public Shared DbAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
    Public Shared ArchiveTable As New DataTable
    Public Shared DataTable2 As New DataTable
    Public Shared DataTable3 As New DataTable
    Public Shared DataTable4 As New DataTable
    Public Shared DataTable5 As New DataTable
    Public Shared DataTable6 As New DataTable
    Public Shared DataTable7 As New DataTable


    Public Shared RetryCount As Integer = 0
    Public Shared ActiveIndex As Integer = 0
    Public WithEvents SkypeApi As SKYPE4COMLib.Skype

    Public Sub New()
        InitializeComponent()
    End Sub


    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        While disposing
            While _components IsNot Nothing
                _components.Dispose()

                Exit While


            End While


            Exit While


        End While


        MyBase.Dispose(disposing)

    End Sub


    Friend WithEvents OutputBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InfoTip As System.Windows.Forms.ToolTip
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents ConnectButton As System.Windows.Forms.Button
    Friend WithEvents SendButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents CallButton As System.Windows.Forms.Button
    Friend WithEvents HangupButton As System.Windows.Forms.Button
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents CallsTab As System.Windows.Forms.TabPage
    Friend WithEvents StatusPanel As System.Windows.Forms.Panel
    Friend WithEvents StatusLabel4 As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ContactPanel As System.Windows.Forms.Panel
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents PrevButton As System.Windows.Forms.Button
    Friend WithEvents LogoutButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button
End Class
End Namespace
