' Replays a payment schedule stored on the payment schedule dialog into the main form's fields,
' one payment at a time, clicking BrowseButton2 once for each payment. The timer tick only shows
' Panel3 again while ScanBox reads Hide Actions. The stop button ends the timer and runs the
' replay, which then clears the dialog's schedule values and sets ScanBox back to Show Actions.
Namespace App.Forms
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form


#Region "Events"


    Private Sub OnPollTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Me.ScanBox.Text = "Hide Actions" Then
            Me.Panel3.Visible = True
            Application.DoEvents()
            Me.Timer1.Start()
        End If
    End Sub


    Private Sub OnStopClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButton2.Click
        Me.Timer1.Stop()
        ResetSchedule()
    End Sub

#End Region

#Region "Routine"


    Private Sub ResetSchedule()
        Dim remaining As Integer = Global.Dialogs.PaymentScheduleForm.PaymentNumber
        Me.SecondRadio.Checked = True
        Me.BrowseButton2.PerformClick()
        ' With PaymentNumber 5, remaining becomes 4. The loop clicks three more times and exits on
        ' the pass where remaining is 1, and the closing click makes five clicks in all. The For
        ' bound is fixed on entry, so the early exit is what ends the loop.
        remaining = remaining - 1
        For i As Integer = 1 To remaining
            If remaining - 1 = 0 Then
                Exit For
            End If
            ' Each pass moves the picker forward by one period chosen by Frequency: a month, seven
            ' days or fourteen days.
            If Global.Dialogs.PaymentScheduleForm.Frequency = App.Text.StringDecoder.GetString(41961859) Then
                Me.DateTimePicker1.Value = Me.DateTimePicker1.Value.AddMonths(1)
            End If
            If Global.Dialogs.PaymentScheduleForm.Frequency = App.Text.StringDecryptor.DecryptString(41961906) Then
                Me.DateTimePicker1.Value = Me.DateTimePicker1.Value.AddDays(7)
            End If
            If Global.Dialogs.PaymentScheduleForm.Frequency = App.Text.StringDecoder3.DecodeString(41961860) Then
                Me.DateTimePicker1.Value = Me.DateTimePicker1.Value.AddDays(14)
            End If
            Me.TextBox6.Text = Global.Dialogs.PaymentScheduleForm.RecurringAmount
            Me.SecondRadio.Checked = True
            ' When Status matches, the number in TextBox2 goes up by one for this payment. CInt
            ' throws if the box does not hold a number.
            If Global.Dialogs.PaymentScheduleForm.Status = App.Text.StringDecoder3.DecodeString(41961536) Then
                Dim count As Integer = CInt(Me.TextBox2.Text)
                count = count + 1
                Me.TextBox2.Text = count.ToString()
            End If
            Me.BrowseButton2.PerformClick()
            remaining = remaining - 1
        Next
        ' The last payment takes the same date step, but its amount comes from LastAmount.
        If Global.Dialogs.PaymentScheduleForm.Frequency = App.Text.StringDecoder3.DecodeString(41961484) Then
            Me.DateTimePicker1.Value = Me.DateTimePicker1.Value.AddMonths(1)
        End If
        If Global.Dialogs.PaymentScheduleForm.Frequency = App.Text.StringDecoder.GetString(41961556) Then
            Me.DateTimePicker1.Value = Me.DateTimePicker1.Value.AddDays(7)
        End If
        If Global.Dialogs.PaymentScheduleForm.Frequency = App.Text.LookupTables3.DecodeString(41961891) Then
            Me.DateTimePicker1.Value = Me.DateTimePicker1.Value.AddDays(14)
        End If
        Me.TextBox6.Text = Global.Dialogs.PaymentScheduleForm.LastAmount
        If Global.Dialogs.PaymentScheduleForm.RecurrenceSummary = App.Text.StringDecoder.GetString(41961876) Then
            Me.OptionYes.Checked = True
        End If
        If Global.Dialogs.PaymentScheduleForm.Status = App.Text.StringDecryptor.DecryptString(41961918) Then
            Dim lastCount As Integer = CInt(Me.TextBox2.Text)
            lastCount = lastCount + 1
            Me.TextBox2.Text = lastCount.ToString()
        End If
        Me.BrowseButton2.PerformClick()
        Global.Dialogs.PaymentScheduleForm.PaymentNumber = 0
        remaining = 0
        Global.Dialogs.PaymentScheduleForm.Frequency = Nothing
        Global.Dialogs.PaymentScheduleForm.FirstAmount = Nothing
        Global.Dialogs.PaymentScheduleForm.RecurringAmount = Nothing
        Global.Dialogs.PaymentScheduleForm.LastAmount = Nothing
        ' Resetting the toggle and hiding Panel3 means later ticks do nothing until ScanBox reads
        ' Hide Actions again.
        Me.ScanBox.Text = "Show Actions"
        Me.Panel3.Visible = False
    End Sub


#End Region


End Class
End Namespace
