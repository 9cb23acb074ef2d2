Namespace Dialogs
Partial Class PaymentScheduleForm

    Public Shared SelectedStartDate As String
    Public Shared Frequency As String
    Public Shared PaymentNumber As Integer
    Public Shared FirstAmount As String
    Public Shared RecurringAmount As String
    Public Shared LastAmount As String
    Public Shared RecurrenceSummary As String
    Public Shared Status As String

    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()

    End Sub

    Private Sub PaymentScheduleForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FrequencyComboBox.SelectedIndex = 0

        StartDatePicker.Text = MainForm.DatePicker.Text
        FirstAmountTextBox.Text = MainForm.NoteBox.Text
        RecurringAmountTextBox.Text = MainForm.NoteBox.Text
        LastAmountTextBox.Text = MainForm.NoteBox.Text
        Return

    End Sub

    Private Sub PaymentNumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentNumberTextBox.TextChanged


        If IsNumeric(PaymentNumberTextBox.Text) Then
            Return
        Else

            PaymentNumberTextBox.Clear()

            MessageBox.Show("Input must be numeric !", "bmas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PaymentNumberTextBox.Focus()
            Exit Sub
        End If

    End Sub
    Private Sub FirstAmountTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstAmountTextBox.TextChanged
        If IsNumeric(FirstAmountTextBox.Text) Then
            Exit Sub
        Else


            FirstAmountTextBox.Clear()


            MessageBox.Show("Input must be numeric !", "bmas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FirstAmountTextBox.Focus()
        End If

    End Sub

    Private Sub RecurringAmountTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecurringAmountTextBox.TextChanged

        If IsNumeric(RecurringAmountTextBox.Text) Then
            Return
        Else

            RecurringAmountTextBox.Clear()

            MessageBox.Show("Input must be numeric !", "bmas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            RecurringAmountTextBox.Focus()
            Exit Sub
        End If
    End Sub
    Private Sub LastAmountTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastAmountTextBox.TextChanged

        If IsNumeric(LastAmountTextBox.Text) Then
            Exit Sub
        Else
            LastAmountTextBox.Clear()


            MessageBox.Show("Input must be numeric !", "bmas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            LastAmountTextBox.Focus()
            Exit Sub
        End If

    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click

        Dim numberOfPayments As Integer

        If PaymentNumberTextBox.Text.Trim = "numexpire" Then


            MessageBox.Show("Please fill number of payments for this plan !", "Error 349", MessageBoxButtons.OK, MessageBoxIcon.Error)


            PaymentNumberTextBox.Focus()

            Exit Sub

        Else

        End If
        If IsNumeric(PaymentNumberTextBox.Text) = True Then


            numberOfPayments = CInt(PaymentNumberTextBox.Text)

        Else

            PaymentNumberTextBox.Clear()

            MessageBox.Show("Input must be numeric !", "bmas", MessageBoxButtons.OK, MessageBoxIcon.Error)

            PaymentNumberTextBox.Focus()

            Exit Sub

        End If

        If numberOfPayments >= 3 Then


        Else


            MessageBox.Show("Number of payments should be amore ॹiated with a paymnet plan!", "Error 349", MessageBoxButtons.OK, MessageBoxIcon.Error)


            Exit Sub
        End If


        If FirstAmountTextBox.Text.Trim = "startamount" Then


            MessageBox.Show("Please fill the start amount of this plan !", "Error 349", MessageBoxButtons.OK, MessageBoxIcon.Error)


            FirstAmountTextBox.Focus()

            Exit Sub

        Else

        End If

        If RecurringAmountTextBox.Text.Trim = "recurringamount" Then


            MessageBox.Show("Please fill recurring amount for this plan !", "Error 349", MessageBoxButtons.OK, MessageBoxIcon.Error)


            RecurringAmountTextBox.Focus()

            Exit Sub

        Else

        End If


        If LastAmountTextBox.Text.Trim = "startamount" Then


            MessageBox.Show("Please fill final amount for this plan !", "Error 349", MessageBoxButtons.OK, MessageBoxIcon.Error)


            LastAmountTextBox.Focus()

            Exit Sub

        Else

        End If

        SelectedStartDate = StartDatePicker.Text


        If FrequencyComboBox.SelectedIndex = 0 Then


            Frequency = "monthly"
        End If
        If FrequencyComboBox.SelectedIndex = 1 Then


            Frequency = "weekly"
        End If

        If FrequencyComboBox.SelectedIndex = 2 Then


            Frequency = "byweekly"
        End If

        PaymentNumber = CInt(PaymentNumberTextBox.Text)
        FirstAmount = FirstAmountTextBox.Text
        RecurringAmount = RecurringAmountTextBox.Text
        LastAmount = LastAmountTextBox.Text
        MainForm.DatePicker.Text = SelectedStartDate
        MainForm.NoteBox.Text = FirstAmount

        If AutoRenewCheckBox.Checked = True Then


            RecurrenceSummary = "no"

        Else

            RecurrenceSummary = "yes"

        End If

        Me.Hide()


        MainForm.CommentBox.Text = "admity"

        Return

    End Sub


End Class
End Namespace
