Namespace Reporting
Public NotInheritable Class Calender

    ''' <summary>
    ''' Set only by the OK button; numbers are not zero-padded, so month 3 and day 5 give "-3-5",
    ''' not "-03-05".
    ''' </summary>
    Public Shared SharedStartDateText As String
    Public Shared SharedEndDateText As String
    Public Shared SharedStartPicker As System.Windows.Forms.DateTimePicker
    Public Shared SharedEndPicker As System.Windows.Forms.DateTimePicker

    Private Sub Calender_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim da As Date = Date.Now
        Dim ta As Date = CDate(da.ToString())
        Dim selectstatement6 As String = Format(ta, "MM/dd/yyyy")
        DateTimePicker1.Text = selectstatement6

        Dim da1 As Date = Date.Now
        Dim QW1 As String
        QW1 = da1.ToShortDateString()
        Dim ju As Byte = calcWeek(CDate(QW1))
        Dim AS1 As String
        AS1 = ju
        Dim selectstatement As String = Format(ta, "MM/dd/yyyy")
        DateTimePicker2.Text = selectstatement
    End Sub

    ''' <summary>
    ''' Weeks start on Sunday and week 1 holds 1 January, so results stay within 1 to 54 and fit in
    ''' a Byte.
    ''' </summary>
    Public Function calcWeek(ByVal dt As Date) As Byte
        Return DatePart(DateInterval.WeekOfYear, _
                DateAdd(DateInterval.Day, -1, _
                DateAdd(DateInterval.Weekday, 1, _
                DateAdd(DateInterval.WeekOfYear, (-DatePart(DateInterval.WeekOfYear, dt, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1), dt))), _
        FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
    End Function

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ReportForm.StatusLabel.Visible = True
        Me.Cursor = Cursors.WaitCursor
        Dim startDate As String = DateTimePicker1.Value.Year & "-" & DateTimePicker1.Value.Month & "-" & DateTimePicker1.Value.Day
        Dim endDate As String = DateTimePicker2.Value.Year & "-" & DateTimePicker2.Value.Month & "-" & DateTimePicker2.Value.Day
        SharedStartDateText = startDate
        SharedEndDateText = endDate
        SharedStartPicker = DateTimePicker1
        SharedEndPicker = DateTimePicker2
        ' Hidden rather than closed, so the shared picker references remain usable.
        Me.Hide()
    End Sub

End Class
End Namespace
