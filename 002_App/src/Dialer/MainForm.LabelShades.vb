' Ten TextChanged handlers on the dialer's main form each watch one text box and compare its
' trimmed text against nine strings, in three groups of three. Those strings come back from calls
' to the Decode, DecodeString, DecryptString and GetString helpers. The first group holding a
' match sets the paired label's background to WhiteSmoke, LightSteelBlue or Gainsboro, and makes
' that label and its partner text box visible. Each handler touches only its own three controls,
' so the handlers share no state and need no particular order of events. Text that matches none of
' the nine strings changes nothing, so a label that has been shown stays shown and keeps its last
' shade.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Text
Imports System.Security.Cryptography
Imports App.Text

Namespace Dialer
    Partial Friend NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Runs on every change to WatchedBox11's Text, whether from a keystroke or from code that
        ''' assigns Text, and drives TwentyEighthLabel together with TextBox31.
        ''' </summary>
        Private Sub ShadeTwentyEighthLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox11.TextChanged
            ' VB's Or does not short-circuit, so all three helper calls run on every evaluation,
            ' and Trim is recomputed for each comparison. Case sensitivity of these equality tests
            ' follows the project's Option Compare setting.
            If WatchedBox11.Text.Trim = StringDecryptor.DecryptString(41961653) Or WatchedBox11.Text.Trim = StringDecryptor.DecryptString(41961654) Or WatchedBox11.Text.Trim = LookupTables.Decode(41961611) Then
                ' WhiteSmoke marks the first group, and the other branches use LightSteelBlue and
                ' Gainsboro, so the final shade alone shows which group matched.
                TwentyEighthLabel.BackColor = Color.WhiteSmoke
                TwentyEighthLabel.Visible = True
                ' The partner text box appears with the label and is never hidden here, so it
                ' stays visible even if the text is later cleared.
                TextBox31.Visible = True
            ElseIf WatchedBox11.Text.Trim = StringDecoder3.DecodeString(41961663) Or WatchedBox11.Text.Trim = StringDecoder3.DecodeString(41961656) Or WatchedBox11.Text.Trim = StringDecryptor2.GetString(41961603) Then
                TwentyEighthLabel.BackColor = Color.LightSteelBlue
                TwentyEighthLabel.Visible = True
                TextBox31.Visible = True
            ElseIf WatchedBox11.Text.Trim = StringDecoder2.GetString(41961649) Or WatchedBox11.Text.Trim = StringDecoder2.GetString(41961650) Or WatchedBox11.Text.Trim = StringTable.Decode(41961638) Then
                TwentyEighthLabel.BackColor = Color.Gainsboro
                TwentyEighthLabel.Visible = True
                TextBox31.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' Uses the same three-tier scheme as the previous handler, applied to WatchedBox12,
        ''' TwentySeventhLabel and TextBox30; only the nine comparison strings differ.
        ''' </summary>
        Private Sub ShadeTwentySeventhLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox12.TextChanged
            ' Every comparison trims the box text, so leading or trailing whitespace never blocks
            ' a match, but interior spaces must still match exactly.
            If WatchedBox12.Text.Trim = LookupTables.Decode(41961620) Or WatchedBox12.Text.Trim = LookupTables.Decode(41961621) Or WatchedBox12.Text.Trim = StringDecoder3.DecodeString(41961657) Then
                TwentySeventhLabel.BackColor = Color.WhiteSmoke
                TwentySeventhLabel.Visible = True
                TextBox30.Visible = True
            ElseIf WatchedBox12.Text.Trim = StringDecryptor2.GetString(41961612) Or WatchedBox12.Text.Trim = StringDecryptor2.GetString(41961855) Or WatchedBox12.Text.Trim = StringDecoder2.GetString(41961651) Then
                TwentySeventhLabel.BackColor = Color.LightSteelBlue
                TwentySeventhLabel.Visible = True
                TextBox30.Visible = True
            ElseIf WatchedBox12.Text.Trim = StringTable.Decode(41961639) Or WatchedBox12.Text.Trim = StringTable.Decode(41961632) Or WatchedBox12.Text.Trim = StringDecoder.GetString(41962310) Then
                TwentySeventhLabel.BackColor = Color.Gainsboro
                TwentySeventhLabel.Visible = True
                TextBox30.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' Applies the same tiering to WatchedBox13, which controls TwentySixthLabel and TextBox29.
        ''' </summary>
        Private Sub ShadeTwentySixthLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WatchedBox13.TextChanged
            If WatchedBox13.Text.Trim = StringDecoder3.DecodeString(41961658) Or WatchedBox13.Text.Trim = StringDecoder3.DecodeString(41961659) Or WatchedBox13.Text.Trim = StringDecryptor2.GetString(41961613) Then
                TwentySixthLabel.BackColor = Color.WhiteSmoke
                TwentySixthLabel.Visible = True
                TextBox29.Visible = True
            ElseIf WatchedBox13.Text.Trim = StringDecoder2.GetString(41961660) Or WatchedBox13.Text.Trim = StringDecoder2.GetString(41961661) Or WatchedBox13.Text.Trim = StringTable.Decode(41961633) Then
                TwentySixthLabel.BackColor = Color.LightSteelBlue
                TwentySixthLabel.Visible = True
                TextBox29.Visible = True
            ElseIf WatchedBox13.Text.Trim = StringDecoder.GetString(41962311) Or WatchedBox13.Text.Trim = StringDecoder.GetString(41962304) Or WatchedBox13.Text.Trim = LookupTables2.Decode(41961612) Then
                TwentySixthLabel.BackColor = Color.Gainsboro
                TwentySixthLabel.Visible = True
                TextBox29.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' The pairing does not follow the ordinal names in step: SixteenthWatchedBox feeds
        ''' TwentyFifthLabel and TextBox28.
        ''' </summary>
        Private Sub ShadeTwentyFifthLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixteenthWatchedBox.TextChanged
            ' If two helper calls in one condition returned the same string, the condition would
            ' simply act as fewer distinct checks, with no other effect.
            If SixteenthWatchedBox.Text.Trim = StringDecryptor2.GetString(41961728) Or SixteenthWatchedBox.Text.Trim = StringDecryptor2.GetString(41961607) Or SixteenthWatchedBox.Text.Trim = StringDecoder2.GetString(41961653) Then
                TwentyFifthLabel.BackColor = Color.WhiteSmoke
                TwentyFifthLabel.Visible = True
                TextBox28.Visible = True
            ElseIf SixteenthWatchedBox.Text.Trim = StringTable.Decode(41961625) Or SixteenthWatchedBox.Text.Trim = StringTable.Decode(41961626) Or SixteenthWatchedBox.Text.Trim = StringDecoder.GetString(41961656) Then
                TwentyFifthLabel.BackColor = Color.LightSteelBlue
                TwentyFifthLabel.Visible = True
                TextBox28.Visible = True
            ElseIf SixteenthWatchedBox.Text.Trim = LookupTables2.Decode(41961604) Or SixteenthWatchedBox.Text.Trim = LookupTables2.Decode(41961605) Or SixteenthWatchedBox.Text.Trim = LookupTables3.DecodeString(41962327) Then
                TwentyFifthLabel.BackColor = Color.Gainsboro
                TwentyFifthLabel.Visible = True
                TextBox28.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' FifteenthWatchedBox drives TwentyFourthLabel and TextBox27 by the same rules.
        ''' </summary>
        Private Sub ShadeTwentyFourthLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifteenthWatchedBox.TextChanged
            If FifteenthWatchedBox.Text.Trim = StringDecoder2.GetString(41961654) Or FifteenthWatchedBox.Text.Trim = StringDecoder2.GetString(41961655) Or FifteenthWatchedBox.Text.Trim = StringTable.Decode(41961627) Then
                TwentyFourthLabel.BackColor = Color.WhiteSmoke
                TwentyFourthLabel.Visible = True
                TextBox27.Visible = True
            ElseIf FifteenthWatchedBox.Text.Trim = StringDecoder.GetString(41961657) Or FifteenthWatchedBox.Text.Trim = StringDecoder.GetString(41961658) Or FifteenthWatchedBox.Text.Trim = LookupTables2.Decode(41961606) Then
                TwentyFourthLabel.BackColor = Color.LightSteelBlue
                TwentyFourthLabel.Visible = True
                TextBox27.Visible = True
            ElseIf FifteenthWatchedBox.Text.Trim = LookupTables3.DecodeString(41962320) Or FifteenthWatchedBox.Text.Trim = LookupTables3.DecodeString(41961854) Or FifteenthWatchedBox.Text.Trim = LookupTables4.Decode(41961606) Then
                TwentyFourthLabel.BackColor = Color.Gainsboro
                TwentyFourthLabel.Visible = True
                TextBox27.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' FourteenthWatchedBox drives TwentyThirdLabel and TextBox26 by the same rules.
        ''' </summary>
        Private Sub ShadeTwentyThirdLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourteenthWatchedBox.TextChanged
            If FourteenthWatchedBox.Text.Trim = StringTable.Decode(41961636) Or FourteenthWatchedBox.Text.Trim = StringTable.Decode(41961637) Or FourteenthWatchedBox.Text.Trim = StringDecoder.GetString(41961659) Then
                TwentyThirdLabel.BackColor = Color.WhiteSmoke
                TwentyThirdLabel.Visible = True
                TextBox26.Visible = True
            ElseIf FourteenthWatchedBox.Text.Trim = LookupTables2.Decode(41961607) Or FourteenthWatchedBox.Text.Trim = LookupTables2.Decode(41961600) Or FourteenthWatchedBox.Text.Trim = LookupTables3.DecodeString(41962321) Then
                TwentyThirdLabel.BackColor = Color.LightSteelBlue
                TwentyThirdLabel.Visible = True
                TextBox26.Visible = True
            ElseIf FourteenthWatchedBox.Text.Trim = LookupTables4.Decode(41961607) Or FourteenthWatchedBox.Text.Trim = LookupTables4.Decode(41961600) Or FourteenthWatchedBox.Text.Trim = StringDecryptor.DecryptString(41961646) Then
                TwentyThirdLabel.BackColor = Color.Gainsboro
                TwentyThirdLabel.Visible = True
                TextBox26.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' ThirteenthWatchedBox drives TwentySecondLabel and TextBox25 by the same rules.
        ''' </summary>
        Private Sub ShadeTwentySecondLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirteenthWatchedBox.TextChanged
            If ThirteenthWatchedBox.Text.Trim = StringDecoder.GetString(41962308) Or ThirteenthWatchedBox.Text.Trim = StringDecoder.GetString(41962309) Or ThirteenthWatchedBox.Text.Trim = LookupTables2.Decode(41961601) Then
                TwentySecondLabel.BackColor = Color.WhiteSmoke
                TwentySecondLabel.Visible = True
                TextBox25.Visible = True
            ElseIf ThirteenthWatchedBox.Text.Trim = LookupTables3.DecodeString(41962322) Or ThirteenthWatchedBox.Text.Trim = LookupTables3.DecodeString(41962323) Or ThirteenthWatchedBox.Text.Trim = LookupTables4.Decode(41961601) Then
                TwentySecondLabel.BackColor = Color.LightSteelBlue
                TwentySecondLabel.Visible = True
                TextBox25.Visible = True
            ElseIf ThirteenthWatchedBox.Text.Trim = StringDecryptor.DecryptString(41961647) Or ThirteenthWatchedBox.Text.Trim = StringDecryptor.DecryptString(41961640) Or ThirteenthWatchedBox.Text.Trim = LookupTables.Decode(41961613) Then
                TwentySecondLabel.BackColor = Color.Gainsboro
                TwentySecondLabel.Visible = True
                TextBox25.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' TwelfthWatchedBox drives TwentyFirstLabel and TextBox24 by the same rules.
        ''' </summary>
        Private Sub ShadeTwentyFirstLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwelfthWatchedBox.TextChanged
            If TwelfthWatchedBox.Text.Trim = LookupTables2.Decode(41961602) Or TwelfthWatchedBox.Text.Trim = LookupTables2.Decode(41961603) Or TwelfthWatchedBox.Text.Trim = LookupTables3.DecodeString(41962332) Then
                TwentyFirstLabel.BackColor = Color.WhiteSmoke
                TwentyFirstLabel.Visible = True
                TextBox24.Visible = True
            ElseIf TwelfthWatchedBox.Text.Trim = LookupTables4.Decode(41961602) Or TwelfthWatchedBox.Text.Trim = LookupTables4.Decode(41961603) Or TwelfthWatchedBox.Text.Trim = StringDecryptor.DecryptString(41961641) Then
                TwentyFirstLabel.BackColor = Color.LightSteelBlue
                TwentyFirstLabel.Visible = True
                TextBox24.Visible = True
            ElseIf TwelfthWatchedBox.Text.Trim = LookupTables.Decode(41961614) Or TwelfthWatchedBox.Text.Trim = LookupTables.Decode(41961615) Or TwelfthWatchedBox.Text.Trim = StringDecoder3.DecodeString(41961651) Then
                TwentyFirstLabel.BackColor = Color.Gainsboro
                TwentyFirstLabel.Visible = True
                TextBox24.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' EleventhWatchedBox drives TwentiethLabel and TextBox23 by the same rules.
        ''' </summary>
        Private Sub ShadeTwentiethLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EleventhWatchedBox.TextChanged
            If EleventhWatchedBox.Text.Trim = LookupTables3.DecodeString(41962333) Or EleventhWatchedBox.Text.Trim = LookupTables3.DecodeString(41961855) Or EleventhWatchedBox.Text.Trim = LookupTables4.Decode(41961612) Then
                TwentiethLabel.BackColor = Color.WhiteSmoke
                TwentiethLabel.Visible = True
                TextBox23.Visible = True
            ElseIf EleventhWatchedBox.Text.Trim = StringDecryptor.DecryptString(41961642) Or EleventhWatchedBox.Text.Trim = StringDecryptor.DecryptString(41961643) Or EleventhWatchedBox.Text.Trim = LookupTables.Decode(41961608) Then
                TwentiethLabel.BackColor = Color.LightSteelBlue
                TwentiethLabel.Visible = True
                TextBox23.Visible = True
            ElseIf EleventhWatchedBox.Text.Trim = StringDecoder3.DecodeString(41961660) Or EleventhWatchedBox.Text.Trim = StringDecoder3.DecodeString(41961661) Or EleventhWatchedBox.Text.Trim = StringDecryptor2.GetString(41961600) Then
                TwentiethLabel.BackColor = Color.Gainsboro
                TwentiethLabel.Visible = True
                TextBox23.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' TenthWatchedBox drives NineteenthLabel and TextBox22. To add a tier to any handler,
        ''' insert another ElseIf with its own colour; placing it earlier in the chain gives it
        ''' precedence over the groups that follow it.
        ''' </summary>
        Private Sub ShadeNineteenthLabel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenthWatchedBox.TextChanged
            If TenthWatchedBox.Text.Trim = LookupTables4.Decode(41961613) Or TenthWatchedBox.Text.Trim = LookupTables4.Decode(41961614) Or TenthWatchedBox.Text.Trim = StringDecryptor.DecryptString(41961652) Then
                NineteenthLabel.BackColor = Color.WhiteSmoke
                NineteenthLabel.Visible = True
                TextBox22.Visible = True
            ElseIf TenthWatchedBox.Text.Trim = LookupTables.Decode(41961609) Or TenthWatchedBox.Text.Trim = LookupTables.Decode(41961610) Or TenthWatchedBox.Text.Trim = StringDecoder3.DecodeString(41961662) Then
                NineteenthLabel.BackColor = Color.LightSteelBlue
                NineteenthLabel.Visible = True
                TextBox22.Visible = True
            ElseIf TenthWatchedBox.Text.Trim = StringDecryptor2.GetString(41961601) Or TenthWatchedBox.Text.Trim = StringDecryptor2.GetString(41961602) Or TenthWatchedBox.Text.Trim = StringDecoder2.GetString(41961648) Then
                NineteenthLabel.BackColor = Color.Gainsboro
                NineteenthLabel.Visible = True
                TextBox22.Visible = True
            End If
        End Sub

    End Class
End Namespace
