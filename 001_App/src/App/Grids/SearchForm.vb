Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Dialogs
Namespace App.Grids
Public Class SearchForm
    Private Sub SearchForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mySqlConnection As New MySqlConnection
        Dim myMySqlCommand As New MySqlCommand
        Dim myMySqlDataAdapter As New MySqlDataAdapter
        Dim myDataTable As New DataTable
        Dim mysqlquery As String
        mysqlquery = "SELECT 'all'" & vbCrLf & _
                     "UNION ALL" & vbCrLf & _
                     "SELECT DISTINCT colcode FROM colcode ORDER BY colcode"
        mysqlquery = mysqlquery
        mySqlConnection.ConnectionString = "USER ID=" & LoginForm._lastUserBox.Text & ";" & _
                                            "PASSWORD=" & LoginForm._lastPasswordBox.Text & ";" & _
                                           "SERVER=" & LoginForm._lastServerBox.Text & ";" & _
                                           "DATABASE=data;" & _
                                            "CONNECTION TIMEOUT=9999"
        Try
            mySqlConnection.Open()
            Try
                myMySqlCommand.Connection = mySqlConnection
                myMySqlCommand.CommandText = mysqlquery

                myMySqlDataAdapter.SelectCommand = myMySqlCommand

                myMySqlDataAdapter.Fill(myDataTable)
                ValueCombo.DataSource = myDataTable
                ValueCombo.DisplayMember = "colcode"
                ValueCombo.ValueMember = "colcode"
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error in retrieving value" & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error Connecting to Database" & myerror.Message)
        Finally
            If mySqlConnection.State <> ConnectionState.Closed Then
                mySqlConnection.Close()
            End If
        End Try
    End Sub

    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub SearchButton_Click() Handles SearchButton.Click
        Dim mySqlConnection As New MySqlConnection
        Dim myMySqlCommand As New MySqlCommand
        Dim myMySqlDataAdapter As New MySqlDataAdapter
        Dim mystring As String = "Select * from data where colcode in"
        Dim Newstring As String = ""

        If RadioTop.Checked = True Then
            Newstring = mystring + " (@colcode) order by name"
        End If
        If RadioUpper.Checked = True Then
            Newstring = mystring + " (@colcode) order by state"
        End If
        If RadioLower.Checked = True Then
            Newstring = mystring + " (@colcode) order by city"
        End If
        If RadioBottom.Checked = True Then
            Newstring = mystring + " (@colcode) order by zip"
        End If
        mySqlConnection.ConnectionString = "USER ID=" & LoginForm._lastUserBox.Text & ";" & _
                                            "PASSWORD=" & LoginForm._lastPasswordBox.Text & ";" & _
                                           "SERVER=" & LoginForm._lastServerBox.Text & ";" & _
                                           "DATABASE=data;" & _
                                            "CONNECTION TIMEOUT=9999"
        Try
            mySqlConnection.Open()
            Try
                myMySqlCommand.Connection = mySqlConnection
                myMySqlCommand.CommandText = Newstring
                myMySqlCommand.Parameters.AddWithValue("@colcode", ValueCombo.SelectedValue)
                myMySqlDataAdapter.SelectCommand = myMySqlCommand

                myMySqlDataAdapter.Fill(App.Dialogs.MainForm.ResultTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error in retrieving value" & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error Connecting to Database" & myerror.Message)
        Finally
            If mySqlConnection.State <> ConnectionState.Closed Then
                mySqlConnection.Close()
            End If
        End Try
        App.Dialogs.MainForm.ResultLabel.Text = Me.BindingContext(App.Dialogs.MainForm.ResultTable).Count.ToString + " records"
        Me.Hide()
    End Sub


End Class
End Namespace
