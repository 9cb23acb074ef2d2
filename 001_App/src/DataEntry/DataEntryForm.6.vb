Imports MySql.Data.MySqlClient

Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the required boxes, inserts one row into FileAll built from the form, then reloads
    ''' the grid and sets StatusMessage.
    ''' </summary>
    Private Sub SaveRecord3()
        Dim class1 As String
        ' Trim makes a whitespace-only box count as blank. The checks stop at the first blank box,
        ' in this fixed order, and move focus to it.
        If GetLimitTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetLimitTextBox.Focus()
            Exit Sub
        End If
        If GetReferenceTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetReferenceTextBox.Focus()
            Exit Sub
        End If
        If GetPriceTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetPriceTextBox.Focus()
            Exit Sub
        End If
        If GetQuantityTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetQuantityTextBox.Focus()
            Exit Sub
        End If
        If GetCommentTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetCommentTextBox.Focus()
            Exit Sub
        End If
        If GetAddressTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetAddressTextBox.Focus()
            Exit Sub
        End If
        If GetEmailTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetEmailTextBox.Focus()
            Exit Sub
        End If
        If GetCodeTextBox2.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetCodeTextBox2.Focus()
            Exit Sub
        End If
        If GetSearchTextBox2.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetSearchTextBox2.Focus()
            Exit Sub
        End If
        If get_NotesTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            get_NotesTextBox.Focus()
            Exit Sub
        End If
        If get_EmailTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            get_EmailTextBox.Focus()
            Exit Sub
        End If
        ' The free-text class is required only when mode B is selected, because only then is it
        ' stored as Class.
        If GetModeRadioB.Checked And GetNameTextBox2.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            GetNameTextBox2.Focus()
            Exit Sub
        End If
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim tm As String
        Dim dm As String
        Dim n As String
        Dim noaccount As String
        Dim noclient As String
        Dim chpwan As String
        Dim addclient As String
        tm = Date.Now.ToShortTimeString
        dm = Date.Now.ToShortDateString
        addclient = "∞"
        ' Client holds two box values joined by "∞". Code that splits on that character needs
        ' neither box to contain it.
        n = get_SearchTextBox.Text & "∞" & get_FilterTextBox.Text
        chpwan = DBNull.Value.ToString
        Dim yr As String = CStr(GetDatePicker.Value.Year)
        Dim mo As String = CStr(GetDatePicker.Value.Month)
        Dim dy As String = CStr(GetDatePicker.Value.Day)
        Dim pat As String = "∞"
        ' Month and day are not zero-padded, so single-digit months and days add one character
        ' each to NoClient.
        noclient = yr & pat & mo & pat & dy
        Dim accntState As String = "∞"
        Dim branch As String = "∞"
        noaccount = "∞"
        ' Only blankness is checked above, so text such as "abc" makes CDbl throw
        ' InvalidCastException. This line sits outside the Try, so that exception reaches the
        ' caller and no row is written. Parsing follows the current culture's decimal separator.
        Dim amount As Double = CDbl(GetQuantityTextBox.Text)
        ' Keeps exactly two decimals and rounds, e.g. 1234.5 becomes "1234.50" and 0.456 becomes
        ' "0.46".
        Dim valamt As String = Format(amount, "#0.00")
        ' The checks run in sequence, so a later checked mode overrides an earlier one. Mode B is
        ' tested last and stores the typed name from GetNameTextBox2.
        If GetModeRadioE.Checked Then
            class1 = "JE"
        End If
        If GetModeRadioD.Checked Then
            class1 = "SI"
        End If
        If GetModeRadioC.Checked Then
            class1 = "SE"
        End If
        If GetModeRadioA.Checked Then
            class1 = "OT"
        End If
        If GetModeRadioB.Checked Then
            class1 = GetNameTextBox2.Text
        End If
        conn.ConnectionString = "Server=" & _
            App.Controls.LoginForm._lastServerBox.Text & _
            ";Database=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";Uid=root;Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        cmd.Connection = conn
        Try
            conn.Open()
            ' Each column in the first list pairs with the placeholder at the same position in
            ' VALUES. A new column needs an entry in both lists plus a matching Parameters.Add.
            cmd.CommandText = "Insert into FileAll" & _
                " (idfileall, " & _
                            "IdDepartment, " & _
                            "NoClient, " & _
                            "DateSys, " & _
                            "Month, " & _
                            "Year, " & _
                            "IdClient, " & _
                            "Client, " & _
                            "Account, " & _
                            "Branch, " & _
                            "Method, " & _
                            "Sender, " & _
                            "Branches, " & _
                            "NoAccount, " & _
                            "Obs, " & _
                            "Coin, " & _
                            "Lote, " & _
                            "Dstate, " & _
                            "City, " & _
                            "Zip, " & _
                            "Phone, " & _
                            "Email, " & _
                            "Fax, " & _
                            "WebSite, " & _
                            "Cellular, " & _
                            "Contact, " & _
                            "ConPhone, " & _
                            "ConEmail, " & _
                            "cAccount, " & _
                            "cAddress, " & _
                            "cState, " & _
                            "PayDay, " & _
                            "PayMonth, " & _
                            "PayYear, " & _
                            "PayDate, " & _
                            "PayBy, " & _
                            "PayMet, " & _
                            "PayObs, " & _
                            "PayStatus, " & _
                            "Amount, " & _
                            "cDistrict, " & _
                            "cCity, " & _
                            "Class, " & _
                            "IdUser, " & _
                            "User, " & _
                            "Notas, " & _
                            "Status, " & _
                            "cZip, " & _
                            "cBank, " & _
                            "Chk, " & _
                            "ChkDate, " & _
                            "cLocation, " & _
                            "ChkObs) VALUES " & _
                            "(@idfileall, " & _
                            "@IdDepartment, " & _
                            "@NoClient, " & _
                            "@DateSys, " & _
                            "@Month, " & _
                            "@Year, " & _
                            "@IdClient, " & _
                            "@Client, " & _
                            "@Account, " & _
                            "@Branch, " & _
                            "@Method, " & _
                            "@Sender, " & _
                            "@Branches, " & _
                            "@NoAccount, " & _
                            "@Obs, " & _
                            "@Coin, " & _
                            "@Lote, " & _
                            "@Dstate, " & _
                            "@City, " & _
                            "@Zip, " & _
                            "@Phone, " & _
                            "@Email, " & _
                            "@Fax, " & _
                            "@WebSite, " & _
                            "@Cellular, " & _
                            "@Contact, " & _
                            "@ConPhone, " & _
                            "@ConEmail, " & _
                            "@cAccount, " & _
                            "@cAddress, " & _
                            "@cState, " & _
                            "@PayDay, " & _
                            "@PayMonth, " & _
                            "@PayYear, " & _
                            "@PayDate, " & _
                            "@PayBy, " & _
                            "@PayMet, " & _
                            "@PayObs, " & _
                            "@PayStatus, " & _
                            "@Amount, " & _
                            "@cDistrict, " & _
                            "@cCity, " & _
                            "@Class, " & _
                            "@IdUser, " & _
                            "@User, " & _
                            "@Notas, " & _
                            "@Status, " & _
                            "@cZip, " & _
                            "@cBank, " & _
                            "@Chk, " & _
                            "@ChkDate, " & _
                            "@cLocation, " & _
                            "@ChkObs)"

            cmd.Prepare()
            Dim referen As String = _
                FilterBox.Text & _
                "∞" & _
                ExcludeBox.Text & _
                "∞" & _
                GetSearchTextBox2.Text

            cmd.Parameters.Add("@idfileall", GetTextBox3.Text)
            cmd.Parameters.Add("@IdDepartment", GetTextBox4.Text)
            cmd.Parameters.Add("@NoClient", noclient)
            cmd.Parameters.Add("@DateSys", GetDatePicker.Text)
            cmd.Parameters.Add("@Month", mo)
            cmd.Parameters.Add("@Year", yr)
            cmd.Parameters.Add("@IdClient", GetCommentTextBox.Text)
            cmd.Parameters.Add("@Client", n)
            cmd.Parameters.Add("@Account", GetTextBox5.Text)
            cmd.Parameters.Add("@Branch", GetTextBox6.Text)
            cmd.Parameters.Add("@Method", GetTextBox9.Text)
            cmd.Parameters.Add("@Sender", GetTextBox12.Text)
            cmd.Parameters.Add("@Branches", branch)
            cmd.Parameters.Add("@NoAccount", noaccount)
            cmd.Parameters.Add("@Obs", GetTextBox13.Text)
            cmd.Parameters.Add("@Coin", GetTextBox14.Text)
            cmd.Parameters.Add("@Lote", GetTextBox15.Text)
            cmd.Parameters.Add("@Dstate", accntState)
            cmd.Parameters.Add("@City", GetAddressTextBox.Text)
            cmd.Parameters.Add("@Zip", GetEmailTextBox.Text)
            cmd.Parameters.Add("@Phone", GetCodeTextBox2.Text)
            cmd.Parameters.Add("@Email", GetSearchTextBox2.Text)
            cmd.Parameters.Add("@Fax", get_NotesTextBox.Text)
            cmd.Parameters.Add("@WebSite", get_ZipTextBox.Text)
            cmd.Parameters.Add("@Cellular", get_AddressTextBox.Text)
            cmd.Parameters.Add("@Contact", get_EmailTextBox.Text)
            cmd.Parameters.Add("@ConPhone", get_NameTextBox.Text)
            cmd.Parameters.Add("@ConEmail", GetSelectionTextBox.Text)
            cmd.Parameters.Add("@cAccount", GetLimitTextBox.Text)
            cmd.Parameters.Add("@cAddress", GetReferenceTextBox.Text)
            cmd.Parameters.Add("@cState", GetPriceTextBox.Text)
            ' All pay and check columns below receive the same chpwan value.
            cmd.Parameters.Add("@PayDay", chpwan)
            cmd.Parameters.Add("@PayMonth", chpwan)
            cmd.Parameters.Add("@PayYear", chpwan)
            cmd.Parameters.Add("@PayDate", chpwan)
            cmd.Parameters.Add("@PayBy", chpwan)
            cmd.Parameters.Add("@PayMet", chpwan)
            cmd.Parameters.Add("@PayObs", chpwan)
            cmd.Parameters.Add("@PayStatus", chpwan)
            cmd.Parameters.Add("@Amount", valamt)
            ' cDistrict and cCity both get the raw quantity text, while Amount gets the formatted
            ' value.
            cmd.Parameters.Add("@cDistrict", GetQuantityTextBox.Text)
            cmd.Parameters.Add("@cCity", GetQuantityTextBox.Text)
            cmd.Parameters.Add("@Class", class1)
            cmd.Parameters.Add("@IdUser", GetTextBox22.Text)
            cmd.Parameters.Add("@User", GetTextBox26.Text)
            cmd.Parameters.Add("@Notas", GetTextBox27.Text)
            cmd.Parameters.Add("@Status", GetTextBox28.Text)
            cmd.Parameters.Add("@cZip", GetTextBox29.Text)
            cmd.Parameters.Add("@cBank", GetTextBox30.Text)
            cmd.Parameters.Add("@Chk", chpwan)
            cmd.Parameters.Add("@ChkDate", chpwan)
            cmd.Parameters.Add("@cLocation", GetLabel31.Text)
            cmd.Parameters.Add("@ChkObs", chpwan)
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error MysqlDatabase " & myerror.Message)
        Finally
            ' Runs whether the insert succeeded or failed, so the connection is never left open.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' Runs after the Try whether or not the insert raised a MySqlException, because the Catch
        ' only shows a message and falls through.
        LoadGrid()
        StatusMessage = "ok"
    End Sub

    ''' <summary>
    ''' Refills the shared DebtTable with the 'New' files joined to the Coins table of the schema
    ''' named in the customer search input.
    ''' </summary>
    Private Sub LoadRecords()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        ' DebtTable is Shared and is not created here, so it must already be assigned. Clearing
        ' first makes Fill replace the previous rows instead of adding to them.
        DebtTable.Clear()
        conn.ConnectionString = "Data Source=" & App.Controls.LoginForm._lastServerBox.Text & ";Database=" & _
                                App.Controls.LoginForm._lastUserBox.Text & ";User Id=root;Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";CHARSET=utf8"
        Dim join As String = ".Coins where FileAll.Coin=Coins.id and FileAll.Status='New' "
        Dim sql As String = "Select FileAll.* from FileAll,"
        ' The schema name comes from the search input and is wrapped in backticks, with inner
        ' backticks doubled so the name cannot end the quoting, e.g. a`b becomes `a``b`.
        Dim schema As String = "`" & Billing.CustomerSearchForm._currentInput.Text.Replace("`", "``") & "`"
        ' Gives "Select FileAll.* from FileAll,`name`.Coins where ...". Only files whose Coin
        ' matches an id in that schema's Coins table and whose Status is 'New' are returned.
        sql = sql & schema & join

        conn.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";Database=" & App.Controls.LoginForm._lastUserBox.Text & ";Uid=root;Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
        Try
            conn.Open()
            ' The inner Try reports failures of the query. The outer Catch reports failures from
            ' Open.
            Try
                cmd.Connection = conn
                cmd.CommandText = sql
                da.SelectCommand = cmd
                da.Fill(DebtTable)
            Catch myerror As MySqlException
                MsgBox("Error MysqlDatabase " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connection => " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Marks the batch given in GetTextBox3 as ready, then clears EnableCheck.
    ''' </summary>
    Private Sub DeleteRecord()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        conn.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";Database=" & App.Controls.LoginForm._lastUserBox.Text & ";Uid=root;Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";CHARSET=utf8"
        cmd.Connection = conn
        ' Rows are not removed. Every FileAll row whose Lote equals the text of GetTextBox3 gets
        ' Status 'Ready', and that is the same box SaveRecord3 stores as idfileall.
        cmd.CommandText = "UPDATE FileAll set FileAll.Status='Ready'  where FileAll.Lote=@lote"
        cmd.Parameters.Add("@lote", GetTextBox3.Text)
        cmd.Parameters.Add("@lot", UnitCombo.SelectedValue)
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error MysqlDatabase " & myerror.Message)
        Finally

            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try

        ' Runs after the Try even when the update raised a MySqlException.
        EnableCheck.Checked = False

    End Sub


End Class
End Namespace
