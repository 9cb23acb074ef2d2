' A loan calculator dialog that works out simple interest over a payment count, filled in from the
' main form and a MySQL database. On load it logs in with the saved login boxes and counts rows in
' a table named by a main-form box. If there is more than one row, it reads an average rate from
' another table and shows it. It then fills the rate, principal and note from shared main-form
' boxes. The calculate button picks one of two routines that check inputs in a fixed order, add
' prorated interest to the principal, take off the first payment, split the rest over the
' remaining payments and project a date.
Imports MySql.Data.MySqlClient

Namespace Dialogs
Friend Class LoanCalculatorForm
    ''' <summary>
    ''' The row count in check decides whether BindToSql runs. If Open or the query fails, check
    ''' stays 0, so a failure only skips the average display.
    ''' </summary>
    Private Sub LoanCalculatorForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim check As Integer
        Dim mysqlconn As MySqlConnection = New MySqlConnection
        Dim sqlcmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim ggh As String = "`"
        Dim query As String = "select count(*) from `"
        ' Backticks inside the table name are doubled, so the whole name stays one quoted
        ' identifier.
        query = query & Dialer.MainForm.SharedTextBox27.Text.Replace("`", "``") & ggh

        ' The password is wrapped in double quotes with inner quotes doubled, so semicolons or
        ' quotes in it cannot split the connection string. The database name comes from the same
        ' box as the user id.
        mysqlconn.ConnectionString = _
      "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
      & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
      & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
      & "persistsecurityinfo=True;" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        ' The outer Try catches failures from Open and the inner one catches failures from the
        ' query. Finally closes the connection in either case.
        Try
            mysqlconn.Open()
            Try
                sqlcmd.Connection = mysqlconn
                sqlcmd.CommandText = query
                adapter.SelectCommand = sqlcmd
                check = sqlcmd.ExecuteScalar
            Catch myerror As MySqlException
                MsgBox("Error!: " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error!: " & myerror.Message)
        Finally
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If

        End Try

        ' Both conditions must hold: more than one row in the counted table, and the second
        ' main-form box not holding CUSTOMER LIST.
        If check > 1 And Dialer.MainForm.SharedTextBox26.Text <> "CUSTOMER LIST" Then
            Me.ExtraPaymentLabel.Visible = True
            Me.WarningLabel.Visible = True

            ' The row count above comes from the table named in SharedTextBox27, while BindToSql
            ' reads the table named in SharedTextBox26.
            Me.BindToSql()

        End If
        ' Changing the index also raises PaymentFrequencyBox_SelectedIndexChanged, which sets the
        ' caption to INTEREST RATE.
        PaymentFrequencyBox.SelectedIndex = 0
        ScheduleNoteLabel.Text = Dialer.MainForm.SharedTextBox36.Text

        If Dialer.MainForm.SharedTextBox76.Text <> "" Then
            Me.InterestRateBox.Text = Dialer.MainForm.SharedTextBox76.Text
        Else
            ' TEXTBOX acts as a marker value: both calculation routines stop with an error while
            ' the rate box still holds it.
            Me.InterestRateBox.Text = "TEXTBOX"
        End If
        Me.PrincipalBox.Text = Dialer.MainForm.SharedTextBox35.Text
    End Sub

    ''' <summary>
    ''' Index 0 runs the month-based routine and index 1 the week-based one. Any other index does
    ''' nothing.
    ''' </summary>
    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click
        If Me.PaymentFrequencyBox.SelectedIndex = 0 Then
            Me.FIXEDAMOUNT()
        End If
        If Me.PaymentFrequencyBox.SelectedIndex = 1 Then
            Me.monthlypayments()
        End If

    End Sub
    ''' <summary>
    ''' This is the week-based variant. Interest is a yearly percentage prorated by 52, and the
    ''' first date is counted in weeks.
    ''' </summary>
    Private Sub monthlypayments()
        Dim x As Integer
        Dim y As Integer
        Dim a As Decimal

        If Me.PrincipalBox.Text = "" Then
            MessageBox.Show("Enter Princpal Amount", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Me.PrincipalBox.Focus()
            Exit Sub

        ElseIf Me.NumberOfPaymentsBox.Text = "" Then
            MessageBox.Show("Enter Number of Payments", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.NumberOfPaymentsBox.Focus()
            Exit Sub

        ElseIf Me.NumberOfPaymentsBox.Text < 2 Then
            MessageBox.Show("Enter More than 1 Payments a Year", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Me.NumberOfPaymentsBox.Focus()
            Exit Sub

        ElseIf Me.InterestRateBox.Text = "TEXTBOX" Then

            MessageBox.Show("Select Payment Date", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Me.InterestRateBox.Focus()
            Exit Sub

        ElseIf Me.FirstPaymentBox.Text = "TEXTBOX" Then
            MessageBox.Show("Select Payment Day", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Me.FirstPaymentBox.Focus()
            Exit Sub

        End If
        x = Me.NumberOfPaymentsBox.Text
        x = x - 1
        ' The day offset is 7 per payment after the first. For example, 10 payments give 63 days.
        y = x * 7
        Dim n As Decimal
        Dim total As Double
        Dim pr As Double
        Dim amount As Double
        pr = Me.PrincipalBox.Text
        Dim per As Double
        per = Me.InterestRateBox.Text
        amount = pr * per
        total = amount / 100

        Dim i As Decimal
        ' Example: principal 1000 and rate 10 give 100 a year, then 100 / 52 * 10 = 19.23 over 10
        ' weeks, so the total is 1019.23.
        i = total / 52
        i = i * Me.NumberOfPaymentsBox.Text
        n = Math.Round(i, 2)

        Dim princi As Double
        princi = (Me.FirstPaymentBox.Text)

        Dim ass As Double

        ass = pr + n

        Dim aa As String
        aa = Format(ass, "fixed")
        TotalPaymentLabel.Text = aa

        Dim c As Integer
        ' x was already reduced above, so c here is one less than the entered count. Example:
        ' with 10 payments and 100 paid first, (1019.23 - 100) / 9 = 102.14.
        c = x
        Me.YearsSeparatorLabel.Text = c.ToString
        Dim div As Double
        Dim tot As Double

        ' The first payment is taken off the total before splitting, so the figure shown covers
        ' only the remaining payments.
        tot = ass - princi
        div = tot / c
        a = Math.Round(div, 2)
        Me.MonthlyPaymentBox.Text = Format(a, "fixed")
        Dim FirstPaymentDate As String
        Dim my As Date = Me.StartDatePicker.Value
        Dim addOneDay As Date
        ' Adding y days to the start date gives the date of the last weekly payment, shown without
        ' its time part.
        addOneDay = my.AddDays(y)
        FirstPaymentDate = addOneDay.ToShortDateString 'get only date component

        'RETURNS NEXT PAYMENT DATE WITHOUT TIME

        ResultDateLabel.Text = "FIRST PAYMENT:" & FirstPaymentDate
    End Sub
    ''' <summary>
    ''' This is the month-based variant of monthlypayments, with the same checks. The yearly
    ''' interest is divided by 12, and the date moves in months.
    ''' </summary>
    Private Sub FIXEDAMOUNT()
        Dim x As Integer
        Dim a As Decimal
        If Me.PrincipalBox.Text = "" Then
            MessageBox.Show("Enter Princpal Amount", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Me.PrincipalBox.Focus()
            Exit Sub

        ElseIf Me.NumberOfPaymentsBox.Text = "" Then
            MessageBox.Show("Enter Number of Payments", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.NumberOfPaymentsBox.Focus()
            Exit Sub

        ElseIf Me.NumberOfPaymentsBox.Text < 2 Then
            MessageBox.Show("Enter More than 1 Payments a Year", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Me.NumberOfPaymentsBox.Focus()
            Exit Sub

        ElseIf Me.InterestRateBox.Text = "TEXTBOX" Then

            MessageBox.Show("Select Payment Date", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Me.InterestRateBox.Focus()
            Exit Sub

        ElseIf Me.FirstPaymentBox.Text = "TEXTBOX" Then
            MessageBox.Show("Select Payment Day", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Me.FirstPaymentBox.Focus()
            Exit Sub

        End If
        x = Me.NumberOfPaymentsBox.Text
        Dim n As Decimal
        Dim total As Double
        Dim pr As Double
        Dim amount As Double
        pr = Me.PrincipalBox.Text
        Dim per As Double
        per = Me.InterestRateBox.Text
        amount = pr * per
        total = amount / 100

        Dim i As Decimal
        ' Example: principal 1200 and rate 12 give 144 a year, then 144 / 12 * 12 = 144, so the
        ' total is 1344. A first payment of 200 leaves (1344 - 200) / 11 = 104.00.
        i = total / 12
        i = i * Me.NumberOfPaymentsBox.Text
        n = Math.Round(i, 2)

        Dim princi As Double
        princi = (Me.FirstPaymentBox.Text)

        Dim ass As Double

        ass = pr + n

        Dim aa As String
        aa = Format(ass, "fixed")
        TotalPaymentLabel.Text = aa

        Dim c As Integer
        ' c is taken before x is reduced further down, so both end up at the count minus one.
        c = x - 1
        Me.YearsSeparatorLabel.Text = c.ToString
        Dim div As Double
        Dim tot As Double

        tot = ass - princi
        div = tot / c
        a = Math.Round(div, 2)
        Me.MonthlyPaymentBox.Text = Format(a, "fixed")

        x = x - 1

        Dim my As Date = Me.StartDatePicker.Value
        Dim addOneDay As Date
        ' For example, 12 payments place the date 11 months after the start date.
        addOneDay = my.AddMonths(x)
        Dim FirstPaymentDate As String
        FirstPaymentDate = addOneDay.ToShortDateString 'get only date component

        'RETURNS NEXT PAYMENT DATE WITHOUT TIME

        ResultDateLabel.Text = "SECOND PAYMENT:" & FirstPaymentDate
    End Sub
    ''' <summary>
    ''' Only the caption changes. Both routines still read this box as the yearly rate percentage.
    ''' </summary>
    Private Sub PaymentFrequencyBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaymentFrequencyBox.SelectedIndexChanged
        If Me.PaymentFrequencyBox.SelectedIndex = 0 Then
            Me.PeriodLabel.Text = "INTEREST RATE"
        Else
            Me.PeriodLabel.Text = "ADDITIONAL PAYMENT"
        End If

    End Sub

    Private Sub PrincipalBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PrincipalBox.KeyPress
        ' The characters strictly between slash and colon are the digits 0 to 9. The decimal point
        ' and backspace are also let through, and any other key is blocked with a message.
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("Enter Numbers Only", "Numbers Allowed", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
    End Sub

    Private Sub InterestRateBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InterestRateBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("Enter Numbers Only", "Numbers Allowed", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
    End Sub

    Private Sub NumberOfPaymentsBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumberOfPaymentsBox.KeyPress

        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True

            MessageBox.Show("You Can't EnterThe this Character", "Numbers Allowed", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
    End Sub

    Private Sub FirstPaymentBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FirstPaymentBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back _
            Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("Enter Numbers Only", "Numbers Allowed", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
    End Sub
    Private Sub BindToSql()
        Dim dblvox As Double
        Dim mysqlconn As MySqlConnection = New MySqlConnection
        Dim sqlcmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim ds As New DataTable
        Dim ggh As String = "`"
        ' The query divides the sum by the count, which gives the mean of the column's non-null
        ' values in the table named by the main-form box.
        Dim query As String = "select SUM(INTERESTRATE.Text)/COUNT(INTERESTRATE.Text) avg from `"
        query = query & Dialer.MainForm.SharedTextBox26.Text.Replace("`", "``") & ggh

        mysqlconn.ConnectionString = _
           "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
           & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
           & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
           & "persistsecurityinfo=True;" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Try
            mysqlconn.Open()
            Try
                sqlcmd.Connection = mysqlconn
                sqlcmd.CommandText = query
                adapter.SelectCommand = sqlcmd
                dblvox = sqlcmd.ExecuteScalar
            Catch myerror As MySqlException
                MsgBox("Error!: " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error!: " & myerror.Message)
        Finally
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If

        End Try
        ' If the query or connection fails, dblvox stays 0, so the label shows 0.00.
        Dim ghf As String
        ghf = Format(dblvox, "0.00")
        ValidationLabel.Visible = True
        StatusLabel.Text = ghf
    End Sub

    ''' <summary>
    ''' Hide keeps this form instance and its entered values instead of disposing it.
    ''' </summary>
    Private Sub OkButton_Click() Handles OkButton.Click
        Me.Hide()
    End Sub
End Class
End Namespace
