' Rewrites the text of individual input boxes when focus leaves them, and runs a save pass over
' every row bound to Records when the submit button is clicked. Each Leave handler uses a Do While
' with an unconditional exit as a one-shot test: non-blank text is converted with CDate or CDbl
' and written back in a fixed pattern, and blank text gets a placeholder. Text that does not
' convert makes CDate or CDbl raise an exception inside the handler. The click path calls
' QueryRowCount and then ProcessRecords, which walks Records through the form's BindingContext.
' The shared field SharedStringThree can end that walk early and decides what happens once it
' finishes.
Imports System.Math
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports ChilkatDotNet
Imports USAePayAPI


Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Do While with an unconditional Exit Sub acts as an If: the body runs at most once.
    ''' Assigning the DateTime back to Text rewrites the entry in the current culture's short date
    ''' format. Blank text falls through to the blank "  /  /    " mask.
    ''' </summary>
    Private Sub FormatDateOnChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleBox.Leave
        Do While TitleBox.Text.Replace("/", "").Trim <> ""
            Dim jc As DateTime = CDate(TitleBox.Text)
            TitleBox.Text = jc
            Exit Sub
        Loop
        TitleBox.Text = "  /  /    "
    End Sub

    ''' <summary>
    ''' Unlike the masked date boxes, only an empty string skips parsing, so text made only of
    ''' spaces still reaches CDate.
    ''' </summary>
    Private Sub FormatDateOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZipBox.Leave
        Do While ZipBox.Text <> ""
            Dim jc As DateTime = CDate(ZipBox.Text)
            ZipBox.Text = jc
            Exit Sub
        Loop
        ' Blank input is normalised to an empty string rather than the "  /  /    " mask used by
        ' the other date boxes.
        ZipBox.Text = ""
    End Sub

    Private Sub FormatAmountOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceBox.Leave
        Dim I As Double
        Dim Q As String
        ' A bare "0" or blank becomes a single space. Anything else is parsed as a number and
        ' shown with two decimals and group separators, so 1234.5 becomes "1,234.50".
        Do While ReferenceBox.Text.Trim = "0" Or ReferenceBox.Text.Trim = ""
            Q = " "
            ReferenceBox.Text = Q
            Exit Sub
        Loop
        ' Reached only when the text is neither blank nor "0". The CDbl result is reformatted, so
        ' an entry of -1234.5 comes back as "-1,234.50".
        I = CDbl(ReferenceBox.Text)
        Q = Format(I, "##,###,###,###,##0.00")
        ReferenceBox.Text = Q
    End Sub

    Private Sub FormatQuantityOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBox.Leave
        Dim Q As String
        ' Here "0" is not treated specially: it parses and is shown as "0.00".
        Do While StatusBox.Text.Trim <> ""
            Dim i As Double = CDbl(StatusBox.Text)
            Q = Format(i, "##,###,###,###,##0.00")
            StatusBox.Text = Q
            Exit Sub
        Loop
        ' Blank input becomes "0.00", so this box never stays empty after losing focus.
        Q = "0.00"
        StatusBox.Text = Q
    End Sub

    Private Sub FormatRateOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CityBox.Leave
        Dim Q As String
        ' Same numeric rule as the amount fields with a "$" prefix: 1234.5 becomes "$1,234.50". A
        ' bare "0" or blank clears the box.
        Do While CityBox.Text.Trim <> "0" And CityBox.Text.Trim <> ""
            Dim i As Double = CDbl(CityBox.Text)
            Q = Format(i, "$###,###,###,##0.00")
            CityBox.Text = Q
            Exit Sub
        Loop
        CityBox.Text = ""
    End Sub

    Private Sub FormatTotalOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountryBox.Leave
        Dim Q As String
        ' A bare "0" or blank clears the box. Any other text must convert with CDbl before the
        ' pattern is applied.
        Do While CountryBox.Text.Trim <> "0" And CountryBox.Text.Trim <> ""
            Dim i As Double = CDbl(CountryBox.Text)
            Q = Format(i, "dd-MMM-yyyy")
            CountryBox.Text = Q
            Exit Sub
        Loop
        CountryBox.Text = ""
    End Sub

    Private Sub FormatStartDateOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmBox.Leave
        ' A bare "0" or blank is replaced with two spaces. Any other text is reparsed as a date.
        Do While ConfirmBox.Text <> "0" And ConfirmBox.Text.Trim <> ""
            Dim jc As DateTime = CDate(ConfirmBox.Text)
            ConfirmBox.Text = jc
            Exit Sub
        Loop
        ConfirmBox.Text = "  "
    End Sub

    Private Sub FormatEndDateOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slot34.Leave
        Do While Slot34.Text.Replace("/", "").Trim <> ""
            Dim jc As DateTime = CDate(Slot34.Text)
            Slot34.Text = jc
            Exit Sub
        Loop
        Slot34.Text = "  /  /    "
    End Sub

    ''' <summary>
    ''' The reformat runs only when the text is longer than eight characters. A text of exactly
    ''' eight characters is left as typed, and shorter text is never parsed, so it cannot raise a
    ''' conversion error here.
    ''' </summary>
    Private Sub FormatShortDateOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox12.Leave
        Dim Q As DateTime
        Do While InputBox12.Text.Length > 8
            Q = CDate(InputBox12.Text)
            InputBox12.Text = Format(Q, "dd/MM/yyyy")
            ' Exit Do instead of Exit Sub, which is harmless because nothing follows the loop.
            Exit Do
        Loop
    End Sub

    Private Sub ValidateDueDate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox16.Leave
        Do While InputBox16.Text.Replace("/", "").Trim <> ""
            Dim jc As DateTime = CDate(InputBox16.Text)
            InputBox16.Text = jc
            Exit Sub
        Loop
        InputBox16.Text = "  /  /    "
    End Sub

    Private Sub ValidateReceivedDate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox17.Leave
        Do While InputBox17.Text.Replace("/", "").Trim <> ""
            Dim jc As DateTime = CDate(InputBox17.Text)
            InputBox17.Text = jc
            Exit Sub
        Loop
        InputBox17.Text = "  /  /    "
    End Sub

    ''' <summary>
    ''' Blank or "0" both end up as "0.00". Any other number gets two decimals and group separators.
    ''' </summary>
    Private Sub FormatBalanceOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox19.Leave
        Dim Q As String
        Do While InputBox19.Text.Trim <> "0" And InputBox19.Text.Trim <> ""
            Dim i As Double = CDbl(InputBox19.Text)
            Q = Format(i, "##,###,###,###,##0.00")
            InputBox19.Text = Q
            Exit Sub
        Loop
        Q = "0.00"
        InputBox19.Text = Q
    End Sub

    ''' <summary>
    ''' Follows the same rule as the ReferenceBox handler: "0" or blank becomes a single space.
    ''' </summary>
    Private Sub FormatDiscountOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox20.Leave
        Dim I As Double
        Dim Q As String
        Do While InputBox20.Text.Trim = "0" Or InputBox20.Text.Trim = ""
            Q = " "
            InputBox20.Text = Q
            Exit Sub
        Loop
        I = CDbl(InputBox20.Text)
        Q = Format(I, "##,###,###,###,##0.00")
        InputBox20.Text = Q
    End Sub

    ''' <summary>
    ''' Blank becomes "0.00", while "0" itself is parsed and formatted to the same "0.00".
    ''' </summary>
    Private Sub FormatTaxOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox22.Leave
        Dim Q As String
        Do While InputBox22.Text.Trim <> ""
            Dim i As Double = CDbl(InputBox22.Text)
            Q = Format(i, "##,###,###,###,##0.00")
            InputBox22.Text = Q
            Exit Sub
        Loop
        Q = "0.00"
        InputBox22.Text = Q

    End Sub

    ''' <summary>
    ''' Uses the dollar pattern, so 1234.5 becomes "$1,234.50". A bare "0" or blank clears the box.
    ''' </summary>
    Private Sub FormatFeeOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox23.Leave
        Dim Q As String
        Do While InputBox23.Text.Trim <> "0" And InputBox23.Text.Trim <> ""
            Dim i As Double = CDbl(InputBox23.Text)
            Q = Format(i, "$###,###,###,##0.00")
            InputBox23.Text = Q
            Exit Sub
        Loop
        InputBox23.Text = ""

    End Sub

    ''' <summary>
    ''' A bare "0" or blank clears the box. Other text must convert with CDbl before the pattern is
    ''' applied.
    ''' </summary>
    Private Sub FormatFreightOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox24.Leave
        Dim Q As String
        Do While InputBox24.Text.Trim <> "0" And InputBox24.Text.Trim <> ""
            Dim i As Double = CDbl(InputBox24.Text)
            Q = Format(i, "dd-MMM-yyyy")
            InputBox24.Text = Q
            Exit Sub
        Loop
        InputBox24.Text = ""
    End Sub

    Private Sub FormatSubtotalOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox25.Leave
        Dim Q As String
        Do While InputBox25.Text.Trim <> ""
            Dim i As Double = CDbl(InputBox25.Text)
            ' The "00000" pattern pads to five digits and rounds away fractions, so 42 becomes
            ' "00042" and 42.6 becomes "00043". Values of six or more digits are shown in full.
            Q = Format(i, "00000")
            InputBox25.Text = Q
            Exit Sub
        Loop
        ' Blank becomes a single "0", not the padded "00000".
        Q = "0"
        InputBox25.Text = Q
    End Sub

    ''' <summary>
    ''' Follows the same padding rule as InputBox25: 7 becomes "00007", and blank becomes "0".
    ''' </summary>
    Private Sub FormatWeightOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox26.Leave
        Dim Q As String
        Do While InputBox26.Text.Trim <> ""
            Dim i As Double = CDbl(InputBox26.Text)
            Q = Format(i, "00000")
            InputBox26.Text = Q
            Exit Sub
        Loop
        Q = "0"
        InputBox26.Text = Q

    End Sub

    ''' <summary>
    ''' Blank text empties the box. Anything else must convert with CDbl before the pattern is
    ''' applied.
    ''' </summary>
    Private Sub FormatVolumeOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox27.Leave
        Dim Q As String
        Do While InputBox27.Text.Trim <> ""
            Dim i As Double = CDbl(InputBox27.Text)
            Q = Format(i, "dd-MMMM-yyyy")
            InputBox27.Text = Q
            Exit Sub
        Loop
        Q = ""
        InputBox27.Text = Q
    End Sub
    ''' <summary>
    ''' Blank text empties the box. Non-blank text goes through CDbl before the pattern is applied.
    ''' </summary>
    Private Sub FormatLengthOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox28.Leave
        Dim Q As String
        Do While InputBox28.Text.Trim <> ""
            Dim i As Double = CDbl(InputBox28.Text)
            Q = Format(i, "MM/dd/yyyy")
            InputBox28.Text = Q
            Exit Sub
        Loop
        Q = ""
        InputBox28.Text = Q

    End Sub

    ''' <summary>
    ''' Blank text empties the box. Non-blank text goes through CDbl before the pattern is applied.
    ''' </summary>
    Private Sub FormatWidthOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox29.Leave
        Dim Q As String
        Do While InputBox29.Text.Trim <> ""
            Dim i As Double = CDbl(InputBox29.Text)
            Q = Format(i, "MM/yy")
            InputBox29.Text = Q
            Exit Sub
        Loop
        Q = ""
        InputBox29.Text = Q
    End Sub

    ''' <summary>
    ''' Applies the same length-over-eight rule as the InputBox12 handler, with a "dd/MM/yyyy"
    ''' result.
    ''' </summary>
    Private Sub FormatCreatedOnLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputBox30.Leave
        Dim Q As DateTime
        Do While InputBox30.Text.Length > 8
            Q = CDate(InputBox30.Text)
            InputBox30.Text = Format(Q, "dd/MM/yyyy")
            Exit Do
        Loop
    End Sub

    ''' <summary>
    ''' QueryRowCount runs to completion before the record pass starts.
    ''' </summary>
    Private Sub OnRunButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButton.Click
        QueryRowCount()
        Call ProcessRecords()
    End Sub

    ''' <summary>
    ''' Positions the grid on row 0 first, so the pass starts at the first record whatever row was
    ''' selected before.
    ''' </summary>
    Private Sub ProcessRecords()
        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)
        ' The row count is taken once, before the loop. The loop bound does not follow rows added
        ' or removed while it runs.
        Dim q As Integer = BindingContext.Item(Records).Count
        Dim I As Integer = CInt(q.ToString)
        Dim s As Integer = BindingContext.Item(Records).Count
        ' The progress bar maximum equals the iteration count, so a full pass ends with the value
        ' exactly at the maximum.
        ProgressBar.Maximum = s
        ProgressBar.Value = 0
        Dim boc As Integer = I
        For I = 1 To boc
            ' The field is rechecked on every iteration, so a change made by a handler that runs
            ' during DoEvents stops the pass before the next save.
            If SharedStringThree = "BANKS" Then Exit For
            ' SaveRecord acts on the current row, and MoveToNextRecord then advances it, so this
            ' order saves row 0 first.
            SaveRecord()
            MoveToNextRecord()
            ProgressBar.Value = ProgressBar.Value + 1
            ' Lets the form repaint the progress bar and process other pending events between
            ' rows.
            Application.DoEvents()
        Next

        ProgressBar.Value = 0
        ' With "CUSTOMER", the field is switched to "DEBTOR" and the method returns without
        ' touching the label or the timer. Every other value, including a stop on "BANKS", reaches
        ' the label update and starts ClockTimer.
        If SharedStringThree = "CUSTOMER" Then
            SharedStringThree = "DEBTOR"
            Exit Sub
        Else
            ErrorLabel.BackColor = Color.Yellow
        End If
        ErrorLabel.Text = "IMPORTING TYPE " + "DEBTOR.TPRT"
        ClockTimer.Start()
    End Sub
    ''' <summary>
    ''' Advances the binding position of Records by one, which moves the current row that SaveRecord
    ''' reads on the next iteration.
    ''' </summary>
    Private Sub MoveToNextRecord()
        BindingContext.Item(Records).Position += 1
    End Sub


End Class

End Namespace
