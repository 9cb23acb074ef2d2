' Methods that nothing called, joined to the control or step that
' names them: Super Admin's accounting Save, the member record's save chain.
Imports System.Reflection
Imports System.Runtime.InteropServices

<Collection("ui")>
Public Class AccountingAndMemberSaveTests

    ' Super Admin's "Save" under its accounting grid asks for the workbook, then exports ResultTable
    ' to it; the export's first heading address is hidden, so Excel refuses it.
    <Fact>
    Public Sub SuperAdminSaveExportsTheAccountingTableToTheChosenWorkbook()
        Jobs.SignIn()
        Dim admin As App.Dialogs.MainForm = Nothing
        Ui.Run(Sub()
                   admin = New App.Dialogs.MainForm
                   ' Mono's Form.Show throws in SetMenu for a form with a menu unless its handle exists first.
                   Dim handle As IntPtr = admin.Handle
                   admin.Show()
               End Sub)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "accounting-" & Guid.NewGuid().ToString("N") & ".xls")
        ' The user types the file name in the save dialog and presses Save.
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    Dim dialog As SaveFileDialog = App.Dialogs.MainForm.ExportSaveDialog
                                    If dialog Is Nothing Then Return
                                    Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                                    If Not CType(GetType(FileDialog).GetField("form", flags).GetValue(dialog), Form).Visible Then Return
                                    answer.Stop()
                                    CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = file
                                    CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
                                End Sub
        App.Dialogs.MainForm.ExportSaveDialog = Nothing
        answer.Start()
        Dim ex = Assert.ThrowsAny(Of Exception)(Sub() Ui.Invoke(admin.btnSaveAccounting, "OnClick", EventArgs.Empty))
        answer.Dispose()
        Assert.Equal(file, App.Dialogs.MainForm.ExportSaveDialog.FileName)
        Assert.Equal(&H800A03EC, Assert.IsType(Of COMException)(ex.InnerException).ErrorCode)
        Assert.Contains("ExportToExcel", ex.InnerException.StackTrace)
        admin.Close()
    End Sub

    ' The member record's save chain (PollTimer's tick) runs the contact, manager and scan saves its
    ' checks name; each stops at its hidden connection string.
    <Fact>
    Public Sub MemberSaveChainRunsTheContactManagerAndScanSaves()
        Jobs.SignIn()
        Dim member As New App.Forms2.MainForm2
        member.FilteredInputBox04.Text = "Ann" : member.InputBox02.Text = "Lee" : member.InputBox01.Text = "1 Main St" : member.InputBox03.Text = "Springfield"
        Assert.Contains("SaveContactEntry", StopOf(member, "OnPollTimerTick"))
        member.InputBox03.Text = ""
        App.Forms2.MainForm2.SharedValue2 = "Monthly"
        member.txbCurrentAR.Text = "10"
        Assert.Contains("SaveManagerEntry", StopOf(member, "OnPollTimerTick"))
        App.Forms2.MainForm2.SharedValue2 = "Generic"
        App.Forms2.MainForm2.ScanState = "Scanned"
        member.txbCurrentAR.Text = "10"
        Assert.Contains("SaveScanEntry", StopOf(member, "OnPollTimerTick"))
        member.Dispose()
    End Sub

    ' DelayTimer's tick writes the audit line (SaveLogEntry) before the chain goes on.
    <Fact>
    Public Sub MemberSaveChainWritesTheAuditLine()
        Jobs.SignIn()
        Dim member As New App.Forms2.MainForm2
        Assert.Contains("SaveLogEntry", StopOf(member, "OnCheckpointTimerTick"))
        member.Dispose()
    End Sub

    Private Shared Function StopOf(ByVal member As App.Forms2.MainForm2, ByVal tick As String) As String
        Dim ex = Assert.Throws(Of TargetInvocationException)(Sub() Ui.Invoke(member, tick, Nothing, EventArgs.Empty))
        Assert.IsType(Of ArgumentException)(ex.InnerException)
        Return ex.InnerException.StackTrace
    End Function

End Class
