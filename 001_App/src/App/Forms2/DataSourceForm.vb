Namespace App.Forms2
    Public Class DataSourceForm

        Public Sub New()
            MyBase.New()

            'This call is required by the Windows Form Designer.
            InitializeComponent()

        End Sub

#Region " Form Level Variables "

        ' Holds the selected values
        Public Shared SelectedDatabase As String
        ''' <summary>
        ''' Shared, so every instance of this form sees the same last choice.
        ''' </summary>
        Public Shared SelectedTable As String
#End Region


        ' Cancel form
        Private Sub cancelButton2_Click() Handles cancelButton2.Click
            ' Hide keeps the instance, and Load does not run again if this same instance is shown
            ' later, so the first list is not reloaded.
            Hide()
        End Sub

        Private Sub DataSourceForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

            Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim myAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dt As New DataTable

            Dim strsqlBrands As String = "SELECT DISTINCT `Make`.Brand FROM viewdb.`Make` ORDER BY `Make`.Brand;"

            myConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & "; uid=" & App.Controls.LoginForm._lastUserBox.Text & "; pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database=weltevia_autos"


            ' The inner Catch reports query errors and the outer one reports failures to open;
            ' Finally closes the connection in both cases.
            Try

                ' Open the connection
                myConnection.Open()

                ' Fill in the Brand Combobox
                Try

                    myCommand.Connection = myConnection
                    myCommand.CommandText = strsqlBrands
                    myAdapter.SelectCommand = myCommand

                    myAdapter.Fill(dt)

                    databaseComboBox2.DataSource = dt
                    databaseComboBox2.DisplayMember = "Brand"
                    databaseComboBox2.ValueMember = "Brand"


                Catch XX As MySql.Data.MySqlClient.MySqlException
                    MsgBox("Error: " & XX.Message)
                End Try

            Catch ex As MySql.Data.MySqlClient.MySqlException
                MessageBox.Show("Error " & ex.Message)

            Finally

                If myConnection.State <> ConnectionState.Closed Then

                    myConnection.Close()

                End If

            End Try


        End Sub

        Private Sub databaseComboBox2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles databaseComboBox2.SelectedIndexChanged

            ' The second list is filled on the first timer tick, 300 ms later, not here. Assigning
            ' the data source in Load can raise this event before ValueMember is set, so reading
            ' SelectedValue here could give a row instead of the brand.
            refreshTimer2.Start()


        End Sub

        Private Sub refreshTimer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles refreshTimer2.Tick

            ' Stop before querying so one change runs the query once; otherwise the timer keeps
            ' firing every 300 ms.
            refreshTimer2.Stop()
            FillYear()

        End Sub

        Private Sub FillYear()

            ' Get the data
            Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim myAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dt As New DataTable

            myConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & "; uid=" & App.Controls.LoginForm._lastUserBox.Text & "; pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database=weltevia_autos"
            Dim _dsqlYearE As String = " ORDER BY `Make`.Year_start;"
            Dim strSQL As String = "SELECT DISTINCT `Make`.Year_start FROM viewdb.`Make` WHERE `Make`.Brand = "             'SQL commands that we send
            strSQL = strSQL + "@Brand" + _dsqlYearE
            myConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & "; uid=" & App.Controls.LoginForm._lastUserBox.Text & "; pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database=weltevia_autos"

            Try

                ' Open the connection
                myConnection.Open()

                Try

                    myCommand.Connection = myConnection
                    myCommand.CommandText = strSQL
                    ' SelectedValue is the Brand column because ValueMember is "Brand"; it is sent
                    ' as a parameter, not spliced into the SQL text.
                    myCommand.Parameters.Add("@Brand", databaseComboBox2.SelectedValue)
                    myAdapter.SelectCommand = myCommand

                    myAdapter.Fill(dt)

                    tableComboBox2.DataSource = dt
                    tableComboBox2.DisplayMember = "Year_start"
                    tableComboBox2.ValueMember = "Year_start"

                Catch XX As MySql.Data.MySqlClient.MySqlException
                    MsgBox("Error: " & XX.Message)
                End Try

            Catch ex As MySql.Data.MySqlClient.MySqlException
                MessageBox.Show("Error" & ex.Message)
            Finally
                If myConnection.State <> ConnectionState.Closed Then
                    myConnection.Close()
                End If
            End Try

        End Sub


        ' Add the Credit to the credit table
        Private Sub confirmButton2_Click() Handles confirmButton2.Click

            ' This path opens the intake form and writes nothing to the database. The shared
            ' fields are set before ShowDialog, and this form hides only after the intake form
            ' closes.
            If App.Grids.MainForm.CurrentStatus = "Add New Credit Line" Then
                SelectedDatabase = databaseComboBox2.Text
                SelectedTable = tableComboBox2.Text
                Dim frmaddcredit As New App.Grids.PatientIntakeForm
                frmaddcredit.ShowInTaskbar = False
                frmaddcredit.ShowDialog()
                frmaddcredit.Dispose()
                Me.Hide()
                Exit Sub
            End If

            Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim myAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter

            myConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & "; uid=" & App.Controls.LoginForm._lastUserBox.Text & "; pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database=weltevia_autos"
            myCommand.Connection = myConnection


            ' --- Add New Credit ---
            Try

                ' Open the connection
                myConnection.Open()

                ' Values are positional, so they must match the column order of the credit table.
                myCommand.CommandText = "Insert into weltevia_autos.credit VALUES (@PDI, @Brand, @Year)"

                myCommand.Parameters.Add("@PDI", CurrentUser.CreditID)
                myCommand.Parameters.Add("@Brand", databaseComboBox2.Text)
                myCommand.Parameters.Add("@Year", tableComboBox2.Text)

                ' Send the command
                myCommand.ExecuteNonQuery()

            Catch ms As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error: " & ms.Message)
                Exit Sub

            Finally


                ' Make sure that the connection was closed
                If myConnection.State <> ConnectionState.Closed Then

                    myConnection.Close()

                End If

            End Try

            ' Show the chosen values on the main form
            MainForm4.FirstInput.Text = databaseComboBox2.Text
            MainForm4.SecondInput.Text = tableComboBox2.Text

            Me.Hide()
        End Sub

    End Class
End Namespace
