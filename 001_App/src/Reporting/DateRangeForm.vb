Imports App.Controls

Namespace Reporting
''' <summary>
''' Holds the agent selection for the report screen, which reads it through the shared fields rather
''' than from the form.
''' </summary>
Public NotInheritable Class DateRangeForm

    Public Shared SharedClientBox As System.Windows.Forms.TextBox

    Private Sub DataGrid1_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles DataGrid1.Navigate

    End Sub

    Private Sub ModifyClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MyConnection As MySql.Data.MySqlClient.MySqlConnection
        Dim myCMD As MySql.Data.MySqlClient.MySqlCommand
        Dim adapter9 As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim myData As System.Data.DataTable
        MyConnection = New MySql.Data.MySqlClient.MySqlConnection()
        myCMD = New MySql.Data.MySqlClient.MySqlCommand()
        adapter9 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        myData = New System.Data.DataTable()


        Dim CMDText As String
        Dim TABLE_STYLE As New DataGridTableStyle()
        TABLE_STYLE.AlternatingBackColor = Color.GhostWhite
        TABLE_STYLE.SelectionBackColor = Color.LightSteelBlue
        Dim DGColumnStyle As New DataGridTextBoxColumn()
        DGColumnStyle.MappingName = "agentid"
        DGColumnStyle.HeaderText = "Agent Name"
        DGColumnStyle.Width = 170
        DGColumnStyle.NullText = ""
        DGColumnStyle.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        DGColumnStyle.ReadOnly = True
        TABLE_STYLE.GridColumnStyles.Add(DGColumnStyle)
        DataGrid1.TableStyles.Add(TABLE_STYLE)

        CMDText = "SELECT * FROM credentials"

        ' Uses the server, user and password last entered on the login form; with pooling off,
        ' each load opens its own connection.
        MyConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
         & "user id=" & App.Controls.LoginForm._lastUserBox.Text & "; " _
         & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; " _
         & "database=specialists; pooling=false"
        ' If the connect or query fails, the message is shown and the grid is bound to an empty
        ' table, so the form still opens.
        Try
            MyConnection.Open()
            Try
                myCMD.Connection = MyConnection
                myCMD.CommandText = CMDText
                adapter9.SelectCommand = myCMD
                adapter9.Fill(myData)

            Catch myerror As MySql.Data.MySqlClient.MySqlException

                MsgBox("Error connecting to the server: " & myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try

        DataGrid1.DataSource = myData
        ' The text box is bound to the same table as the grid, so its text follows the grid's
        ' current row and holds that agent's agentID.
        CLIENTBOX.DataBindings.Add(New Binding("Text", myData, "agentID"))

    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' Only the "S.ADMIN" filter is rewritten; every other filter shows the status label
        ' instead.
        If ReportForm.SelectedFilter = "S.ADMIN" Then
            ReportForm.SelectedFilter = "S. ADMIN"
        Else
            ReportForm.StatusLabel.Visible = True
        End If
        Me.Cursor = Cursors.WaitCursor
        SharedClientBox = CLIENTBOX
        ' Hidden rather than closed, so the bound text box stays alive for the report screen to
        ' read.
        Me.Hide()
    End Sub
End Class
End Namespace
