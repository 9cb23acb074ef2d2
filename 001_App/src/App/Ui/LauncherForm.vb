' Lists company names from a MySQL table, using the server, user and password typed on the login
' form, and restores the launcher's checkbox state from a four-line config file under the startup
' folder. The four checkboxes stay consistent: manual entry clears the other three, and checking
' any of those clears manual entry. The connect button deletes the config file, then hides the
' form after putting "BLANK" or "ALL" into the claim status form's text box, rewriting the file
' first when settings need saving. The file is written in the same line order the load handler
' reads it.
Imports App.Controls

Namespace App.Ui
Public NotInheritable Class LauncherForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub LauncherForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strSQLCompanyName As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        Dim mdstarAdapter2 As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim mdstarAdapter As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim mdstable2 As New DataTable
        Dim tbl3 As New DataTable


        ' The database name comes from the same login field as the username. This string is
        ' assigned again unchanged before the connection is opened.
        strSQLCompanyName.ConnectionString = "Data Source=" + LoginForm._lastServerBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ";password=" + LoginForm._lastPasswordBox.Text + ";username=" + LoginForm._lastUserBox.Text
        Dim strCompanyName As String = "SELECT CompanyName FROM tblcompany_info"
        Dim stsql As String = "SELECT max(CompanyCode) FROM tblcompany_info"

        strSQLCompanyName.ConnectionString = "Data Source=" + LoginForm._lastServerBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ";password=" + LoginForm._lastPasswordBox.Text + ";username=" + LoginForm._lastUserBox.Text
        Try

            ' A failure to open is caught by the outer handler, a failure to fill by the inner
            ' one. Either way, Finally closes the connection if it is still open.
            strSQLCompanyName.Open()
            Try
                mdstarAdapter2.Connection = strSQLCompanyName
                mdstarAdapter2.CommandText = strCompanyName
                mdstarAdapter.SelectCommand = mdstarAdapter2
                mdstarAdapter.Fill(mdstable2)
                DatabaseComboBox.DataSource = mdstable2
                DatabaseComboBox.DisplayMember = "CompanyName"
                ' Value and display are both the name, so SelectedValue in the connect handler
                ' yields the company name string.
                DatabaseComboBox.ValueMember = "CompanyName"
            Catch sqlex2 As MySql.Data.MySqlClient.MySqlException
                MsgBox("Failed to retrieve username field" + sqlex2.Message)
            End Try

        Catch sqlex As MySql.Data.MySqlClient.MySqlException

            MessageBox.Show("Failed to add record" + sqlex.Message)
        Finally

            If strSQLCompanyName.State <> ConnectionState.Closed Then
                strSQLCompanyName.Close()
            End If

        End Try
        ' The file holds four lines: "company" or "True", a company name or "notused", "age" or
        ' "agent", and "look" or "notlook". They are written in lowercase and compared here in
        ' uppercase, so case does not matter.
        Dim URL_config As String = Application.StartupPath & "\FILES\user11.config"
        If IO.File.Exists(URL_config) Then
            Dim strLines(4) As String
            Dim srReadFileUser As New System.IO.StreamReader(URL_config)
            For int1 As Integer = 0 To 3
                strLines(int1) = srReadFileUser.ReadLine
            Next int1

            Dim default1 As String = strLines(0)
            Dim name1 As String = strLines(1)
            Dim SortAlpha As String = strLines(2)
            Dim SortAge As String = strLines(3)
            srReadFileUser.Close()
            ' A first line of "True" leaves the combo and saved-database box at their designer
            ' defaults.
            If default1.ToUpper = "COMPANY" Then
                DatabaseComboBox.Text = name1
                ' Checking this fires its CheckedChanged handler, which enables the combo and
                ' clears manual entry.
                SavedDatabaseCheckBox.Checked = True

            End If
            ' The third line drives auto-connect, whatever the variable name suggests. Any value
            ' other than "age" unchecks it.
            If SortAlpha.ToUpper = "AGE" Then
                AutoConnectCheckBox.Checked = True
            Else
                AutoConnectCheckBox.Checked = False
            End If
            If SortAge.ToUpper = "LOOK" Then
                ReuseCredentialsCheckBox.Checked = True
            Else
                ReuseCredentialsCheckBox.Checked = False
            End If

        End If
    End Sub
    ''' <summary>
    ''' The combo can only be used while a saved database is chosen.
    ''' </summary>
    Private Sub SavedDatabaseCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedDatabaseCheckBox.CheckedChanged
        If SavedDatabaseCheckBox.Checked = True Then
            DatabaseComboBox.Enabled = True
            ManualEntryCheckBox.Checked = False
        Else
            DatabaseComboBox.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Unchecking the other boxes fires their handlers. Those handlers act only when checked, so
    ''' the changes do not cascade back.
    ''' </summary>
    Private Sub ManualEntryCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualEntryCheckBox.CheckedChanged
        If ManualEntryCheckBox.Checked = True Then
            SavedDatabaseCheckBox.Checked = False
            AutoConnectCheckBox.Checked = False
            ReuseCredentialsCheckBox.Checked = False
        End If
    End Sub

    Private Sub AutoConnectCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoConnectCheckBox.CheckedChanged
        If AutoConnectCheckBox.Checked = True Then
            ManualEntryCheckBox.Checked = False

        End If
    End Sub

    Private Sub ReuseCredentialsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReuseCredentialsCheckBox.CheckedChanged
        If ReuseCredentialsCheckBox.Checked = True Then
            ManualEntryCheckBox.Checked = False
        End If
    End Sub

    Private Sub ConnectButton_Click() Handles ConnectButton.Click
        Dim URL_config As String = Application.StartupPath & "\FILES\user11.config"
        If IO.File.Exists(URL_config) Then
            ' The file is removed before branching, so the "BLANK"-without-options and "ALL" paths
            ' leave no saved settings for the next load.
            Kill(URL_config)

        End If
        If SavedDatabaseCheckBox.Checked = False And AutoConnectCheckBox.Checked = False And ReuseCredentialsCheckBox.Checked = False And ManualEntryCheckBox.Checked = False Then
            Me.Hide()
            ClaimStatusForm.SelectedTextBox.Text = "BLANK"
            Exit Sub
        End If
        If ManualEntryCheckBox.Checked = True Then
            Me.Hide()
            ClaimStatusForm.SelectedTextBox.Text = "ALL"
            Exit Sub
        End If
        Dim sw As IO.StreamWriter

        ' The FILES folder under the startup path is made on the first save.
        IO.Directory.CreateDirectory(Application.StartupPath & "\FILES")
        sw = New IO.StreamWriter(Application.StartupPath & "\FILES\user11.config")
        Dim sdefault As String
        Dim name1 As String
        ' With no saved database, "True" and "notused" are written so the file still has four
        ' lines.
        If SavedDatabaseCheckBox.Checked = True Then
            sdefault = "company"
            name1 = CStr(Me.DatabaseComboBox.SelectedValue)
        Else
            sdefault = "True"
            name1 = "notused"
        End If
        Dim alpha As String

        If AutoConnectCheckBox.Checked = True Then
            alpha = "age"
        Else
            alpha = "agent"
        End If
        Dim sortage As String
        If ReuseCredentialsCheckBox.Checked = True Then
            sortage = "look"
        Else
            sortage = "notlook"
        End If
        sw.WriteLine(sdefault)
        sw.WriteLine(name1)
        sw.WriteLine(alpha)
        sw.WriteLine(sortage)
        sw.Close()
        ' "BLANK" is also what the claim status form receives after settings are saved.
        ClaimStatusForm.SelectedTextBox.Text = "BLANK"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The form is only hidden, so its instance and control state remain.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub
End Class
End Namespace
