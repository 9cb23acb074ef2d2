Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

#Region "s pay calcs"
    ''' <summary>
    ''' Swaps old pay components for new ones in the balance: new = current - sum(old) + sum(new).
    ''' For example, a balance of 1000 with old parts summing to 300 and new parts to 450 gives
    ''' 1150.
    ''' </summary>
    Private Sub RecalculateTotals()
        Dim oldAmount1, oldAmount2, oldAmount3, oldAmount4, oldAmount5, oldAmount6, oldAmount7, oldAmount8, oldAmount9, oldAmount10, oldAmount11, oldAmount12, oldAmount13 As Decimal
        Dim newAmount1, newAmount2, newAmount3, newAmount4, newAmount5, newAmount6, newAmount7, newAmount8, newAmount9, newAmount10, newAmount11, newAmount12, newAmount13 As Decimal
        ' Only the exact marker text, after trimming, reads as zero. Any other text must parse as
        ' a Decimal or CDec throws, and nothing here catches it.
        If GetMobileTextBox.Text.Trim = "s" Then
            oldAmount1 = 0
        Else
            oldAmount1 = CDec(GetMobileTextBox.Text)
        End If
        If GetFaxTextBox.Text.Trim = "Received" Then
            oldAmount2 = 0
        Else
            oldAmount2 = CDec(GetFaxTextBox.Text)
        End If
        If GetNotesTextBox.Text.Trim = "Other" Then
            oldAmount3 = 0
        Else
            oldAmount3 = CDec(GetNotesTextBox.Text)
        End If
        If GetCompanyTextBox.Text.Trim = "s" Then
            oldAmount4 = 0
        Else
            oldAmount4 = CDec(GetCompanyTextBox.Text)
        End If
        If GetStateTextBox.Text.Trim = "Dental Saving" Then
            oldAmount5 = 0
        Else
            oldAmount5 = CDec(GetStateTextBox.Text)
        End If
        If GetPhoneTextBox.Text.Trim = "u" Then
            oldAmount6 = 0
        Else
            oldAmount6 = CDec(GetPhoneTextBox.Text)
        End If
        If GetCountryTextBox.Text.Trim = "s" Then
            oldAmount7 = 0
        Else
            oldAmount7 = CDec(GetCountryTextBox.Text)
        End If
        If GetZipTextBox.Text.Trim = "s" Then
            oldAmount8 = 0
        Else
            oldAmount8 = CDec(GetZipTextBox.Text)
        End If
        If GetCityTextBox.Text.Trim = "a" Then
            oldAmount9 = 0
        Else
            oldAmount9 = CDec(GetCityTextBox.Text)
        End If
        If GetAddressTextBox2.Text.Trim = "Received" Then
            oldAmount10 = 0
        Else
            oldAmount10 = CDec(GetAddressTextBox2.Text)
        End If
        If GetEmailTextBox2.Text.Trim = "Other" Then
            oldAmount11 = 0
        Else
            oldAmount11 = CDec(GetEmailTextBox2.Text)
        End If
        If GetNameTextBox.Text.Trim = "t" Then
            oldAmount12 = 0
        Else
            oldAmount12 = CDec(GetNameTextBox.Text)
        End If
        If GetWebsiteTextBox.Text.Trim = "a" Then
            oldAmount13 = 0
        Else
            oldAmount13 = CDec(GetWebsiteTextBox.Text)
        End If
        If GetReplyTextBox.Text.Trim = "Received" Then
            newAmount1 = 0
        Else
            newAmount1 = CDec(GetReplyTextBox.Text)
        End If
        If GetRegionTextBox.Text.Trim = "Dental Saving" Then
            newAmount2 = 0
        Else
            newAmount2 = CDec(GetRegionTextBox.Text)
        End If
        If GetGroupTextBox.Text.Trim = "u" Then
            newAmount3 = 0
        Else
            newAmount3 = CDec(GetGroupTextBox.Text)
        End If
        If GetSortTextBox.Text.Trim = "s" Then
            newAmount4 = 0
        Else
            newAmount4 = CDec(GetSortTextBox.Text)
        End If
        If GetFilterTextBox.Text.Trim = "s" Then
            newAmount5 = 0
        Else
            newAmount5 = CDec(GetFilterTextBox.Text)
        End If
        If GetSearchTextBox.Text.Trim = "a" Then
            newAmount6 = 0
        Else
            newAmount6 = CDec(GetSearchTextBox.Text)
        End If
        If GetConfirmTextBox.Text.Trim = "Received" Then
            newAmount7 = 0
        Else
            newAmount7 = CDec(GetConfirmTextBox.Text)
        End If
        If GetPasswordTextBox.Text.Trim = "Other" Then
            newAmount8 = 0
        Else
            newAmount8 = CDec(GetPasswordTextBox.Text)
        End If
        If GetUserTextBox.Text.Trim = "t" Then
            newAmount9 = 0
        Else
            newAmount9 = CDec(GetUserTextBox.Text)
        End If
        If GetTagTextBox.Text.Trim = "a" Then
            newAmount10 = 0
        Else
            newAmount10 = CDec(GetTagTextBox.Text)
        End If
        If GetCodeTextBox.Text.Trim = "Received" Then
            newAmount11 = 0
        Else
            newAmount11 = CDec(GetCodeTextBox.Text)
        End If
        If GetReferenceTextBox2.Text.Trim = "Dental Saving" Then
            newAmount12 = 0
        Else
            newAmount12 = CDec(GetReferenceTextBox2.Text)
        End If
        If GetAdjustmentsBox.Text.Trim = "u" Then
            newAmount13 = 0
        Else
            newAmount13 = CDec(GetAdjustmentsBox.Text)
        End If
        ' Every term takes part in the total, so the pairing of old and new boxes affects only
        ' which value is carried forward on save, not this balance.
        Dim oldTotal As Decimal = oldAmount1 + oldAmount2 + oldAmount3 + oldAmount4 + oldAmount5 + oldAmount6 + oldAmount7 + oldAmount8 + oldAmount9 + oldAmount10 + oldAmount11 + oldAmount12 + oldAmount13
        Dim newTotal As Decimal = newAmount1 + newAmount2 + newAmount3 + newAmount4 + newAmount5 + newAmount6 + newAmount7 + newAmount8 + newAmount9 + newAmount10 + newAmount11 + newAmount12 + newAmount13
        Dim currentBalance As Decimal = CDec(GetCurrentBalanceBox.Text)
        Dim balanceLessOld As Decimal = currentBalance - oldTotal
        Dim newBalance As Decimal = balanceLessOld + newTotal
        GetNewCurrentBalanceBox.Text = newBalance.ToString
    End Sub
    Private Sub SaveButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Recalculation runs only while the new balance box holds the marker. Otherwise its
        ' current text is saved as it stands.
        If GetNewCurrentBalanceBox.Text.Trim = "Received" Then
            RecalculateTotals()
        End If
        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        conn.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text _
        + ";user id=" + App.Controls.LoginForm._lastUserBox.Text _
        + ";password=" + App.Controls.LoginForm._lastPasswordBox.Text _
        + ";database=Collections"
        cmd.Connection = conn
        cmd.CommandText = "call " + "updatepayroll"
        ' All values are sent as text taken straight from the boxes.
        cmd.Parameters.Add("@date", GetTextBox3.Text)
        cmd.Parameters.Add("@earnings", GetNewCurrentBalanceBox.Text)
        cmd.Parameters.Add("@Salary", GetRegionTextBox.Text)
        cmd.Parameters.Add("@Hourly", GetReplyTextBox.Text)
        cmd.Parameters.Add("@Comission", GetGroupTextBox.Text)
        cmd.Parameters.Add("@Adjustments", GetSortTextBox.Text)
        cmd.Parameters.Add("@Bonus", GetFilterTextBox.Text)
        cmd.Parameters.Add("@NextPlease", GetConfirmTextBox.Text)
        cmd.Parameters.Add("@NavelOrange", GetPasswordTextBox.Text)
        cmd.Parameters.Add("@Mandarin", GetUserTextBox.Text)
        cmd.Parameters.Add("@Tangira", GetTagTextBox.Text)
        cmd.Parameters.Add("@Tangalo", GetSearchTextBox.Text)
        cmd.Parameters.Add("@Satsuma", GetCodeTextBox.Text)
        cmd.Parameters.Add("@Clementine", GetReferenceTextBox2.Text)
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error in updating commissions." + ex.Message)
        Finally
            ' Open may have failed, so the connection is closed only if it actually opened.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' This carry-forward runs even when the save failed, because the catch only reports the
        ' error. Each old box takes the value of its paired new box, so the next recalculation
        ' subtracts exactly what is being added now.
        GetMobileTextBox.Text = GetReplyTextBox.Text
        GetFaxTextBox.Text = GetRegionTextBox.Text
        GetNotesTextBox.Text = GetGroupTextBox.Text
        GetCompanyTextBox.Text = GetSortTextBox.Text
        GetStateTextBox.Text = GetFilterTextBox.Text
        GetPhoneTextBox.Text = GetSearchTextBox.Text
        GetCountryTextBox.Text = GetConfirmTextBox.Text
        GetZipTextBox.Text = GetPasswordTextBox.Text
        GetCityTextBox.Text = GetUserTextBox.Text
        GetAddressTextBox2.Text = GetTagTextBox.Text
        GetEmailTextBox2.Text = GetCodeTextBox.Text
        GetNameTextBox.Text = GetReferenceTextBox2.Text
        GetWebsiteTextBox.Text = GetAdjustmentsBox.Text
        ' While the query box holds the marker, it is left as is and the label shows text instead
        ' of a number. Otherwise the label shows the balance to two places, so 1150.5 becomes
        ' "1150.50".
        If get_QueryTextBox.Text.Trim = "a" Then
            get_AmountLabel.Text = "Received"
        Else
            get_QueryTextBox.Text = GetNewCurrentBalanceBox.Text
            Dim amount As Double = CDbl(get_QueryTextBox.Text)
            get_AmountLabel.Text = Format(amount, "0.00")
        End If
        ' The new balance becomes the current one, matching the old boxes just overwritten, so the
        ' next recalculation starts from it.
        GetCurrentBalanceBox.Text = GetNewCurrentBalanceBox.Text
        GetOptionCheckBox.Checked = False
        ' The label stays visible until the first timer tick.
        GetLabel59.Visible = True
        GetTimer1.Start()
    End Sub

    Private Sub HideProgressOnTick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Stopping here makes the timer fire once per save.
        GetTimer1.Stop()
        GetLabel59.Visible = False
    End Sub

    Private Sub ShowSelectedTab(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only checking the button switches tabs. Unchecking it leaves the selection where it is.
        If GetRadioButton22.Checked Then
            MainTabs.SelectedTab = ThirdTab
        End If
    End Sub

    Private Sub HideAndReportStatus()
        ' Hiding rather than closing keeps this form instance and its field values.
        Me.Hide()
        Billing.MainForm.EntryTextBox31.Text = "Please enter your email"
    End Sub

#End Region


End Class
End Namespace
