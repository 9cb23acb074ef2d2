Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.LinkEditor
''' <summary>
''' The shortcuts module of the main window (its ninth button): users, logos and web links.
''' Written from its children, PasswordForm and LoginForm (the user manager), and
''' LinkEditorForm and EMAIL_CON, which read and refill the lists below and AppState's; it also
''' opens the user creation and access profiles, the licence agreement, the super admin lookup
''' tables, the co-debtor/attorney agreements and the template update (App.Ui.UpdaterForm).
''' </summary>
Public NotInheritable Class NinthMenuDialog

    ' The login ID of the chosen representative, the row PasswordForm edits.
    Public Shared TEMP12 As String
    Public Shared rep As New DataTable
    Public Shared AccountingTable As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub NinthMenuDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each list as its child refills it. PasswordForm names no database: the login user's is used.
        FillTable(rep, "SELECT * FROM login where user='Representative'", Global.App.Controls.LoginForm._lastUserBox.Text)
        FillTable(AccountingTable, "SELECT accountingID, Active FROM accountingdata", "collections")
        FillTable(AppState.LinksTable, "SELECT ID, DATE, DESCRIPTION, PATH from themes", "COLLECTIONMAX")
        FillTable(AppState.LockerTable, "SELECT * FROM icicle.storage_lockers", "icicle")
        ShowLists()
    End Sub

    ' Binds each grid to its list, again after a child refilled one: Mono's DataGrid keeps showing
    ' no rows for a list emptied and refilled while its window was under a dialog.
    Private Sub ShowLists()
        UsersGrid.DataSource = Nothing : UsersGrid.DataSource = rep
        AccountsGrid.DataSource = Nothing : AccountsGrid.DataSource = AccountingTable
        LinksGrid.DataSource = Nothing : LinksGrid.DataSource = AppState.LinksTable
        LockersGrid.DataSource = Nothing : LockersGrid.DataSource = AppState.LockerTable
    End Sub

    Private Sub FillTable(ByVal table As DataTable, ByVal sql As String, ByVal database As String)
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        table.Clear()
        conn.ConnectionString = "server=" & Global.App.Controls.LoginForm._lastServerBox.Text & ";user id=" & Global.App.Controls.LoginForm._lastUserBox.Text & _
                                ";password=" & Global.App.Controls.LoginForm._lastPasswordBox.Text & ";database=" & database
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = sql
                adapter.SelectCommand = cmd
                adapter.Fill(table)
            Catch myerror As MySqlException
                MsgBox("Error " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ' The chosen row's value of the named column, or of the first column when it has none.
    Private Shared Function ChosenValue(ByVal grid As DataGrid, ByVal table As DataTable, ByVal column As String) As String
        Dim row As Integer = grid.CurrentRowIndex
        If row < 0 Or row >= table.Rows.Count Then Return Nothing
        If table.Columns.Contains(column) Then Return table.Rows(row)(column).ToString
        Return table.Rows(row)(0).ToString
    End Function

    Private Sub EditUserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditUserButton.Click
        TEMP12 = ChosenValue(UsersGrid, rep, "ID")
        Dim dialog As New PasswordForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
        ShowLists()
    End Sub

    Private Sub UserManagerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManagerButton.Click
        Dim dialog As New LoginForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
        ShowLists()
    End Sub

    Private Sub CreateUserButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateUserButton.Click
        Dim dialog As New App.Controls.AddressForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub ProfilesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfilesButton.Click
        Dim dialog As New DataEntryApp.LoanCalculatorForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub LicenseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseButton.Click
        ' Shown on request: the agreement says it was opened by the user.
        AppState.manualEULA = "True"
        Dim dialog As New DataEntry.SplashForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateButton.Click
        Dim dialog As New App.Ui.UpdaterForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub LogoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoButton.Click
        Dim dialog As New LinkEditorForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
        ShowLists()
    End Sub

    Private Sub WebsitesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsitesButton.Click
        AppState.CurrentIdent = ChosenValue(LockersGrid, AppState.LockerTable, "IDENT_CONTROL")
        Dim dialog As New EMAIL_CON
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
        ShowLists()
    End Sub

    Private Sub SuperAdminButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuperAdminButton.Click
        Dim dialog As New App.Dialogs.MainForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub AgreementsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgreementsButton.Click
        Dim dialog As New App.Controls.CodebtorAttorneyForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Hide()
    End Sub

End Class
End Namespace
