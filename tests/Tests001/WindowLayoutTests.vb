' Reports2's module controls and Super Admin's written controls inside their
' windows, Billing's payment dialog built, and Payments closing from its own button.
Imports System.Drawing

<Collection("ui")>
Public Class WindowLayoutTests

    Private Shared Function OpenedForm(Of T As Form)(ByVal seen As List(Of OpenedForm)) As T
        Return CType(seen.First(Function(o) o.TypeName = GetType(T).FullName).Form, T)
    End Function

    ' What the user sees of a control: it lies inside the window's client area and no control
    ' in front of it takes its centre.
    Private Shared Function Shown(ByVal window As Form, ByVal c As Control) As Boolean
        Dim centre As New Point(c.Left + c.Width \ 2, c.Top + c.Height \ 2)
        Dim r As Rectangle = c.Bounds
        Dim p As Control = c.Parent
        While p IsNot window
            r.Offset(p.Location)
            p = p.Parent
        End While
        Return window.ClientRectangle.Contains(r) AndAlso c.Parent.GetChildAtPoint(centre) Is c
    End Function

    <Fact>
    Public Sub ReportsModuleControlsAreInsideTheWindowAndUncovered()
        SignIn()
        Dim letters As New App.Export.FirstMenuDialog
        Dim seen = Ui.Run(Sub() Ui.Invoke(letters.ReportsButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Export.ExportForm"))
        Dim reports = OpenedForm(Of App.Export.ExportForm)(seen)
        For Each c As Control In {reports.ModuleNameBox, reports._deleteButton, reports._clearButton, reports.KeywordOption, reports.KeywordBox,
                                  reports.DateRangeOption, reports.FromDatePicker, reports.ToDatePicker, reports.ResultGrid}
            Assert.True(Shown(reports, c), c.Name)
        Next
        reports.Dispose()
        letters.Dispose()
    End Sub

    ' Billing opened as the licence gate's dispatch opens it (the gate stays in force); its save opens
    ' the payment dialog, which the test answers with the dialog's cancel ("0").
    <Fact>
    Public Sub BillingsPaymentDialogIsBuiltAndItsHandlersRun()
        SignIn()
        Dim billingForm As Billing.MainForm = Nothing
        Ui.Run(Sub() billingForm = New Billing.MainForm)
        billingForm.EmailTextBox.Text = "X"
        App.Ui.MainForm2.SharedNote = "0"
        Dim seen = Ui.Run(Sub() Ui.Invoke(billingForm.SubmitButton2, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Ui.MainForm2"))
        Dim payment = OpenedForm(Of App.Ui.MainForm2)(seen)
        Assert.Contains(payment.CheckBox4, payment.Controls.Cast(Of Control)())
        payment.CheckBox4.Checked = True
        Assert.False(payment.PortTextBox.ReadOnly)
        payment.Dispose()
        billingForm.Dispose()
    End Sub

    <Fact>
    Public Sub PaymentsClosesFromItsOwnButton()
        SignIn("collector")
        Dim main As New App.LinkEditor.MainMenuForm
        main.Show()
        Dim seen = Ui.Run(Sub() Ui.Invoke(main, "SixthMenuButton_Click", main, EventArgs.Empty), Function(s) Ui.Opened(s, "DataEntry.ExportForm"))
        Dim payments = OpenedForm(Of DataEntry.ExportForm)(seen)
        payments.Show()
        Ui.Run(Sub() Ui.Invoke(payments.ImageButton1, "OnClick", EventArgs.Empty))
        Assert.False(payments.Visible)
        payments.Dispose()
        main.Close()
    End Sub

    <Fact>
    Public Sub SuperAdminWrittenControlsAreInsideTheWindow()
        SignIn()
        Dim shortcuts As New App.LinkEditor.NinthMenuDialog
        Dim seen = Ui.Run(Sub() Ui.Invoke(shortcuts.SuperAdminButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Dialogs.MainForm"))
        Dim admin = OpenedForm(Of App.Dialogs.MainForm)(seen)
        admin.MainTabs.SelectedTab = admin.RecordsTab
        For Each c As Control In {admin.txtDailyYear, admin.txtPaysValue2, admin.SearchButton, admin.EditButton, admin.ExportButton}
            Assert.True(Shown(admin, c), c.Name)
        Next
        admin.Dispose()
        shortcuts.Dispose()
    End Sub
End Class
