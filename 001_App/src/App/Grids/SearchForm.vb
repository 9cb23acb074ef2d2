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
        mySqlConnection.ConnectionString = "USER ID=" & LoginForm.Server.Text & ";" & _
                                            "PASSWORD=" & LoginForm.Database.Text & ";" & _
                                           "SERVER=" & LoginForm.DatabaseBox.Text & ";" & _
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
            Newstring = Newstring + ValueCombo.SelectedValue + mystring + " name  =('"
        End If
        If RadioUpper.Checked = True Then
            Newstring = Newstring + ValueCombo.SelectedValue + mystring + " state  =('"
        End If
        If RadioLower.Checked = True Then
            Newstring = Newstring + ValueCombo.SelectedValue + mystring + " city  =('"
        End If
        If RadioBottom.Checked = True Then
            Newstring = Newstring + ValueCombo.SelectedValue + mystring + " zip  =('"
        End If
        mySqlConnection.ConnectionString = "USER ID=" & LoginForm.Server.Text & ";" & _
                                            "PASSWORD=" & LoginForm.Database.Text & ";" & _
                                           "SERVER=" & LoginForm.DatabaseBox.Text & ";" & _
                                           "DATABASE=data;" & _
                                            "CONNECTION TIMEOUT=9999"
        Try
            mySqlConnection.Open()
            Try
                myMySqlCommand.Connection = mySqlConnection
                myMySqlCommand.CommandText = Newstring
                myMySqlDataAdapter.SelectCommand = myMySqlCommand

                myMySqlDataAdapter.Fill(MainForm.ResultSet)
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
        MainForm.ResultCountLabel.Text = Me.BindingContext(MainForm.ResultSet).Count.ToString + " records"
        Me.Hide()
    End Sub


End Class
End Namespace
