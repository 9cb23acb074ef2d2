' Under Mono, the windows under a dialog ended by Me.Hide() take clicks again; the in-stock
' list and the accounts window open.

Partial Module Ui
    Private Sub ProgramStart()
        Program.KeepWindowsEnabled()
    End Sub
End Module

<Collection("ui")>
Public Class DialogHideTests

    ' Drive, with an error that a window's Load reports kept in report (as the start's handler, the window goes on).
    Private Shared Function DriveReporting(ByVal action As Action, ByVal typeName As String, ByVal stepFn As Action(Of Form), ByRef report As Exception) As List(Of OpenedForm)
        Dim seen As Exception = Nothing
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(o, e) seen = e.Exception
        AddHandler Application.ThreadException, onError
        Try
            Return Drive(action, typeName, stepFn)
        Finally
            RemoveHandler Application.ThreadException, onError
            report = seen
        End Try
    End Function

    <Fact>
    Public Sub InStockListShowsTheBranchRowsWithoutItemNumber()
        Login()
        Ui.Sql("DELETE FROM instock")
        Ui.Sql("INSERT INTO instock (item, productid, branchid) VALUES ('radio', NULL, 'B18'), ('tv', 'P2', 'B18'), ('fan', NULL, 'B19')")
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = "B18"
        Dim items As String() = Nothing
        Dim report As Exception = Nothing
        DriveReporting(Sub() Ui.Invoke(main, "OpenCustomerDialog", Nothing, EventArgs.Empty), "AddressLookup.CustomerDialog",
                       Sub(f)
                           Dim dialog = CType(f, AddressLookup.CustomerDialog)
                           items = CType(dialog.DataGrid1.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("item"))).ToArray()
                           dialog.ImageButton1.PerformClick()
                       End Sub, report)
        Assert.Null(report)
        Assert.Equal({"radio"}, items)
    End Sub

    <Fact>
    Public Sub AccountsWindowTakesItsStyleOnceWithAllColumns()
        Login()
        Dim main As New Dialer.MainForm
        Dim styles As GridTableStylesCollection = Nothing
        Dim report As Exception = Nothing
        DriveReporting(Sub() Ui.Invoke(main, "OpenOptionsDialog"), "App.Accounts.AccountForm",
                       Sub(f) styles = CType(f, App.Accounts.AccountForm).AccountGrid.TableStyles, report)
        ' The Load goes on to its hidden connection string.
        Assert.IsType(Of ArgumentException)(report)
        Assert.Equal(1, styles.Count)
        Assert.Equal(6, styles(0).GridColumnStyles.Count)
    End Sub
End Class
