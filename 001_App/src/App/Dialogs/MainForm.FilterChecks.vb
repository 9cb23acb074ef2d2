Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits Form

#Region "toggle CheckBox on-Off with RadioButtons"

    Private Sub OnSourceCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllRadio.CheckedChanged
        If ShowAllRadio.Checked = True Then
            SortCombo.Enabled = True
            ChkAllSite.Enabled = False
            CmbSiteOpt.Enabled = False
        Else
            SortCombo.Enabled = False
            ChkAllSite.Enabled = True
        End If
    End Sub
    Private Sub OnFilterCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowActiveRadio.CheckedChanged
        If ShowActiveRadio.Checked = True Then
            SearchBox.Enabled = True
            NotesBox.Enabled = True
        Else
            SearchBox.Enabled = False
            NotesBox.Enabled = False
        End If
    End Sub
    Private Sub OnHighlightCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkAllSite.CheckedChanged
        If ChkAllSite.Checked = True Then
            CmbSiteOpt.Enabled = True
        Else
            CmbSiteOpt.Enabled = False
        End If
        If ChkAllSite.Checked = True Then
            ChkAllSite.BackColor = Color.Yellow
        Else
            ChkAllSite.BackColor = Color.Transparent
        End If
    End Sub
#End Region

#Region "Textbox Input Value Control"

    Private Sub OnAmountKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPaysValue2.KeyPress
        If Not ((e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c) Then
            e.Handled = True
            MessageBox.Show("Melvazo - Enter numerics for Loan ID, Not Proceeding...", "Invalid Input Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else : e.Handled = False
        End If
    End Sub

    Private Sub OnQuantityKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDailyYear.KeyPress
        If Not ((e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c) Then
            e.Handled = True
            MessageBox.Show("Melvazo - Enter numerics for the Year, Not Proceeding...", "Invalid Input Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else : e.Handled = False
        End If
    End Sub

    Private Sub OnCodeKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CodeBox.KeyPress
        If Not ((e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c) Then
            e.Handled = True
            MessageBox.Show("Melvazo - Enter numerics for the Due Day!, Not Proceeding...", "Invalid Input Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else : e.Handled = False
        End If
    End Sub
    Private Sub OnPriceKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not ((e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c) Then
            e.Handled = True
            MessageBox.Show("Melvazo - Enter numerics for the Due Day!, Not Proceeding...", "Invalid Input Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else : e.Handled = False
        End If
    End Sub

#End Region
#Region "toggle Radio Buttons on-Off"

    Private Sub OnExtraCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailRadio.CheckedChanged
        If DetailRadio.Checked = True Then
            GroupCombo.Enabled = True
        Else : GroupCombo.Enabled = False
        End If
    End Sub
    Private Sub OnRangeCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryRadio.CheckedChanged
        If SummaryRadio.Checked = True Then
            pnTotalPays.Enabled = True
            pnPaidAmt.Enabled = True
        Else
            pnTotalPays.Enabled = False
            pnPaidAmt.Enabled = False
        End If
    End Sub
    Private Sub OnGroupCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDateRng1.CheckedChanged
        If chkDateRng1.Checked = True Then
            cmbPaysRng2.Enabled = True
            txtPaysValue2.Enabled = True
        Else
            cmbPaysRng2.Enabled = False
            txtPaysValue2.Enabled = False
        End If
    End Sub
    Private Sub OnRowColorCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoanType.CheckedChanged
        If chkLoanType.Checked = True Then
            lblLoanType.BackColor = Color.LightSteelBlue
        Else : lblLoanType.BackColor = Color.Transparent
        End If
    End Sub

#End Region
#Region "Display SELECTED Datasets"

    Private Sub OnSearchClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        If ExactMatchRadio.Checked And rdbseserAll.Checked Then
            LoadQueryThree()
        ElseIf PrefixMatchRadio.Checked And rdbseserAll.Checked Then
            LoadQueryTwo()
        ElseIf ExactMatchRadio.Checked And chkSeserav.Checked And ShowAllRadio.Checked Then
            LoadQueryOne()
        ElseIf PrefixMatchRadio.Checked And chkSeserav.Checked And ShowAllRadio.Checked Then
            LoadAuditReport()

        ElseIf chkSeserav.Checked And ShowActiveRadio.Checked AndAlso SearchBox.Text = "*" Then
            MessageBox.Show("Melvazo - Please fix the GREATER THAN value, Not Proceeding...", "Paysheet System: Invalid Input Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
            SearchBox.Focus()
            Exit Sub
        ElseIf chkSeserav.Checked And ShowActiveRadio.Checked AndAlso NotesBox.Text = "*" Then
            MessageBox.Show("Melvazo - Please fix the GREATER THAN value, Not Proceeding...", "Paysheet System: Invalid Input Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
            NotesBox.Focus()
            Exit Sub
        ElseIf ExactMatchRadio.Checked And chkSeserav.Checked And ShowActiveRadio.Checked Then
            LoadSupplierReport()
        ElseIf PrefixMatchRadio.Checked And chkSeserav.Checked And ShowActiveRadio.Checked Then
            LoadStaffReport()

        ElseIf ExactMatchRadio.Checked And chkSeserav.Checked And DetailRadio.Checked Then
            LoadPaymentReport()
        ElseIf PrefixMatchRadio.Checked And chkSeserav.Checked And DetailRadio.Checked Then
            LoadShipmentReport()

        ElseIf ExactMatchRadio.Checked And chkSeserav.Checked And SummaryRadio.Checked Then
            LoadOrderReport()
        ElseIf PrefixMatchRadio.Checked And chkSeserav.Checked And SummaryRadio.Checked Then
            LoadCustomerReport()

        ElseIf chkSeserav.Checked And chkDateRng1.Checked AndAlso cmbPaysRng2.Text = "*" Then
            MessageBox.Show("Melvazo - Please fix the GREATER THAN value, Not Proceeding...", "Paysheet System: Invalid Input Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cmbPaysRng2.Focus()
            Exit Sub
        ElseIf chkSeserav.Checked And chkDateRng1.Checked AndAlso txtPaysValue2.Text = "*" Then
            MessageBox.Show("Melvazo - Please fix the GREATER THAN value, Not Proceeding...", "Paysheet System: Invalid Input Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPaysValue2.Focus()
            Exit Sub
        ElseIf ExactMatchRadio.Checked And chkSeserav.Checked And chkDateRng1.Checked Then
            LoadInventoryReport()
        ElseIf PrefixMatchRadio.Checked And chkSeserav.Checked And chkDateRng1.Checked Then
            LoadSalesReport()

        ElseIf ExactMatchRadio.Checked And chkSeserav.Checked And chkLoanType.Checked Then
            LoadGridDataByCategory()
        ElseIf PrefixMatchRadio.Checked And chkSeserav.Checked And chkLoanType.Checked Then
            LoadGridDataByFilter()
        End If
    End Sub

#Region "Datatable for the DATA GRID"

    Private Sub LoadGridDataByFilter()
        Dim dt As String
        Dim DbTable As MySqlConnection = New MySqlConnection()
        Dim lstcmd As MySqlCommand = New MySqlCommand()
        Dim myDA As MySqlDataAdapter = New MySqlDataAdapter()

        ResultTable3.Clear()
        Dim v As String = ""
        Dim B1, B2, B3, B4 As String

        If ChkMonthGen.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(FilterCombo.Text) & v & B3 & B4
        End If

        If ChkMonthGen.Checked And ChkAllSite.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(FilterCombo.Text) & v & B3 & MySqlHelper.EscapeString(CmbSiteOpt.Text) & v & B4
        End If

        If ChkWeekGen.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(FilterCombo.Text) & v & B3 & B4
        End If

        If ChkWeekGen.Checked And ChkAllSite.Checked Then
            B1 = ""
            B2 = ""
            B3 = ""
            B4 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(CmbSiteOpt.Text) & v & B3 & MySqlHelper.EscapeString(FilterCombo.Text) & v & B4
        End If

        If ChkDateName.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(FilterCombo.Text) & v & B3 & B4
        End If

        If ChkDateName.Checked And ChkAllSite.Checked Then
            B1 = ""
            B2 = ""
            B3 = ""
            B4 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(CmbSiteOpt.Text) & v & B3 & MySqlHelper.EscapeString(FilterCombo.Text) & v & B4
        End If

        If ChkYearGen.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(FilterCombo.Text) & v & B3 & B4
        End If

        If ChkYearGen.Checked And ChkAllSite.Checked Then
            B1 = ""
            B2 = ""
            B3 = ""
            B4 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(CmbSiteOpt.Text) & v & B3 & MySqlHelper.EscapeString(FilterCombo.Text) & v & B4
        End If

        DbTable.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";uid=" & LoginForm._lastUserBox.Text & ";" & "pwd=" & LoginForm._lastPasswordBox.Text & ""
        Try
            DbTable.Open()
            Try
                lstcmd.Connection = DbTable
                lstcmd.CommandText = dt
                myDA.SelectCommand = lstcmd
                If Not String.IsNullOrEmpty(dt) Then myDA.Fill(ResultTable3)
            Catch ms As MySqlException
                MsgBox("Melvazo - Possible Connection Error, Check the DSN settings..." & ms.Message)
            End Try
        Catch myex As MySqlException
            MessageBox.Show("Possible Connection Error.." & myex.Message)
        Finally
            If DbTable.State <> ConnectionState.Closed Then
                DbTable.Close()
            End If
        End Try
        UpdateRecordCount2()
    End Sub

    Private Sub LoadGridDataByCategory()
        Dim dt As String
        Dim DbTable As MySqlConnection = New MySqlConnection()
        Dim lstcmd As MySqlCommand = New MySqlCommand()
        Dim myDA As MySqlDataAdapter = New MySqlDataAdapter()

        ResultTable3.Clear()
        Dim v As String = ""
        Dim B1, B2, B3, B4 As String

        If ChkMonthGen.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & B3 & B4
        End If

        If ChkMonthGen.Checked And ChkAllSite.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & B3 & MySqlHelper.EscapeString(CmbSiteOpt.Text) & v & B4
        End If

        If ChkWeekGen.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & B3 & B4
        End If

        If ChkWeekGen.Checked And ChkAllSite.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(CmbSiteOpt.Text) & v & B4
        End If

        If ChkDateName.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & B3 & B4
        End If

        If ChkDateName.Checked And ChkAllSite.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(CmbSiteOpt.Text) & v & B4
        End If

        If ChkYearGen.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            B3 = ""
            dt = B1 & B2 & B3 & B4
        End If

        If ChkYearGen.Checked And ChkAllSite.Checked Then
            B1 = ""
            B2 = ""
            B4 = ""
            dt = B1 & B2 & MySqlHelper.EscapeString(CmbSiteOpt.Text) & v & B4
        End If

        DbTable.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";uid=" & LoginForm._lastUserBox.Text & ";" & "pwd=" & LoginForm._lastPasswordBox.Text & ""
        Try
            DbTable.Open()
            Try
                lstcmd.Connection = DbTable
                lstcmd.CommandText = dt
                myDA.SelectCommand = lstcmd
                If Not String.IsNullOrEmpty(dt) Then myDA.Fill(ResultTable3)
            Catch ms As MySqlException
                MsgBox("Melvazo - Possible Connection Error, Check the DSN settings..." & ms.Message)
            End Try
        Catch myex As MySqlException
            MessageBox.Show("Possible Connection Error.." & myex.Message)
        Finally
            If DbTable.State <> ConnectionState.Closed Then
                DbTable.Close()
            End If
        End Try
        UpdateRecordCount2()
    End Sub
#End Region

#End Region

End Class
End Namespace
