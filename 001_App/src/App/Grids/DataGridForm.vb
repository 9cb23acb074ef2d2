' Loads company and account name pairs from MySQL into a read-only grid, lets the user pick a row,
' and copies that row's values onto MainForm. The Load handler builds the column styles, connects
' with the server, user and password last entered in LoginForm, fills a DataTable, and binds it to
' the grid and to three controls. ImageButton1 pushes the bound values of the selected row to
' MainForm and hides the form, while ImageButton2 hides it without copying.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Dialogs

Namespace App.Grids
Public NotInheritable Class DataGridForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim grid As DataGridTableStyle = New DataGridTableStyle()
        grid.AlternatingBackColor = Color.GhostWhite
        grid.SelectionBackColor = Color.LightSteelBlue
        Dim col1 As DataGridTextBoxColumn = New DataGridTextBoxColumn
        col1.MappingName = "company_name"
        col1.HeaderText = "Company Name"
        col1.Width = 175
        col1.NullText = ""
        col1.Alignment = HorizontalAlignment.Left
        col1.ReadOnly = True
        grid.GridColumnStyles.Add(col1)
        ' The style is added before col2 exists, and col2 still shows because it is added later to
        ' the same style's column collection.
        Me.DataGrid1.TableStyles.Add(grid)
        Dim col2 As DataGridTextBoxColumn = New DataGridTextBoxColumn
        col2.MappingName = "account_name"
        col2.HeaderText = "Account Name"
        col2.Width = 240
        col2.NullText = ""
        col2.Alignment = HorizontalAlignment.Left
        col2.ReadOnly = True
        grid.GridColumnStyles.Add(col2)
        ' The aliases must match the MappingName of col1 and col2 and the binding members below,
        ' or those columns and bindings find no data.
        Dim strSQL As String = "SELECT cis_name as 'company_name',acg_name as 'account_name' FROM tbsis_profile, tbacg_profile WHERE tbsis_profile.COMPANY_ID=tbacg_profile.ACG_ACCTOWNER"
        ' A command timeout of 0 waits without limit.
        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "user id=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";Command Timeout=0;database=" & App.Controls.LoginForm._lastUserBox.Text
        ' The outer Finally closes the connection even when either Catch returns, and those
        ' returns skip the bindings, so the controls stay unbound.
        Try
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = strSQL
                da.SelectCommand = comm
                da.Fill(dt)
                Me.DataGrid1.DataSource = dt
            Catch myerror As MySqlException
                MsgBox("Insert cannot be done " & myerror.Message)
                Return
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Insert cannot be done " & myerror.Message)
            Return
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' These bindings share the grid's DataTable, so selecting a grid row updates these
        ' controls.
        Me.Label2.DataBindings.Add(New Binding("Text", dt, "company_name"))
        Me.STATUSTYPEBOX.DataBindings.Add(New Binding("Text", dt, "account_name"))
        Me.STATUSCOLORBOX.DataBindings.Add(New Binding("Text", dt, "account_name"))

    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' Hide keeps the form and its loaded data, so showing it again does not rerun Load.
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        App.Dialogs.MainForm.StatusLabel.Text = Label2.Text
        App.Dialogs.MainForm.SearchTextBox.Text = STATUSCOLORBOX.Text
        App.Dialogs.MainForm.ReportTextBox.Text = STATUSTYPEBOX.Text
        Me.Hide()
    End Sub
End Class
End Namespace
