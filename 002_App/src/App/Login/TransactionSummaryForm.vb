' Loads a per-user transaction summary from a MySQL server when the form opens and fills its
' labels with counts and money totals. The Load handler builds each command text by joining text
' fragments from the decoder helpers with the escaped login user name, today's short date, or
' month and range boundary strings. It then runs these as scalar queries, one after another, over
' a single connection. The month end boundary depends on GetDaysInMonth, so that call has to
' happen before the command texts are put together. Connection details come from the login form's
' saved server, user and password boxes, which must be filled in before this form loads.
Imports MySql.Data.MySqlClient
Imports App.Text

Namespace App.Login
    ''' <summary>
    ''' Summary window whose only data work happens in its Load handler; the close button hides it
    ''' rather than disposing it.
    ''' </summary>
    Friend NotInheritable Class TransactionSummaryForm

        Sub New()

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.

        End Sub

        ''' <summary>
        ''' Runs once, when the form is first loaded. Queries run in a fixed order and stop at the
        ''' first MySqlException, so values read before the failure are kept and the rest keep their
        ''' defaults. Calling Show again on a hidden instance does not raise Load again, so the
        ''' figures are not refreshed.
        ''' </summary>
        Private Sub TransactionSummaryForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' These counters are displayed after the Try block, whether or not the queries
            ' succeeded. Any counter whose query never ran shows the Integer default of 0.
            Dim count1, count2, count3, count4, count5, count6, count7, count8 As Integer
            ' Refund totals are stored as negatives so that adding them to the matching charge
            ' total gives a net figure.
            Dim refundTotal, chargeTotal, rangeRefundTotal, rangeChargeTotal As Double
            ' Uses the current culture's short date format. That same text is spliced into the two
            ' queries that filter on today.
            Dim today As String = Now.ToShortDateString()
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            ' Converting Now to a string and back drops fractions of a second. All boundary
            ' strings below are formatted from this single instant, so they agree with each other.
            Dim currentTime As DateTime = CDate(Now.ToString())
            Dim monthStart As String = Format(currentTime, StringDecoder3.DecodeString(41961788))
            Dim todayText As String = Now.ToShortDateString()
            ' The day count is computed from the short date text, not from currentTime. It becomes
            ' part of the month end format pattern below.
            Dim daysInMonthText As String = CStr(GetDaysInMonth(CDate(todayText)))
            ' The day count is appended as digits to the format pattern. Digits are not date
            ' specifiers, so they come through unchanged. For example, a count of 30 ends the
            ' formatted text with "30".
            Dim monthEnd As String = Format(currentTime, StringDecoder.GetString(41961773) & daysInMonthText)
            Dim rangeStart As String = Format(currentTime, StringDecoder3.DecodeString(41961789))
            Dim rangeEnd As String = Format(currentTime, LookupTables.Decode(41961776))
            Dim quote As String = StringDecryptor2.GetString(41961838)
            Dim countSql1 As String = StringDecryptor.DecryptString(41961772)
            Dim countSql2 As String = LookupTables2.Decode(41961766)
            Dim countSql3 As String = StringDecoder2.GetString(41961769)
            Dim countSql4 As String = LookupTables.Decode(41961777)
            Dim countSql5 As String = LookupTables3.DecodeString(41961935)
            Dim countSql6 As String = StringTable.Decode(41961771)
            Dim countSql6Part2 As String = StringDecoder3.DecodeString(41961790)
            Dim countSql7 As String = LookupTables4.Decode(41961766)
            Dim countSql8 As String = StringDecoder.GetString(41961774)
            Dim countSql8Part2 As String = StringDecryptor2.GetString(41961808)
            Dim sumSqlA1 As String = StringDecryptor.DecryptString(41961773)
            Dim sumSqlA2 As String = LookupTables2.Decode(41961767)
            Dim sumSqlA3 As String = StringDecoder2.GetString(41961827)
            Dim sumSqlA4 As String = LookupTables.Decode(41961778)
            Dim sumSqlA5 As String = LookupTables3.DecodeString(41961928)
            Dim sumSqlA6 As String = StringTable.Decode(41961780)
            Dim countSqlA1 As String = StringDecoder3.DecodeString(41961791)
            Dim countSqlA2 As String = LookupTables4.Decode(41961767)
            Dim countSqlA3 As String = StringDecoder.GetString(41961775)
            Dim countSqlA4 As String = StringDecryptor2.GetString(41961790)
            Dim countSqlA5 As String = StringDecryptor.DecryptString(41961774)
            Dim countSqlA6 As String = LookupTables2.Decode(41961760)
            Dim countSqlB1 As String = StringDecoder2.GetString(41961770)
            Dim countSqlB2 As String = LookupTables.Decode(41961779)
            Dim countSqlB3 As String = LookupTables3.DecodeString(41961827)
            Dim countSqlB4 As String = StringTable.Decode(41961781)
            Dim sumSqlB1 As String = StringDecoder3.DecodeString(41961784)
            Dim sumSqlB2 As String = LookupTables4.Decode(41961767)
            Dim sumSqlB3 As String = StringDecoder.GetString(41961775)
            Dim sumSqlB4 As String = StringDecryptor2.GetString(41961791)
            Dim countSqlC1 As String = StringDecryptor.DecryptString(41961775)
            Dim countSqlC2 As String = LookupTables2.Decode(41961767)
            Dim countSqlC3 As String = StringDecoder2.GetString(41961827)
            Dim countSqlC4 As String = LookupTables.Decode(41961788)
            Dim sumSqlC1 As String = LookupTables3.DecodeString(41961929)
            Dim sumSqlC2 As String = StringTable.Decode(41961782)
            Dim sumSqlC3 As String = StringDecoder3.DecodeString(41961790)
            Dim sumSqlC4 As String = LookupTables4.Decode(41961760)
            Dim countSqlD1 As String = StringDecoder.GetString(41961768)
            Dim countSqlD2 As String = StringDecryptor2.GetString(41961784)
            Dim countSqlD3 As String = StringDecryptor.DecryptString(41961768)
            Dim countSqlD4 As String = LookupTables2.Decode(41961761)
            Dim countSqlD5 As String = StringDecoder2.GetString(41961771)
            Dim countSqlD6 As String = LookupTables.Decode(41961789)
            Dim sumSqlD1 As String = LookupTables3.DecodeString(41961929)
            Dim sumSqlD2 As String = StringTable.Decode(41961782)
            Dim sumSqlD3 As String = StringDecoder3.DecodeString(41961790)
            Dim sumSqlD4 As String = LookupTables4.Decode(41961761)
            Dim sumSqlD5 As String = StringDecoder.GetString(41961769)
            Dim sumSqlD6 As String = StringDecryptor2.GetString(41961785)
            Dim countSqlE1 As String = StringDecryptor.DecryptString(41961775)
            Dim countSqlE2 As String = LookupTables2.Decode(41961767)
            Dim countSqlE3 As String = StringDecoder2.GetString(41961827)
            Dim countSqlE4 As String = LookupTables.Decode(41961790)
            Dim sumSqlE1 As String = LookupTables3.DecodeString(41961929)
            Dim sumSqlE2 As String = StringTable.Decode(41961782)
            Dim sumSqlE3 As String = StringDecoder3.DecodeString(41961790)
            Dim sumSqlE4 As String = LookupTables4.Decode(41961762)
            Dim countSqlF1 As String = StringDecoder.GetString(41961768)
            Dim countSqlF2 As String = StringDecryptor2.GetString(41961784)
            Dim countSqlF3 As String = StringDecryptor.DecryptString(41961768)
            Dim countSqlF4 As String = LookupTables2.Decode(41961762)
            Dim sumSqlF1 As String = StringDecoder2.GetString(41961780)
            Dim sumSqlF2 As String = LookupTables.Decode(41961779)
            Dim sumSqlF3 As String = LookupTables3.DecodeString(41961827)
            Dim sumSqlF4 As String = StringTable.Decode(41961783)

            ' MySqlHelper.EscapeString escapes special characters in the user name before it is
            ' placed between the quote values in each command text. The connection string further
            ' down uses the raw text instead.
            Dim sqlUserName As String = MySqlHelper.EscapeString(Dialer.LoginForm.SavedUsernameBox.Text)

            ' Each of these eight counts takes a fixed fragment, then the escaped user name, then
            ' the closing quote value.
            countSql1 = countSql1 & sqlUserName & quote
            countSql2 = countSql2 & sqlUserName & quote
            countSql3 = countSql3 & sqlUserName & quote
            countSql4 = countSql4 & sqlUserName & quote
            countSql5 = countSql5 & sqlUserName & quote
            ' Here and in countSql8, today's date is inserted first, followed by a second fragment
            ' and then the user name.
            countSql6 = countSql6 & today & quote & countSql6Part2 & sqlUserName & quote
            countSql7 = countSql7 & sqlUserName & quote
            countSql8 = countSql8 & today & quote & countSql8Part2 & sqlUserName & quote
            ' The charge and refund texts share the A1 to A4 fragments and the month boundaries.
            ' They differ only in the last fragment, A5 or A6, and the same holds for the count
            ' and sum pairs.
            Dim chargeCountSql As String = countSqlA1 & monthStart.ToString() & quote & countSqlA2 & monthEnd.ToString() & quote & countSqlA3 & sqlUserName & quote & countSqlA4 & countSqlA5
            Dim chargeSumSql As String = sumSqlA1 & monthStart.ToString() & quote & sumSqlA2 & monthEnd.ToString() & quote & sumSqlA3 & sqlUserName & quote & sumSqlA4 & sumSqlA5
            Dim refundCountSql As String = countSqlA1 & monthStart.ToString() & quote & countSqlA2 & monthEnd.ToString() & quote & countSqlA3 & sqlUserName & quote & countSqlA4 & countSqlA6
            Dim refundSumSql As String = sumSqlA1 & monthStart.ToString() & quote & sumSqlA2 & monthEnd.ToString() & quote & sumSqlA3 & sqlUserName & quote & sumSqlA4 & sumSqlA6
            ' The B and C queries reuse the month boundaries. Each one is overwritten in place
            ' with its full text.
            countSqlB1 = countSqlB1 & monthStart.ToString() & quote & countSqlB2 & monthEnd.ToString() & quote & countSqlB3 & sqlUserName & quote & countSqlB4
            sumSqlB1 = sumSqlB1 & monthStart.ToString() & quote & sumSqlB2 & monthEnd.ToString() & quote & sumSqlB3 & sqlUserName & quote & sumSqlB4
            countSqlC1 = countSqlC1 & monthStart.ToString() & quote & countSqlC2 & monthEnd.ToString() & quote & countSqlC3 & sqlUserName & quote & countSqlC4
            sumSqlC1 = sumSqlC1 & monthStart.ToString() & quote & sumSqlC2 & monthEnd.ToString() & quote & sumSqlC3 & sqlUserName & quote & sumSqlC4
            ' The D pair mirrors the A pair but uses the range boundaries. D5 selects charges and
            ' D6 selects refunds.
            Dim rangeChargeCountSql As String = countSqlD1 & rangeStart.ToString() & quote & countSqlD2 & rangeEnd.ToString() & quote & countSqlD3 & sqlUserName & quote & countSqlD4 & countSqlD5
            Dim rangeChargeSumSql As String = sumSqlD1 & rangeStart.ToString() & quote & sumSqlD2 & rangeEnd.ToString() & quote & sumSqlD3 & sqlUserName & quote & sumSqlD4 & sumSqlD5
            Dim rangeRefundCountSql As String = countSqlD1 & rangeStart.ToString() & quote & countSqlD2 & rangeEnd.ToString() & quote & countSqlD3 & sqlUserName & quote & countSqlD4 & countSqlD6
            Dim rangeRefundSumSql As String = sumSqlD1 & rangeStart.ToString() & quote & sumSqlD2 & rangeEnd.ToString() & quote & sumSqlD3 & sqlUserName & quote & sumSqlD4 & sumSqlD6
            ' The E and F queries also use the range boundaries and are built in place, like B and
            ' C.
            countSqlE1 = countSqlE1 & rangeStart.ToString() & quote & countSqlE2 & rangeEnd.ToString() & quote & countSqlE3 & sqlUserName & quote & countSqlE4
            sumSqlE1 = sumSqlE1 & rangeStart.ToString() & quote & sumSqlE2 & rangeEnd.ToString() & quote & sumSqlE3 & sqlUserName & quote & sumSqlE4
            countSqlF1 = countSqlF1 & rangeStart.ToString() & quote & countSqlF2 & rangeEnd.ToString() & quote & countSqlF3 & sqlUserName & quote & countSqlF4
            sumSqlF1 = sumSqlF1 & rangeStart.ToString() & quote & sumSqlF2 & rangeEnd.ToString() & quote & sumSqlF3 & sqlUserName & quote & sumSqlF4

            ' Builds the connection string from the login form's server, user and password boxes,
            ' with fixed separator fragments between them. None of these values are escaped.
            conn.ConnectionString = LookupTables2.Decode(41961806) & Dialer.LoginForm.SavedServerBox.Text & StringDecoder3.DecodeString(41961805) & Dialer.LoginForm.SavedUsernameBox.Text & StringDecoder3.DecodeString(41961806) & Dialer.LoginForm.SavedPasswordBox.Text & StringDecoder3.DecodeString(41961807)
            ' The outer Try handles failures when opening the connection. The inner Try handles
            ' failures while running queries. The Finally block closes the connection in both
            ' cases.
            Try
                conn.Open()
                Try
                    cmd.Connection = conn
                    cmd.CommandText = countSql1
                    adapter.SelectCommand = cmd
                    ' CInt converts the first column of the first row. A result that cannot be
                    ' converted to Integer raises an exception other than MySqlException, and the
                    ' handlers here do not catch it.
                    count1 = CInt(cmd.ExecuteScalar())
                    cmd.Connection = conn
                    cmd.CommandText = countSql2
                    adapter.SelectCommand = cmd
                    count2 = CInt(cmd.ExecuteScalar())
                    cmd.Connection = conn
                    cmd.CommandText = countSql3
                    adapter.SelectCommand = cmd
                    count3 = CInt(cmd.ExecuteScalar())
                    cmd.Connection = conn
                    cmd.CommandText = countSql4
                    adapter.SelectCommand = cmd
                    count4 = CInt(cmd.ExecuteScalar())
                    cmd.Connection = conn
                    cmd.CommandText = countSql5
                    adapter.SelectCommand = cmd
                    count5 = CInt(cmd.ExecuteScalar())
                    cmd.Connection = conn
                    cmd.CommandText = countSql6
                    adapter.SelectCommand = cmd
                    count6 = CInt(cmd.ExecuteScalar())
                    cmd.Connection = conn
                    cmd.CommandText = countSql7
                    adapter.SelectCommand = cmd
                    count7 = CInt(cmd.ExecuteScalar())
                    cmd.Connection = conn
                    cmd.CommandText = countSql8
                    adapter.SelectCommand = cmd
                    count8 = CInt(cmd.ExecuteScalar())

                    cmd.Connection = conn
                    cmd.CommandText = chargeCountSql
                    adapter.SelectCommand = cmd
                    Dim chargeCount As Integer = CInt(cmd.ExecuteScalar())
                    cmd.Connection = conn
                    cmd.CommandText = refundCountSql
                    adapter.SelectCommand = cmd
                    Dim refundCount As Integer = CInt(cmd.ExecuteScalar())
                    ' A refund sum is read only when the refund count is positive, and then it is
                    ' negated. For example, a stored sum of 30 becomes -30.
                    If refundCount > 0 Then
                        cmd.Connection = conn
                        cmd.CommandText = refundSumSql
                        adapter.SelectCommand = cmd
                        refundTotal = CDbl(cmd.ExecuteScalar())
                        refundTotal *= -1
                    End If
                    ' A zero charge count skips the sum, so chargeTotal stays at 0 instead of
                    ' being converted from an empty result.
                    If chargeCount > 0 Then
                        cmd.Connection = conn
                        cmd.CommandText = chargeSumSql
                        adapter.SelectCommand = cmd
                        chargeTotal = CDbl(cmd.ExecuteScalar())
                    End If
                    ' This gives the net total. With charges of 100 and refunds of 30, chargeTotal
                    ' becomes 100 + (-30) = 70.
                    If refundCount > 0 Then
                        chargeTotal += refundTotal
                    End If
                    ' Only the charge count decides which branch runs. With no charges, the
                    ' fallback text is shown even if refunds exist.
                    If chargeCount > 0 Then
                        Label23.Text = Format(chargeTotal, LookupTables.Decode(41961751))
                    Else
                        Label23.Text = LookupTables2.Decode(41961763)
                    End If

                    cmd.Connection = conn
                    cmd.CommandText = countSqlB1
                    adapter.SelectCommand = cmd
                    Dim countB As Integer = CInt(cmd.ExecuteScalar())
                    Dim totalB As Double
                    ' As with the other sums, the sum query runs only when the count is positive.
                    ' Otherwise the label gets the fallback text.
                    If countB > 0 Then
                        cmd.Connection = conn
                        cmd.CommandText = sumSqlB1
                        adapter.SelectCommand = cmd
                        totalB = CDbl(cmd.ExecuteScalar())
                        Label24.Text = Format(totalB, StringDecryptor.DecryptString(41961769))
                    Else
                        Label24.Text = StringDecoder.GetString(41961770)
                    End If

                    cmd.Connection = conn
                    cmd.CommandText = countSqlC1
                    adapter.SelectCommand = cmd
                    Dim countC As Integer = CInt(cmd.ExecuteScalar())
                    Dim totalC As Double
                    ' This follows the same count-then-sum pattern as the B block, using the month
                    ' boundaries.
                    If countC > 0 Then
                        cmd.Connection = conn
                        cmd.CommandText = sumSqlC1
                        adapter.SelectCommand = cmd
                        totalC = CDbl(cmd.ExecuteScalar())
                        Label25.Text = Format(totalC, LookupTables4.Decode(41961763))
                    Else
                        Label25.Text = StringTable.Decode(41961776)
                    End If

                    cmd.Connection = conn
                    cmd.CommandText = rangeChargeCountSql
                    adapter.SelectCommand = cmd
                    Dim rangeChargeCount As Integer = CInt(cmd.ExecuteScalar())
                    cmd.Connection = conn
                    cmd.CommandText = rangeRefundCountSql
                    adapter.SelectCommand = cmd
                    Dim rangeRefundCount As Integer = CInt(cmd.ExecuteScalar())
                    ' Range refunds are negated and netted against range charges exactly like the
                    ' monthly pair above. Only rangeChargeCount chooses the label branch.
                    If rangeRefundCount > 0 Then
                        cmd.Connection = conn
                        cmd.CommandText = rangeRefundSumSql
                        adapter.SelectCommand = cmd
                        rangeRefundTotal = CDbl(cmd.ExecuteScalar())
                        rangeRefundTotal *= -1
                    End If
                    If rangeChargeCount > 0 Then
                        cmd.Connection = conn
                        cmd.CommandText = rangeChargeSumSql
                        adapter.SelectCommand = cmd
                        rangeChargeTotal = CDbl(cmd.ExecuteScalar())
                    End If
                    If rangeRefundCount > 0 Then
                        rangeChargeTotal += rangeRefundTotal
                    End If
                    ' For example, range charges of 50 and refunds of 20 give 50 + (-20) = 30,
                    ' which is formatted into Label26.
                    If rangeChargeCount > 0 Then
                        Label26.Text = Format(rangeChargeTotal, StringTable.Decode(41961777))
                    Else
                        Label26.Text = LookupTables.Decode(41961791)
                    End If

                    cmd.Connection = conn
                    cmd.CommandText = countSqlE1
                    adapter.SelectCommand = cmd
                    Dim countE As Integer = CInt(cmd.ExecuteScalar())
                    Dim totalE As Double
                    ' This follows the count-then-sum pattern over the range boundaries, and the
                    ' result goes into Label27.
                    If countE > 0 Then
                        cmd.Connection = conn
                        cmd.CommandText = sumSqlE1
                        adapter.SelectCommand = cmd
                        totalE = CDbl(cmd.ExecuteScalar())
                        Label27.Text = Format(totalE, StringDecoder2.GetString(41961781))
                    Else
                        Label27.Text = StringDecryptor.DecryptString(41961770)
                    End If

                    cmd.Connection = conn
                    cmd.CommandText = countSqlF1
                    adapter.SelectCommand = cmd
                    Dim countF As Integer = CInt(cmd.ExecuteScalar())
                    ' totalF is declared inside the branch because nothing outside it reads the
                    ' value.
                    If countF > 0 Then
                        cmd.Connection = conn
                        cmd.CommandText = sumSqlF1
                        adapter.SelectCommand = cmd
                        Dim totalF As Double = CDbl(cmd.ExecuteScalar())
                        Label28.Text = Format(totalF, StringDecryptor2.GetString(41961786))
                    Else
                        Label28.Text = LookupTables4.Decode(41961772)
                    End If
                Catch queryEx As MySqlException
                    ' A query failure shows the server message after a fixed prefix. Execution
                    ' then moves to Finally, and the count labels are still assigned.
                    MsgBox(LookupTables2.Decode(41961816) & queryEx.Message, MsgBoxStyle.OkOnly)
                End Try
            Catch connectEx As MySqlException
                ' Reached when Open fails. No query runs, so every counter stays at 0.
                MessageBox.Show(StringDecryptor.DecryptString(41961828) & connectEx.Message)
            Finally
                ' The connection is closed only if it is not already closed. This covers both a
                ' failed Open and a failed query.
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try
            ' The count labels are filled outside the Try blocks, so they show 0 for any query
            ' that did not complete.
            Label12.Text = count1.ToString()
            Label13.Text = count2.ToString()
            Label14.Text = count3.ToString()
            Label15.Text = count4.ToString()
            Label16.Text = count5.ToString()
            Label17.Text = count6.ToString()
            Label21.Text = count7.ToString()
            Label22.Text = count8.ToString()
        End Sub

        ''' <summary>
        ''' Works from the inside out: the innermost DateAdd moves dateValue by one minus its
        ''' DatePart, the next adds one interval, the outer one subtracts one interval, and DatePart
        ''' reads the result. CByte raises OverflowException for values outside 0 to 255.
        ''' </summary>
        Public Function GetDaysInMonth(ByVal dateValue As DateTime) As Byte
            Return CByte(DatePart(StringDecryptor2.GetString(41961787), DateAdd(LookupTables3.DecodeString(41961930), -1, DateAdd(StringDecoder3.DecodeString(41961785), 1, DateAdd(StringDecoder.GetString(41961771), -DatePart(StringDecoder3.DecodeString(41961786), dateValue) + 1, dateValue)))))
        End Function

        ''' <summary>
        ''' Hide keeps the instance and its labels alive. Showing the same instance again shows the
        ''' old figures, because Load does not run a second time.
        ''' </summary>
        Private Sub ImageButton2_Click() Handles ImageButton2.Click
            Me.Hide()
        End Sub

    End Class
End Namespace
