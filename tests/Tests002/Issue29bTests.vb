' Issue 29 (SharedTextBox48–52): First Letters → StartupForm → ReservationForm and the two saves it
' opens, past the boxes the letters opener now points.
Imports System.Reflection

<Collection("ui")>
Public Class Issue29bTests

    ' As Jobs.Drive, but a window that shows while a message box is open (LetterForm and
    ' ReservationForm report in their Load) is handed to its step once the box is answered and the
    ' Load has gone on to its end, as for a user.
    Private Shared Function Answer(ByVal action As Action, ByVal steps As Dictionary(Of String, Action(Of Form))) As List(Of OpenedForm)
        Dim seen As New List(Of OpenedForm)
        Dim handed As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim shown = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not handed.Contains(f)).ToList()
                                   Dim boxes = shown.Where(Function(f) f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance) IsNot Nothing).ToList()
                                   If boxes.Count > 0 Then shown = boxes
                                   For Each f As Form In shown
                                       handed.Add(f)
                                       Dim o As New OpenedForm With {.TypeName = f.GetType().FullName, .Caption = f.Text, .Form = f}
                                       If boxes.Contains(f) Then o.Message = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                       seen.Add(o)
                                       Dim stepFn As Action(Of Form) = Nothing
                                       steps.TryGetValue(o.TypeName, stepFn)
                                       Dim target As Form = f
                                       f.BeginInvoke(New MethodInvoker(Sub()
                                                                           Try
                                                                               If stepFn IsNot Nothing Then stepFn(target)
                                                                           Finally
                                                                               If target.Modal Then target.DialogResult = DialogResult.Cancel Else target.Hide()
                                                                           End Try
                                                                       End Sub))
                                   Next
                               End Sub
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) seen.Add(New OpenedForm With {.TypeName = "report", .Message = e.Exception.Message})
        AddHandler Application.ThreadException, onError
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
            RemoveHandler Application.ThreadException, onError
        End Try
        Return seen
    End Function

    ' From the main window's Details tab on a new account, with the attorney letters flag that sends
    ' First Letters' Open to StartupForm, through to ReservationForm's OK with the given type; the
    ' window of the given type name takes the given step.
    Private Shared Function OpenReservation(ByVal account As String, ByVal type As String, ByVal typeName As String, ByVal stepFn As Action(Of Form)) As List(Of OpenedForm)
        Dim main = Jobs.OpenMain()
        main.MainTabs.SelectedTab = main.DetailsTab
        main.ZipTextBox.Text = account
        main.ATTORNEYLETTERSBOX.Text = "1"
        main.TextSlot04.Text = "Acme" : main.ValueBox.Text = "Acme Two" : main.TextSlot09.Text = "a@b.c" : main.PasswordBox.Text = "1 Main St" : main.PhoneBox2.Text = "555"
        Dim steps As New Dictionary(Of String, Action(Of Form)) From {
            {"Payments.LetterForm", Sub(f) CType(f, Payments.LetterForm).OpenButton.PerformClick()},
            {"Payments.StartupForm", Sub(f) CType(f, Payments.StartupForm).ImageButton1.PerformClick()},
            {"Payments.ReservationForm", Sub(f)
                                             Dim r = CType(f, Payments.ReservationForm)
                                             r.TypeTextBox.Text = type
                                             r.OkButton.PerformClick()
                                         End Sub}}
        If typeName IsNot Nothing Then steps.Add(typeName, stepFn)
        Try
            Return Answer(Sub() main.FirstLettersButton.PerformClick(), steps)
        Finally
            main.Hide()
        End Try
    End Function

    <Fact>
    Public Sub ReservationSaveRunsToItsHiddenConnection()
        Dim seen = OpenReservation(NewId("R"), "Renewal", Nothing, Nothing)
        ' Its insert's connection string ends in a hidden suffix (refused); then its history entry's.
        Assert.Contains(seen, Function(o) o.Message IsNot Nothing AndAlso o.Message.StartsWith("HISTORY EDITED COLLECTIONS"))
    End Sub

    <Fact>
    Public Sub PatientPaymentSavesTheMainWindowBoxes()
        Dim id As String = NewId("P")
        OpenReservation(id, "Patient", "Payments.PaymentForm",
                        Sub(f)
                            Dim p = CType(f, Payments.PaymentForm)
                            p.PAYMENTNUMBERBOX.Text = "12" : p.PAYMENTAMOUNTBOX.Text = "150" : p.FIRSTPAYMENTAMOUNTBOX.Text = "50"
                            p.ImageButton1.PerformClick()
                        End Sub)
        Dim saved = Ui.Sql("SELECT CONCAT_WS('/', UPDATER4, UPDATER8, UPDATER28) FROM accounts WHERE ID = '" & id & "'", "alphacorp")
        Ui.Sql("DELETE FROM accounts WHERE ID = '" & id & "'; DELETE FROM autonotes WHERE ACCOUNTNUM = '" & id & "'; DELETE FROM convos.notes WHERE ACCOUNTNUM = '" & id & "'", "alphacorp")
        Assert.Equal("Acme/555/Acme-Acme Two-a@b.c / 1 Main St-555", saved)
    End Sub

    <Fact>
    Public Sub ThirdPartySettlementWritesItsStatements()
        Dim id As String = NewId("S")
        Dim seen = OpenReservation(id, "Third Party", "Payments.SettlementForm",
                                   Sub(f)
                                       Dim s = CType(f, Payments.SettlementForm)
                                       s.AmountTextBox.Text = "12.5"
                                       s.SaveButton.PerformClick()
                                   End Sub)
        ' Its IMPORTPAY insert names 37 columns and 38 values, so the server refuses it (left as written).
        Assert.Contains(seen, Function(o) o.Message IsNot Nothing AndAlso o.Message.Contains("Column count"))
        Dim rows = Jobs.Count("SELECT COUNT(*) FROM AGENTSTATEMENT WHERE CASHWAVEID = '" & id & "'", "collectionsmax")
        Ui.Sql("DELETE FROM AGENTSTATEMENT WHERE CASHWAVEID = '" & id & "'; DELETE FROM POLICYHOLDERSTATEMENT WHERE POLICYHOLDERID = '" & id & "'", "collectionsmax")
        Assert.Equal(1, rows)
    End Sub

End Class
