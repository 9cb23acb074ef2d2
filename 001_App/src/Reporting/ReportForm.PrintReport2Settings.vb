' Copies per-section text, font name, font size and style from ReportSettings onto six named
' fields of PrintReport2, one block per field. The header block writes txtFormDate only when
' SectionKey is "GRID", while the other five blocks write their fields only when SectionKey is
' "DEFAULT". Because SectionKey holds one value per call, a run updates either the header field or
' the five other fields, never both. Each block is skipped unless its text, font name and font
' size are all non-blank, and its style string is then matched against the fixed style constants
' below.
Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ' The values the style pieces compare ReportSettings with. A blank
    ' setting keeps the layout; SectionKey "DEFAULT" is what the settings dialog writes.
    Private Const gsDefault As String = ""
    ''' <summary>
    ''' SectionKey value that enables only the header block, which writes to txtFormDate.
    ''' </summary>
    Private Const gsGrid As String = "GRID"
    ''' <summary>
    ''' SectionKey value that enables the subtitle, body, footer, note and signature blocks; despite
    ''' the name it is matched against the literal "DEFAULT".
    ''' </summary>
    Private Const gsLetter As String = "DEFAULT"
    Private Const gsBold As String = "BOLD"
    Private Const gsItalic As String = "ITALIC"
    Private Const gsUnderline As String = "UNDERLINE"
    ''' <summary>
    ''' Combined styles must match these strings exactly, words in this order and single-spaced, so
    ''' a value such as "ITALIC BOLD" matches no constant and leaves the font unchanged.
    ''' </summary>
    Private Const gsBoldItalic As String = "BOLD ITALIC"
    Private Const gsBoldUnderline As String = "BOLD UNDERLINE"
    Private Const gsBoldItalicUnderline As String = "BOLD ITALIC UNDERLINE"

    ''' <summary>
    ''' Reads ReportSettings and writes to PrintReport2 but takes no arguments, so both must already
    ''' be populated before this runs. A later call with different settings adds to what earlier
    ''' calls set rather than resetting it.
    ''' </summary>
    Private Sub ApplyPrintReport2Settings()

        ' VB And does not short-circuit, so all four comparisons are evaluated on every call. A
        ' blank text, font name or font size skips this whole block, including its style, and
        ' txtFormDate keeps its designed text and font.
        If Not (ReportSettings.HeaderText = gsDefault) And Not (ReportSettings.HeaderFontName = gsDefault) _
          And Not (ReportSettings.HeaderFontSize = gsDefault) And ReportSettings.SectionKey = gsGrid Then
            ' The font name is set after the text and the size after the name, so each later line
            ' changes the same field's current font rather than replacing it.
            PrintReport2.fields("txtFormDate").text = ReportSettings.HeaderText
            PrintReport2.fields("txtFormDate").font.name = ReportSettings.HeaderFontName
            PrintReport2.fields("txtFormDate").font.size = ReportSettings.HeaderFontSize

            ' The style checks are separate Ifs, but the constants are distinct, so at most one of
            ' them matches. A matching branch only turns attributes on; nothing here turns bold,
            ' italic or underline off, so an attribute already set in the layout stays set.
            If ReportSettings.HeaderStyle = gsBold Then
                PrintReport2.fields("txtFormDate").font.bold = True
            End If
            If ReportSettings.HeaderStyle = gsBoldItalic Then
                PrintReport2.fields("txtFormDate").font.bold = True
                PrintReport2.fields("txtFormDate").font.italic = True
            End If
            If ReportSettings.HeaderStyle = gsBoldUnderline Then
                PrintReport2.fields("txtFormDate").font.bold = True
                PrintReport2.fields("txtFormDate").font.underline = True
            End If
            ' For example, HeaderStyle "BOLD ITALIC UNDERLINE" passes only this check and sets all
            ' three flags, while "BOLD" alone passes only the first check and leaves italic and
            ' underline as they were.
            If ReportSettings.HeaderStyle = gsBoldItalicUnderline Then
                PrintReport2.fields("txtFormDate").font.bold = True
                PrintReport2.fields("txtFormDate").font.italic = True
                PrintReport2.fields("txtFormDate").font.underline = True
            End If
            If ReportSettings.HeaderStyle = gsItalic Then
                PrintReport2.fields("txtFormDate").font.italic = True
            End If
            If ReportSettings.HeaderStyle = gsUnderline Then
                PrintReport2.fields("txtFormDate").font.underline = True
            End If
        End If

        ' Same four-part guard as the header, but keyed on "DEFAULT". With SectionKey "GRID", this
        ' block and the four after it are all skipped even when their text is filled in.
        If Not (ReportSettings.SubtitleText = gsDefault) And Not (ReportSettings.SubtitleFontName = gsDefault) _
          And Not (ReportSettings.SubtitleFontSize = gsDefault) And ReportSettings.SectionKey = gsLetter Then
            ' For example, SubtitleText "Payroll Office", font name "Arial", size "12" and style
            ' "BOLD UNDERLINE" give txtEmployer that text in 12-point Arial, with bold and
            ' underline on and italic untouched.
            PrintReport2.fields("txtEmployer").text = ReportSettings.SubtitleText
            PrintReport2.fields("txtEmployer").font.name = ReportSettings.SubtitleFontName
            PrintReport2.fields("txtEmployer").font.size = ReportSettings.SubtitleFontSize

            ' An empty or unrecognised SubtitleStyle matches none of these checks. The text, name
            ' and size above are still applied, so only the style is skipped.
            If ReportSettings.SubtitleStyle = gsBold Then
                PrintReport2.fields("txtEmployer").font.bold = True
            End If
            If ReportSettings.SubtitleStyle = gsBoldItalic Then
                PrintReport2.fields("txtEmployer").font.bold = True
                PrintReport2.fields("txtEmployer").font.italic = True
            End If
            If ReportSettings.SubtitleStyle = gsBoldUnderline Then
                PrintReport2.fields("txtEmployer").font.bold = True
                PrintReport2.fields("txtEmployer").font.underline = True
            End If
            If ReportSettings.SubtitleStyle = gsBoldItalicUnderline Then
                PrintReport2.fields("txtEmployer").font.bold = True
                PrintReport2.fields("txtEmployer").font.italic = True
                PrintReport2.fields("txtEmployer").font.underline = True
            End If
            If ReportSettings.SubtitleStyle = gsItalic Then
                PrintReport2.fields("txtEmployer").font.italic = True
            End If
            If ReportSettings.SubtitleStyle = gsUnderline Then
                PrintReport2.fields("txtEmployer").font.underline = True
            End If
        End If

        ' Body settings go to txtEmployerStreet under the same rules: all three values must be
        ' non-blank and SectionKey must be "DEFAULT".
        If Not (ReportSettings.BodyText = gsDefault) And Not (ReportSettings.BodyFontName = gsDefault) _
          And Not (ReportSettings.BodyFontSize = gsDefault) And ReportSettings.SectionKey = gsLetter Then
            PrintReport2.fields("txtEmployerStreet").text = ReportSettings.BodyText
            PrintReport2.fields("txtEmployerStreet").font.name = ReportSettings.BodyFontName
            PrintReport2.fields("txtEmployerStreet").font.size = ReportSettings.BodyFontSize

            ' This is the same six-way style match as the other blocks, applied to BodyStyle.
            If ReportSettings.BodyStyle = gsBold Then
                PrintReport2.fields("txtEmployerStreet").font.bold = True
            End If
            If ReportSettings.BodyStyle = gsBoldItalic Then
                PrintReport2.fields("txtEmployerStreet").font.bold = True
                PrintReport2.fields("txtEmployerStreet").font.italic = True
            End If
            If ReportSettings.BodyStyle = gsBoldUnderline Then
                PrintReport2.fields("txtEmployerStreet").font.bold = True
                PrintReport2.fields("txtEmployerStreet").font.underline = True
            End If
            If ReportSettings.BodyStyle = gsBoldItalicUnderline Then
                PrintReport2.fields("txtEmployerStreet").font.bold = True
                PrintReport2.fields("txtEmployerStreet").font.italic = True
                PrintReport2.fields("txtEmployerStreet").font.underline = True
            End If
            If ReportSettings.BodyStyle = gsItalic Then
                PrintReport2.fields("txtEmployerStreet").font.italic = True
            End If
            If ReportSettings.BodyStyle = gsUnderline Then
                PrintReport2.fields("txtEmployerStreet").font.underline = True
            End If
        End If

        ' Footer settings go to txtEmployerCity. This block is independent of the body block, so
        ' one can apply while the other is skipped because of a blank value.
        If Not (ReportSettings.FooterText = gsDefault) And Not (ReportSettings.FooterFontName = gsDefault) _
          And Not (ReportSettings.FooterFontSize = gsDefault) And ReportSettings.SectionKey = gsLetter Then
            PrintReport2.fields("txtEmployerCity").text = ReportSettings.FooterText
            PrintReport2.fields("txtEmployerCity").font.name = ReportSettings.FooterFontName
            PrintReport2.fields("txtEmployerCity").font.size = ReportSettings.FooterFontSize

            ' This is the same six-way style match, applied to FooterStyle.
            If ReportSettings.FooterStyle = gsBold Then
                PrintReport2.fields("txtEmployerCity").font.bold = True
            End If
            If ReportSettings.FooterStyle = gsBoldItalic Then
                PrintReport2.fields("txtEmployerCity").font.bold = True
                PrintReport2.fields("txtEmployerCity").font.italic = True
            End If
            If ReportSettings.FooterStyle = gsBoldUnderline Then
                PrintReport2.fields("txtEmployerCity").font.bold = True
                PrintReport2.fields("txtEmployerCity").font.underline = True
            End If
            If ReportSettings.FooterStyle = gsBoldItalicUnderline Then
                PrintReport2.fields("txtEmployerCity").font.bold = True
                PrintReport2.fields("txtEmployerCity").font.italic = True
                PrintReport2.fields("txtEmployerCity").font.underline = True
            End If
            If ReportSettings.FooterStyle = gsItalic Then
                PrintReport2.fields("txtEmployerCity").font.italic = True
            End If
            If ReportSettings.FooterStyle = gsUnderline Then
                PrintReport2.fields("txtEmployerCity").font.underline = True
            End If
        End If

        ' Note settings go to txtNoticeDate. This field is reached only when SectionKey is
        ' "DEFAULT", not in the "GRID" case that handles txtFormDate.
        If Not (ReportSettings.NoteText = gsDefault) And Not (ReportSettings.NoteFontName = gsDefault) _
          And Not (ReportSettings.NoteFontSize = gsDefault) And ReportSettings.SectionKey = gsLetter Then
            PrintReport2.fields("txtNoticeDate").text = ReportSettings.NoteText
            PrintReport2.fields("txtNoticeDate").font.name = ReportSettings.NoteFontName
            PrintReport2.fields("txtNoticeDate").font.size = ReportSettings.NoteFontSize

            ' This is the same six-way style match, applied to NoteStyle.
            If ReportSettings.NoteStyle = gsBold Then
                PrintReport2.fields("txtNoticeDate").font.bold = True
            End If
            If ReportSettings.NoteStyle = gsBoldItalic Then
                PrintReport2.fields("txtNoticeDate").font.bold = True
                PrintReport2.fields("txtNoticeDate").font.italic = True
            End If
            If ReportSettings.NoteStyle = gsBoldUnderline Then
                PrintReport2.fields("txtNoticeDate").font.bold = True
                PrintReport2.fields("txtNoticeDate").font.underline = True
            End If
            If ReportSettings.NoteStyle = gsBoldItalicUnderline Then
                PrintReport2.fields("txtNoticeDate").font.bold = True
                PrintReport2.fields("txtNoticeDate").font.italic = True
                PrintReport2.fields("txtNoticeDate").font.underline = True
            End If
            If ReportSettings.NoteStyle = gsItalic Then
                PrintReport2.fields("txtNoticeDate").font.italic = True
            End If
            If ReportSettings.NoteStyle = gsUnderline Then
                PrintReport2.fields("txtNoticeDate").font.underline = True
            End If
        End If

        ' Signature settings go to txtClaimNumber. This is the last block, and nothing runs after
        ' it, so the order of the blocks does not affect the result.
        If Not (ReportSettings.SignatureText = gsDefault) And Not (ReportSettings.SignatureFontName = gsDefault) _
          And Not (ReportSettings.SignatureFontSize = gsDefault) And ReportSettings.SectionKey = gsLetter Then
            PrintReport2.fields("txtClaimNumber").text = ReportSettings.SignatureText
            PrintReport2.fields("txtClaimNumber").font.name = ReportSettings.SignatureFontName
            PrintReport2.fields("txtClaimNumber").font.size = ReportSettings.SignatureFontSize

            ' This is the same six-way style match, applied to SignatureStyle.
            If ReportSettings.SignatureStyle = gsBold Then
                PrintReport2.fields("txtClaimNumber").font.bold = True
            End If
            If ReportSettings.SignatureStyle = gsBoldItalic Then
                PrintReport2.fields("txtClaimNumber").font.bold = True
                PrintReport2.fields("txtClaimNumber").font.italic = True
            End If
            If ReportSettings.SignatureStyle = gsBoldUnderline Then
                PrintReport2.fields("txtClaimNumber").font.bold = True
                PrintReport2.fields("txtClaimNumber").font.underline = True
            End If
            If ReportSettings.SignatureStyle = gsBoldItalicUnderline Then
                PrintReport2.fields("txtClaimNumber").font.bold = True
                PrintReport2.fields("txtClaimNumber").font.italic = True
                PrintReport2.fields("txtClaimNumber").font.underline = True
            End If
            If ReportSettings.SignatureStyle = gsItalic Then
                PrintReport2.fields("txtClaimNumber").font.italic = True
            End If
            ' Underline alone sets only the underline flag. Bold and italic keep whatever value
            ' the field already had.
            If ReportSettings.SignatureStyle = gsUnderline Then
                PrintReport2.fields("txtClaimNumber").font.underline = True
            End If
        End If

    End Sub

End Class
End Namespace
