' Part of the Microsoft.Office.Interop.Excel stand-in: reads and writes workbooks through NPOI,
' and writes a sheet as comma- or tab-separated text.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Namespace Microsoft.Office.Interop.Excel

    Friend NotInheritable Class WorkbookFile

        Private Sub New()
        End Sub

        Public Shared Function Read(ByVal path As String) As Workbook
            Dim wb As IWorkbook
            Try
                Using fs As FileStream = File.OpenRead(path)
                    wb = WorkbookFactory.Create(fs)
                End Using
            Catch ex As Exception
                Throw New COMException("'" & path & "' could not be opened: " & ex.Message, ex)
            End Try
            Dim book As New Workbook()
            For i As Integer = 0 To wb.NumberOfSheets - 1
                Dim source As ISheet = wb.GetSheetAt(i)
                Dim sheet As Worksheet = book.Worksheets.AddSheet()
                sheet.Name = source.SheetName
                Dim lastCol As Integer = 0
                For r As Integer = source.FirstRowNum To source.LastRowNum
                    Dim row As IRow = source.GetRow(r)
                    If row Is Nothing Then Continue For
                    For Each cell As ICell In row.Cells
                        Dim data As CellData = sheet.Cell(r + 1, cell.ColumnIndex + 1, True)
                        data.Value = CellValue(cell)
                        Dim font As IFont = cell.CellStyle.GetFont(wb)
                        data.Bold = font.IsBold
                        data.Color = FontColor(wb, font)
                        Dim format As String = cell.CellStyle.GetDataFormatString()
                        If Not String.IsNullOrEmpty(format) AndAlso format <> "General" Then data.NumberFormat = format
                        lastCol = Math.Max(lastCol, cell.ColumnIndex)
                    Next
                Next
                For c As Integer = 0 To lastCol
                    sheet.ColumnWidths(c + 1) = source.GetColumnWidth(c) / 256.0
                Next
            Next
            If book.Worksheets.Count = 0 Then book.Worksheets.AddSheet()
            Return book
        End Function

        Private Shared Function CellValue(ByVal cell As ICell) As Object
            Dim type As CellType = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
            Select Case type
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(cell) Then Return DateUtil.GetJavaDate(cell.NumericCellValue)
                    Return cell.NumericCellValue
                Case CellType.String
                    Return cell.StringCellValue
                Case CellType.Boolean
                    Return cell.BooleanCellValue
                Case Else
                    Return Nothing
            End Select
        End Function

        Private Shared Function FontColor(ByVal wb As IWorkbook, ByVal font As IFont) As Integer?
            Dim rgb As Byte() = Nothing
            If TypeOf font Is XSSFFont Then
                Dim c As XSSFColor = DirectCast(font, XSSFFont).GetXSSFColor()
                If c IsNot Nothing Then rgb = c.RGB
            ElseIf TypeOf wb Is HSSFWorkbook AndAlso font.Color <> NPOI.HSSF.Util.HSSFColor.Automatic.Index AndAlso font.Color <> NPOI.HSSF.Util.HSSFColor.Black.Index Then
                Dim c As NPOI.HSSF.Util.HSSFColor = DirectCast(wb, HSSFWorkbook).GetCustomPalette().GetColor(font.Color)
                If c IsNot Nothing Then rgb = c.RGB
            End If
            If rgb Is Nothing OrElse rgb.Length < 3 Then Return Nothing
            Return rgb(0) + rgb(1) * 256 + rgb(2) * 65536
        End Function

        ''' <summary>Writes an .xlsx file if the name says so, else an .xls file.</summary>
        Public Shared Sub Write(ByVal book As Workbook, ByVal path As String)
            Dim wb As IWorkbook = If(path.EndsWith(".xlsx", StringComparison.OrdinalIgnoreCase), CType(New XSSFWorkbook(), IWorkbook), New HSSFWorkbook())
            Dim styles As New Dictionary(Of String, ICellStyle)
            For Each sheet As Worksheet In book.Worksheets.List
                Dim target As ISheet = wb.CreateSheet(sheet.Name)
                If sheet.DefaultWidth > 0 Then target.DefaultColumnWidth = CInt(Math.Round(sheet.DefaultWidth))
                For Each kv In sheet.ColumnWidths
                    target.SetColumnWidth(kv.Key - 1, CInt(Math.Min(255, kv.Value) * 256))
                Next
                For Each kv In sheet.ColumnStyles
                    target.SetDefaultColumnStyle(kv.Key - 1, Style(wb, styles, kv.Value, Nothing))
                Next
                For Each kv In sheet.Cells.OrderBy(Function(k) k.Key)
                    Dim rowIndex As Integer = CInt(kv.Key \ 1000) - 1
                    Dim colIndex As Integer = CInt(kv.Key Mod 1000) - 1
                    Dim row As IRow = If(target.GetRow(rowIndex), target.CreateRow(rowIndex))
                    Dim cell As ICell = row.CreateCell(colIndex)
                    Dim column As CellData = Nothing
                    sheet.ColumnStyles.TryGetValue(colIndex + 1, column)
                    Dim v As Object = kv.Value.Value
                    If TypeOf v Is String Then
                        cell.SetCellValue(CStr(v))
                    ElseIf TypeOf v Is Boolean Then
                        cell.SetCellValue(CBool(v))
                    ElseIf TypeOf v Is DateTime Then
                        cell.SetCellValue(CDate(v))
                    ElseIf v IsNot Nothing AndAlso IsNumeric(v) Then
                        cell.SetCellValue(CDbl(v))
                    ElseIf v IsNot Nothing Then
                        cell.SetCellValue(Convert.ToString(v))
                    End If
                    Dim defaultFormat As String = If(TypeOf v Is DateTime, "m/d/yyyy", Nothing)
                    cell.CellStyle = Style(wb, styles, Merge(kv.Value, column), defaultFormat)
                Next
            Next
            If wb.NumberOfSheets = 0 Then wb.CreateSheet("Sheet1")
            Using fs As FileStream = File.Create(path)
                wb.Write(fs)
            End Using
        End Sub

        ''' <summary>A cell's own settings over its column's.</summary>
        Private Shared Function Merge(ByVal cell As CellData, ByVal column As CellData) As CellData
            If column Is Nothing Then Return cell
            Return New CellData With {.Bold = cell.Bold OrElse column.Bold,
                                      .Color = If(cell.Color, column.Color),
                                      .NumberFormat = If(cell.NumberFormat, column.NumberFormat)}
        End Function

        Private Shared Function Style(ByVal wb As IWorkbook, ByVal cache As Dictionary(Of String, ICellStyle), ByVal data As CellData, ByVal defaultFormat As String) As ICellStyle
            Dim format As String = If(data.NumberFormat, defaultFormat)
            Dim key As String = data.Bold & "|" & If(data.Color.HasValue, CStr(data.Color.Value), "") & "|" & format
            Dim result As ICellStyle = Nothing
            If cache.TryGetValue(key, result) Then Return result
            result = wb.CreateCellStyle()
            Dim font As IFont = wb.CreateFont()
            font.IsBold = data.Bold
            If data.Color.HasValue Then
                Dim c As Integer = data.Color.Value
                Dim r As Byte = CByte(c And &HFF), g As Byte = CByte((c >> 8) And &HFF), b As Byte = CByte((c >> 16) And &HFF)
                If TypeOf font Is XSSFFont Then
                    DirectCast(font, XSSFFont).SetColor(New XSSFColor(New Byte() {r, g, b}))
                Else
                    Dim palette As HSSFPalette = DirectCast(wb, HSSFWorkbook).GetCustomPalette()
                    Dim similar As NPOI.HSSF.Util.HSSFColor = If(palette.FindColor(r, g, b), palette.FindSimilarColor(r, g, b))
                    font.Color = similar.Indexed
                End If
            End If
            result.SetFont(font)
            If Not String.IsNullOrEmpty(format) Then result.DataFormat = wb.CreateDataFormat().GetFormat(format)
            cache(key) = result
            Return result
        End Function

        ''' <summary>Writes the first sheet as lines of fields split by separator, from A1 to the
        ''' last cell used, each value as its text.</summary>
        Public Shared Sub WriteText(ByVal book As Workbook, ByVal path As String, ByVal separator As Char)
            Dim sheet As Worksheet = book.Worksheets.List(0)
            Dim lastRow As Integer = 0, lastCol As Integer = 0
            For Each key As Long In sheet.Cells.Where(Function(kv) kv.Value.Value IsNot Nothing).Select(Function(kv) kv.Key)
                lastRow = Math.Max(lastRow, CInt(key \ 1000))
                lastCol = Math.Max(lastCol, CInt(key Mod 1000))
            Next
            Dim lines As New List(Of String)
            For r As Integer = 1 To lastRow
                Dim fields(lastCol - 1) As String
                For c As Integer = 1 To lastCol
                    Dim data As CellData = sheet.Cell(r, c, False)
                    fields(c - 1) = Quote(If(data Is Nothing, "", Text(data.Value)), separator)
                Next
                lines.Add(String.Join(separator, fields))
            Next
            File.WriteAllLines(path, lines)
        End Sub

        Private Shared Function Text(ByVal v As Object) As String
            If v Is Nothing Then Return ""
            If TypeOf v Is DateTime Then
                Dim d As DateTime = CDate(v)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToShortDateString(), d.ToString(CultureInfo.CurrentCulture))
            End If
            If TypeOf v Is Boolean Then Return If(CBool(v), "TRUE", "FALSE")
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function

        Private Shared Function Quote(ByVal s As String, ByVal separator As Char) As String
            If s.IndexOf(separator) >= 0 OrElse s.IndexOf(""""c) >= 0 OrElse s.IndexOf(ControlChars.Lf) >= 0 OrElse s.IndexOf(ControlChars.Cr) >= 0 Then
                Return """" & s.Replace("""", """""") & """"
            End If
            Return s
        End Function
    End Class

End Namespace
