' SharedTextBox22, 27, 62, 71-76: behind the supervisor gate, the card payment's save, the
' check entry's loan calculator and the Skype/e-mail choice read the main window's boxes in those
' fields' places, as the section buttons that open the gate now point them.

<Collection("ui")>
Public Class SupervisorGateWindowsTests

    ' The main window on the account, with the gate's branch of the section button chosen.
    Private Shared Function OpenMain(ByVal account As String, ByVal branch As String) As Dialer.MainForm
        Dim main = Jobs.OpenMain()
        main.ZipTextBox.Text = account
        main.ErrorInput.Text = branch
        Return main
    End Function

    ' The gate, after its success, opens the launcher as its dispatch does.
    Private Shared Sub OpenLauncher(ByVal gate As Form)
        Dim frmLauncher As New App.Forms.LauncherForm
        frmLauncher.ShowInTaskbar = False
        frmLauncher.ShowDialog()
    End Sub

    <Fact>
    Public Sub CardPaymentSaveWritesTheGuarantorContactAndCustomerDetails()
        Dim id As String = "K" & Now.Ticks.ToString()
        Dim main = OpenMain(id, "41961613")
        main.ArchiveInput.Text = "555-0100"
        main.ExtraBox.Text = "Clerk" : main.LeftBox.Text = "2030-01-02" : main.RightBox.Text = "41"
        main.TopBox.Text = "Norwegian" : main.BottomBox.Text = id
        Press(main, main.Button3, New Dictionary(Of String, Action(Of Form)) From {
            {"App.Forms.LoginForm", AddressOf OpenLauncher},
            {"App.Forms.LauncherForm", Sub(f) CType(f, App.Forms.LauncherForm).Button1.PerformClick()},
            {"Dialogs.MainForm", Sub(f)
                                     Dim c = CType(f, Dialogs.MainForm)
                                     c.TextBox1.Text = "Ann" : c.TextBox2.Text = "Lee" : c.TextBox3.Text = "Acme"
                                     c.TextBox4.Text = "555-0199" : c.TextBox5.Text = "Bo" : c.InputBox.Text = "10"
                                     c.InputTextBox.Text = "Eve" : c.SecondaryTextBox.Text = "7"
                                     c._saveButton.PerformClick()
                                 End Sub}})
        Dim saved = Ui.Sql("SELECT CONCAT(GuranContact, '/', Occupation, '/', DtePurchase, '/', Age, '/', Nationality) FROM customerrecords WHERE ServiceName = '" & id & "'", "collectionsmaxstorescustomer")
        Ui.Sql("DELETE FROM customerrecords WHERE ServiceName = '" & id & "'", "collectionsmaxstorescustomer")
        Assert.Equal("555-0100/Clerk/2030-01-02/41/Norwegian", saved)
    End Sub

    <Fact>
    Public Sub LoanCalculatorCountsTheAccountsTableAndTakesItsPrincipal()
        Dim id As String = "L" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO patient_telephone (pt_id, telephone_type, pref) VALUES ('" & id & "', 'Skype', 'Email'), ('" & id & "', 'Skype', 'Email')")
        Dim main = OpenMain(id, "41961613")
        main.RecordBox2.Text = "patient_telephone"
        main.NameTextBox.Text = "1200"
        Dim calc As Dialogs.LoanCalculatorForm = Nothing
        Press(main, main.Button3, New Dictionary(Of String, Action(Of Form)) From {
            {"App.Forms.LoginForm", AddressOf OpenLauncher},
            {"App.Forms.LauncherForm", Sub(f) CType(f, App.Forms.LauncherForm).Button2.PerformClick()},
            {"App.Forms.MainForm", Sub(f) CType(f, App.Forms.MainForm).ResetButton.PerformClick()},
            {"Dialogs.LoanCalculatorForm", Sub(f) calc = CType(f, Dialogs.LoanCalculatorForm)}})
        Ui.Sql("DELETE FROM patient_telephone WHERE pt_id = '" & id & "'")
        ' The table the account names holds more than one row, so the Load goes on to the average rate
        ' (its query, as written, names a column the table lacks: 0.00), then takes the principal.
        Assert.Equal("0.00/1200", calc.StatusLabel.Text & "/" & calc.PrincipalBox.Text)
    End Sub

    <Fact>
    Public Sub SkypeOrEmailChoiceShowsAndWritesBackTheMainWindowsBox()
        Dim id As String = "P" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO patient_telephone (pt_id, telephone_type, pref) VALUES ('" & id & "', 'Skype', 'Email')")
        Dim main = OpenMain(id, "41962305")
        main.RecordBox1.Text = "Email"
        Dim shown As String = Nothing
        Press(main, main.Button2, New Dictionary(Of String, Action(Of Form)) From {
            {"App.Forms.LoginForm", Sub(gate)
                                        Dim frmStockEntry As New AboutBox.StockEntryForm
                                        frmStockEntry.ShowInTaskbar = False
                                        frmStockEntry.ShowDialog()
                                    End Sub},
            {"AboutBox.StockEntryForm", Sub(f)
                                            Dim s = CType(f, AboutBox.StockEntryForm)
                                            shown = s.ValueLabel.Text
                                            s.EntryTextBox.Text = "Skype"
                                            s.SaveButton.PerformClick()
                                        End Sub}})
        Ui.Sql("DELETE FROM patient_telephone WHERE pt_id = '" & id & "'")
        Assert.Equal("Email", shown)
        Assert.Equal("Skype", main.RecordBox1.Text)
    End Sub

End Class
