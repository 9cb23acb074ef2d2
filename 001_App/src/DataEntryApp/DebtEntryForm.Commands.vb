' Each method here inserts one row into a MySQL table, taking its values from this form's combo
' boxes, text boxes and date pickers. All of them follow one pattern: build a connection string
' from LoginForm's server, user and password boxes plus a fixed database name, open a new
' connection, bind values by name to ?-prefixed placeholders, call ExecuteNonQuery, and close the
' connection in Finally. The methods share no state except the controls they read, so they can run
' in any order. None returns a result. A MySqlException is shown in a message box and not
' rethrown, so the caller cannot tell whether the row was written, while any other exception type
' leaves the method.
Namespace DataEntryApp
Partial Public NotInheritable Class DebtEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one row into company_screenauth in altaria_SubscriptionMF from the selected values
    ''' of ComboBoxThree, ComboBoxFour and ComboBoxOne. Each call opens and closes its own
    ''' connection.
    ''' </summary>
    Private Sub RunSelectionsCommand()
        ' A new connection object is created on every call, so two calls never share a connection
        ' and no transaction spans more than one insert.
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' The server, user and password come from LoginForm's boxes at the moment of the call, so
        ' whatever text they hold then is used. Only the database name is fixed in this method.
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=altaria_SubscriptionMF"
        command.Connection = connection
        Try
            ' Open is inside the Try, so a connection failure that raises MySqlException reaches
            ' the message box below instead of leaving the method.
            connection.Open()
            ' Placeholders are matched to parameters by name, not by position. Here ?p1
            ' (ComboBoxThree) goes to Company_Code, ?p (ComboBoxFour) goes to Screen_Code, and ?p2
            ' (ComboBoxOne) goes to UserInit.
            command.CommandText = "insert into company_screenauth (Company_Code ,Screen_Code ,UserInit) values (?p1,?p,?p2)"
            command.Parameters.Add("?p1", ComboBoxThree.SelectedValue)
            command.Parameters.Add("?p", ComboBoxFour.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?UserInit", ComboBoxTwo.SelectedValue)
            ' The affected-row count that ExecuteNonQuery returns is discarded. A rejected insert,
            ' such as a duplicate key, arrives as a MySqlException, and no row is added.
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' The exception ends here and the method returns normally, so the caller goes on as if
            ' the insert succeeded. The text before the bar is the only clue to which method
            ' failed.
            MsgBox("Error in Insert CorpScreenAuth details | " & ex.Message)
        Finally
            ' Finally runs after success, after a caught MySqlException, and before any other
            ' exception leaves the method. If Open itself failed, the state is still Closed and
            ' Close is skipped.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Inserts one row into org_user_screenauth in orgadminMF, filling eight columns from two combo
    ''' boxes, five payee text boxes and a NULL.
    ''' </summary>
    Private Sub RunFullDetailsCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' This method writes to orgadminMF, while RunSelectionsCommand writes to the other
        ' database. Both use the same LoginForm server and credentials.
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=orgadminMF"
        command.Connection = connection
        Try
            connection.Open()
            ' Columns follow the placeholders in order: Company_Code from ComboBoxOne, User_Login
            ' from ComboBoxTwo, Org_Code from the name box, Screen_Code from the address box,
            ' UserInit from the city box, ApprovalStatus from the state box, and ApprovalDate from
            ' the zip box.
            command.CommandText = "insert into org_user_screenauth (Company_Code ,User_Login, Org_Code ,Screen_Code ,UserInit ,ApprovalStatus ,ApprovalDate ,ApproverUserInit) values (?p1 ,?p2 ,?p3,?p4,?p5,?p6,?p7,?p8)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            ' Text box values are bound as strings, so an empty box inserts an empty string rather
            ' than NULL. Any conversion to the column's type is left to the server.
            command.Parameters.Add("?p3", MakePayableToNameBox.Text)
            command.Parameters.Add("?p4", MakePayableToAddressBox.Text)
            command.Parameters.Add("?p5", MakePayableToCityBox.Text)
            command.Parameters.Add("?p6", MakePayableToStateBox.Text)
            command.Parameters.Add("?p7", MakePayableToZipBox.Text)
            ' DBNull.Value makes ApproverUserInit NULL in the new row.
            command.Parameters.Add("?p8", DBNull.Value)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert CorpScreenAuth details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Inserts one row into systemaudit in orgadminMF, with Company_Code and UserInit from the
    ''' first two combo boxes and EventCode from OriginalCreditorBox.
    ''' </summary>
    Private Sub RunRecordWithTextCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=orgadminMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into systemaudit (Company_Code ,UserInit ,EventCode) values (?p1,?p2,?p3)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            ' The EventCode value is the box's raw text. For example, typing "A1" stores "A1", and
            ' an empty box stores an empty string.
            command.Parameters.Add("?p3", Me.OriginalCreditorBox.Text)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert SystemAudit details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Inserts one row into bankacct in orgadminMF. Company_Code comes from ComboBoxOne, Org_Code
    ''' from ComboBoxTwo, and UserInit from TypeOfDebtBox.
    ''' </summary>
    Private Sub RunRecordWithReferenceCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=orgadminMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into bankacct (Company_Code, Org_Code,UserInit ) values (?p1,?p2,?p3)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            ' UserInit receives the typed text of TypeOfDebtBox, not a combo box selection, so
            ' nothing on the form limits it to listed values.
            command.Parameters.Add("?p3", Me.TypeOfDebtBox.Text)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert CorpScreenAuth details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Writes one row into companycard in altaria_SubscriptionMF from the client and account
    ''' selections.
    ''' </summary>
    Private Sub RunRecordWithNoteCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=altaria_SubscriptionMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into companycard (Company_Code  ,UserInit) values (?p1,?p2)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            command.Parameters.Add("?p3", ContingencyAmountBox.Text)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert CompanyCard details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Inserts one row into bankduct in orgadminMF, with Company_Code from ComboBoxOne and UserInit
    ''' from ComboBoxTwo.
    ''' </summary>
    Private Sub RunRecordWithCodeCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=orgadminMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into bankduct (Company_Code ,UserInit )values(?p1,?p2)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            command.Parameters.Add("?p3", Me.OriginalCreditorBox.Text)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert BankDuct details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Inserts one row into roleauth in orgadminMF. Company_Code comes from ComboBoxOne, Role_Code
    ''' from ComboBoxTwo, and UserInit from TypeOfDebtBox.
    ''' </summary>
    Private Sub RunRecordWithLabelCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=orgadminMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into roleauth(Company_Code ,Role_Code ,UserInit) values (?p1,?p2,?p3)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            ' This is the same TypeOfDebtBox text that RunRecordWithReferenceCommand writes as
            ' UserInit in bankacct, so both rows get the same value if both methods run without
            ' the box changing.
            command.Parameters.Add("?p3", Me.TypeOfDebtBox.Text)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert OrgUserRoleAuth details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Writes one row into subscr_password in altaria_SubscriptionMF. The only placeholder in the
    ''' SQL is ?p3, which is bound to the salesman percentage text.
    ''' </summary>
    Private Sub RunRecordWithStatusCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=altaria_SubscriptionMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into subscr_password(UserInit) values (?p3)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            ' The percentage box text is bound as a string with no numeric check here. Whatever
            ' was typed, including an empty string, is what the insert sends.
            command.Parameters.Add("?p3", SalesmanPercentageBox.Text)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert CompanySPassword details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Writes one row into subscr_user in altaria_SubscriptionMF from the client and account
    ''' selections.
    ''' </summary>
    Private Sub RunRecordWithScheduleCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=altaria_SubscriptionMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into subscr_user (Company_Code ,UserInit) values (?p1,?p2)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            command.Parameters.Add("?p3", ComboBoxFive.SelectedValue)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert CorpScreenAuth details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Inserts one row into org_user_roleauth in orgadminMF, although the name says update. It has
    ''' the same eight-value shape as RunFullDetailsCommand, with Role_Code in place of Screen_Code.
    ''' </summary>
    Private Sub RunUpdateFullDetailsCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=orgadminMF"
        command.Connection = connection
        Try
            connection.Open()
            ' Placeholders here are named ?c1 to ?c8, so the names added below must match these
            ' exactly. Renaming one side only would leave that placeholder without a value.
            command.CommandText = "insert into org_user_roleauth (Company_Code ,User_Login, Org_Code ,Role_Code ,UserInit ,ApprovalStatus ,ApprovalDate ,ApproverUserInit) values (?c1 ,?c2 ,?c3,?c4,?c5,?c6,?c7,?c8)"
            command.Parameters.Add("?c1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?c2", ComboBoxTwo.SelectedValue)
            command.Parameters.Add("?c3", MakePayableToNameBox.Text)
            command.Parameters.Add("?c4", MakePayableToAddressBox.Text)
            command.Parameters.Add("?c5", MakePayableToCityBox.Text)
            command.Parameters.Add("?c6", MakePayableToStateBox.Text)
            command.Parameters.Add("?c7", MakePayableToZipBox.Text)
            ' As in RunFullDetailsCommand, ApproverUserInit is written as NULL. The five text
            ' boxes fill Org_Code, Role_Code, UserInit, ApprovalStatus and ApprovalDate, in that
            ' order.
            command.Parameters.Add("?c8", DBNull.Value)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert OrgUserRoleAuth details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Inserts into billdistrib in altaria_SubscriptionMF, although the name says update.
    ''' </summary>
    Private Sub RunUpdateWithNameCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=altaria_SubscriptionMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into billdistrib (Company_Code ,UserInit) values (?p1,?p2)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            ' DateTimePicker.Text is the date as the picker displays it in its current format and
            ' culture, not a DateTime value. Its form follows the picker's Format setting.
            command.Parameters.Add("?p3", SoldDatePicker.Text)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert BillDistrib details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Inserts one row into companycardno in orgadminMF, with Company_Code from ComboBoxOne and
    ''' UserInit from ComboBoxTwo.
    ''' </summary>
    Private Sub RunUpdateWithCodeCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=orgadminMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into companycardno (Company_Code, UserInit)values (?p1,?p2)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            command.Parameters.Add("?p3", DatePlacedPicker.Text)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in Insert OrgUserRoleAuth details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Inserts one row into automequest in orgadminMF, with Company_Code from ComboBoxOne and
    ''' UserInit from ComboBoxTwo.
    ''' </summary>
    Private Sub RunUpdateWithDescriptionCommand()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
         "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=orgadminMF"
        command.Connection = connection
        Try
            connection.Open()
            command.CommandText = "insert into automequest (Company_Code,UserInit )values (?p1,?p2)"
            command.Parameters.Add("?p1", ComboBoxOne.SelectedValue)
            command.Parameters.Add("?p2", ComboBoxTwo.SelectedValue)
            command.Parameters.Add("?p3", DateChargedOffPicker.Text)
            command.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' The error is shown and then dropped, so a failed insert here, like in the other
            ' methods, does not stop whatever runs after this call.
            MsgBox("Error in Insert SystemAudit details | " & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try


    End Sub

End Class
End Namespace
