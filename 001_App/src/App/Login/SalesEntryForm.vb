' Inserts the form's entry fields as one row into the collectionsinfo table, then reloads shared
' collections and account tables from the allcollectionsinfo view. Submitting checks that
' SalesmanNameBox is not blank and builds a connection string from the login form's last server,
' user and password boxes. It then runs a parameterized insert and closes the connection before
' ResetList runs and the form hides. ResetList uses the shared SearchStatus flag to choose which
' collections table to clear and refill.
Namespace App.Login
Public Class SalesEntryForm

    'Cancel selected
    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        ' Hide only makes the form invisible, so its instance and field values remain.
        Me.Hide()

    End Sub

    'Submit Selected
    Private Sub SubmitSelected() Handles ImageButton2.Click

        ' Trim makes a whitespace-only entry count as empty; in that case an error dialog is
        ' shown, focus returns to the box and no database work happens.
        If SalesmanNameBox.Text.Trim() = "" Then

            MessageBox.Show("กรุณาใส่เบอร์โทรหลักลูกค้า ถ้าไม่มีก็ใส่เป็นเบอร์ใดเบอร์นึง", "ผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)

            SalesmanNameBox.Focus()

            Exit Sub

        End If

        Dim conn As New MySql.Data.MySqlClient.MySqlConnection()

        Dim icmd As New MySql.Data.MySqlClient.MySqlCommand()

        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter

        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
        "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections;"
        icmd.Connection = conn

        ' Dashes are stripped for the id value, e.g. "081-234-5678" becomes "0812345678", while
        ' ?t8 still receives the raw text.
        Dim NEWPHONE As String = Replace(SalesmanNameBox.Text, "-", "")

        Try
            conn.Open()

            ' With no column list, the nine values map to the table's columns by position, so
            ' parameter order must match the table layout.
            icmd.CommandText = "Insert Into collectionsinfo Values (?id, ?t1, ?t2, ?t3, ?t4, ?t5, ?t6, ?t7, ?t8)"

            icmd.Prepare()

            icmd.Parameters.Add("?id", NEWPHONE)

            icmd.Parameters.Add("?t1", AddressBox.Text)

            icmd.Parameters.Add("?t2", CityBox.Text)

            icmd.Parameters.Add("?t3", StateBox.Text)

            icmd.Parameters.Add("?t4", ZipBox.Text)

            icmd.Parameters.Add("?t5", PhoneBox.Text)

            icmd.Parameters.Add("?t6", CellPhoneBox.Text)

            icmd.Parameters.Add("?t7", NotesBox.Text)
            icmd.Parameters.Add("?t8", SalesmanNameBox.Text)

            icmd.ExecuteNonQuery()

        Catch ex As MySql.Data.MySqlClient.MySqlException

            ' After this message the form still resets its lists and hides.
            MsgBox("There was an error inserting information: " & ex.Message)

        Finally

            ' Runs whether the insert succeeded or failed.
            If Not conn.State = ConnectionState.Closed Then

                conn.Close()

            End If

        End Try

        ResetList()

        Me.Hide()

    End Sub

    Private Sub ResetList()

        'This is to reset the list in collections form

        Dim conn As New MySql.Data.MySqlClient.MySqlConnection()

        Dim icmd As New MySql.Data.MySqlClient.MySqlCommand()

        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter

        ' AccountsTable is cleared in both branches; only the choice of collections table depends
        ' on the search flag.
        If App.Forms2.DataContext.SearchStatus = "SEARCHED" Then

            App.Forms2.AccountData.AccountsTable.Clear()

            App.Forms2.DataContext.CollectionsTable.Clear()

        Else

            SessionState.CollectionsTable.Clear()

            App.Forms2.AccountData.AccountsTable.Clear()

        End If

        Dim query As String = "SELECT * FROM allcollectionsinfo"

        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
        "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections;"


        Try

            conn.Open()

            Try

                icmd.Connection = conn

                icmd.CommandText = query
                adapter.SelectCommand = icmd

                ' Clearing SearchStatus after refilling the search context means the next reload
                ' targets SessionState.CollectionsTable.
                If App.Forms2.DataContext.SearchStatus = "SEARCHED" Then

                    adapter.Fill(App.Forms2.DataContext.CollectionsTable)

                    App.Forms2.DataContext.SearchStatus = ""

                Else

                    adapter.Fill(SessionState.CollectionsTable)

                End If

                icmd.Connection = conn

                icmd.CommandText = query
                adapter.SelectCommand = icmd
                ' AccountsTable is filled from the same allcollectionsinfo query as the
                ' collections table.
                adapter.Fill(App.Forms2.AccountData.AccountsTable)


            Catch ex As MySql.Data.MySqlClient.MySqlException

                MsgBox("There was an error retrieving information: " & ex.Message)

            End Try

        Catch ex As MySql.Data.MySqlClient.MySqlException

            ' Reached for a failure in conn.Open, since the inner Try covers only the fill steps.
            MessageBox.Show("There is an error saving price: " & ex.Message)

        Finally

            If Not conn.State = ConnectionState.Closed Then

                conn.Close()

            End If

        End Try

    End Sub

   End Class
End Namespace
