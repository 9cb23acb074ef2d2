' Stand-in for ComponentOne's C1.Win.C1Report (the C1Report component), written from the
' program's callers. No report definition is in the repository, so ReportDefinition is kept as
' set and a field is created when the code first names it. The report's pages hold its fields
' (text in their font), then the rows of its recordset. Document draws them for a preview or a
' printer; RenderToFile writes them as PDF (through PDFsharp) or as plain text lines.
Imports System.Drawing.Printing

Namespace C1.Win.C1Report

    ''' <summary>The output formats the callers name. A value that names none of them is written
    ''' in the format its file name ends with (".pdf" gives PDF, anything else Text).</summary>
    Public Enum FileFormatEnum
        Text = 1
        PDF = 2
        PDFEmbedFonts = 3
    End Enum

    <System.ComponentModel.DesignerCategory("Code")>
    Public Class C1Report
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _fields As New ReportFieldCollection()
        Private ReadOnly _dataSource As New ReportDataSource()
        Private _busy As Boolean

        Public Property ReportName As String = ""
        Public Property ReportDefinition As String = ""

        Public ReadOnly Property Fields As ReportFieldCollection
            Get
                Return _fields
            End Get
        End Property

        Public ReadOnly Property DataSource As ReportDataSource
            Get
                Return _dataSource
            End Get
        End Property

        ''' <summary>True only while the report is being rendered.</summary>
        Public ReadOnly Property IsBusy As Boolean
            Get
                Return _busy
            End Get
        End Property

        ''' <summary>The rendered pages, for a preview or a printer.</summary>
        Public ReadOnly Property Document As ReportDocument
            Get
                Return New ReportDocument(Render(), ReportName)
            End Get
        End Property

        Public Sub RenderToFile(ByVal fileName As String, ByVal format As FileFormatEnum)
            If Not [Enum].IsDefined(GetType(FileFormatEnum), format) Then
                format = If(fileName.EndsWith(".pdf", StringComparison.OrdinalIgnoreCase), FileFormatEnum.PDF, FileFormatEnum.Text)
            End If
            Dim pages As List(Of ReportPage) = Render()
            _busy = True
            Try
                If format = FileFormatEnum.Text Then
                    System.IO.File.WriteAllLines(fileName, ReportLayout.TextLines(_fields, _dataSource.Table))
                Else
                    PdfWriter.Write(pages, fileName)
                End If
            Finally
                _busy = False
            End Try
        End Sub

        Private Function Render() As List(Of ReportPage)
            _busy = True
            Try
                Return ReportLayout.Pages(_fields, _dataSource.Table)
            Finally
                _busy = False
            End Try
        End Function

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The report's fields by name; naming a field that is not there yet creates it.</summary>
    Public Class ReportFieldCollection
        Private ReadOnly _list As New List(Of ReportField)

        Default Public ReadOnly Property Item(ByVal name As String) As ReportField
            Get
                For Each f As ReportField In _list
                    If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
                Dim field As New ReportField(name)
                _list.Add(field)
                Return field
            End Get
        End Property

        Friend ReadOnly Property All As List(Of ReportField)
            Get
                Return _list
            End Get
        End Property
    End Class

    Public Class ReportField
        Private ReadOnly _name As String
        Private ReadOnly _font As New ReportFieldFont()

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        Public Property Text As String = ""
        Public Property Calculated As Boolean

        Public ReadOnly Property Font As ReportFieldFont
            Get
                Return _font
            End Get
        End Property
    End Class

    ''' <summary>A field's font, set part by part.</summary>
    Public Class ReportFieldFont
        Public Property Name As String = "Arial"
        Public Property Size As Single = 10
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Underline As Boolean
    End Class

    Public Class ReportDataSource
        ''' <summary>The rows the report lists (a DataTable or a DataView).</summary>
        Public Property Recordset As Object

        Friend ReadOnly Property Table As DataTable
            Get
                If TypeOf Recordset Is DataView Then Return DirectCast(Recordset, DataView).ToTable()
                Return TryCast(Recordset, DataTable)
            End Get
        End Property
    End Class

    ''' <summary>The report's pages as a PrintDocument: printing it draws them page by page, and a
    ''' preview draws them itself through DrawPage.</summary>
    <System.ComponentModel.DesignerCategory("Code")>
    Public Class ReportDocument
        Inherits PrintDocument

        Private ReadOnly _pages As List(Of ReportPage)
        Private _next As Integer

        Friend Sub New(ByVal pages As List(Of ReportPage), ByVal name As String)
            _pages = pages
            DocumentName = name
        End Sub

        Public ReadOnly Property PageCount As Integer
            Get
                Return _pages.Count
            End Get
        End Property

        ''' <summary>The page size in points.</summary>
        Public ReadOnly Property PageSize As SizeF
            Get
                Return New SizeF(ReportLayout.PageWidth, ReportLayout.PageHeight)
            End Get
        End Property

        ''' <summary>Draws page index (from 0) on a graphics measured in pixels, the page's top left
        ''' corner at (x, y), scale pixels to a point.</summary>
        Public Sub DrawPage(ByVal g As Graphics, ByVal index As Integer, ByVal x As Single, ByVal y As Single, ByVal scale As Single)
            For Each it As ReportItem In _pages(index).Items
                Dim style As FontStyle = FontStyle.Regular
                If it.Bold Then style = style Or FontStyle.Bold
                If it.Italic Then style = style Or FontStyle.Italic
                If it.Underline Then style = style Or FontStyle.Underline
                Using f As New System.Drawing.Font(it.FontName, it.Size * scale, style, GraphicsUnit.Pixel),
                      sf As New StringFormat(StringFormatFlags.NoWrap)
                    sf.Trimming = StringTrimming.Character
                    g.DrawString(it.Text, f, Brushes.Black, New RectangleF(x + it.X * scale, y + it.Y * scale, it.Width * scale, it.Size * 2 * scale), sf)
                End Using
            Next
        End Sub

        Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
            _next = 0
            MyBase.OnBeginPrint(e)
        End Sub

        Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            If _next < _pages.Count Then
                e.Graphics.PageUnit = GraphicsUnit.Pixel
                DrawPage(e.Graphics, _next, 0, 0, e.Graphics.DpiX / 72.0F)
            End If
            _next += 1
            e.HasMorePages = _next < _pages.Count
        End Sub
    End Class

End Namespace
