' Part of the C1.Win.C1Report stand-in: writes laid-out report pages as a PDF through PDFsharp.
' Every font the report names is drawn in DejaVu (fonts-dejavu-core), the fonts this machine has.
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace C1.Win.C1Report

    Friend NotInheritable Class PdfWriter
        Private Shared ReadOnly _lock As New Object()

        Private Sub New()
        End Sub

        Public Shared Sub Write(ByVal pages As List(Of ReportPage), ByVal fileName As String)
            SyncLock _lock
                If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New DejaVuFontResolver()
            End SyncLock
            Using doc As New PdfDocument()
                For Each p As ReportPage In pages
                    Dim page As PdfPage = doc.AddPage()
                    page.Width = XUnit.FromPoint(ReportLayout.PageWidth)
                    page.Height = XUnit.FromPoint(ReportLayout.PageHeight)
                    Using gfx As XGraphics = XGraphics.FromPdfPage(page)
                        For Each it As ReportItem In p.Items
                            Dim style As XFontStyleEx = XFontStyleEx.Regular
                            If it.Bold Then style = style Or XFontStyleEx.Bold
                            If it.Italic Then style = style Or XFontStyleEx.Italic
                            If it.Underline Then style = style Or XFontStyleEx.Underline
                            Dim font As New XFont(If(String.IsNullOrEmpty(it.FontName), "Arial", it.FontName), it.Size, style, New XPdfFontOptions(PdfFontEncoding.Unicode))
                            Dim rect As New XRect(it.X, it.Y, it.Width, it.Size * 1.5)
                            Dim state As XGraphicsState = gfx.Save()
                            gfx.IntersectClip(rect)
                            gfx.DrawString(it.Text, font, XBrushes.Black, rect, XStringFormats.TopLeft)
                            gfx.Restore(state)
                        Next
                    End Using
                Next
                doc.Save(fileName)
            End Using
        End Sub
    End Class

    ''' <summary>Answers every font family with DejaVu Sans, or DejaVu Serif / Sans Mono for
    ''' families of those kinds; italic is simulated where the italic face is not installed.</summary>
    Friend Class DejaVuFontResolver
        Implements IFontResolver

        Private Const Folder As String = "/usr/share/fonts/truetype/dejavu/"

        Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Dim family As String = "DejaVuSans"
            Dim lower As String = familyName.ToLowerInvariant()
            If lower.Contains("courier") OrElse lower.Contains("mono") Then
                family = "DejaVuSansMono"
            ElseIf lower.Contains("times") OrElse lower.Contains("serif") AndAlso Not lower.Contains("sans") Then
                family = "DejaVuSerif"
            End If
            Dim face As String = family & If(bold, "-Bold", "")
            Return New FontResolverInfo(face, False, italic)
        End Function

        Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
            Return System.IO.File.ReadAllBytes(Folder & faceName & ".ttf")
        End Function
    End Class

End Namespace
