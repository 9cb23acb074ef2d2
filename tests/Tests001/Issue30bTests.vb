' Issue 30, item 2: User Permissions (ClientManagement.ManagerData) after a ManagerForm save.
<Collection("ui")>
Public Class Issue30bTests

    Private Shared Sub ChooseRow(ByVal grid As DataGrid, ByVal row As Integer)
        Dim cell As Drawing.Rectangle = grid.GetCellBounds(row, 1)
        Ui.Run(Sub() Ui.Invoke(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, cell.X + 2, cell.Y + 2, 0)))
    End Sub

    <Fact>
    Public Sub AfterAManagerSaveTheBoxAndButtonFollowAnotherChosenManager()
        Ui.Sql("DELETE FROM maumaurp", "maumaudb")
        Ui.Sql("INSERT INTO maumaurp (bonusafter, logname, fullname, pword, sexman) VALUES ('5', 'mgr1', 'Ann Lee', 'pw1', 'F'), ('7', 'mgr2', 'Bob Ray', 'pw2', 'M')", "maumaudb")
        ' Shown as Super Admin's User Permissions shows it (there modal: here the helper would hide it).
        Dim managers As ClientManagement.ManagerData = Open(Function() New ClientManagement.ManagerData)
        ChooseRow(managers.ManagerGrid, 1)
        ' The user edits and saves while ManagerForm's own modal loop runs; the save hides it.
        Dim save As EventHandler = Nothing
        save = Sub(o, a)
                   Dim manager = Application.OpenForms.OfType(Of App.Dialogs.ManagerForm)().FirstOrDefault(Function(f) f.Visible)
                   If manager Is Nothing Then Return
                   RemoveHandler Application.Idle, save
                   manager.MANAGERLOGINNAMEBOX.Text = "Bob Rayes"
                   manager.BONUSAFTERBOX.Text = "9"
                   Ui.Run(Sub() Ui.Invoke(manager, "ImageButton2_Click"))
               End Sub
        AddHandler Application.Idle, save
        Ui.Invoke(managers.ChangeButton, "OnClick", EventArgs.Empty)
        Assert.Equal("Bob Rayes", CStr(Ui.Sql("SELECT fullname FROM maumaurp WHERE logname = 'mgr2'", "maumaudb")))
        ChooseRow(managers.ManagerGrid, 0)
        Assert.Equal("mgr1", managers.LogNameField.Text)
        Dim other = CType(Click(managers.ChangeButton, "App.Dialogs.ManagerForm").Form, App.Dialogs.ManagerForm)
        Assert.Equal("Ann Lee", other.MANAGERLOGINNAMEBOX.Text)
        managers.Hide()
    End Sub
End Class
