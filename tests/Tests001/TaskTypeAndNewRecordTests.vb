' Billing's task type window (App.Forms.ClaimForm) and the report list's new
' record (MainForm4), whose Load binds each box once.

<Collection("ui")>
Public Class TaskTypeAndNewRecordTests

    ' ClaimForm lists teltavan.claimsmaxx1 and shows the status label of the Billing row it opens for.
    <Fact>
    Public Sub BillingOpensTheTaskTypeOfTheAccount()
        Ui.Sql("DELETE FROM claimsmaxx1", "teltavan")
        Ui.Sql("INSERT INTO claimsmaxx1 (TASKTYPEID, TASKTYPENAME, TASKTYPECOLOR) VALUES ('7', 'CALL BACK', 'RED')", "teltavan")
        Jobs.SignIn()
        Dim billingForm As Billing.MainForm = Nothing
        Ui.Run(Sub() billingForm = New Billing.MainForm)
        billingForm.TotalLabel2.Text = "1970-01-02"
        Dim seen = Ui.Run(Sub() Ui.Invoke(billingForm.SaveButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms.ClaimForm"))
        Dim claim = CType(seen.Single(Function(o) o.TypeName = "App.Forms.ClaimForm").Form, App.Forms.ClaimForm)
        Assert.Equal("TASK TYPE", claim.Text)
        Assert.Equal("1970-01-02", claim.DescriptionLabel.Text)
        Assert.Equal("CALL BACK", claim.TitleLabel.Text)
        claim.Dispose()
        billingForm.Dispose()
    End Sub

    ' The new record's Load binds its settings row to every box without "already in the collection".
    <Fact>
    Public Sub NewRecordLoadsItsSettingsRow()
        Jobs.SignIn()
        Dim menu As New App.Login.MainMenuForm
        menu.Show()
        Dim seen = Ui.Run(Sub() Ui.Invoke(menu.SecondaryButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms2.ReportDialog"))
        Dim list = CType(seen.First(Function(o) o.TypeName = "App.Forms2.ReportDialog").Form, App.Forms2.ReportDialog)
        seen = Ui.Run(Sub() Ui.Invoke(list.NewButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms2.MainForm4"))
        Assert.DoesNotContain(seen, Function(o) o.TypeName = "report")
        Dim record = CType(seen.First(Function(o) o.TypeName = "App.Forms2.MainForm4").Form, App.Forms2.MainForm4)
        Assert.Equal(1, record.GetThirdTextBox.DataBindings.Count)
        Assert.Equal(1, record.ThirdTextBox.DataBindings.Count)
        menu.Close()
    End Sub

End Class
