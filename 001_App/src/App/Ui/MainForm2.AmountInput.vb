' Handles input on a secondary form that reads and writes fields on the billing main form. It
' copies a footer amount into a box only when that amount is below the main form's entry amount.
' It also toggles a text box between editable and locked, and limits another box to digits,
' backspace and period. On hiding, it may flip the sign of the main form's amount. Each timer
' stops itself on its first tick, so its handler runs once per start.
Namespace App.Ui
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    '''Vars
    Public Shared SharedNote As String


    Private Sub CheckMaximumAmount(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FooterLabel.Click
        ' CDec raises an exception on non-numeric text; the comparison is strict, so an equal
        ' amount takes the error branch.
        If CDec(FooterLabel.Text) < CDec(Global.Billing.MainForm.EntryTextBox78.Text) Then
            CityBox.Text = FooterLabel.Text
        Else
            MessageBox.Show(MessageTexts.EighthErrorTexts.GetText(393197270), MessageTexts.SeventhErrorTexts.GetText(393197361), MessageBoxButtons.OK, MessageBoxIcon.Error)
            CityBox.Focus()
        End If
    End Sub

    Private Sub ApplyEditableState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            PortTextBox.Enabled = True
            PortTextBox.ReadOnly = False
        Else
            PortTextBox.Enabled = False
            PortTextBox.ReadOnly = True
        End If
    End Sub

    Private Sub FilterNumericKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PasswordBox.KeyPress
        ' And binds tighter than Or, so this accepts codes 48–57 (digits), 8 (backspace) or 46
        ' (period); setting Handled to True drops any other key.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Or e.KeyChar = ChrW(8) Or e.KeyChar = ChrW(46)) = False Then
            e.Handled = True
            MessageBox.Show(MessageTexts.FirstErrorTexts.GetText(393197278), MessageTexts.SecondErrorTexts.GetText(393197267), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            e.Handled = False
        End If
    End Sub


    Private Sub NegateAmountAndHide()
        ' SharedNote is set before the check, so it is assigned whether or not the amount is
        ' negated.
        SharedNote = MessageTexts.EighthErrorTexts.GetText(393197430)
        If Global.Billing.MainForm.EntryTextBox47.Text = MessageTexts.EighthErrorTexts.GetText(393197269) Then
            ' Negation happens only when the main form's field matches that text; for example,
            ' 12.5 becomes -12.5.
            Dim amount As Double = CDbl(Global.Billing.MainForm.EntryTextBox78.Text)
            amount *= -1
            Global.Billing.MainForm.EntryTextBox78.Text = amount.ToString()
        End If
        Me.Hide()
    End Sub

    Private Sub AnimationTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnimationTimer.Tick
        AnimationTimer.Stop()
        ValidateEntries()
    End Sub

    Private Sub AutoSaveTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSaveTimer.Tick
        ' Stopping first makes the tick one-shot; the four steps then run in this fixed order.
        AutoSaveTimer.Stop()
        InsertNote()
        SaveSubscription()
        InsertTimedEntry()
        RunSaveSequence()
    End Sub

End Class
End Namespace
