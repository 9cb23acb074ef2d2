' Recomputes a running balance from two parallel sets of thirteen amount boxes and saves it.
' RecalculateTotals treats the first set as the previously saved amounts and the second as the
' edited ones, and swaps the old sum for the new one in the current balance. SaveButtonClick sends
' the balance and the edited amounts to the updatepayroll stored procedure. It then copies each
' edited box onto its old partner and the balance onto CurrentBalanceBox, so the next
' recalculation starts from what was just saved.
Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

#Region "s pay calcs"
    ''' <summary>
    ''' Each box must hold either its marker string, which counts as zero, or text CDec can parse.
    ''' Empty or other non-numeric text raises an InvalidCastException, which this method does not
    ''' catch.
    ''' </summary>
    Private Sub RecalculateTotals()
        ' oldAmountN and newAmountN are paired by index. Box N of the old set is the one that
        ' SaveButtonClick overwrites from box N of the new set.
        Dim oldAmount1, oldAmount2, oldAmount3, oldAmount4, oldAmount5, oldAmount6, oldAmount7, oldAmount8, oldAmount9, oldAmount10, oldAmount11, oldAmount12, oldAmount13 As Decimal
        Dim newAmount1, newAmount2, newAmount3, newAmount4, newAmount5, newAmount6, newAmount7, newAmount8, newAmount9, newAmount10, newAmount11, newAmount12, newAmount13 As Decimal
        ' The zero marker differs from box to box, and the comparison is case-sensitive. An old
        ' box showing "s" contributes 0, while one showing "S" reaches CDec and fails.
        If MobileTextBox.Text.Trim = "s" Then
            oldAmount1 = 0
        Else
            oldAmount1 = CDec(MobileTextBox.Text)
        End If
        If FaxTextBox.Text.Trim = "Received" Then
            oldAmount2 = 0
        Else
            oldAmount2 = CDec(FaxTextBox.Text)
        End If
        If NotesTextBox.Text.Trim = "Other" Then
            oldAmount3 = 0
        Else
            oldAmount3 = CDec(NotesTextBox.Text)
        End If
        If CompanyTextBox.Text.Trim = "s" Then
            oldAmount4 = 0
        Else
            oldAmount4 = CDec(CompanyTextBox.Text)
        End If
        If StateTextBox.Text.Trim = "Dental Saving" Then
            oldAmount5 = 0
        Else
            oldAmount5 = CDec(StateTextBox.Text)
        End If
        If PhoneTextBox.Text.Trim = "u" Then
            oldAmount6 = 0
        Else
            oldAmount6 = CDec(PhoneTextBox.Text)
        End If
        If CountryTextBox.Text.Trim = "s" Then
            oldAmount7 = 0
        Else
            oldAmount7 = CDec(CountryTextBox.Text)
        End If
        If ZipTextBox.Text.Trim = "s" Then
            oldAmount8 = 0
        Else
            oldAmount8 = CDec(ZipTextBox.Text)
        End If
        If CityTextBox.Text.Trim = "a" Then
            oldAmount9 = 0
        Else
            oldAmount9 = CDec(CityTextBox.Text)
        End If
        If AddressTextBox2.Text.Trim = "Received" Then
            oldAmount10 = 0
        Else
            oldAmount10 = CDec(AddressTextBox2.Text)
        End If
        If EmailTextBox2.Text.Trim = "Other" Then
            oldAmount11 = 0
        Else
            oldAmount11 = CDec(EmailTextBox2.Text)
        End If
        If NameTextBox.Text.Trim = "t" Then
            oldAmount12 = 0
        Else
            oldAmount12 = CDec(NameTextBox.Text)
        End If
        If WebsiteTextBox.Text.Trim = "a" Then
            oldAmount13 = 0
        Else
            oldAmount13 = CDec(WebsiteTextBox.Text)
        End If
        If ReplyTextBox.Text.Trim = "Received" Then
            newAmount1 = 0
        Else
            newAmount1 = CDec(ReplyTextBox.Text)
        End If
        If RegionTextBox.Text.Trim = "Dental Saving" Then
            newAmount2 = 0
        Else
            newAmount2 = CDec(RegionTextBox.Text)
        End If
        If GroupTextBox.Text.Trim = "u" Then
            newAmount3 = 0
        Else
            newAmount3 = CDec(GroupTextBox.Text)
        End If
        If SortTextBox.Text.Trim = "s" Then
            newAmount4 = 0
        Else
            newAmount4 = CDec(SortTextBox.Text)
        End If
        If FilterTextBox.Text.Trim = "s" Then
            newAmount5 = 0
        Else
            newAmount5 = CDec(FilterTextBox.Text)
        End If
        If SearchTextBox.Text.Trim = "a" Then
            newAmount6 = 0
        Else
            newAmount6 = CDec(SearchTextBox.Text)
        End If
        If ConfirmTextBox.Text.Trim = "Received" Then
            newAmount7 = 0
        Else
            newAmount7 = CDec(ConfirmTextBox.Text)
        End If
        If PasswordTextBox.Text.Trim = "Other" Then
            newAmount8 = 0
        Else
            newAmount8 = CDec(PasswordTextBox.Text)
        End If
        If UserTextBox.Text.Trim = "t" Then
            newAmount9 = 0
        Else
            newAmount9 = CDec(UserTextBox.Text)
        End If
        If TagTextBox.Text.Trim = "a" Then
            newAmount10 = 0
        Else
            newAmount10 = CDec(TagTextBox.Text)
        End If
        If CodeTextBox.Text.Trim = "Received" Then
            newAmount11 = 0
        Else
            newAmount11 = CDec(CodeTextBox.Text)
        End If
        If ReferenceTextBox2.Text.Trim = "Dental Saving" Then
            newAmount12 = 0
        Else
            newAmount12 = CDec(ReferenceTextBox2.Text)
        End If
        If AdjustmentsBox.Text.Trim = "u" Then
            newAmount13 = 0
        Else
            newAmount13 = CDec(AdjustmentsBox.Text)
        End If
        ' Thirteen Decimal sums cannot lose cents the way Double addition could.
        Dim oldTotal As Decimal = oldAmount1 + oldAmount2 + oldAmount3 + oldAmount4 + oldAmount5 + oldAmount6 + oldAmount7 + oldAmount8 + oldAmount9 + oldAmount10 + oldAmount11 + oldAmount12 + oldAmount13
        Dim newTotal As Decimal = newAmount1 + newAmount2 + newAmount3 + newAmount4 + newAmount5 + newAmount6 + newAmount7 + newAmount8 + newAmount9 + newAmount10 + newAmount11 + newAmount12 + newAmount13
        Dim currentBalance As Decimal = CDec(CurrentBalanceBox.Text)
        ' The old total is removed before the new one is added. For example, a current balance of
        ' 500, an old total of 120 and a new total of 150 give 500 − 120 + 150 = 530.
        Dim balanceLessOld As Decimal = currentBalance - oldTotal
        Dim newBalance As Decimal = balanceLessOld + newTotal
        NewCurrentBalanceBox.Text = newBalance.ToString
    End Sub
    Private Sub SaveButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButton2.Click
        ' The balance is recalculated only while the result box still shows its marker. Any other
        ' text in it is saved as it stands, even if the amounts have changed since it was last
        ' computed.
        If NewCurrentBalanceBox.Text.Trim = "Received" Then
            RecalculateTotals()
        End If
        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' The server, user and password come from fields of LoginForm, so the login form must have
        ' been filled in before saving.
        conn.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text _
        + ";user id=" + App.Controls.LoginForm._lastUserBox.Text _
        + ";password=" + App.Controls.LoginForm._lastPasswordBox.Text _
        + ";database=Collections"
        cmd.Connection = conn
        ' The parameters are bound by name. All fourteen are sent as the text of their boxes, and
        ' conversion is left to the procedure.
        cmd.CommandText = "call " + "updatepayroll(@date, @earnings, @Salary, @Hourly, @Comission, @Adjustments, @Bonus, @NextPlease, @NavelOrange, @Mandarin, @Tangira, @Tangalo, @Satsuma, @Clementine)"
        cmd.Parameters.Add("@date", TextBox3.Text)
        cmd.Parameters.Add("@earnings", NewCurrentBalanceBox.Text)
        ' Salary comes from RegionTextBox and Hourly from ReplyTextBox, so the pairing does not
        ' follow the order of the new boxes. SortTextBox is used in the total but not passed to
        ' the procedure.
        cmd.Parameters.Add("@Salary", RegionTextBox.Text)
        cmd.Parameters.Add("@Hourly", ReplyTextBox.Text)
        cmd.Parameters.Add("@Comission", GroupTextBox.Text)
        cmd.Parameters.Add("@Adjustments", AdjustmentsBox.Text)
        cmd.Parameters.Add("@Bonus", FilterTextBox.Text)
        cmd.Parameters.Add("@NextPlease", ConfirmTextBox.Text)
        cmd.Parameters.Add("@NavelOrange", PasswordTextBox.Text)
        cmd.Parameters.Add("@Mandarin", UserTextBox.Text)
        cmd.Parameters.Add("@Tangira", TagTextBox.Text)
        cmd.Parameters.Add("@Tangalo", SearchTextBox.Text)
        cmd.Parameters.Add("@Satsuma", CodeTextBox.Text)
        cmd.Parameters.Add("@Clementine", ReferenceTextBox2.Text)
        ' Only MySqlException is caught and reported. Any other exception ends the handler before
        ' the copy-back below runs.
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in updating commissions." + ex.Message)
        Finally
            ' Closing is guarded so that a connection that failed to open is not closed again.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' This copy-back runs whether or not the procedure call succeeded. Each assignment follows
        ' the old/new pairing used in RecalculateTotals.
        MobileTextBox.Text = ReplyTextBox.Text
        FaxTextBox.Text = RegionTextBox.Text
        NotesTextBox.Text = GroupTextBox.Text
        CompanyTextBox.Text = SortTextBox.Text
        StateTextBox.Text = FilterTextBox.Text
        PhoneTextBox.Text = SearchTextBox.Text
        CountryTextBox.Text = ConfirmTextBox.Text
        ZipTextBox.Text = PasswordTextBox.Text
        CityTextBox.Text = UserTextBox.Text
        AddressTextBox2.Text = TagTextBox.Text
        EmailTextBox2.Text = CodeTextBox.Text
        NameTextBox.Text = ReferenceTextBox2.Text
        WebsiteTextBox.Text = AdjustmentsBox.Text
        ' If QueryTextBox holds "a", the label shows a marker instead of the balance. Otherwise
        ' the balance is copied there and rounded for display by Format, for example 530.456 shows
        ' as 530.46.
        If QueryTextBox.Text.Trim = "a" Then
            AmountLabel.Text = "Received"
        Else
            QueryTextBox.Text = NewCurrentBalanceBox.Text
            ' CDbl raises an error here if the balance text is not numeric.
            Dim amount As Double = CDbl(QueryTextBox.Text)
            AmountLabel.Text = Format(amount, "0.00")
        End If
        ' The new balance becomes the base for the next subtraction of old amounts.
        CurrentBalanceBox.Text = NewCurrentBalanceBox.Text
        OptionCheckBox.Checked = False
        ' Label59 stays visible until the first Timer1 tick hides it.
        Label59.Visible = True
        Timer1.Start()
    End Sub

    Private Sub HideProgressOnTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped first, so the label is hidden once per save rather than on every
        ' interval.
        Timer1.Stop()
        Label59.Visible = False
    End Sub

    Private Sub ShowSelectedTab(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        ' The tab is switched only when the button becomes checked. Unchecking it leaves the
        ' current tab selected.
        If RadioButton22.Checked Then
            MainTabs.SelectedTab = ThirdTab
        End If
    End Sub

    Private Sub HideAndReportStatus()
        Me.Hide()
        ' The text is written to EntryTextBox31 on Billing.MainForm, reached through the form's
        ' default instance.
        Billing.MainForm.EntryTextBox31.Text = "Please enter your email"
    End Sub

#End Region


End Class
End Namespace
