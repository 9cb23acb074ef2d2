' Lists in-stock items for the current user's branch that have no product id yet, in a read-only
' grid. On load, it builds a striped style with seven columns and queries the instock table over
' MySQL, using the credentials held in the login form. It then binds the rows to the grid. The
' close button hides the dialog instead of closing it.
Imports MySql.Data.MySqlClient
Namespace AddressLookup
Friend NotInheritable Class CustomerDialog
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub CustomerDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim conSQL As New MySqlConnection
        Dim cmdSQL As New MySqlCommand
        Dim dasSQL As New MySqlDataAdapter
        Dim dtbSQL As New DataTable
        Dim dgtSQL As New DataGridTableStyle


        dgtSQL.AlternatingBackColor = Color.GhostWhite
        dgtSQL.SelectionBackColor = Color.LightSteelBlue

        ' Each column's MappingName must match a column name in the SELECT below, or that column
        ' will not show. Item and Cost display 0.00 for nulls, while the text columns display
        ' nothing.
        Dim dgtCol As New DataGridTextBoxColumn
        dgtCol.MappingName = "Item"
        dgtCol.HeaderText = "Item"
        dgtCol.Width = 63
        dgtCol.NullText = "0.00"
        dgtCol.Alignment = HorizontalAlignment.Left
        dgtCol.ReadOnly = True
        dgtSQL.GridColumnStyles.Add(dgtCol)

        ' The style is attached to the grid before its later columns are added, but they still
        ' belong to the same style object, so all seven columns appear.
        DataGrid1.TableStyles.Add(dgtSQL)


        Dim dgtCol2 As New DataGridTextBoxColumn
        dgtCol2.MappingName = "productid"
        dgtCol2.HeaderText = "Item Number"
        dgtCol2.Width = 115
        dgtCol2.NullText = ""
        dgtCol2.Alignment = HorizontalAlignment.Left
        dgtCol2.ReadOnly = True
        dgtSQL.GridColumnStyles.Add(dgtCol2)

        Dim dgtCol3 As New DataGridTextBoxColumn
        dgtCol3.MappingName = "serailnumber"
        dgtCol3.HeaderText = "Serail Number"
        dgtCol3.Width = 115
        dgtCol3.NullText = ""
        dgtCol3.Alignment = HorizontalAlignment.Left
        dgtCol3.ReadOnly = True
        dgtSQL.GridColumnStyles.Add(dgtCol3)

        Dim dgtCol4 As New DataGridTextBoxColumn
        dgtCol4.Alignment = HorizontalAlignment.Left
        dgtCol4.ReadOnly = True
        dgtCol4.MappingName = "product_type"
        dgtCol4.HeaderText = "ProductType"
        dgtCol4.Width = 63
        dgtCol4.NullText = ""
        dgtSQL.GridColumnStyles.Add(dgtCol4)

        Dim dgtCol5 As New DataGridTextBoxColumn
        dgtCol5.MappingName = "description"
        dgtCol5.HeaderText = "Description"
        dgtCol5.Width = 75
        dgtCol5.NullText = ""
        dgtCol5.Alignment = HorizontalAlignment.Left
        dgtCol5.ReadOnly = True
        dgtSQL.GridColumnStyles.Add(dgtCol5)

        Dim dgtCol6 As New DataGridTextBoxColumn
        dgtCol6.MappingName = "pandingreson"
        dgtCol6.HeaderText = "Pandding Reason"
        dgtCol6.Width = 100
        dgtCol6.NullText = ""
        dgtCol6.Alignment = HorizontalAlignment.Left
        dgtCol6.ReadOnly = True
        dgtSQL.GridColumnStyles.Add(dgtCol6)


        Dim dgtCol7 As New DataGridTextBoxColumn
        dgtCol7.MappingName = "cost"
        dgtCol7.HeaderText = "Cost"
        dgtCol7.Width = 125
        dgtCol7.NullText = "0.00"
        dgtCol7.Alignment = HorizontalAlignment.Left
        dgtCol7.ReadOnly = True
        dgtSQL.GridColumnStyles.Add(dgtCol7)

        ' The password is wrapped in double quotes, and any embedded quote is doubled, so a
        ' password containing ; or " stays one value. For example, ab"c becomes "ab""c". The
        ' database name is taken from the username box.
        conSQL.ConnectionString = "server =" & Dialer.LoginForm.SavedServerBox.Text & "; User Id =" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & "password =" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & "database=" & Dialer.LoginForm.SavedUsernameBox.Text


        ' Only rows whose productid is NULL are selected, so the Item Number column is always
        ' blank here.
        Dim sqlEnd As String = " and productid is NULL"
        Dim sqlSelect As String = "SELECT item,productid,serailnumber,product_type,description,pandingreson,cost FROM instock WHERE branchid = @branchid"
        sqlSelect = sqlSelect & sqlEnd

        conSQL.ConnectionString = "server =" & Dialer.LoginForm.SavedServerBox.Text & "; User Id =" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & "password =" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & "database=" & Dialer.LoginForm.SavedUsernameBox.Text

        ' The outer Try catches a failed Open, and the inner one catches a failed query. On any
        ' error, a message is shown, the connection is closed in Finally, and an empty table is
        ' still bound, so the grid comes up empty instead of throwing.
        Try
            conSQL.Open()
            Try

                cmdSQL.Connection = conSQL
                cmdSQL.CommandText = sqlSelect
                ' The branch filter is the current user's id, passed as a parameter rather than
                ' concatenated into the SQL text.
                cmdSQL.Parameters.AddWithValue("@branchid", Dialer.MainForm.CurrentUserId.ToString())
                dasSQL.SelectCommand = cmdSQL
                dasSQL.Fill(dtbSQL)

            Catch myerror As MySqlException
                MsgBox("error: " & myerror.Message)
            End Try
        Catch sql As MySqlException
            MessageBox.Show("Error: " & sql.Message)

        Finally
            If conSQL.State <> ConnectionState.Closed Then
                conSQL.Close()
            End If

        End Try

        DataGrid1.DataSource = dtbSQL


    End Sub

    ''' <summary>
    ''' Hiding keeps the instance and its loaded rows. Showing it again does not rerun the query,
    ''' because Load fires only before the first display.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Me.Hide()
    End Sub


End Class
End Namespace
