' Shades and reveals ten labels, each one driven by the trimmed text of its own watched box. Every
' handler runs on its box's TextChanged event and tests that text against three tiers of three
' decoded strings, in If/ElseIf order. The first tier that matches sets the label's back color to
' WhiteSmoke, LightSteelBlue or Gainsboro, and any match also makes the label and one paired input
' visible. The handlers share no state, and none of them hides a control or restores a color, so
' the last matched tier stays on screen after the text changes.
Namespace Dialer
    Partial Friend NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Runs on every change to WatchedBox01's text, so the decoders are called again for each
        ''' edit. WatchedBox01 drives NonaryLabel and reveals SecondTextBox, not a control with a
        ''' matching number.
        ''' </summary>
        Private Sub ShadeNonaryLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox01.TextChanged
            ' VB's Or does not short-circuit, so all three comparisons in a condition, and their
            ' decode calls, run even when the first one already matches. Trim removes leading and
            ' trailing white space, so text typed as "  abc " is compared as "abc".
            If WatchedBox01.Text.Trim = App.Text.StringDecryptor.DecryptString(41961653) Or WatchedBox01.Text.Trim = App.Text.StringDecryptor.DecryptString(41961654) Or WatchedBox01.Text.Trim = App.Text.LookupTables.Decode(41961611) Then
                ' This is the first tier. A match here skips every ElseIf test, so a string that
                ' also appears in a later tier always resolves to WhiteSmoke.
                NonaryLabel.BackColor = Color.WhiteSmoke
                ' Visibility is only ever set to True. Text that matches no tier leaves both
                ' controls as they already were, whether shown or hidden.
                NonaryLabel.Visible = True
                SecondTextBox.Visible = True
            ElseIf WatchedBox01.Text.Trim = App.Text.StringDecoder3.DecodeString(41961663) Or WatchedBox01.Text.Trim = App.Text.StringDecoder3.DecodeString(41961656) Or WatchedBox01.Text.Trim = App.Text.StringDecryptor2.GetString(41961603) Then
                ' This second tier is reached only when none of the three first-tier strings
                ' equals the trimmed text.
                NonaryLabel.BackColor = Color.LightSteelBlue
                NonaryLabel.Visible = True
                SecondTextBox.Visible = True
            ElseIf WatchedBox01.Text.Trim = App.Text.StringDecoder2.GetString(41961649) Or WatchedBox01.Text.Trim = App.Text.StringDecoder2.GetString(41961650) Or WatchedBox01.Text.Trim = App.Text.StringTable.Decode(41961638) Then
                ' This is the third and last tier. With no Else branch, text outside all nine
                ' strings changes neither color nor visibility.
                NonaryLabel.BackColor = Color.Gainsboro
                NonaryLabel.Visible = True
                SecondTextBox.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' Follows the same scheme for WatchedBox02, which drives DenaryLabel and reveals
        ''' FirstTextBox.
        ''' </summary>
        Private Sub ShadeDenaryLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox02.TextChanged
            ' A tier's three strings come from different decoder classes and ids. Here they are
            ' LookupTables.Decode with 41961620 and 41961621, plus StringDecoder3.DecodeString
            ' with 41961657. To change one accepted value, change the id given to the matching
            ' decoder.
            If WatchedBox02.Text.Trim = App.Text.LookupTables.Decode(41961620) Or WatchedBox02.Text.Trim = App.Text.LookupTables.Decode(41961621) Or WatchedBox02.Text.Trim = App.Text.StringDecoder3.DecodeString(41961657) Then
                DenaryLabel.BackColor = Color.WhiteSmoke
                DenaryLabel.Visible = True
                ' FirstTextBox appears with DenaryLabel in all three tiers. Only the label's color
                ' tells the tiers apart.
                FirstTextBox.Visible = True
            ElseIf WatchedBox02.Text.Trim = App.Text.StringDecryptor2.GetString(41961612) Or WatchedBox02.Text.Trim = App.Text.StringDecryptor2.GetString(41961855) Or WatchedBox02.Text.Trim = App.Text.StringDecoder2.GetString(41961651) Then
                DenaryLabel.BackColor = Color.LightSteelBlue
                DenaryLabel.Visible = True
                FirstTextBox.Visible = True
            ElseIf WatchedBox02.Text.Trim = App.Text.StringTable.Decode(41961639) Or WatchedBox02.Text.Trim = App.Text.StringTable.Decode(41961632) Or WatchedBox02.Text.Trim = App.Text.StringDecoder.GetString(41962310) Then
                DenaryLabel.BackColor = Color.Gainsboro
                DenaryLabel.Visible = True
                FirstTextBox.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' WatchedBox03 drives SixteenthLabel and reveals FifteenthTextBox.
        ''' </summary>
        Private Sub ShadeSixteenthLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox03.TextChanged
            ' Worked case: suppose the trimmed text equals none of
            ' StringDecoder3.DecodeString(41961658), StringDecoder3.DecodeString(41961659) or
            ' StringDecryptor2.GetString(41961613), but does equal
            ' StringDecoder2.GetString(41961660). The second tier then paints SixteenthLabel
            ' LightSteelBlue.
            If WatchedBox03.Text.Trim = App.Text.StringDecoder3.DecodeString(41961658) Or WatchedBox03.Text.Trim = App.Text.StringDecoder3.DecodeString(41961659) Or WatchedBox03.Text.Trim = App.Text.StringDecryptor2.GetString(41961613) Then
                SixteenthLabel.BackColor = Color.WhiteSmoke
                SixteenthLabel.Visible = True
                ' FifteenthTextBox is revealed on every branch, so it becomes visible whenever any
                ' of the nine strings matches.
                FifteenthTextBox.Visible = True
            ElseIf WatchedBox03.Text.Trim = App.Text.StringDecoder2.GetString(41961660) Or WatchedBox03.Text.Trim = App.Text.StringDecoder2.GetString(41961661) Or WatchedBox03.Text.Trim = App.Text.StringTable.Decode(41961633) Then
                SixteenthLabel.BackColor = Color.LightSteelBlue
                SixteenthLabel.Visible = True
                FifteenthTextBox.Visible = True
            ElseIf WatchedBox03.Text.Trim = App.Text.StringDecoder.GetString(41962311) Or WatchedBox03.Text.Trim = App.Text.StringDecoder.GetString(41962304) Or WatchedBox03.Text.Trim = App.Text.LookupTables2.Decode(41961612) Then
                SixteenthLabel.BackColor = Color.Gainsboro
                SixteenthLabel.Visible = True
                FifteenthTextBox.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' From WatchedBox04 onward, each box drives the label and field of the same stage number;
        ''' WatchedBox04 feeds StageFourLabel and StageFourField.
        ''' </summary>
        Private Sub ShadeStageFourLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox04.TextChanged
            ' The comparison is an exact string equality after trimming. A value that only
            ' contains, or starts with, an accepted string does not match.
            If WatchedBox04.Text.Trim = App.Text.StringDecryptor2.GetString(41961728) Or WatchedBox04.Text.Trim = App.Text.StringDecryptor2.GetString(41961607) Or WatchedBox04.Text.Trim = App.Text.StringDecoder2.GetString(41961653) Then
                StageFourLabel.BackColor = Color.WhiteSmoke
                StageFourLabel.Visible = True
                ' StageFourField is shown along with the label, so entering any accepted value
                ' also exposes this input.
                StageFourField.Visible = True
            ElseIf WatchedBox04.Text.Trim = App.Text.StringTable.Decode(41961625) Or WatchedBox04.Text.Trim = App.Text.StringTable.Decode(41961626) Or WatchedBox04.Text.Trim = App.Text.StringDecoder.GetString(41961656) Then
                StageFourLabel.BackColor = Color.LightSteelBlue
                StageFourLabel.Visible = True
                StageFourField.Visible = True
            ElseIf WatchedBox04.Text.Trim = App.Text.LookupTables2.Decode(41961604) Or WatchedBox04.Text.Trim = App.Text.LookupTables2.Decode(41961605) Or WatchedBox04.Text.Trim = App.Text.LookupTables3.DecodeString(41962327) Then
                ' Gainsboro marks the third tier. It is set only after the StringTable and
                ' StringDecoder strings of the second tier have failed.
                StageFourLabel.BackColor = Color.Gainsboro
                StageFourLabel.Visible = True
                StageFourField.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' WatchedBox05 controls only StageFiveLabel and StageFiveField. No handler reads another
        ''' box, so the order in which the boxes change does not matter.
        ''' </summary>
        Private Sub ShadeStageFiveLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox05.TextChanged
            ' A match on StringDecoder2.GetString(41961654) or (41961655), or on
            ' StringTable.Decode(41961627), gives the first tier. Any of the three is enough.
            If WatchedBox05.Text.Trim = App.Text.StringDecoder2.GetString(41961654) Or WatchedBox05.Text.Trim = App.Text.StringDecoder2.GetString(41961655) Or WatchedBox05.Text.Trim = App.Text.StringTable.Decode(41961627) Then
                StageFiveLabel.BackColor = Color.WhiteSmoke
                StageFiveLabel.Visible = True
                StageFiveField.Visible = True
            ElseIf WatchedBox05.Text.Trim = App.Text.StringDecoder.GetString(41961657) Or WatchedBox05.Text.Trim = App.Text.StringDecoder.GetString(41961658) Or WatchedBox05.Text.Trim = App.Text.LookupTables2.Decode(41961606) Then
                StageFiveLabel.BackColor = Color.LightSteelBlue
                StageFiveLabel.Visible = True
                StageFiveField.Visible = True
            ElseIf WatchedBox05.Text.Trim = App.Text.LookupTables3.DecodeString(41962320) Or WatchedBox05.Text.Trim = App.Text.LookupTables3.DecodeString(41961854) Or WatchedBox05.Text.Trim = App.Text.LookupTables4.Decode(41961606) Then
                ' Gainsboro is assigned when the trimmed text matches one of
                ' LookupTables3.DecodeString(41962320), LookupTables3.DecodeString(41961854) or
                ' LookupTables4.Decode(41961606).
                StageFiveLabel.BackColor = Color.Gainsboro
                StageFiveLabel.Visible = True
                StageFiveField.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' WatchedBox06 drives StageSixLabel and StageSixField.
        ''' </summary>
        Private Sub ShadeStageSixLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox06.TextChanged
            ' Several handlers pass the same id to the same decoder class. Two examples are
            ' LookupTables2.Decode(41961607) here and LookupTables4.Decode(41961607) further down.
            ' Those are separate calls and may yield different strings.
            If WatchedBox06.Text.Trim = App.Text.StringTable.Decode(41961636) Or WatchedBox06.Text.Trim = App.Text.StringTable.Decode(41961637) Or WatchedBox06.Text.Trim = App.Text.StringDecoder.GetString(41961659) Then
                StageSixLabel.BackColor = Color.WhiteSmoke
                StageSixLabel.Visible = True
                StageSixField.Visible = True
            ElseIf WatchedBox06.Text.Trim = App.Text.LookupTables2.Decode(41961607) Or WatchedBox06.Text.Trim = App.Text.LookupTables2.Decode(41961600) Or WatchedBox06.Text.Trim = App.Text.LookupTables3.DecodeString(41962321) Then
                StageSixLabel.BackColor = Color.LightSteelBlue
                StageSixLabel.Visible = True
                StageSixField.Visible = True
            ElseIf WatchedBox06.Text.Trim = App.Text.LookupTables4.Decode(41961607) Or WatchedBox06.Text.Trim = App.Text.LookupTables4.Decode(41961600) Or WatchedBox06.Text.Trim = App.Text.StringDecryptor.DecryptString(41961646) Then
                ' Once StageSixLabel is shown, its color only changes when another tier later
                ' matches.
                StageSixLabel.BackColor = Color.Gainsboro
                StageSixLabel.Visible = True
                StageSixField.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' WatchedBox07 drives StageSevenLabel and StageSevenField.
        ''' </summary>
        Private Sub ShadeStageSevenLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox07.TextChanged
            ' The tiers are tested top to bottom on each text change. The color shown therefore
            ' reflects only the box's current trimmed text, and only if that text matches.
            If WatchedBox07.Text.Trim = App.Text.StringDecoder.GetString(41962308) Or WatchedBox07.Text.Trim = App.Text.StringDecoder.GetString(41962309) Or WatchedBox07.Text.Trim = App.Text.LookupTables2.Decode(41961601) Then
                StageSevenLabel.BackColor = Color.WhiteSmoke
                StageSevenLabel.Visible = True
                StageSevenField.Visible = True
            ElseIf WatchedBox07.Text.Trim = App.Text.LookupTables3.DecodeString(41962322) Or WatchedBox07.Text.Trim = App.Text.LookupTables3.DecodeString(41962323) Or WatchedBox07.Text.Trim = App.Text.LookupTables4.Decode(41961601) Then
                StageSevenLabel.BackColor = Color.LightSteelBlue
                StageSevenLabel.Visible = True
                StageSevenField.Visible = True
            ElseIf WatchedBox07.Text.Trim = App.Text.StringDecryptor.DecryptString(41961647) Or WatchedBox07.Text.Trim = App.Text.StringDecryptor.DecryptString(41961640) Or WatchedBox07.Text.Trim = App.Text.LookupTables.Decode(41961613) Then
                ' This third-tier color comes from StringDecryptor.DecryptString with 41961647 or
                ' 41961640, or LookupTables.Decode with 41961613.
                StageSevenLabel.BackColor = Color.Gainsboro
                StageSevenLabel.Visible = True
                StageSevenField.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' WatchedBox08 drives StageEightLabel and StageEightField.
        ''' </summary>
        Private Sub ShadeStageEightLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox08.TextChanged
            ' Nine comparisons at most are made per event. An unmatched value runs every decode
            ' call, three per tier.
            If WatchedBox08.Text.Trim = App.Text.LookupTables2.Decode(41961602) Or WatchedBox08.Text.Trim = App.Text.LookupTables2.Decode(41961603) Or WatchedBox08.Text.Trim = App.Text.LookupTables3.DecodeString(41962332) Then
                StageEightLabel.BackColor = Color.WhiteSmoke
                StageEightLabel.Visible = True
                StageEightField.Visible = True
            ElseIf WatchedBox08.Text.Trim = App.Text.LookupTables4.Decode(41961602) Or WatchedBox08.Text.Trim = App.Text.LookupTables4.Decode(41961603) Or WatchedBox08.Text.Trim = App.Text.StringDecryptor.DecryptString(41961641) Then
                StageEightLabel.BackColor = Color.LightSteelBlue
                StageEightLabel.Visible = True
                StageEightField.Visible = True
            ElseIf WatchedBox08.Text.Trim = App.Text.LookupTables.Decode(41961614) Or WatchedBox08.Text.Trim = App.Text.LookupTables.Decode(41961615) Or WatchedBox08.Text.Trim = App.Text.StringDecoder3.DecodeString(41961651) Then
                StageEightLabel.BackColor = Color.Gainsboro
                StageEightLabel.Visible = True
                StageEightField.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' WatchedBox09 drives StageNineLabel and StageNineField.
        ''' </summary>
        Private Sub ShadeStageNineLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox09.TextChanged
            ' The tier order decides the color when one trimmed value could satisfy two branches.
            ' Reordering the branches would change which color such a value produces.
            If WatchedBox09.Text.Trim = App.Text.LookupTables3.DecodeString(41962333) Or WatchedBox09.Text.Trim = App.Text.LookupTables3.DecodeString(41961855) Or WatchedBox09.Text.Trim = App.Text.LookupTables4.Decode(41961612) Then
                StageNineLabel.BackColor = Color.WhiteSmoke
                StageNineLabel.Visible = True
                StageNineField.Visible = True
            ElseIf WatchedBox09.Text.Trim = App.Text.StringDecryptor.DecryptString(41961642) Or WatchedBox09.Text.Trim = App.Text.StringDecryptor.DecryptString(41961643) Or WatchedBox09.Text.Trim = App.Text.LookupTables.Decode(41961608) Then
                StageNineLabel.BackColor = Color.LightSteelBlue
                StageNineLabel.Visible = True
                StageNineField.Visible = True
            ElseIf WatchedBox09.Text.Trim = App.Text.StringDecoder3.DecodeString(41961660) Or WatchedBox09.Text.Trim = App.Text.StringDecoder3.DecodeString(41961661) Or WatchedBox09.Text.Trim = App.Text.StringDecryptor2.GetString(41961600) Then
                StageNineLabel.BackColor = Color.Gainsboro
                StageNineLabel.Visible = True
                StageNineField.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' WatchedBox10 drives StageTenLabel and StageTenField, the last pair handled by these
        ''' shading handlers.
        ''' </summary>
        Private Sub ShadeStageTenLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox10.TextChanged
            ' The first tier checks LookupTables4.Decode(41961613), LookupTables4.Decode(41961614)
            ' and StringDecryptor.DecryptString(41961652). The other two tiers are reached only if
            ' all three fail.
            If WatchedBox10.Text.Trim = App.Text.LookupTables4.Decode(41961613) Or WatchedBox10.Text.Trim = App.Text.LookupTables4.Decode(41961614) Or WatchedBox10.Text.Trim = App.Text.StringDecryptor.DecryptString(41961652) Then
                StageTenLabel.BackColor = Color.WhiteSmoke
                StageTenLabel.Visible = True
                StageTenField.Visible = True
            ElseIf WatchedBox10.Text.Trim = App.Text.LookupTables.Decode(41961609) Or WatchedBox10.Text.Trim = App.Text.LookupTables.Decode(41961610) Or WatchedBox10.Text.Trim = App.Text.StringDecoder3.DecodeString(41961662) Then
                StageTenLabel.BackColor = Color.LightSteelBlue
                StageTenLabel.Visible = True
                StageTenField.Visible = True
            ElseIf WatchedBox10.Text.Trim = App.Text.StringDecryptor2.GetString(41961601) Or WatchedBox10.Text.Trim = App.Text.StringDecryptor2.GetString(41961602) Or WatchedBox10.Text.Trim = App.Text.StringDecoder2.GetString(41961648) Then
                ' This assignment completes the third tier. After it, StageTenLabel keeps
                ' Gainsboro until a later change matches another tier.
                StageTenLabel.BackColor = Color.Gainsboro
                StageTenLabel.Visible = True
                StageTenField.Visible = True
            End If
        End Sub

    End Class
End Namespace
