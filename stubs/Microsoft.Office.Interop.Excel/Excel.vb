' Stand-in for Microsoft.Office.Interop.Excel, written from the program's callers. It keeps
' workbooks, sheets and cells (A1 addresses; an address Excel would refuse raises an error), and
' hands the files to NPOI: SaveAs writes .xls, or .xlsx by the name, with values, bold, font
' colour, number formats, column widths and sheet names; file format 6 writes comma-separated
' text and -4158 tab-separated text; Workbooks.Open and Workbooks.Add(file) read a workbook back.
' CreateObject("Excel.Application") finds Application by its ProgId.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlSaveAsAccessMode
        xlNoChange = 1
    End Enum

    <ProgId("Excel.Application"), ComVisible(True)>
    Public Class Application
        Private ReadOnly _workbooks As New Workbooks()

        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public Sub Quit()
            _workbooks.Close()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Private ReadOnly _open As New List(Of Workbook)

        ''' <summary>A new workbook of one sheet, or a copy of the workbook file given.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            Dim book As Workbook
            If TypeOf Template Is String Then
                book = WorkbookFile.Read(CStr(Template))
            Else
                book = New Workbook()
                book.Worksheets.AddSheet()
            End If
            _open.Add(book)
            Return book
        End Function

        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As Workbook = WorkbookFile.Read(Filename)
            _open.Add(book)
            Return book
        End Function

        Public Sub Close()
            _open.Clear()
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly _sheets As New Sheets()

        ''' <summary>Whether the workbook counts as saved; nothing here prompts to save.</summary>
        Public Property Saved As Boolean

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return _sheets
            End Get
        End Property

        ''' <summary>Writes the workbook: FileFormat 6 as comma-separated text, -4158 as
        ''' tab-separated text (the first sheet), otherwise .xlsx or .xls by the name.</summary>
        Public Sub SaveAs(ByVal Filename As Object, Optional ByVal FileFormat As Object = Nothing, Optional ByVal Password As Object = Nothing,
                          Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing,
                          Optional ByVal CreateBackup As Object = Nothing, Optional ByVal AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange,
                          Optional ByVal ConflictResolution As Object = Nothing, Optional ByVal AddToMru As Object = Nothing,
                          Optional ByVal TextCodepage As Object = Nothing, Optional ByVal TextVisualLayout As Object = Nothing,
                          Optional ByVal Local As Object = Nothing)
            Dim path As String = CStr(Filename)
            Dim format As Integer = 0
            If FileFormat IsNot Nothing AndAlso Not TypeOf FileFormat Is System.Reflection.Missing Then format = CInt(FileFormat)
            Select Case format
                Case 6
                    WorkbookFile.WriteText(Me, path, ","c)
                Case -4158
                    WorkbookFile.WriteText(Me, path, ControlChars.Tab)
                Case Else
                    WorkbookFile.Write(Me, path)
            End Select
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
        End Sub
    End Class

    Public Class Sheets
        Friend ReadOnly List As New List(Of Worksheet)

        ''' <summary>A sheet by its number (from 1) or its name.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then
                    For Each s As Worksheet In List
                        If String.Equals(s.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return s
                    Next
                    Throw New COMException("Invalid index.", &H8002000B)
                End If
                Dim i As Integer = CInt(Index)
                If i < 1 OrElse i > List.Count Then Throw New COMException("Invalid index.", &H8002000B)
                Return List(i - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Friend Function AddSheet() As Worksheet
            Dim sheet As New Worksheet() With {.Name = "Sheet" & (List.Count + 1)}
            List.Add(sheet)
            Return sheet
        End Function
    End Class

    ''' <summary>What one cell, or one whole column, holds.</summary>
    Friend Class CellData
        Public Value As Object
        Public Bold As Boolean
        Public Color As Integer?
        Public NumberFormat As String
    End Class

    Public Class Worksheet
        Friend Const MaxRows As Integer = 65536
        Friend Const MaxColumns As Integer = 256
        Friend ReadOnly Cells As New Dictionary(Of Long, CellData)
        Friend ReadOnly ColumnStyles As New Dictionary(Of Integer, CellData)
        Friend ReadOnly ColumnWidths As New Dictionary(Of Integer, Double)
        Friend DefaultWidth As Double = 0

        Public Property Name As String = "Sheet1"

        ''' <summary>All the sheet's columns.</summary>
        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, 1, 1, MaxRows, MaxColumns)
            End Get
        End Property

        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Dim r As Range = Excel.Range.Parse(Me, CStr(Cell1))
                If Cell2 IsNot Nothing AndAlso Not TypeOf Cell2 Is System.Reflection.Missing Then
                    Dim r2 As Range = Excel.Range.Parse(Me, CStr(Cell2))
                    r = New Range(Me, Math.Min(r.Row1, r2.Row1), Math.Min(r.Col1, r2.Col1), Math.Max(r.Row2, r2.Row2), Math.Max(r.Col2, r2.Col2))
                End If
                Return r
            End Get
        End Property

        Friend Shared Function Key(ByVal row As Integer, ByVal col As Integer) As Long
            Return CLng(row) * 1000 + col
        End Function

        Friend Function Cell(ByVal row As Integer, ByVal col As Integer, ByVal create As Boolean) As CellData
            Dim data As CellData = Nothing
            If Not Cells.TryGetValue(Key(row, col), data) AndAlso create Then
                data = New CellData()
                Cells(Key(row, col)) = data
            End If
            Return data
        End Function
    End Class

    ''' <summary>A rectangle of cells (rows and columns from 1).</summary>
    Public Class Range
        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly Row1, Col1, Row2, Col2 As Integer
        Private ReadOnly _font As RangeFont

        Friend Sub New(ByVal sheet As Worksheet, ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
            Me.Sheet = sheet
            Me.Row1 = row1
            Me.Col1 = col1
            Me.Row2 = row2
            Me.Col2 = col2
            _font = New RangeFont(Me)
        End Sub

        ''' <summary>Reads an A1 address ("B4", "$B$4", "A1:C9", "B:B"); anything else is refused
        ''' as Excel refuses it.</summary>
        Friend Shared Function Parse(ByVal sheet As Worksheet, ByVal address As String) As Range
            Dim text As String = If(address, "").Trim().ToUpperInvariant()
            Dim c1, c2, r1, r2 As Integer
            Dim m = System.Text.RegularExpressions.Regex.Match(text, "^\$?([A-Z]{1,3})\$?([0-9]{1,7})(?::\$?([A-Z]{1,3})\$?([0-9]{1,7}))?$")
            If m.Success Then
                c1 = ColumnNumber(m.Groups(1).Value)
                r1 = CInt(m.Groups(2).Value)
                c2 = If(m.Groups(3).Success, ColumnNumber(m.Groups(3).Value), c1)
                r2 = If(m.Groups(4).Success, CInt(m.Groups(4).Value), r1)
            Else
                m = System.Text.RegularExpressions.Regex.Match(text, "^\$?([A-Z]{1,3}):\$?([A-Z]{1,3})$")
                If Not m.Success Then Throw New COMException("Exception from HRESULT: 0x800A03EC", &H800A03EC)
                c1 = ColumnNumber(m.Groups(1).Value)
                c2 = ColumnNumber(m.Groups(2).Value)
                r1 = 1
                r2 = Worksheet.MaxRows
            End If
            If r1 < 1 OrElse r2 < 1 OrElse r1 > Worksheet.MaxRows OrElse r2 > Worksheet.MaxRows OrElse c1 > Worksheet.MaxColumns OrElse c2 > Worksheet.MaxColumns Then
                Throw New COMException("Exception from HRESULT: 0x800A03EC", &H800A03EC)
            End If
            Return New Range(sheet, Math.Min(r1, r2), Math.Min(c1, c2), Math.Max(r1, r2), Math.Max(c1, c2))
        End Function

        Private Shared Function ColumnNumber(ByVal letters As String) As Integer
            Dim n As Integer = 0
            For Each ch As Char In letters
                n = n * 26 + (AscW(ch) - AscW("A"c) + 1)
            Next
            Return n
        End Function

        Private ReadOnly Property WholeColumns As Boolean
            Get
                Return Row1 = 1 AndAlso Row2 = Worksheet.MaxRows
            End Get
        End Property

        ''' <summary>Applies a change to each cell of the range, or to whole columns' styles.</summary>
        Friend Sub ForEachCell(ByVal change As Action(Of CellData), ByVal touchesValue As Boolean)
            If WholeColumns AndAlso Not touchesValue Then
                For c As Integer = Col1 To Col2
                    Dim style As CellData = Nothing
                    If Not Sheet.ColumnStyles.TryGetValue(c, style) Then
                        style = New CellData()
                        Sheet.ColumnStyles(c) = style
                    End If
                    change(style)
                    For Each kv In Sheet.Cells
                        If CInt(kv.Key Mod 1000) = c Then change(kv.Value)
                    Next
                Next
                Return
            End If
            For r As Integer = Row1 To Row2
                For c As Integer = Col1 To Col2
                    change(Sheet.Cell(r, c, True))
                Next
            Next
        End Sub

        ''' <summary>The first cell's value; setting it sets every cell of the range.</summary>
        Public Property Value As Object
            Get
                Dim data As CellData = Sheet.Cell(Row1, Col1, False)
                Return If(data Is Nothing, Nothing, data.Value)
            End Get
            Set(ByVal v As Object)
                If v Is Nothing OrElse IsDBNull(v) Then v = Nothing
                ForEachCell(Sub(d) d.Value = Entered(v, d), True)
            End Set
        End Property

        ''' <summary>A value as Excel keeps it when it is entered: text that reads as a number
        ''' becomes that number, unless the cell or its column is formatted as text ("@").</summary>
        Private Function Entered(ByVal v As Object, ByVal cell As CellData) As Object
            If Not TypeOf v Is String Then Return v
            Dim style As CellData = Nothing
            Dim format As String = cell.NumberFormat
            If format Is Nothing AndAlso Sheet.ColumnStyles.TryGetValue(Col1, style) Then format = style.NumberFormat
            Dim n As Double
            If format <> "@" AndAlso Double.TryParse(CStr(v), Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowThousands, Globalization.CultureInfo.CurrentCulture, n) AndAlso Not Double.IsNaN(n) AndAlso Not Double.IsInfinity(n) Then Return n
            Return v
        End Function

        Public ReadOnly Property Font As RangeFont
            Get
                Return _font
            End Get
        End Property

        Public Property NumberFormat As Object
            Get
                Dim data As CellData = Sheet.Cell(Row1, Col1, False)
                If data IsNot Nothing AndAlso data.NumberFormat IsNot Nothing Then Return data.NumberFormat
                Dim style As CellData = Nothing
                If Sheet.ColumnStyles.TryGetValue(Col1, style) AndAlso style.NumberFormat IsNot Nothing Then Return style.NumberFormat
                Return "General"
            End Get
            Set(ByVal v As Object)
                Dim format As String = CStr(v)
                ForEachCell(Sub(d) d.NumberFormat = format, False)
            End Set
        End Property

        ''' <summary>Width of the range's columns, in characters.</summary>
        Public Property ColumnWidth As Object
            Get
                Dim w As Double = 0
                If Sheet.ColumnWidths.TryGetValue(Col1, w) Then Return w
                Return If(Sheet.DefaultWidth > 0, Sheet.DefaultWidth, 8.43)
            End Get
            Set(ByVal v As Object)
                Dim w As Double = CDbl(v)
                If Col1 = 1 AndAlso Col2 = Worksheet.MaxColumns Then
                    Sheet.DefaultWidth = w
                    Sheet.ColumnWidths.Clear()
                Else
                    For c As Integer = Col1 To Col2
                        Sheet.ColumnWidths(c) = w
                    Next
                End If
            End Set
        End Property

        ''' <summary>The whole columns the range spans.</summary>
        Public ReadOnly Property EntireColumn As Range
            Get
                Return New Range(Sheet, 1, Col1, Worksheet.MaxRows, Col2)
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return Me
            End Get
        End Property

        ''' <summary>The cell at (row, column) counted from the range's first cell; setting it sets
        ''' that cell's value.</summary>
        Default Public Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Object
            Get
                Return CellAt(RowIndex, ColumnIndex)
            End Get
            Set(ByVal v As Object)
                CellAt(RowIndex, ColumnIndex).Value = v
            End Set
        End Property

        Private Function CellAt(ByVal rowIndex As Object, ByVal columnIndex As Object) As Range
            Dim r As Integer = Row1 + CInt(rowIndex) - 1
            Dim c As Integer = Col1 + If(columnIndex Is Nothing OrElse TypeOf columnIndex Is System.Reflection.Missing, 1, CInt(columnIndex)) - 1
            If r < 1 OrElse c < 1 OrElse r > Worksheet.MaxRows OrElse c > Worksheet.MaxColumns Then
                Throw New COMException("Exception from HRESULT: 0x800A03EC", &H800A03EC)
            End If
            Return New Range(Sheet, r, c, r, c)
        End Function
    End Class

    Public Class RangeFont
        Private ReadOnly _range As Range

        Friend Sub New(ByVal range As Range)
            _range = range
        End Sub

        Public Property Bold As Object
            Get
                Dim data As CellData = _range.Sheet.Cell(_range.Row1, _range.Col1, False)
                Return data IsNot Nothing AndAlso data.Bold
            End Get
            Set(ByVal v As Object)
                Dim b As Boolean = CBool(v)
                _range.ForEachCell(Sub(d) d.Bold = b, False)
            End Set
        End Property

        ''' <summary>The colour as Excel gives it: red + green * 256 + blue * 65536 (RGB()).</summary>
        Public Property Color As Object
            Get
                Dim data As CellData = _range.Sheet.Cell(_range.Row1, _range.Col1, False)
                Return If(data Is Nothing OrElse data.Color Is Nothing, 0, data.Color.Value)
            End Get
            Set(ByVal v As Object)
                Dim c As Integer = CInt(v)
                _range.ForEachCell(Sub(d) d.Color = c, False)
            End Set
        End Property
    End Class

End Namespace
