' Fills a drop-down with the user names of employees whose emCstat is ACTIVE, read from the MySQL
' server entered on the login form. When OK is pressed, the chosen name goes into the record
' form's shared input box. Cancel and OK both hide the form instead of closing it, so it can be
' shown again.
Imports MySql.Data.MySqlClient

Namespace App.Forms
Friend NotInheritable Class LookupForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Routine"

    Private Sub LookupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim myConnection As New MySqlConnection
        Dim myCmd As New MySqlCommand
        Dim mydataadapter As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim sSQL As String = Nothing

        myConnection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
        & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & "; " _
        & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        sSQL = "select username as myempno from tblemployeelist Where emCstat = 'ACTIVE'"
        ' This value replaces the one set above, so the connection opens with no database named.
        ' The password is quoted and its inner quotes doubled so that semicolons or quotes in it
        ' stay part of the value.
        myConnection.ConnectionString() = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
        & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & "; " _
        & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";"

        Try
            myConnection.Open()
            Try
                myCmd.Connection = myConnection
                myCmd.CommandText = sSQL
                mydataadapter.SelectCommand = myCmd
                mydataadapter.Fill(dt)
                ' The alias myempno lets the one column serve as both the shown text and the value
                ' that OK reads.
                Me.LookupComboBox.DataSource = dt
                Me.LookupComboBox.DisplayMember = "myempno"
                Me.LookupComboBox.ValueMember = "myempno"
            Catch sqlEX As MySqlException
                MsgBox("ERROR: " & sqlEX.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("ERROR: " & ex.Message)
        Finally
            If (myConnection.State <> ConnectionState.Closed) Then
                myConnection.Close()
            End If
        End Try
    End Sub

    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        Global.Dialogs.RecordForm.SharedInput.Text = CStr(Me.LookupComboBox.SelectedValue)
        Me.Hide()
    End Sub


#End Region

End Class
End Namespace
