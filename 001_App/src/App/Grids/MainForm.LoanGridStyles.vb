' Defines how RecordGrid lays out its columns and how the File menu starts loading a spreadsheet.
' Each Build routine creates a DataGridTableStyle, adds text-box columns bound by MappingName to
' column names in the bound data, and registers the style in RecordGrid.TableStyles. The columns
' appear in the order they are added. The first style lays out sixteen pledge and loan fields and
' the second lays out four transaction fields. The menu handler only picks a file and starts
' Timer03, so the spreadsheet is loaded later by that timer.
Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits Form

    ''' <summary>
    ''' Builds the sixteen-column loan layout. Every column is an editable, left-aligned text box,
    ''' and only the last-action date and book value columns get a display Format.
    ''' </summary>
    Private Sub BuildFirstTableStyle()
        Dim tableStyle As New DataGridTableStyle
        With tableStyle
            ' The alternating color shades every other row, and the selection color marks the
            ' selected row. Both style rules are repeated unchanged in the second layout.
            .AlternatingBackColor = Color.AliceBlue
            .SelectionBackColor = Color.LightSteelBlue
            Dim pledgeDateColumn As New DataGridTextBoxColumn
            With pledgeDateColumn
                ' MappingName must match the data column's name exactly, or the style will not
                ' bind to that column.
                .MappingName = "PledgeDate"
                .HeaderText = "Pledge Date"
                ' Widths are in pixels. This column and most others are 140 to 175 pixels wide.
                .Width = 140
                ' Setting NullText to vbNullString shows a DBNull cell as blank instead of the
                ' grid's default "(null)" text.
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                ' Editing is enabled column by column. Every column in both layouts sets ReadOnly
                ' to False, including the ID column in the second layout.
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(pledgeDateColumn)

            Dim repColumn As New DataGridTextBoxColumn
            With repColumn
                .MappingName = "Rep"
                .HeaderText = "Representative"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(repColumn)

            Dim entityMerchColumn As New DataGridTextBoxColumn
            With entityMerchColumn
                .MappingName = "EntityMerch"
                .HeaderText = "Entity Name"
                .Width = 140
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(entityMerchColumn)

            Dim entityForeignColumn As New DataGridTextBoxColumn
            With entityForeignColumn
                .MappingName = "EntityForeign"
                .HeaderText = "Foreign Entity"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(entityForeignColumn)

            Dim portfolioColumn As New DataGridTextBoxColumn
            With portfolioColumn
                .MappingName = "Portfolio"
                .HeaderText = "Portfolio"
                .Width = 175
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(portfolioColumn)

            Dim ownerColumn As New DataGridTextBoxColumn
            With ownerColumn
                .MappingName = "Owner"
                .HeaderText = "Owner Name"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(ownerColumn)

            Dim lenderColumn As New DataGridTextBoxColumn
            With lenderColumn
                .MappingName = "Lender"
                .HeaderText = "Lender Name"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(lenderColumn)

            Dim totalBalanceColumn As New DataGridTextBoxColumn
            With totalBalanceColumn
                ' Total Balance has no Format, so its value shows in the default conversion
                ' without thousands separators. Book Value, by contrast, is formatted with
                ' separators.
                .MappingName = "TotalBalance"
                .HeaderText = "Total Balance"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(totalBalanceColumn)

            Dim intRateColumn As New DataGridTextBoxColumn
            With intRateColumn
                ' The header marks this column as a percentage, but no Format is set. The value is
                ' shown exactly as stored and is not scaled by 100.
                .MappingName = "IntRate"
                .HeaderText = "Interest Rate (%)"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(intRateColumn)

            Dim rankColumn As New DataGridTextBoxColumn
            With rankColumn
                ' The data column is named RRank but is headed "Assigned Rating". Anyone searching
                ' the data for this field must use the mapping name.
                .MappingName = "RRank"
                .HeaderText = "Assigned Rating"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(rankColumn)

            Dim firstPaymentAmtColumn As New DataGridTextBoxColumn
            With firstPaymentAmtColumn
                .MappingName = "FirstPaymentAmt"
                .HeaderText = "First Payment Amt"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(firstPaymentAmtColumn)

            Dim firstPaymentDateColumn As New DataGridTextBoxColumn
            With firstPaymentDateColumn
                ' The payment date columns set no Format. A DateTime value here uses the default
                ' conversion, which can include a time part, unlike the formatted last-action
                ' date.
                .MappingName = "FirstPaymentDate"
                .HeaderText = "First Payment Date"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(firstPaymentDateColumn)

            Dim nextPaymentDateColumn As New DataGridTextBoxColumn
            With nextPaymentDateColumn
                .MappingName = "NextPaymentDate"
                .HeaderText = "Next Payment Date"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(nextPaymentDateColumn)

            Dim finalPaymentDateColumn As New DataGridTextBoxColumn
            With finalPaymentDateColumn
                .MappingName = "FinalPaymentDate"
                .HeaderText = "Final Payment Date"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(finalPaymentDateColumn)

            Dim lastActionDateColumn As New DataGridTextBoxColumn
            With lastActionDateColumn
                ' EDate is shown under the header "Last Action Date".
                .MappingName = "EDate"
                .HeaderText = "Last Action Date"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                ' The Format only affects formattable values. A date with month 3, day 7 shows as
                ' 03/07 followed by its four-digit year. A plain string is shown unchanged.
                .Format = "MM/dd/yyyy"
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(lastActionDateColumn)

            Dim bookValueColumn As New DataGridTextBoxColumn
            With bookValueColumn
                .MappingName = "BookValue"
                .HeaderText = "Book Value"
                .Width = 160
                .NullText = vbNullString
                ' The Format "#,##0.00" gives thousands separators and exactly two decimals. For
                ' example, 1234.5 shows as 1,234.50 and 0 shows as 0.00.
                .Format = "#,##0.00"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(bookValueColumn)
        End With
        ' Registering the style here is what makes the grid use it. Any column settings changed
        ' after this call still apply, because the grid keeps a reference to the same style
        ' object.
        RecordGrid.TableStyles.Add(tableStyle)
    End Sub

    ''' <summary>
    ''' Builds the four-column transaction layout with the same colors and conventions as the first
    ''' style. The ID column is narrower, at 75 pixels.
    ''' </summary>
    Private Sub BuildSecondTableStyle()
        Dim tableStyle As New DataGridTableStyle
        With tableStyle
            .AlternatingBackColor = Color.AliceBlue
            .SelectionBackColor = Color.LightSteelBlue

            Dim idColumn As New DataGridTextBoxColumn
            With idColumn
                .MappingName = "AutoID"
                .HeaderText = "ID"
                .Width = 75
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(idColumn)

            Dim transTypeColumn As New DataGridTextBoxColumn
            With transTypeColumn
                .MappingName = "TransType"
                .HeaderText = "Trans Type"
                .Width = 130
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(transTypeColumn)

            Dim entityCodeColumn As New DataGridTextBoxColumn
            With entityCodeColumn
                .MappingName = "EntityCode"
                .HeaderText = "Entity Code"
                .Width = 160
                .NullText = vbNullString
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(entityCodeColumn)

            Dim transDateColumn As New DataGridTextBoxColumn
            With transDateColumn
                ' The mapping is "Tdate" with a lowercase d, and it must match the data column's
                ' name exactly.
                .MappingName = "Tdate"
                .HeaderText = "Trans Date"
                .Width = 160
                .NullText = vbNullString
                ' Same month/day/four-digit-year pattern as the last-action date in the first
                ' layout.
                .Format = "MM/dd/yyyy"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = False
            End With
            .GridColumnStyles.Add(transDateColumn)
        End With
        RecordGrid.TableStyles.Add(tableStyle)
    End Sub

    ''' <summary>
    ''' Runs when FileMenuItem is clicked. It does no file reading itself and only hands off to
    ''' Timer03 once a file is chosen.
    ''' </summary>
    Private Sub OnOpenClick(ByVal sender As System.Object, ByVal e As EventArgs) Handles FileMenuItem.Click
        ' The filter is a "label|pattern" pair, so the dialog lists only files ending in .xls.
        FileDialog.Filter = "Excel files|*.xls"

        ' And does not short-circuit, so FileName is read even when the dialog is cancelled. The
        ' Trim test rejects a name that is empty or only spaces.
        If FileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK And FileDialog.FileName.Trim <> "" Then
            ' The wait cursor is set before the timer starts, and this handler does not restore it
            ' before returning.
            Me.Cursor = Cursors.WaitCursor
            ' Starting the timer lets this handler return at once, so the dialog closes and the
            ' form repaints before the timer's work begins.
            Timer03.Start()
        End If
    End Sub
End Class
End Namespace
