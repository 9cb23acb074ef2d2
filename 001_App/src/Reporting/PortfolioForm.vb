' Lets the user pick a collections agent and portfolio for a report. On load it connects to MySQL
' with the server, user and password typed on the login form, and fills a DataTable with agent
' rows. It shows that table in a three-column read-only grid and binds two text boxes to the same
' table. Because the grid and boxes share one data source, moving the grid selection updates the
' ID and DEPT boxes. The Confirm button publishes those boxes through the shared fields and hides
' the form.
Imports MySql.Data.MySqlClient

Namespace Reporting
Public NotInheritable Class PortfolioForm

    ''' <summary>
    ''' Shared so other code can read the chosen boxes after this form hides; both stay Nothing
    ''' until Confirm is clicked.
    ''' </summary>
    Public Shared SelectedClient As TextBox
    Public Shared SelectedPortfolio As TextBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub CHOOSEPORTFOLIO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MyConnection As MySqlConnection = New MySqlConnection
        Dim MyCommand As MySqlCommand = New MySqlCommand
        Dim MyDA As MySqlDataAdapter = New MySqlDataAdapter
        Dim DT As DataTable = New DataTable
        Dim TS1 As DataGridTableStyle = New DataGridTableStyle
        TS1.AlternatingBackColor = Color.GhostWhite
        TS1.SelectionBackColor = Color.LightSteelBlue
        Dim colNm As New DataGridTextBoxColumn
        ' Each column's MappingName must match a column name returned by the query, or that column
        ' is not shown.
        colNm.MappingName = "INV_ASSIGNED_TO"
        colNm.HeaderText = "AGENT NAME"
        colNm.Width = 130
        colNm.NullText = ""
        colNm.Alignment = HorizontalAlignment.Left
        colNm.ReadOnly = True
        TS1.GridColumnStyles.Add(colNm)
        PortfolioGrid.TableStyles.Add(TS1)
        Dim colAc As New DataGridTextBoxColumn
        colAc.MappingName = "ID"
        colAc.HeaderText = "AGENT ID"
        colAc.Width = 150
        colAc.NullText = ""
        colAc.Alignment = HorizontalAlignment.Left
        colAc.ReadOnly = True
        TS1.GridColumnStyles.Add(colAc)
        Dim coldue As New DataGridTextBoxColumn
        coldue.Alignment = HorizontalAlignment.Left
        coldue.ReadOnly = True
        coldue.MappingName = "DEPT"
        coldue.HeaderText = "PORTFOLIO"
        coldue.Width = 160
        coldue.NullText = "ALL"
        TS1.GridColumnStyles.Add(coldue)
        Dim server As String = "10.1.1.113"
        ' A row is kept only if DEPT matches 'COLLECTION' anywhere (the REGEXP is unanchored) and
        ' contains none of the excluded words. For example, 'COLLECTIONS TEAM A' is kept and
        ' 'COLLECTION MANAGER' is dropped. DISTINCT removes duplicate rows.
        Dim SQL As String = "SELECT DISTINCT ID, DEPT, INV_ASSIGNED_TO FROM COLLECTIONS.USERS where DEPT not like('%ACTIVATION%') and DEPT not like('%ADMIN%') and DEPT not like('%SUPERVISOR%') AND DEPT not like('%MANAGER%') and DEPT not like('%PAYMENTS AND DOCUMENTATION%') and DEPT not like('%SANCTIONS%') and DEPT not like('%CONTENT%') and DEPT not like('%COMPLIANCE%') and DEPT not like('%PAYMENTS AND DOCUMENTS%') and DEPT REGEXP 'COLLECTION.*'"

        ' No database is named here, so the query qualifies the table with the COLLECTIONS schema.
        MyConnection.ConnectionString = "server=" & _
                App.Controls.LoginForm._lastServerBox.Text & ";UID=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
        ' An open failure is caught by the outer Catch and a query failure by the inner one. In
        ' either case DT stays empty and is still bound below.
        Try
            MyConnection.Open()
            Try

                MyCommand.Connection = MyConnection
                MyCommand.CommandText = SQL
                MyDA.SelectCommand = MyCommand

                MyDA.Fill(DT)
            Catch myerror As MySqlException
                MsgBox("ASSIGN PORTFOLIOS Selecting Error: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("STATUS SET Connection Error: " & myerror.Message)
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try

        Me.PortfolioGrid.DataSource = DT
        Me.ClientBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DT, "ID"))

        Me.PortfolioBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", DT, "DEPT"))


    End Sub

    Private Sub ConfirmButton_Click() Handles ConfirmButton.Click
        ReportForm.StatusLabel.Visible = True
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' Stores the boxes themselves, not copies of their text. Hiding instead of closing keeps
        ' them alive for later reads.
        SelectedClient = ClientBox
        SelectedPortfolio = PortfolioBox
        Me.Hide()

    End Sub
End Class
End Namespace
