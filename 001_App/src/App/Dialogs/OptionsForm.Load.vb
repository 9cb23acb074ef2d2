Imports App.Controls

Namespace App.Dialogs
Partial Public NotInheritable Class OptionsForm

    Inherits System.Windows.Forms.Form

    Private Sub LoadRecords() Handles MyBase.Load
        Dim conn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        Dim comm As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dTable As New DataTable
        Dim str As String


        conn.ConnectionString =
            "server=" & LoginForm._lastServerBox.Text & ";" _
            & "user id=" & LoginForm._lastUserBox.Text & ";" _
            & "password=" & LoginForm._lastPasswordBox.Text & ";" _
            & "database=mysql"

        str = "select * from kashrut"

        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" _
                   & "user id=" & LoginForm._lastUserBox.Text & ";" _
                   & "password=" & LoginForm._lastPasswordBox.Text & ";" _
                   & "database=mysql"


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


        IdBox.DataBindings.Add(New Binding("Text", dTable, "AllIDs"))

        LabelBox1.DataBindings.Add(New Binding("Text", dTable, "Allnames"))
        LabelBox2.DataBindings.Add(New Binding("Text", dTable, "Allnames"))
        LabelBox3.DataBindings.Add(New Binding("Text", dTable, "Allnames"))
        LabelBox4.DataBindings.Add(New Binding("Text", dTable, "Allnames"))
        LabelBox5.DataBindings.Add(New Binding("Text", dTable, "Allnames"))

        LabelBox6.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))
        LabelBox7.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))
        LabelBox8.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))
        LabelBox9.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))
        LabelBox10.DataBindings.Add(New Binding("Text", dTable, "NameinternalAccount"))

        LabelBox11.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))
        LabelBox12.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))
        LabelBox13.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))
        LabelBox14.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))
        LabelBox15.DataBindings.Add(New Binding("Text", dTable, "InternalAccountID"))

        LabelBox16.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))
        LabelBox17.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))
        LabelBox18.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))
        LabelBox19.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))
        LabelBox20.DataBindings.Add(New Binding("Text", dTable, "TypeAccount"))

        LabelBox21.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))
        LabelBox22.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))
        LabelBox23.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))
        LabelBox24.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))
        LabelBox25.DataBindings.Add(New Binding("Text", dTable, "ErrorCodeVariable"))

        LabelBox26.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))
        LabelBox27.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))
        LabelBox28.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))
        LabelBox29.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))
        LabelBox30.DataBindings.Add(New Binding("Text", dTable, "MainStartDate"))


        LabelBox31.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))
        LabelBox32.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))
        LabelBox33.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))
        LabelBox34.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))
        LabelBox35.DataBindings.Add(New Binding("Text", dTable, "MainBegBalance"))

        LabelBox36.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))
        LabelBox37.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))
        LabelBox38.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))
        LabelBox39.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))
        LabelBox40.DataBindings.Add(New Binding("Text", dTable, "MainEndDate"))

        LabelBox41.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))
        LabelBox42.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))
        LabelBox43.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))
        LabelBox44.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))
        LabelBox45.DataBindings.Add(New Binding("Text", dTable, "Phonenumber"))

        LabelBox46.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))
        LabelBox47.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))
        LabelBox48.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))
        LabelBox49.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))
        LabelBox50.DataBindings.Add(New Binding("Text", dTable, "PhoneExtension"))

        LabelBox51.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))
        LabelBox52.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))
        LabelBox53.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))
        LabelBox54.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))
        LabelBox55.DataBindings.Add(New Binding("Text", dTable, "MainFirstName"))

        LabelBox56.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))
        LabelBox57.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))
        LabelBox58.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))
        LabelBox59.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))
        LabelBox60.DataBindings.Add(New Binding("Text", dTable, "MainSecondName"))

    End Sub
End Class
End Namespace
