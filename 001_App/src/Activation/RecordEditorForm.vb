Imports MySql.Data.MySqlClient
Imports App.Controls
Imports Billing

Namespace Activation
    Partial Public NotInheritable Class RecordEditorForm

        ''' <summary>
        ''' Shared and reused: REFERESHDATA5 refills this same table, so the grid and text-box
        ''' bindings set up in Load keep working after a reload.
        ''' </summary>
        Public Shared Records As DataTable

        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

        Private Sub FORMACTIVE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            'DIM THE BOXES
            Me.ComboBox1.SelectedIndex = 0
            'BIND THE DATATABLE
            Dim sqlConnection1 As New MySqlConnection
            Dim sqlCommand1 As New MySqlCommand
            Dim dataAdapter1 As New MySqlDataAdapter
            Dim ds As New DataTable
            'FORMAT THE TABLE STYLE
            Dim DataGridTableStyle1 As New DataGridTableStyle
            DataGridTableStyle1.AlternatingBackColor = Color.GhostWhite
            DataGridTableStyle1.SelectionBackColor = Color.LightSteelBlue
            'FORMAT THE COLUMNS
            Dim sqlcol1 As New DataGridTextBoxColumn
            ' Each MappingName must match a column name returned by the SELECT or the column shows
            ' nothing.
            sqlcol1.MappingName = "CID"
            sqlcol1.HeaderText = "COMPANY ID"
            sqlcol1.Width = 125
            sqlcol1.NullText = ""
            sqlcol1.Alignment = HorizontalAlignment.Left
            sqlcol1.ReadOnly = True
            DataGridTableStyle1.GridColumnStyles.Add(sqlcol1)
            ' The style is attached after its first column; the later columns still show because
            ' they are added to this same style object.
            Me.DataGrid1.TableStyles.Add(DataGridTableStyle1)

            Dim sqlcol2 As New DataGridTextBoxColumn
            sqlcol2.MappingName = "ACCOUNTREF"
            sqlcol2.HeaderText = "A/C No."
            sqlcol2.Width = 80
            sqlcol2.NullText = "0"
            sqlcol2.Alignment = HorizontalAlignment.Left
            sqlcol2.ReadOnly = True
            DataGridTableStyle1.GridColumnStyles.Add(sqlcol2)

            Dim sqlcol3 As New DataGridTextBoxColumn
            sqlcol3.MappingName = "ActivePRIVATE"
            sqlcol3.HeaderText = "JOB STATUS"
            sqlcol3.Width = 80
            sqlcol3.NullText = "0"
            sqlcol3.Alignment = HorizontalAlignment.Left
            sqlcol3.ReadOnly = True
            DataGridTableStyle1.GridColumnStyles.Add(sqlcol3)

            Dim sqlcol4 As New DataGridTextBoxColumn
            sqlcol4.MappingName = "PRIVATEEmployee" 'MUST MATCH UP WITH DATA SELECTED IN QUERY
            sqlcol4.HeaderText = "INVESTIGATOR"
            sqlcol4.Width = 115
            sqlcol4.NullText = ""
            sqlcol4.Alignment = HorizontalAlignment.Left
            sqlcol4.ReadOnly = True
            DataGridTableStyle1.GridColumnStyles.Add(sqlcol4)

            Dim sqlcol5 As New DataGridTextBoxColumn
            sqlcol5.MappingName = "PrivateCOMMENTS" 'MUST MATCH UP WITH DATA SELECTED IN QUERY
            sqlcol5.HeaderText = "COMMENTS (Hover)"
            sqlcol5.Width = 180
            sqlcol5.NullText = "0"
            sqlcol5.Alignment = HorizontalAlignment.Left
            sqlcol5.ReadOnly = True
            DataGridTableStyle1.GridColumnStyles.Add(sqlcol5)

            'QUERY
            sqlConnection1.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";"
            ' Only rows with ActivePRIVATE = 'YES' are listed. None of the statuses the button
            ' writes equal 'YES', so an updated account drops off the grid on the next reload.
            Dim myString As String = ".EXTRAINFO WHERE ActivePRIVATE = 'YES' ORDER BY PRIVATEEmployee, ACCOUNTREF"
            'STATEMENT
            Dim SQLStatement As String = "SELECT CID, ACCOUNTREF, ActivePRIVATE, PRIVATEEmployee, PrivateCOMMENTS FROM "
            ' The schema name comes from MainForm.CodeBox inside backticks; doubling any backtick
            ' keeps it inside the quoted name, e.g. a`b becomes `a``b`.
            SQLStatement = SQLStatement + "`" + Billing.MainForm.CodeBox.Text.Replace("`", "``") + "`" + myString
            sqlConnection1.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";"
            ' The outer Catch handles a failed Open and the inner one a failed query. Errors are
            ' only shown, so the form still opens with an empty table.
            Try
                sqlConnection1.Open()
                'COMMAND BOX
                Try
                    sqlCommand1.Connection = sqlConnection1
                    sqlCommand1.CommandText = SQLStatement
                    dataAdapter1.SelectCommand = sqlCommand1
                    dataAdapter1.Fill(ds)
                    Me.DataGrid1.DataSource = ds
                Catch myerror As MySqlException
                    MsgBox("ERROR: " & myerror.Message)
                End Try
            Catch myerror As MySqlException
                MessageBox.Show("Could not open connection ! " & myerror.Message)
            Finally
                If sqlConnection1.State <> ConnectionState.Closed Then
                    sqlConnection1.Close()
                End If
            End Try
            'SETTING THE DATASOURCE FOR USE ASWELL AS TEXTBINDING
            Records = ds
            ' Set the datbindings.
            Me.IDBOX.DataBindings.Add(New Binding("Text", ds, "ACCOUNTREF"))
            ' Both boxes follow the grid's current row through ds; UPDATETABLENOW takes the
            ' account number from IDBOX.
            Me.COMMENTSBOX.DataBindings.Add(New Binding("Text", ds, "PrivateCOMMENTS"))
        End Sub

        ''' <summary>
        ''' Hide rather than close, so this form instance and Records stay alive for reuse.
        ''' </summary>
        Private Sub Datagrid112hide() Handles ImageButton1.Click
            Me.Hide()
        End Sub

        Private Sub changedStatement(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
            ' Update first, then reload, so the grid shows the stored state.
            UPDATETABLENOW()
            REFERESHDATA5()
        End Sub

#Region " Functions "

        Private Sub UPDATETABLENOW()
            'SETUP CONNECTION VARIABLES
            Dim sqlConnection1 As New MySqlConnection
            Dim sqlCommand1 As New MySqlCommand
            Dim dataAdapter1 As New MySqlDataAdapter
            Dim SELECTEDSTATUS As String
            'GRABS STATUS FROM COMBOBOX
            If Me.ComboBox1.SelectedIndex = 0 Then
                SELECTEDSTATUS = ("BASIC SUPPORT")
            End If
            If Me.ComboBox1.SelectedIndex = 1 Then
                SELECTEDSTATUS = ("REUNITED")
            End If
            If Me.ComboBox1.SelectedIndex = 2 Then
                SELECTEDSTATUS = ("DEAD STAFF")
            End If
            'PERFORM QUERY
            sqlConnection1.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";"
            sqlCommand1.Connection = sqlConnection1
            sqlCommand1.CommandText = "UPDATE DEBTWIN.EXTRAINFO SET ActivePRIVATE = @value2 WHERE ACCOUNTREF = @value1"
            ' IDBOX starts as "0" and only holds a real account once a row is bound.
            sqlCommand1.Parameters.Add("@value1", IDBOX.Text)    ' Pass in the ticket #
            sqlCommand1.Parameters.Add("@value2", SELECTEDSTATUS) 'PASS IN NEW STATUS
            'COMMAND BOX
            Try
                sqlConnection1.Open()
                sqlCommand1.ExecuteNonQuery()
            Catch myerror As MySqlException
                MsgBox("INSERT ERROR: " & myerror.Message)
            Finally
                If sqlConnection1.State <> ConnectionState.Closed Then
                    sqlConnection1.Close()
                End If
            End Try
        End Sub

        Private Sub REFERESHDATA5()
            'REFRESH THE DATAGRID
            'KEEP THE FOCUS ON ORIG ROW
            Dim MyDataGridCell As DataGridCell
            ' Taken before Records.Clear, which resets the grid's position.
            MyDataGridCell = Me.DataGrid1.CurrentCell
            Dim MyCurrentRowNumber As Integer
            MyCurrentRowNumber = MyDataGridCell.RowNumber
            'BIND THE DATATABLE
            Dim sqlConnection1 As New MySqlConnection
            Dim sqlCommand1 As New MySqlCommand
            Dim dataAdapter1 As New MySqlDataAdapter

            ' Clear and refill rather than creating a new table, so existing bindings stay
            ' attached.
            Records.Clear()

            'STATEMENT
            Dim myString As String = ".EXTRAINFO WHERE ActivePRIVATE = 'YES' ORDER BY PRIVATEEmployee, ACCOUNTREF"
            Dim SQLStatement As String = "SELECT CID, ACCOUNTREF, ActivePRIVATE, PRIVATEEmployee, PrivateCOMMENTS FROM "
            SQLStatement = SQLStatement + "`" + Billing.MainForm.CodeBox.Text.Replace("`", "``") + "`" + myString
            sqlConnection1.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";"
            Try
                sqlConnection1.Open()
                Try
                    sqlCommand1.Connection = sqlConnection1
                    sqlCommand1.CommandText = SQLStatement
                    dataAdapter1.SelectCommand = sqlCommand1
                    dataAdapter1.Fill(Records)
                Catch myerror As MySqlException
                    MsgBox("ERROR: " & myerror.Message)
                End Try
            Catch myerror As MySqlException
                MessageBox.Show("Could not open connection ! " & myerror.Message)
            Finally
                If sqlConnection1.State <> ConnectionState.Closed Then
                    sqlConnection1.Close()
                End If
            End Try
            'RESELECT THE ROWS IN THE GRID
            DataGrid1.CurrentRowIndex = MyCurrentRowNumber
            DataGrid1.Select(MyCurrentRowNumber)
        End Sub

#End Region

    End Class
End Namespace
