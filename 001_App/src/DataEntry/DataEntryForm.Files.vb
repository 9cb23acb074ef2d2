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
        If LimitTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            LimitTextBox.Focus()
            Exit Sub
        End If
        If ReferenceTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ReferenceTextBox.Focus()
            Exit Sub
        End If
        If PriceTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            PriceTextBox.Focus()
            Exit Sub
        End If
        If QuantityTextBox.Text.Trim() = "" Or Not IsNumeric(QuantityTextBox.Text) Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            QuantityTextBox.Focus()
            Exit Sub
        End If
        If CommentTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            CommentTextBox.Focus()
            Exit Sub
        End If
        If AddressTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            AddressTextBox.Focus()
            Exit Sub
        End If
        If EmailTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            EmailTextBox.Focus()
            Exit Sub
        End If
        If CodeTextBox2.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            CodeTextBox2.Focus()
            Exit Sub
        End If
        If SearchTextBox2.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            SearchTextBox2.Focus()
            Exit Sub
        End If
        If NotesTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            NotesTextBox.Focus()
            Exit Sub
        End If
        If EmailTextBox.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            EmailTextBox.Focus()
            Exit Sub
        End If
        ' The free-text class is required only when mode B is selected, because only then is it
        ' stored as Class.
        If ModeRadioB.Checked And NameTextBox2.Text.Trim() = "" Then
            MessageBox.Show("Please complete the required field.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            NameTextBox2.Focus()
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
        n = SearchTextBox.Text & "∞" & FilterTextBox.Text
        chpwan = DBNull.Value.ToString
        Dim yr As String = CStr(DatePicker.Value.Year)
        Dim mo As String = CStr(DatePicker.Value.Month)
        Dim dy As String = CStr(DatePicker.Value.Day)
        Dim pat As String = "∞"
        ' Month and day are not zero-padded, so single-digit months and days add one character
        ' each to NoClient.
        noclient = yr & pat & mo & pat & dy
        Dim accntState As String = "∞"
        Dim branch As String = "∞"
        noaccount = "∞"
        ' The quantity check above has already refused text that is not a number, so CDbl does
        ' not throw here. Parsing follows the current culture's decimal separator.
        Dim amount As Double = CDbl(QuantityTextBox.Text)
        ' Keeps exactly two decimals and rounds, e.g. 1234.5 becomes "1234.50" and 0.456 becomes
        ' "0.46".
        Dim valamt As String = Format(amount, "#0.00")
        ' The checks run in sequence, so a later checked mode overrides an earlier one. Mode B is
        ' tested last and stores the typed name from NameTextBox2.
        If ModeRadioE.Checked Then
            class1 = "JE"
        End If
        If ModeRadioD.Checked Then
            class1 = "SI"
        End If
        If ModeRadioC.Checked Then
            class1 = "SE"
        End If
        If ModeRadioA.Checked Then
            class1 = "OT"
        End If
        If ModeRadioB.Checked Then
            class1 = NameTextBox2.Text
        End If
        conn.ConnectionString = "Server=" & _
            App.Controls.LoginForm._lastServerBox.Text & _
            ";Database=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";Uid=" & App.Controls.LoginForm._lastUserBox.Text & ";Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"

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
                SearchTextBox2.Text

            cmd.Parameters.Add("@idfileall", TextBox3.Text)
            cmd.Parameters.Add("@IdDepartment", TextBox4.Text)
            cmd.Parameters.Add("@NoClient", noclient)
            cmd.Parameters.Add("@DateSys", DatePicker.Text)
            cmd.Parameters.Add("@Month", mo)
            cmd.Parameters.Add("@Year", yr)
            cmd.Parameters.Add("@IdClient", CommentTextBox.Text)
            cmd.Parameters.Add("@Client", n)
            cmd.Parameters.Add("@Account", TextBox5.Text)
            cmd.Parameters.Add("@Branch", TextBox6.Text)
            cmd.Parameters.Add("@Method", TextBox9.Text)
            cmd.Parameters.Add("@Sender", TextBox12.Text)
            cmd.Parameters.Add("@Branches", branch)
            cmd.Parameters.Add("@NoAccount", noaccount)
            cmd.Parameters.Add("@Obs", TextBox13.Text)
            cmd.Parameters.Add("@Coin", TextBox14.Text)
            cmd.Parameters.Add("@Lote", TextBox15.Text)
            cmd.Parameters.Add("@Dstate", accntState)
            cmd.Parameters.Add("@City", AddressTextBox.Text)
            cmd.Parameters.Add("@Zip", EmailTextBox.Text)
            cmd.Parameters.Add("@Phone", CodeTextBox2.Text)
            cmd.Parameters.Add("@Email", SearchTextBox2.Text)
            cmd.Parameters.Add("@Fax", NotesTextBox.Text)
            cmd.Parameters.Add("@WebSite", ZipTextBox.Text)
            cmd.Parameters.Add("@Cellular", AddressTextBox.Text)
            cmd.Parameters.Add("@Contact", EmailTextBox.Text)
            cmd.Parameters.Add("@ConPhone", NameTextBox.Text)
            cmd.Parameters.Add("@ConEmail", SelectionTextBox.Text)
            cmd.Parameters.Add("@cAccount", LimitTextBox.Text)
            cmd.Parameters.Add("@cAddress", ReferenceTextBox.Text)
            cmd.Parameters.Add("@cState", PriceTextBox.Text)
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
            cmd.Parameters.Add("@cDistrict", QuantityTextBox.Text)
            cmd.Parameters.Add("@cCity", QuantityTextBox.Text)
            cmd.Parameters.Add("@Class", class1)
            cmd.Parameters.Add("@IdUser", TextBox22.Text)
            cmd.Parameters.Add("@User", TextBox26.Text)
            cmd.Parameters.Add("@Notas", TextBox27.Text)
            cmd.Parameters.Add("@Status", TextBox28.Text)
            cmd.Parameters.Add("@cZip", TextBox29.Text)
            cmd.Parameters.Add("@cBank", TextBox30.Text)
            cmd.Parameters.Add("@Chk", chpwan)
            cmd.Parameters.Add("@ChkDate", chpwan)
            cmd.Parameters.Add("@cLocation", Label31.Text)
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
                                App.Controls.LoginForm._lastUserBox.Text & ";User Id=" & App.Controls.LoginForm._lastUserBox.Text & ";Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";CHARSET=utf8"
        Dim join As String = ".Coins where FileAll.Coin=Coins.id and FileAll.Status='New' "
        Dim sql As String = "Select FileAll.* from FileAll,"
        ' The schema name comes from the search input and is wrapped in backticks, with inner
        ' backticks doubled so the name cannot end the quoting, e.g. a`b becomes `a``b`.
        Dim schema As String = "`" & Billing.CustomerSearchForm._currentInput.Text.Replace("`", "``") & "`"
        ' Gives "Select FileAll.* from FileAll,`name`.Coins where ...". Only files whose Coin
        ' matches an id in that schema's Coins table and whose Status is 'New' are returned.
        sql = sql & schema & join

        conn.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";Database=" & App.Controls.LoginForm._lastUserBox.Text & ";Uid=" & App.Controls.LoginForm._lastUserBox.Text & ";Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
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
    ''' Marks the batch given in TextBox3 as ready, then clears EnableCheck.
    ''' </summary>
    Private Sub DeleteRecord()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        conn.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";Database=" & App.Controls.LoginForm._lastUserBox.Text & ";Uid=" & App.Controls.LoginForm._lastUserBox.Text & ";Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";CHARSET=utf8"
        cmd.Connection = conn
        ' Rows are not removed. Every FileAll row whose Lote equals the text of TextBox3 gets
        ' Status 'Ready', and that is the same box SaveRecord3 stores as idfileall.
        cmd.CommandText = "UPDATE FileAll set FileAll.Status='Ready'  where FileAll.Lote=@lote"
        cmd.Parameters.Add("@lote", TextBox3.Text)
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
