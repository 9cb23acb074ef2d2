' User Permissions (ClientManagement.ManagerData) after ManagerForm.
<Collection("ui")>
Public Class UserPermissionsTests

    Private Shared Sub ChooseRow(ByVal grid As DataGrid, ByVal row As Integer)
        Dim cell As Drawing.Rectangle = grid.GetCellBounds(row, 1)
        Ui.Run(Sub() Ui.Invoke(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, cell.X + 2, cell.Y + 2, 0)))
    End Sub

    ' Presses "Change Bonus Percentage Rate" and, once ManagerForm shows (modal), takes the step there.
    Private Shared Sub Change(ByVal managers As ClientManagement.ManagerData, ByVal stepFn As Action(Of App.Dialogs.ManagerForm))
        Dim handler As EventHandler = Nothing
        handler = Sub(o, a)
                      Dim manager = Application.OpenForms.OfType(Of App.Dialogs.ManagerForm)().FirstOrDefault(Function(f) f.Visible)
                      If manager Is Nothing Then Return
                      RemoveHandler Application.Idle, handler
                      stepFn(manager)
                  End Sub
        AddHandler Application.Idle, handler
        Ui.Invoke(managers.ChangeButton, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub AfterAManagerSaveTheBoxAndButtonFollowAnotherChosenManager()
        Ui.Sql("DELETE FROM maumaurp", "maumaudb")
        Ui.Sql("INSERT INTO maumaurp (bonusafter, logname, fullname, pword, sexman) VALUES ('5', 'mgr1', 'Ann Lee', 'pw1', 'F'), ('7', 'mgr2', 'Bob Ray', 'pw2', 'M')", "maumaudb")
        ' Shown as Super Admin's User Permissions shows it (there modal: here the helper would hide it).
        Dim managers As ClientManagement.ManagerData = Open(Function() New ClientManagement.ManagerData)
        ChooseRow(managers.ManagerGrid, 1)
        ' The user edits and saves while ManagerForm's own modal loop runs; the save hides it.
        Change(managers, Sub(manager)
                             manager.MANAGERLOGINNAMEBOX.Text = "Bob Rayes"
                             manager.BONUSAFTERBOX.Text = "9"
                             Ui.Run(Sub() Ui.Invoke(manager, "ImageButton2_Click"))
                         End Sub)
        Assert.Equal("Bob Rayes", CStr(Ui.Sql("SELECT fullname FROM maumaurp WHERE logname = 'mgr2'", "maumaudb")))
        ChooseRow(managers.ManagerGrid, 0)
        Assert.Equal("mgr1", managers.LogNameField.Text)
        Dim other = CType(Click(managers.ChangeButton, "App.Dialogs.ManagerForm").Form, App.Dialogs.ManagerForm)
        Assert.Equal("Ann Lee", other.MANAGERLOGINNAMEBOX.Text)
        managers.Hide()
    End Sub

    ' ManagerForm's Cancel refills nothing; the grid marks the manager the box holds.
    <Fact>
    Public Sub AfterAManagerCancelTheGridMarksTheChosenManager()
        Ui.Sql("DELETE FROM maumaurp", "maumaudb")
        Ui.Sql("INSERT INTO maumaurp (bonusafter, logname, fullname, pword, sexman) VALUES ('5', 'mgr1', 'Ann Lee', 'pw1', 'F'), ('7', 'mgr2', 'Bob Ray', 'pw2', 'M'), ('8', 'mgr3', 'Cy Orr', 'pw3', 'M')", "maumaudb")
        Dim managers As ClientManagement.ManagerData = Open(Function() New ClientManagement.ManagerData)
        ChooseRow(managers.ManagerGrid, 2)
        Change(managers, Sub(manager) Ui.Run(Sub() Ui.Invoke(manager, "ImageButton1_Click")))
        Assert.Equal("mgr3", managers.LogNameField.Text)
        Assert.Equal(2, managers.ManagerGrid.CurrentRowIndex)
        managers.Hide()
    End Sub
End Class
