Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form

    ''' <summary>
    ''' Pushes the saved display settings onto six fields of MiscStatusOpen. Each field has its own
    ''' text, font name, size and style code in FormValues, plus its own expected ixt value. A field
    ''' whose settings do not qualify keeps whatever the report already holds.
    ''' </summary>
    Private Sub ApplyFormatting()

        ' This fixed text for Field14 is set first, so the settings block below overwrites it
        ' whenever its conditions also hold.
        If FormValues.ixt = LookupTables2.jip(393197341) Then
            Me.MiscStatusOpen.Fields("Field14").Text = LookupTables6.Ⴃ(393197508)
        End If

        ' VB And does not short-circuit, so all four comparisons are always evaluated. The block
        ' runs only when text, font name and size each differ from their excluded lookup value and
        ' ixt matches this field's value.
        If FormValues.ixv <> LookupTables4.Ⴃ(393197363) And FormValues.ixw <> StringTables.Ⴃ(1577521140) And FormValues.ixx <> LookupTables6.Ⴃ(393197354) And FormValues.ixt = StringTable.Ⴃ(393197437) Then
            Me.MiscStatusOpen.Fields("Field14").Text = FormValues.ixv
            Me.MiscStatusOpen.Fields("Field14").Font.Name = FormValues.ixw

            ' ixx must be text that CSng can convert to a number. Otherwise an
            ' InvalidCastException leaves this field half-updated and skips every field after it.
            Me.MiscStatusOpen.Fields("Field14").Font.Size = CSng(FormValues.ixx)

            ' Style flags are only ever set to True here, never cleared. A field the report
            ' already styles stays styled, and a code matching none of the six checks leaves the
            ' style unchanged. "B", "I" and "U" each set one flag, and the three lookup codes
            ' below set Bold with Italic, Bold with Underline, or all three.
            If FormValues.ixy = "B" Then
                Me.MiscStatusOpen.Fields("Field14").Font.Bold = True
            End If
            If FormValues.ixy = LookupTables6.Ⴃ(393197526) Then
                Me.MiscStatusOpen.Fields("Field14").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field14").Font.Italic = True
            End If
            If FormValues.ixy = LookupTables3.Ⴃ(393197107) Then
                Me.MiscStatusOpen.Fields("Field14").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field14").Font.Underline = True
            End If
            If FormValues.ixy = LookupTables2.jip(393197119) Then
                Me.MiscStatusOpen.Fields("Field14").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field14").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field14").Font.Underline = True
            End If
            If FormValues.ixy = "I" Then
                Me.MiscStatusOpen.Fields("Field14").Font.Italic = True
            End If
            If FormValues.ixy = "U" Then
                Me.MiscStatusOpen.Fields("Field14").Font.Underline = True
            End If
        End If


        ' Same pattern for Field4, driven by ixz, iya, iyb and style code iyc, with its own
        ' expected ixt value.
        If FormValues.ixz <> LookupTables7.Ⴃ(393197369) And FormValues.iya <> LookupTables6.Ⴃ(393197354) And FormValues.iyb <> StringTable.Ⴃ(393197363) And FormValues.ixt = LookupTables3.Ⴃ(393197334) Then
            Me.MiscStatusOpen.Fields("Field4").Text = FormValues.ixz
            Me.MiscStatusOpen.Fields("Field4").Font.Name = FormValues.iya

            ' A non-numeric iyb throws here, and Field30 onward are then left as they were.
            Me.MiscStatusOpen.Fields("Field4").Font.Size = CSng(FormValues.iyb)

            If FormValues.iyc = "B" Then
                Me.MiscStatusOpen.Fields("Field4").Font.Bold = True
            End If
            If FormValues.iyc = StringTable.Ⴃ(393197111) Then
                Me.MiscStatusOpen.Fields("Field4").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field4").Font.Italic = True
            End If
            If FormValues.iyc = Lexicon.Ⴃ(393197106) Then
                Me.MiscStatusOpen.Fields("Field4").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field4").Font.Underline = True
            End If
            If FormValues.iyc = LookupTables4.Ⴃ(393197508) Then
                Me.MiscStatusOpen.Fields("Field4").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field4").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field4").Font.Underline = True
            End If
            If FormValues.iyc = "I" Then
                Me.MiscStatusOpen.Fields("Field4").Font.Italic = True
            End If
            If FormValues.iyc = "U" Then
                Me.MiscStatusOpen.Fields("Field4").Font.Underline = True
            End If

        End If
        ' Same pattern for Field30, driven by iyd, iye, iyf and style code iyg.
        If FormValues.iyd <> LookupTables.Ⴃ(393197369) And FormValues.iye <> StringTable.Ⴃ(393197363) And FormValues.iyf <> LookupTables3.Ⴃ(393197369) And FormValues.ixt = Lexicon.Ⴃ(393197401) Then
            Me.MiscStatusOpen.Fields("Field30").Text = FormValues.iyd
            Me.MiscStatusOpen.Fields("Field30").Font.Name = FormValues.iye
            Me.MiscStatusOpen.Fields("Field30").Font.Size = CSng(FormValues.iyf)
            If FormValues.iyg = "B" Then
                Me.MiscStatusOpen.Fields("Field30").Font.Bold = True
            End If
            If FormValues.iyg = LookupTables3.Ⴃ(393197508) Then
                Me.MiscStatusOpen.Fields("Field30").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field30").Font.Italic = True
            End If
            If FormValues.iyg = LookupTables2.jip(393197511) Then
                Me.MiscStatusOpen.Fields("Field30").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field30").Font.Underline = True
            End If
            If FormValues.iyg = LookupTables7.Ⴃ(393197095) Then
                Me.MiscStatusOpen.Fields("Field30").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field30").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field30").Font.Underline = True
            End If
            If FormValues.iyg = "I" Then
                Me.MiscStatusOpen.Fields("Field30").Font.Italic = True
            End If
            If FormValues.iyg = "U" Then
                Me.MiscStatusOpen.Fields("Field30").Font.Underline = True
            End If
        End If
        ' Same pattern for Field31, driven by iyh, iyi, iyj and style code iyk.
        If FormValues.iyh <> LookupTables5.Ⴃ(393197341) And FormValues.iyi <> LookupTables3.Ⴃ(393197369) And FormValues.iyj <> Lexicon.Ⴃ(393197374) And FormValues.ixt = LookupTables2.jip(393197337) Then
            Me.MiscStatusOpen.Fields("Field31").Text = FormValues.iyh
            Me.MiscStatusOpen.Fields("Field31").Font.Name = FormValues.iyi

            Me.MiscStatusOpen.Fields("Field31").Font.Size = CSng(FormValues.iyj)

            If FormValues.iyk = "B" Then
                Me.MiscStatusOpen.Fields("Field31").Font.Bold = True
            End If
            If FormValues.iyk = Lexicon.Ⴃ(393197104) Then
                Me.MiscStatusOpen.Fields("Field31").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field31").Font.Italic = True
            End If
            If FormValues.iyk = LookupTables4.Ⴃ(393197114) Then
                Me.MiscStatusOpen.Fields("Field31").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field31").Font.Underline = True
            End If
            If FormValues.iyk = LookupTables.Ⴃ(393197117) Then
                Me.MiscStatusOpen.Fields("Field31").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field31").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field31").Font.Underline = True
            End If
            If FormValues.iyk = "I" Then
                Me.MiscStatusOpen.Fields("Field31").Font.Italic = True
            End If
            If FormValues.iyk = "U" Then
                Me.MiscStatusOpen.Fields("Field31").Font.Underline = True
            End If
        End If
        ' Same pattern for Field32, driven by iyl, iym, iyn and style code iyo.
        If FormValues.iyl <> StringTables.Ⴃ(1577521140) And FormValues.iym <> Lexicon.Ⴃ(393197374) And FormValues.iyn <> LookupTables2.jip(393197357) And FormValues.ixt = LookupTables4.Ⴃ(393197418) Then
            Me.MiscStatusOpen.Fields("Field32").Text = FormValues.iyl
            Me.MiscStatusOpen.Fields("Field32").Font.Name = FormValues.iym

            Me.MiscStatusOpen.Fields("Field32").Font.Size = CSng(FormValues.iyn)

            If FormValues.iyo = "B" Then
                Me.MiscStatusOpen.Fields("Field32").Font.Bold = True
            End If
            If FormValues.iyo = LookupTables2.jip(393197509) Then
                Me.MiscStatusOpen.Fields("Field32").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field32").Font.Italic = True
            End If
            If FormValues.iyo = LookupTables7.Ⴃ(393197092) Then
                Me.MiscStatusOpen.Fields("Field32").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field32").Font.Underline = True
            End If
            If FormValues.iyo = LookupTables5.Ⴃ(393197522) Then
                Me.MiscStatusOpen.Fields("Field32").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field32").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field32").Font.Underline = True
            End If
            If FormValues.iyo = "I" Then
                Me.MiscStatusOpen.Fields("Field32").Font.Italic = True
            End If
            If FormValues.iyo = "U" Then
                Me.MiscStatusOpen.Fields("Field32").Font.Underline = True
            End If
        End If

        ' Same pattern for F33, driven by iyp, iyq, iyr and style code iys. This field's name does
        ' not follow the FieldNN form, so lookups must use "F33" exactly.
        If FormValues.iyp <> LookupTables6.Ⴃ(393197354) And FormValues.iyq <> LookupTables2.jip(393197357) And FormValues.iyr <> LookupTables4.Ⴃ(393197363) And FormValues.ixt = LookupTables7.Ⴃ(393197412) Then
            Me.MiscStatusOpen.Fields("F33").Text = FormValues.iyp
            Me.MiscStatusOpen.Fields("F33").Font.Name = FormValues.iyq

            Me.MiscStatusOpen.Fields("F33").Font.Size = CSng(FormValues.iyr)

            If FormValues.iys = "B" Then
                Me.MiscStatusOpen.Fields("F33").Font.Bold = True
            End If
            If FormValues.iys = LookupTables4.Ⴃ(393197112) Then
                Me.MiscStatusOpen.Fields("F33").Font.Bold = True
                Me.MiscStatusOpen.Fields("F33").Font.Italic = True
            End If
            If FormValues.iys = LookupTables.Ⴃ(393197106) Then
                Me.MiscStatusOpen.Fields("F33").Font.Bold = True
                Me.MiscStatusOpen.Fields("F33").Font.Underline = True
            End If
            If FormValues.iys = StringTables.Ⴃ(1577520940) Then
                Me.MiscStatusOpen.Fields("F33").Font.Bold = True
                Me.MiscStatusOpen.Fields("F33").Font.Italic = True
                Me.MiscStatusOpen.Fields("F33").Font.Underline = True
            End If
            If FormValues.iys = "I" Then
                Me.MiscStatusOpen.Fields("F33").Font.Italic = True
            End If
            If FormValues.iys = "U" Then
                Me.MiscStatusOpen.Fields("F33").Font.Underline = True
            End If
        End If

    End Sub

End Class
End Namespace
