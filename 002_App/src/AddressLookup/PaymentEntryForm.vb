Namespace AddressLookup
Friend NotInheritable Class PaymentEntryForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region " Variables, Functions, & Subs From Form1 "
    Public Shared PaymentDate As String
    Public Shared Frequency As String
    Public Shared PaymentNumber As Integer
    Public Shared FirstAmount As String
    Public Shared RecurringAmount As String
    Public Shared LastAmount As String
    Public Shared PendingValue As String
    Public Shared ScheduledDatePicker As DateTimePicker
    Public Shared Note As String
    Public Shared ConfirmationMessage As String

    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub
    Private Sub PaymentNumberBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentNumberBox.TextChanged
        If PaymentNumberBox.Text <> "" AndAlso Not IsNumeric(PaymentNumberBox.Text) Then
            PaymentNumberBox.Clear()
            MessageBox.Show("Please Enter a valid number of payments.", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PaymentNumberBox.Focus()
        End If

    End Sub

    Private Sub FirstAmountBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstAmountBox.TextChanged
        If FirstAmountBox.Text <> "" AndAlso Not IsNumeric(FirstAmountBox.Text) Then
            FirstAmountBox.Clear()
            MessageBox.Show("Please Enter a valid payment number to start ,format must be ('mm/yyyy') or ('m/yyyy') ", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FirstAmountBox.Focus()
        End If
    End Sub

    Private Sub RecurringAmountBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecurringAmountBox.TextChanged
        If RecurringAmountBox.Text <> "" AndAlso Not IsNumeric(RecurringAmountBox.Text) Then
            RecurringAmountBox.Clear()
            MessageBox.Show("Please Enter a valid first draft amount", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            RecurringAmountBox.Focus()
        End If
    End Sub

    Private Sub LastAmountBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastAmountBox.TextChanged
        If LastAmountBox.Text <> "" AndAlso Not IsNumeric(LastAmountBox.Text) Then
            LastAmountBox.Clear()
            MessageBox.Show("Please Enter a valid Amount", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            LastAmountBox.Focus()
        End If

    End Sub

    Private Sub PaymentEntryForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FrequencyBox.SelectedIndex = 0
    End Sub

    Private Sub NoteCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoteCheckBox.CheckedChanged
        If NoteCheckBox.Checked = True Then
            NoteBox.Enabled = True
        Else
            NoteBox.Enabled = False
        End If

    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click
        If PaymentNumberBox.Text.Trim = "" Then 'validates that the user does not leave a field blank
            MessageBox.Show("This field can not be left blank! ", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PaymentNumberBox.Focus()
            Exit Sub
        End If
        Dim paymentCount As Integer = PaymentNumberBox.Text
        If Not IsNumeric(PaymentNumberBox.Text) Then
            PaymentNumberBox.Clear()
            MessageBox.Show("Please Enter a valid Number of payments", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PaymentNumberBox.Focus()
            Exit Sub
        End If
        If paymentCount < 3 Then
            MessageBox.Show("Payments can not be less then three", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If FirstAmountBox.Text.Trim = "" Then
            MessageBox.Show("This field can not be left blank! ", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FirstAmountBox.Focus()
            Exit Sub
        End If
        If RecurringAmountBox.Text.Trim = "" Then
            MessageBox.Show("This field can not be left blank! ", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            RecurringAmountBox.Focus()
            Exit Sub
        End If
        If LastAmountBox.Text.Trim = "" Then
            MessageBox.Show("This field can not be left blank! ", "INVALID DATA ON THIS FIELD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            LastAmountBox.Focus()
            Exit Sub
        End If
        PaymentDate = PaymentDatePicker.Text

        If FrequencyBox.SelectedIndex = 0 Then
            Frequency = "Manual"
        End If
        If FrequencyBox.SelectedIndex = 1 Then
            Frequency = "Auto"
        End If
        If FrequencyBox.SelectedIndex = 2 Then
            Frequency = "Recurring"
        End If

        PaymentNumber = PaymentNumberBox.Text
        FirstAmount = FirstAmountBox.Text
        RecurringAmount = RecurringAmountBox.Text
        LastAmount = LastAmountBox.Text
        ScheduledDatePicker = PaymentDatePicker
        If NoteCheckBox.Checked = True Then
            Note = NoteBox.Text
        Else
            Note = "no comments"
        End If

        If RecurringCheckBox.Checked = True Then
            ConfirmationMessage = "Yes"
        Else
            ConfirmationMessage = "No"
        End If

        Me.Hide()
        DateRangeStore.bwb.Text = "Payment(s) registered successfully"


    End Sub

#End Region


End Class
End Namespace
