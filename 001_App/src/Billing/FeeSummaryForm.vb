Namespace Billing
Partial Public NotInheritable Class FeeSummaryForm
    'THIS FORM IS USED TO EDIT FEES ONLY

    Public Shared SharedAttorneyFees, SharedCollectionFees, SharedCourtFees, SharedLateFees, SharedMiscFees, SharedPenaltyFees As TextBox
    ''' <summary>
    ''' These shared fields hold references to this form's own text boxes, not copies of their
    ''' values. Each Edit button sets them just before opening its editor, so they point at the
    ''' boxes of whichever instance last opened one.
    ''' </summary>
    Public Shared SharedNsfFees, SharedAdjustments, SharedJudgementFees, SharedAdvancedFees, SharedReimbursedFees, SharedCurrentBalance As TextBox

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Copies the balance and each fee from the main screen into this form's read-only boxes. A
    ''' source box that is empty or only spaces leaves the matching box here blank, replacing the
    ''' designer's "0.00". Any other text must convert with CDbl, or the conversion throws and
    ''' loading stops at that box.
    ''' </summary>
    Private Sub FeeSummaryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Every Text variable is assigned on both branches of its Select, so none reaches the
        ' final assignments unset.
        Dim balanceText, attorneyText, collectionText, courtText, judgementText, lateText, miscText, penaltyText, nsfText, adjustmentsText, advancedText, reimbursedText As String
        Dim balance, attorney, collect, court, judge, late, misc, pnlt, nsf, adje, advanced, reimbursed As Double

        ' The blank test uses the trimmed text, but CDbl converts the text as entered.
        Select Case MainForm.ContactBox2.Text.Trim
            Case Is = ""
                balanceText = ""
            Case Else
                balance = CDbl(MainForm.ContactBox2.Text)
                balanceText = Format(balance, "")
        End Select
        Me.CurrentBalance.Text = balanceText

        Select Case MainForm.EntryTextBox32.Text.Trim
            Case Is = ""
                attorneyText = ""
            Case Else
                attorney = CDbl(MainForm.EntryTextBox32.Text)
                attorneyText = Format(attorney, "")
        End Select

        Select Case MainForm.EntryTextBox33.Text.Trim
            Case Is = ""
                collectionText = ""
            Case Else
                collect = CDbl(MainForm.EntryTextBox33.Text)
                collectionText = Format(collect, "")
        End Select

        Select Case MainForm.EntryTextBox34.Text.Trim
            Case Is = ""
                courtText = ""
            Case Else
                court = CDbl(MainForm.EntryTextBox34.Text)
                courtText = Format(court, "")
        End Select

        Select Case MainForm.EmailBox2.Text.Trim
            Case Is = ""
                judgementText = ""
            Case Else
                judge = CDbl(MainForm.EmailBox2.Text)
                judgementText = Format(judge, "")
        End Select

        Select Case MainForm.EntryTextBox35.Text.Trim
            Case Is = ""
                lateText = ""
            Case Else
                late = CDbl(MainForm.EntryTextBox35.Text)
                lateText = Format(late, "")
        End Select

        Select Case MainForm.CityBox2.Text.Trim
            Case Is = ""
                miscText = ""
            Case Else
                misc = CDbl(MainForm.CityBox2.Text)
                miscText = Format(misc, "")
        End Select

        Select Case MainForm.EntryTextBox37.Text.Trim
            Case Is = ""
                penaltyText = ""
            Case Else
                pnlt = CDbl(MainForm.EntryTextBox37.Text)
                penaltyText = Format(pnlt, "")
        End Select

        Select Case MainForm.BatchBox.Text.Trim
            Case Is = ""
                nsfText = ""
            Case Else
                nsf = CDbl(MainForm.BatchBox.Text)
                nsfText = Format(nsf, "")
        End Select

        Select Case MainForm.EntryTextBox39.Text.Trim
            Case Is = ""
                adjustmentsText = ""
            Case Else
                adje = CDbl(MainForm.EntryTextBox39.Text)
                adjustmentsText = Format(adje, "")
        End Select

        Select Case MainForm.EntryTextBox41.Text.Trim
            Case Is = ""
                advancedText = ""
            Case Else
                advanced = CDbl(MainForm.EntryTextBox41.Text)
                advancedText = Format(advanced, "")
        End Select

        Select Case MainForm.EntryTextBox42.Text.Trim
            Case Is = ""
                reimbursedText = ""
            Case Else
                reimbursed = CDbl(MainForm.EntryTextBox42.Text)
                reimbursedText = Format(reimbursed, "")
        End Select

        Me.CurrentBalance.Text = balanceText
        Me.AttorneyFees.Text = attorneyText
        Me.CollectionFees.Text = collectionText
        Me.CourtFees.Text = courtText
        Me.JudgementFees.Text = judgementText
        Me.LateFees.Text = lateText
        Me.MiscFees.Text = miscText
        Me.PenaltyFees.Text = penaltyText
        Me.NsfFees.Text = nsfText
        Me.Adjustments.Text = adjustmentsText
        Me.AdvancedFees.Text = advancedText
        Me.ReimbursedFees.Text = reimbursedText
    End Sub

    ''' <summary>
    ''' The shared references are assigned before ShowDialog so they are already in place while the
    ''' editor runs. ShowDialog then blocks here until that editor closes. Every Edit button also
    ''' shares the balance box along with its own fee box.
    ''' </summary>
    Private Sub ActionButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton3.Click
        SharedAttorneyFees = AttorneyFees
        SharedCurrentBalance = CurrentBalance
        Dim frm As New DataEntry.PaymentForm2
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton4.Click
        SharedCollectionFees = CollectionFees
        SharedCurrentBalance = CurrentBalance
        Dim frm As New DataEntry.PaymentForm3
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton5.Click
        SharedCurrentBalance = CurrentBalance
        SharedCourtFees = CourtFees
        Dim frm As New EntryDialog
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton6.Click
        SharedCurrentBalance = CurrentBalance
        SharedLateFees = LateFees
        Dim frm As New CalculatorForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton7.Click
        SharedCurrentBalance = CurrentBalance
        SharedMiscFees = MiscFees
        Dim frm As New PaymentDialog
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton8.Click
        SharedCurrentBalance = CurrentBalance
        SharedPenaltyFees = PenaltyFees
        Dim frm As New ChangeForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton9.Click
        SharedCurrentBalance = CurrentBalance
        SharedNsfFees = NsfFees
        Dim frm As New TotalsForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton10.Click
        SharedAdjustments = Adjustments
        SharedCurrentBalance = CurrentBalance
        Dim frm As New DataEntry.PaymentForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton11.Click
        SharedJudgementFees = JudgementFees
        SharedCurrentBalance = CurrentBalance
        Dim frm As New PaymentForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton12.Click
        SharedAdvancedFees = AdvancedFees
        SharedCurrentBalance = CurrentBalance
        Dim frm As New DataEntry.BillingForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ActionButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton13.Click
        SharedReimbursedFees = ReimbursedFees
        SharedCurrentBalance = CurrentBalance
        Dim frm As New PaymentDialog2
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Hide rather than Close keeps this instance and its boxes alive, so the references already
    ''' handed out through the shared fields still point at live controls after the dialog is
    ''' dismissed.
    ''' </summary>
    Private Sub CloseImageButton_Click() Handles CloseImageButton.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Cancel also blanks EntryTextBox31 on the main screen before hiding, which Close does not do.
    ''' </summary>
    Private Sub CancelImageButton_Click() Handles CancelImageButton.Click
        MainForm.EntryTextBox31.Text = ""
        Me.Hide()
    End Sub
End Class
End Namespace
