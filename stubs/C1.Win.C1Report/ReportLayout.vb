' Part of the C1.Win.C1Report stand-in: lays a report's fields and recordset rows out on
' letter-size pages (in points), and as plain text lines.
Namespace C1.Win.C1Report

    Friend Class ReportItem
        Public Text As String
        Public FontName As String
        Public Size As Single
        Public Bold As Boolean
        Public Italic As Boolean
        Public Underline As Boolean
        Public X As Single
        Public Y As Single
        Public Width As Single
    End Class

    Friend Class ReportPage
        Public ReadOnly Items As New List(Of ReportItem)
    End Class

    Friend NotInheritable Class ReportLayout
        Public Const PageWidth As Single = 612
        Public Const PageHeight As Single = 792
        Private Const Margin As Single = 36
        Private Const RowFont As String = "Arial"
        Private Const RowSize As Single = 8

        Private Sub New()
        End Sub

        Public Shared Function Pages(ByVal fields As ReportFieldCollection, ByVal table As DataTable) As List(Of ReportPage)
            Dim result As New List(Of ReportPage)
            Dim page As New ReportPage()
            result.Add(page)
            Dim y As Single = Margin
            Dim width As Single = PageWidth - 2 * Margin

            For Each f As ReportField In fields.All
                If String.IsNullOrEmpty(f.Text) Then Continue For
                Dim size As Single = If(f.Font.Size > 0, f.Font.Size, 10)
                For Each line As String In Lines(f.Text)
                    If y + size * 1.5F > PageHeight - Margin Then
                        page = New ReportPage()
                        result.Add(page)
                        y = Margin
                    End If
                    page.Items.Add(New ReportItem With {.Text = line, .FontName = f.Font.Name, .Size = size,
                        .Bold = f.Font.Bold, .Italic = f.Font.Italic, .Underline = f.Font.Underline,
                        .X = Margin, .Y = y, .Width = width})
                    y += size * 1.5F
                Next
            Next

            If table Is Nothing OrElse table.Columns.Count = 0 Then Return result
            Dim colWidth As Single = width / table.Columns.Count
            Dim lineHeight As Single = RowSize * 1.5F
            y += lineHeight
            Dim rows As New List(Of String())
            rows.Add(table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
            For Each r As DataRow In table.Rows
                rows.Add(r.ItemArray.Select(Function(v) CellText(v)).ToArray())
            Next
            For i As Integer = 0 To rows.Count - 1
                If y + lineHeight > PageHeight - Margin Then
                    page = New ReportPage()
                    result.Add(page)
                    y = Margin
                End If
                For c As Integer = 0 To rows(i).Length - 1
                    page.Items.Add(New ReportItem With {.Text = rows(i)(c), .FontName = RowFont, .Size = RowSize,
                        .Bold = (i = 0), .X = Margin + c * colWidth, .Y = y, .Width = colWidth - 2})
                Next
                y += lineHeight
            Next
            Return result
        End Function

        Public Shared Function TextLines(ByVal fields As ReportFieldCollection, ByVal table As DataTable) As List(Of String)
            Dim lines As New List(Of String)
            For Each f As ReportField In fields.All
                If Not String.IsNullOrEmpty(f.Text) Then lines.AddRange(ReportLayout.Lines(f.Text))
            Next
            If table IsNot Nothing AndAlso table.Columns.Count > 0 Then
                lines.Add(String.Join(vbTab, table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each r As DataRow In table.Rows
                    lines.Add(String.Join(vbTab, r.ItemArray.Select(Function(v) CellText(v))))
                Next
            End If
            Return lines
        End Function

        ''' <summary>A text's lines: a field's text may hold line breaks (Chr(10)).</summary>
        Private Shared Function Lines(ByVal text As String) As String()
            Return text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ChrW(10))
        End Function

        Private Shared Function CellText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return Convert.ToString(value).Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ")
        End Function
    End Class

End Namespace
