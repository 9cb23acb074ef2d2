' Recolours and reveals a set of paired highlight and text boxes on the dialer form as text
' changes in the watched boxes. Each TextChanged handler trims its watched box's text and tests it
' against three groups of three looked-up values, in a fixed order. The first group paints the
' highlight box WhiteSmoke, the second LightSteelBlue and the third Gainsboro, and any match also
' makes the highlight box and its text box visible. The handlers share no state beyond the form's
' controls, and each writes only to its own pair, so they can fire in any order. Text that matches
' none of the nine values leaves the pair as it was, including any colour and visibility set by an
' earlier edit.
Imports App.Text

Namespace Dialer
Partial Friend NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each TextChanged of WatchedBox26 and writes only HighlightBox12 and TextBox12.
    ''' Worked case: if the trimmed text equals the second value of the first group, the first If
    ''' succeeds. The box turns WhiteSmoke, both controls show, and Exit Sub keeps the later groups
    ''' from repainting it.
    ''' </summary>
    Private Sub ShadeHighlightBox12(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox26.TextChanged
        ' VB's Or evaluates every operand, so all three lookups and all three Trim calls run for
        ' this group even when the first comparison already matches.
        If WatchedBox26.Text.Trim = StringDecryptor.DecryptString(41961653) Or WatchedBox26.Text.Trim = StringDecryptor.DecryptString(41961654) Or WatchedBox26.Text.Trim = LookupTables.Decode(41961611) Then
            ' Groups are tested top to bottom and the first match wins, so a value present in more
            ' than one group takes the earlier colour.
            HighlightBox12.BackColor = Color.WhiteSmoke
            HighlightBox12.Visible = True
            ' TextBox12 is revealed together with its highlight box, and nothing in this handler
            ' ever hides either one again.
            TextBox12.Visible = True
            ' Exit Sub is what keeps the colours exclusive. Without it, text matching several
            ' groups would end on the colour of the last matching group.
            Exit Sub
        End If
        If WatchedBox26.Text.Trim = StringDecoder3.DecodeString(41961663) Or WatchedBox26.Text.Trim = StringDecoder3.DecodeString(41961656) Or WatchedBox26.Text.Trim = StringDecryptor2.GetString(41961603) Then
            HighlightBox12.BackColor = Color.LightSteelBlue
            HighlightBox12.Visible = True
            TextBox12.Visible = True
            Exit Sub
        End If
        ' If this last group fails too, the handler ends with no assignment, so colour and
        ' visibility stay as an earlier edit left them.
        If WatchedBox26.Text.Trim = StringDecoder2.GetString(41961649) Or WatchedBox26.Text.Trim = StringDecoder2.GetString(41961650) Or WatchedBox26.Text.Trim = StringTable.Decode(41961638) Then
            HighlightBox12.BackColor = Color.Gainsboro
            HighlightBox12.Visible = True
            TextBox12.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as ShadeHighlightBox12. Each watched box drives the highlight box numbered 14
    ''' lower, so WatchedBox25 drives HighlightBox11 and TextBox11 (25 - 14 = 11).
    ''' </summary>
    Private Sub ShadeHighlightBox11(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox25.TextChanged
        ' Trim strips leading and trailing white space before each comparison, so a value typed
        ' with surrounding spaces still matches.
        If WatchedBox25.Text.Trim = LookupTables.Decode(41961620) Or WatchedBox25.Text.Trim = LookupTables.Decode(41961621) Or WatchedBox25.Text.Trim = StringDecoder3.DecodeString(41961657) Then
            HighlightBox11.BackColor = Color.WhiteSmoke
            HighlightBox11.Visible = True
            TextBox11.Visible = True
            Exit Sub
        End If
        ' Each group mixes values from different lookup classes. The group a value sits in, not
        ' the class that produced it, decides the colour.
        If WatchedBox25.Text.Trim = StringDecryptor2.GetString(41961612) Or WatchedBox25.Text.Trim = StringDecryptor2.GetString(41961855) Or WatchedBox25.Text.Trim = StringDecoder2.GetString(41961651) Then
            HighlightBox11.BackColor = Color.LightSteelBlue
            HighlightBox11.Visible = True
            TextBox11.Visible = True
            Exit Sub
        End If
        If WatchedBox25.Text.Trim = StringTable.Decode(41961639) Or WatchedBox25.Text.Trim = StringTable.Decode(41961632) Or WatchedBox25.Text.Trim = StringDecoder.GetString(41962310) Then
            HighlightBox11.BackColor = Color.Gainsboro
            HighlightBox11.Visible = True
            TextBox11.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to WatchedBox24's TextChanged. The WithEvents field
    ''' WatchedBox24 must keep that name, or this handler stops firing.
    ''' </summary>
    Private Sub ShadeHighlightBox10(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox24.TextChanged
        ' Lookups run afresh on each event rather than being cached. A first-group match costs
        ' three lookup calls, a second-group match six, and a third-group match or no match nine.
        If WatchedBox24.Text.Trim = StringDecoder3.DecodeString(41961658) Or WatchedBox24.Text.Trim = StringDecoder3.DecodeString(41961659) Or WatchedBox24.Text.Trim = StringDecryptor2.GetString(41961613) Then
            HighlightBox10.BackColor = Color.WhiteSmoke
            HighlightBox10.Visible = True
            TextBox10.Visible = True
            Exit Sub
        End If
        If WatchedBox24.Text.Trim = StringDecoder2.GetString(41961660) Or WatchedBox24.Text.Trim = StringDecoder2.GetString(41961661) Or WatchedBox24.Text.Trim = StringTable.Decode(41961633) Then
            HighlightBox10.BackColor = Color.LightSteelBlue
            HighlightBox10.Visible = True
            TextBox10.Visible = True
            Exit Sub
        End If
        ' Gainsboro is only reached when neither earlier group matched, because both of those
        ' groups leave through Exit Sub.
        If WatchedBox24.Text.Trim = StringDecoder.GetString(41962311) Or WatchedBox24.Text.Trim = StringDecoder.GetString(41962304) Or WatchedBox24.Text.Trim = LookupTables2.Decode(41961612) Then
            HighlightBox10.BackColor = Color.Gainsboro
            HighlightBox10.Visible = True
            TextBox10.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' WatchedBox23 drives HighlightBox09 and TextBox09 with the same three-colour order as the
    ''' other handlers; only the lookup arguments differ.
    ''' </summary>
    Private Sub ShadeHighlightBox09(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox23.TextChanged
        If WatchedBox23.Text.Trim = StringDecryptor2.GetString(41961728) Or WatchedBox23.Text.Trim = StringDecryptor2.GetString(41961607) Or WatchedBox23.Text.Trim = StringDecoder2.GetString(41961653) Then
            HighlightBox09.BackColor = Color.WhiteSmoke
            HighlightBox09.Visible = True
            TextBox09.Visible = True
            Exit Sub
        End If
        If WatchedBox23.Text.Trim = StringTable.Decode(41961625) Or WatchedBox23.Text.Trim = StringTable.Decode(41961626) Or WatchedBox23.Text.Trim = StringDecoder.GetString(41961656) Then
            HighlightBox09.BackColor = Color.LightSteelBlue
            HighlightBox09.Visible = True
            TextBox09.Visible = True
            Exit Sub
        End If
        ' The last test for WatchedBox23. Text not found here, or in the two groups above, changes
        ' nothing.
        If WatchedBox23.Text.Trim = LookupTables2.Decode(41961604) Or WatchedBox23.Text.Trim = LookupTables2.Decode(41961605) Or WatchedBox23.Text.Trim = LookupTables3.DecodeString(41962327) Then
            HighlightBox09.BackColor = Color.Gainsboro
            HighlightBox09.Visible = True
            TextBox09.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' WatchedBox22 drives HighlightBox08 and TextBox08.
    ''' </summary>
    Private Sub ShadeHighlightBox08(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox22.TextChanged
        If WatchedBox22.Text.Trim = StringDecoder2.GetString(41961654) Or WatchedBox22.Text.Trim = StringDecoder2.GetString(41961655) Or WatchedBox22.Text.Trim = StringTable.Decode(41961627) Then
            HighlightBox08.BackColor = Color.WhiteSmoke
            HighlightBox08.Visible = True
            TextBox08.Visible = True
            Exit Sub
        End If
        If WatchedBox22.Text.Trim = StringDecoder.GetString(41961657) Or WatchedBox22.Text.Trim = StringDecoder.GetString(41961658) Or WatchedBox22.Text.Trim = LookupTables2.Decode(41961606) Then
            HighlightBox08.BackColor = Color.LightSteelBlue
            HighlightBox08.Visible = True
            TextBox08.Visible = True
            Exit Sub
        End If
        ' This group draws on LookupTables3 and LookupTables4. The same numeric argument passed to
        ' different lookup classes is a separate lookup, so equal arguments across classes need
        ' not give equal values.
        If WatchedBox22.Text.Trim = LookupTables3.DecodeString(41962320) Or WatchedBox22.Text.Trim = LookupTables3.DecodeString(41961854) Or WatchedBox22.Text.Trim = LookupTables4.Decode(41961606) Then
            HighlightBox08.BackColor = Color.Gainsboro
            HighlightBox08.Visible = True
            TextBox08.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' WatchedBox21 drives HighlightBox07 and TextBox07.
    ''' </summary>
    Private Sub ShadeHighlightBox07(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox21.TextChanged
        If WatchedBox21.Text.Trim = StringTable.Decode(41961636) Or WatchedBox21.Text.Trim = StringTable.Decode(41961637) Or WatchedBox21.Text.Trim = StringDecoder.GetString(41961659) Then
            HighlightBox07.BackColor = Color.WhiteSmoke
            HighlightBox07.Visible = True
            TextBox07.Visible = True
            Exit Sub
        End If
        ' A match here overrides any earlier colour, because BackColor is assigned outright rather
        ' than combined with the previous shade.
        If WatchedBox21.Text.Trim = LookupTables2.Decode(41961607) Or WatchedBox21.Text.Trim = LookupTables2.Decode(41961600) Or WatchedBox21.Text.Trim = LookupTables3.DecodeString(41962321) Then
            HighlightBox07.BackColor = Color.LightSteelBlue
            HighlightBox07.Visible = True
            TextBox07.Visible = True
            Exit Sub
        End If
        If WatchedBox21.Text.Trim = LookupTables4.Decode(41961607) Or WatchedBox21.Text.Trim = LookupTables4.Decode(41961600) Or WatchedBox21.Text.Trim = StringDecryptor.DecryptString(41961646) Then
            HighlightBox07.BackColor = Color.Gainsboro
            HighlightBox07.Visible = True
            TextBox07.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' WatchedBox20 drives HighlightBox06 and TextBox06.
    ''' </summary>
    Private Sub ShadeHighlightBox06(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox20.TextChanged
        If WatchedBox20.Text.Trim = StringDecoder.GetString(41962308) Or WatchedBox20.Text.Trim = StringDecoder.GetString(41962309) Or WatchedBox20.Text.Trim = LookupTables2.Decode(41961601) Then
            HighlightBox06.BackColor = Color.WhiteSmoke
            HighlightBox06.Visible = True
            TextBox06.Visible = True
            Exit Sub
        End If
        If WatchedBox20.Text.Trim = LookupTables3.DecodeString(41962322) Or WatchedBox20.Text.Trim = LookupTables3.DecodeString(41962323) Or WatchedBox20.Text.Trim = LookupTables4.Decode(41961601) Then
            HighlightBox06.BackColor = Color.LightSteelBlue
            HighlightBox06.Visible = True
            TextBox06.Visible = True
            Exit Sub
        End If
        ' Visibility is set on every match, even when the pair is already shown, so repeated
        ' matching edits leave it visible.
        If WatchedBox20.Text.Trim = StringDecryptor.DecryptString(41961647) Or WatchedBox20.Text.Trim = StringDecryptor.DecryptString(41961640) Or WatchedBox20.Text.Trim = LookupTables.Decode(41961613) Then
            HighlightBox06.BackColor = Color.Gainsboro
            HighlightBox06.Visible = True
            TextBox06.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' WatchedBox19 drives HighlightBox05 and TextBox05.
    ''' </summary>
    Private Sub ShadeHighlightBox05(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox19.TextChanged
        If WatchedBox19.Text.Trim = LookupTables2.Decode(41961602) Or WatchedBox19.Text.Trim = LookupTables2.Decode(41961603) Or WatchedBox19.Text.Trim = LookupTables3.DecodeString(41962332) Then
            HighlightBox05.BackColor = Color.WhiteSmoke
            HighlightBox05.Visible = True
            TextBox05.Visible = True
            Exit Sub
        End If
        ' Each comparison re-reads WatchedBox19.Text and trims it again, so every operand compares
        ' against the text as it stands when that operand runs.
        If WatchedBox19.Text.Trim = LookupTables4.Decode(41961602) Or WatchedBox19.Text.Trim = LookupTables4.Decode(41961603) Or WatchedBox19.Text.Trim = StringDecryptor.DecryptString(41961641) Then
            HighlightBox05.BackColor = Color.LightSteelBlue
            HighlightBox05.Visible = True
            TextBox05.Visible = True
            Exit Sub
        End If
        If WatchedBox19.Text.Trim = LookupTables.Decode(41961614) Or WatchedBox19.Text.Trim = LookupTables.Decode(41961615) Or WatchedBox19.Text.Trim = StringDecoder3.DecodeString(41961651) Then
            HighlightBox05.BackColor = Color.Gainsboro
            HighlightBox05.Visible = True
            TextBox05.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' WatchedBox18 drives HighlightBox04 and TextBox04.
    ''' </summary>
    Private Sub ShadeHighlightBox04(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox18.TextChanged
        If WatchedBox18.Text.Trim = LookupTables3.DecodeString(41962333) Or WatchedBox18.Text.Trim = LookupTables3.DecodeString(41961855) Or WatchedBox18.Text.Trim = LookupTables4.Decode(41961612) Then
            HighlightBox04.BackColor = Color.WhiteSmoke
            HighlightBox04.Visible = True
            TextBox04.Visible = True
            Exit Sub
        End If
        If WatchedBox18.Text.Trim = StringDecryptor.DecryptString(41961642) Or WatchedBox18.Text.Trim = StringDecryptor.DecryptString(41961643) Or WatchedBox18.Text.Trim = LookupTables.Decode(41961608) Then
            HighlightBox04.BackColor = Color.LightSteelBlue
            HighlightBox04.Visible = True
            TextBox04.Visible = True
            Exit Sub
        End If
        ' Falling past this group leaves HighlightBox04 and TextBox04 untouched, including when
        ' they have never been shown.
        If WatchedBox18.Text.Trim = StringDecoder3.DecodeString(41961660) Or WatchedBox18.Text.Trim = StringDecoder3.DecodeString(41961661) Or WatchedBox18.Text.Trim = StringDecryptor2.GetString(41961600) Then
            HighlightBox04.BackColor = Color.Gainsboro
            HighlightBox04.Visible = True
            TextBox04.Visible = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' WatchedBox17 drives HighlightBox03 and TextBox03, the lowest-numbered pair handled here.
    ''' </summary>
    Private Sub ShadeHighlightBox03(ByVal sender As Object, ByVal e As System.EventArgs) Handles WatchedBox17.TextChanged
        If WatchedBox17.Text.Trim = LookupTables4.Decode(41961613) Or WatchedBox17.Text.Trim = LookupTables4.Decode(41961614) Or WatchedBox17.Text.Trim = StringDecryptor.DecryptString(41961652) Then
            HighlightBox03.BackColor = Color.WhiteSmoke
            HighlightBox03.Visible = True
            TextBox03.Visible = True
            Exit Sub
        End If
        If WatchedBox17.Text.Trim = LookupTables.Decode(41961609) Or WatchedBox17.Text.Trim = LookupTables.Decode(41961610) Or WatchedBox17.Text.Trim = StringDecoder3.DecodeString(41961662) Then
            HighlightBox03.BackColor = Color.LightSteelBlue
            HighlightBox03.Visible = True
            TextBox03.Visible = True
            Exit Sub
        End If
        ' Last group of the last handler; as in the others, a miss here means no change to the
        ' pair.
        If WatchedBox17.Text.Trim = StringDecryptor2.GetString(41961601) Or WatchedBox17.Text.Trim = StringDecryptor2.GetString(41961602) Or WatchedBox17.Text.Trim = StringDecoder2.GetString(41961648) Then
            HighlightBox03.BackColor = Color.Gainsboro
            HighlightBox03.Visible = True
            TextBox03.Visible = True
            Exit Sub
        End If
    End Sub

End Class
End Namespace
