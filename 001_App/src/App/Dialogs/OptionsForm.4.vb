Imports App.Controls

Namespace App.Dialogs
Partial Public NotInheritable Class OptionsForm

    Inherits System.Windows.Forms.Form

    Private Sub LoadRecords()
        Dim conn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        Dim comm As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dTable As New DataTable
        Dim str As String


        conn.ConnectionString =
            "server=" & LoginForm.Server.Text & ";" _
            & "user id=" & LoginForm.Database.Text & ";" _
            & "password=" & LoginForm.DatabaseBox.Text & ";" _
            & "database=mysql"

        str = "select * from kashrut"

        conn.ConnectionString = "server=" & LoginForm.Server.Text & ";" _
                   & "user id=" & LoginForm.Database.Text & ";" _
                   & "password=" & LoginForm.DatabaseBox.Text & ";" _
                   & "database="


        Try
            conn.Open()

            Try
                comm.Connection = conn
                comm.CommandText = str
                adapter.SelectCommand = comm
                adapter.Fill(dTable)


            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error: " & myerror.Message)

            End Try
        Catch MyError As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error: " & MyError.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try


        GetIdBox.DataBindings.Add(New Binding("Text", dTable, "AllIDs"))

        GetLabelBox1.DataBindings.Add(New Binding("Text", dTable, "Allnames"))
        GetLabelBox2.DataBindings.Add(New Binding("Text", dTable, "Allnames"))
        GetLabelBox3.DataBindings.Add(New Binding("Text", dTable, "Allnames"))
        GetLabelBox4.DataBindings.Add(New Binding("Text", dTable, "Allnames"))
        GetLabelBox5.DataBindings.Add(New Binding("Text", dTable, "Allnames"))

        GetLabelBox6.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))
        GetLabelBox7.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))
        GetLabelBox8.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))
        GetLabelBox9.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))
        GetLabelBox10.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))

        GetLabelBox11.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))
        GetLabelBox12.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))
        GetLabelBox13.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))
        GetLabelBox14.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))
        GetLabelBox15.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))

        GetLabelBox16.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))
        GetLabelBox17.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))
        GetLabelBox18.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))
        GetLabelBox19.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))
        GetLabelBox20.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))

        GetLabelBox21.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))
        GetLabelBox22.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))
        GetLabelBox23.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))
        GetLabelBox24.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))
        GetLabelBox25.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))

        GetLabelBox26.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))
        GetLabelBox27.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))
        GetLabelBox28.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))
        GetLabelBox29.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))
        GetLabelBox30.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))


        GetLabelBox31.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))
        GetLabelBox32.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))
        GetLabelBox33.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))
        GetLabelBox34.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))
        GetLabelBox35.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))

        GetLabelBox36.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))
        GetLabelBox37.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))
        GetLabelBox38.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))
        GetLabelBox39.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))
        GetLabelBox40.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))

        GetLabelBox41.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))
        GetLabelBox42.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))
        GetLabelBox43.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))
        GetLabelBox44.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))
        GetLabelBox45.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))

        GetLabelBox46.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))
        GetLabelBox47.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))
        GetLabelBox48.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))
        GetLabelBox49.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))
        GetLabelBox50.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))

        GetLabelBox51.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))
        GetLabelBox52.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))
        GetLabelBox53.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))
        GetLabelBox54.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))
        GetLabelBox55.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))

        GetLabelBox56.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))
        GetLabelBox57.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))
        GetLabelBox58.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))
        GetLabelBox59.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))
        GetLabelBox60.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))

    End Sub
End Class
End Namespace
