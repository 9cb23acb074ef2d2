' Collects a date range: on load the end date defaults to two weeks from today, and OK stores both
' dates as year/month/day text in DateRangeStore, then hides the form.
Namespace AddressLookup
Friend NotInheritable Class DateRangeForm
    Private Sub DateRangeForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToDatePicker.Text = Today.AddDays(14)
    End Sub
    Private Sub OkButton_Click() Handles OkButton.Click
        ' Parts are joined without zero padding, so a March 5 date becomes "year/3/5".
        DateRangeStore.StartDate = FromDatePicker.Value.Year & "/" & FromDatePicker.Value.Month & "/" & FromDatePicker.Value.Day
        DateRangeStore.EndDate = ToDatePicker.Value.Year & "/" & ToDatePicker.Value.Month & "/" & ToDatePicker.Value.Day
        Me.Hide()
    End Sub
End Class
End Namespace
