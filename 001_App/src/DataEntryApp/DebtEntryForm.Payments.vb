' Inserts payment rows into a MySQL database from values chosen on this form, and enables or
' disables input fields as checkboxes change. Each insert method builds its own connection from
' the server, user and password text last entered on the login form, runs one parameterized
' INSERT, and closes the connection in Finally. A MySqlException is shown in a message box and not
' rethrown, so the caller cannot tell whether the row was written. CheckBoxTwo and
' CheckBoxFourteen clear each other, so at most one stays checked.
Imports MySql.Data.MySqlClient

Namespace DataEntryApp
Partial Public NotInheritable Class DebtEntryForm
    Inherits System.Windows.Forms.Form

    Private Sub InsertEPayment()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        ' The server, user and password are read at call time, so they reflect whatever the login
        ' form's boxes hold at that moment; the database name is always collectionsdb.
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" _
                & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collectionsdb"
        cmd.Connection = conn

        Try
            conn.Open()
            ' Placeholders bind by name, so @aa feeds PaymentNum, @a feeds TxNum and @aaa feeds
            ' AuthCode, whatever order the parameters are added in.
            cmd.CommandText = "INSERT INTO ePayments(PaymentNum, TxNum, AuthCode) VALUES(@aa, @a, @aaa)"
            cmd.Parameters.Add("@aa", ComboBoxOne.SelectedValue)
            cmd.Parameters.Add("@a", ComboBoxTwo.SelectedValue)
            cmd.Parameters.Add("@aaa", DateAccountOpenedPicker.Text)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error: " & ex.Message)
        Finally
            ' If Open itself throws, the state is still Closed and the Close call is skipped.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub InsertMemberPayment()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" _
                        & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collectionsdb"
        cmd.Connection = conn

        Try
            conn.Open()
            ' Same pattern as InsertEPayment but against a different table; the third column takes
            ' the raw text of ContingencyAmountBox.
            cmd.CommandText = "INSERT INTO cxpPagoSocios(NumPago,CuentaAhorro,Aprobacion)VALUES(@aa,@a,@aaa)"
            cmd.Parameters.Add("@aa", ComboBoxOne.SelectedValue)
            cmd.Parameters.Add("@a", ComboBoxTwo.SelectedValue)
            cmd.Parameters.Add("@aaa", ContingencyAmountBox.Text)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error: " & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub InsertEPaymentInterest()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" _
                        & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collectionsdb"
        cmd.Connection = conn

        Try
            conn.Open()
            ' Writes to the same table and columns as InsertEPayment; only the third value
            ' differs, coming from InterestPercentageBox.
            cmd.CommandText = "INSERT INTO ePayments(PaymentNum, TxNum, AuthCode) VALUES(@aa, @a, @aaa)"
            cmd.Parameters.Add("@aa", ComboBoxOne.SelectedValue)
            cmd.Parameters.Add("@a", ComboBoxTwo.SelectedValue)
            cmd.Parameters.Add("@aaa", InterestPercentageBox.Text)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error: " & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub InsertVendorPayment()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" _
                        & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collectionsdb"
        cmd.Connection = conn

        Try
            conn.Open()
            ' Four placeholders here: ComboBoxThree supplies NumPago and ComboBoxFour supplies
            ' NumCheque, while ComboBoxOne and ComboBoxTwo go to CuentaOrigen and Aprobacion.
            cmd.CommandText = "INSERT INTO cxpPagoProveedor(NumPago,NumCheque,CuentaOrigen,Aprobacion) VALUES(@aa,@i,@ii,@iii)"
            cmd.Parameters.Add("@aa", ComboBoxThree.SelectedValue)
            cmd.Parameters.Add("@i", ComboBoxFour.SelectedValue)
            cmd.Parameters.Add("@ii", ComboBoxOne.SelectedValue)
            cmd.Parameters.Add("@iii", ComboBoxTwo.SelectedValue)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error: " & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub ToggleTypeOfDebtBox(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTwelve.CheckedChanged
        ' Focusing right after enabling lets the user type at once; disabling leaves any text
        ' already entered in place.
        If CheckBoxTwelve.Checked Then
            TypeOfDebtBox.Enabled = True
            TypeOfDebtBox.Focus()
        Else
            TypeOfDebtBox.Enabled = False
        End If
    End Sub

    Private Sub ToggleOriginalCreditorBox(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxThirteen.CheckedChanged
        ' Same enable-and-focus pattern as ToggleTypeOfDebtBox, for the creditor field.
        If CheckBoxThirteen.Checked Then
            OriginalCreditorBox.Enabled = True
            OriginalCreditorBox.Focus()
        Else
            OriginalCreditorBox.Enabled = False
        End If
    End Sub

    Private Sub UncheckFourteenOnTwo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTwo.CheckedChanged
        ' Only the checked case acts, which avoids a loop: checking Fourteen clears Two, and Two's
        ' handler then does nothing.
        If CheckBoxTwo.Checked Then
            CheckBoxFourteen.Checked = False
        End If
    End Sub

    Private Sub ToggleFourteenFields(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFourteen.CheckedChanged
        ' Unchecking Fourteen, whether by the user or by UncheckFourteenOnTwo, runs this handler
        ' again and disables ComboBoxSix and DateTimePickerOne.
        If CheckBoxFourteen.Checked Then
            ComboBoxSix.Enabled = True
            DateTimePickerOne.Enabled = True
            CheckBoxTwo.Checked = False
        Else
            ComboBoxSix.Enabled = False
            DateTimePickerOne.Enabled = False
        End If
    End Sub

End Class
End Namespace
