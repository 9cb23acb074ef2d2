' The windows whose key nothing set, User Permissions (the manager list,
' ClientManagement.ManagerData) and the client edit opened from the chosen portfolio.

<Collection("ui")>
Public Class ManagerListAndClientEditTests

    <Fact>
    Public Sub UserPermissionsListsTheManagersAndSavesTheChosenOne()
        Ui.Sql("DELETE FROM maumaurp", "maumaudb")
        Ui.Sql("INSERT INTO maumaurp (bonusafter, logname, fullname, pword, sexman) VALUES ('5', 'mgr1', 'Ann Lee', 'pw1', 'F'), ('7', 'mgr2', 'Bob Ray', 'pw2', 'M')", "maumaudb")
        Dim admin As App.Dialogs.MainForm = Open(Function() New App.Dialogs.MainForm)
        Dim seen = Ui.Run(Sub() admin.ExitMenuItem.PerformClick(), Function(s) Ui.Opened(s, "ClientManagement.ManagerData"))
        Dim managers = CType(seen.Single(Function(o) o.TypeName = "ClientManagement.ManagerData").Form, ClientManagement.ManagerData)
        ' The list as the user sees it again (the helper hid it); a row chosen in its grid moves its position.
        managers.Show()
        managers.BindingContext(ClientManagement.ManagerData.ManagerTable).Position = 1
        Assert.Equal("mgr2", managers.LogNameField.Text)
        Dim manager = CType(Click(managers.ChangeButton, "App.Dialogs.ManagerForm").Form, App.Dialogs.ManagerForm)
        Assert.Equal("pw2", manager.MANAGERPASSWORDBOX.Text)
        manager.MANAGERPASSWORDBOX.Text = "newpw"
        Ui.Run(Sub() Ui.Invoke(manager, "ImageButton2_Click"))
        Assert.Equal("newpw", CStr(Ui.Sql("SELECT pword FROM maumaurp WHERE logname = 'mgr2'", "maumaudb")))
        Assert.Equal("pw1", CStr(Ui.Sql("SELECT pword FROM maumaurp WHERE logname = 'mgr1'", "maumaudb")))
        admin.Close()
    End Sub

    <Fact>
    Public Sub ClientEditLoadsAndSavesTheClientOfTheChosenPortfolio()
        Ui.Sql("DELETE FROM collection", "collections")
        Ui.Sql("DELETE FROM portfolio", "collections")
        Ui.Sql("DELETE FROM portfolioaccount", "collections")
        Ui.Sql("DELETE FROM client_tbl", "collections")
        Ui.Sql("INSERT INTO collection (assignedto, CollectionName, manager) VALUES ('bob', 'North', 'ann')", "collections")
        Ui.Sql("INSERT INTO portfolioaccount (accountid, AccountNumber, assignedto) VALUES ('A1', '1001', 'bob')", "collections")
        Ui.Sql("INSERT INTO portfolio (PortfolioID, PortfolioName, CollectionName, orgname) VALUES ('1', 'P1', 'North', 'Acme'), ('2', 'P2', 'South', 'Beta')", "collections")
        Ui.Sql("INSERT INTO client_tbl (username_txt, clientname_txt, clientcity_txt) VALUES ('u', 'Acme', 'Springfield'), ('u', 'Beta', 'Ogdenville')", "collections")
        Dim dailyRun As App.Login.FourthMenuDialog = Open(Function() New App.Login.FourthMenuDialog)
        Dim portfolios = CType(Click(dailyRun.PortfoliosButton, "PortfolioApp.PortfolioForm").Form, PortfolioApp.PortfolioForm)
        ' The portfolios as the user sees them again (the helper hid them); a row chosen in the grid moves its position.
        portfolios.Show()
        portfolios.BindingContext(portfolios.DetailGrid.DataSource).Position = 1
        Dim client = CType(Click(portfolios.ClientButton, "ClientManagement.ClientEntryForm").Form, ClientManagement.ClientEntryForm)
        Assert.Equal("Ogdenville", client.CityBox.Text)
        client.CityBox.Text = "Shelbyville"
        Ui.Run(Sub() Ui.Invoke(client.SaveButton, "OnClick", EventArgs.Empty))
        Assert.Equal("Shelbyville", CStr(Ui.Sql("SELECT clientcity_txt FROM client_tbl WHERE clientname_txt = 'Beta'", "collections")))
        Assert.Equal("Springfield", CStr(Ui.Sql("SELECT clientcity_txt FROM client_tbl WHERE clientname_txt = 'Acme'", "collections")))
        dailyRun.Close()
    End Sub

End Class
