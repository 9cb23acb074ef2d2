Imports App.Text

Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles row 1: the status in FirstStatusInput sets InfoLabel2 and TwelfthTextBox. The sender
    ''' and e parameters are never read, so any event that passes these arguments can call this
    ''' handler.
    ''' </summary>
    Private Sub ShadeInfoLabel2(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstStatusInput.TextChanged
        ' The three groups are tested in order, so a code that appears in more than one group gets
        ' the shade of the first group that holds it.
        If FirstStatusInput.Text.Trim = StringDecryptor.DecryptString(41961653) Or FirstStatusInput.Text.Trim = StringDecryptor.DecryptString(41961654) Or FirstStatusInput.Text.Trim = LookupTables.Decode(41961611) Then
            ' In every row, WhiteSmoke marks the first group, LightSteelBlue the second and
            ' Gainsboro the third.
            InfoLabel2.BackColor = Color.WhiteSmoke
            ' Every branch sets both the label and the extra field, so a matched row never shows
            ' one without the other.
            InfoLabel2.Visible = True
            ' In row n, the field shown is the text box numbered 13 minus n. Row 1 shows Twelfth,
            ' row 4 shows Ninth and row 10 shows Third.
            TwelfthTextBox.Visible = True
        ElseIf FirstStatusInput.Text.Trim = StringDecoder3.DecodeString(41961663) Or FirstStatusInput.Text.Trim = StringDecoder3.DecodeString(41961656) Or FirstStatusInput.Text.Trim = StringDecryptor2.GetString(41961603) Then
            InfoLabel2.BackColor = Color.LightSteelBlue
            InfoLabel2.Visible = True
            TwelfthTextBox.Visible = True
        Else
            ' This If nested under Else behaves the same as the ElseIf used from row 3 on. A code
            ' that matches no group falls through and changes nothing.
            If FirstStatusInput.Text.Trim = StringDecoder2.GetString(41961649) Or FirstStatusInput.Text.Trim = StringDecoder2.GetString(41961650) Or FirstStatusInput.Text.Trim = StringTable.Decode(41961638) Then
                InfoLabel2.BackColor = Color.Gainsboro
                InfoLabel2.Visible = True
                ' No branch in this method hides the label or field or restores its colour. A
                ' later unmatched code keeps whatever an earlier match set, and moving from one
                ' group to another changes only the shade.
                TwelfthTextBox.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles row 2: SecondStatusInput drives NoteLabel and EleventhTextBox.
    ''' </summary>
    Private Sub ShadeNoteLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondStatusInput.TextChanged
        If SecondStatusInput.Text.Trim = LookupTables.Decode(41961620) Or SecondStatusInput.Text.Trim = LookupTables.Decode(41961621) Or _
           SecondStatusInput.Text.Trim = StringDecoder3.DecodeString(41961657) Then
            NoteLabel.BackColor = Color.WhiteSmoke
            NoteLabel.Visible = True
            EleventhTextBox.Visible = True

        ElseIf SecondStatusInput.Text.Trim = StringDecryptor2.GetString(41961612) Or _
               SecondStatusInput.Text.Trim = StringDecryptor2.GetString(41961855) Or _
               SecondStatusInput.Text.Trim = StringDecoder2.GetString(41961651) Then
            NoteLabel.BackColor = Color.LightSteelBlue
            NoteLabel.Visible = True
            EleventhTextBox.Visible = True

        Else
            If SecondStatusInput.Text.Trim = StringTable.Decode(41961639) Or _
                 SecondStatusInput.Text.Trim = StringTable.Decode(41961632) Or _
                  SecondStatusInput.Text.Trim = StringDecoder.GetString(41962310) Then
                NoteLabel.BackColor = Color.Gainsboro
                NoteLabel.Visible = True
                EleventhTextBox.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles row 3: ThirdStatusInput drives PrimaryLabel and TenthTextBox.
    ''' </summary>
    Private Sub ShadePrimaryLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdStatusInput.TextChanged
        If ThirdStatusInput.Text.Trim = StringDecoder3.DecodeString(41961658) _
           Or ThirdStatusInput.Text.Trim = StringDecoder3.DecodeString(41961659) _
           Or ThirdStatusInput.Text.Trim = StringDecryptor2.GetString(41961613) Then
            PrimaryLabel.BackColor = Color.WhiteSmoke
            PrimaryLabel.Visible = True
            TenthTextBox.Visible = True
        ElseIf ThirdStatusInput.Text.Trim = StringDecoder2.GetString(41961660) _
            Or ThirdStatusInput.Text.Trim = StringDecoder2.GetString(41961661) _
            Or ThirdStatusInput.Text.Trim = StringTable.Decode(41961633) Then
            PrimaryLabel.BackColor = Color.LightSteelBlue
            PrimaryLabel.Visible = True
            TenthTextBox.Visible = True
        ElseIf ThirdStatusInput.Text.Trim = StringDecoder.GetString(41962311) _
            Or ThirdStatusInput.Text.Trim = StringDecoder.GetString(41962304) _
            Or ThirdStatusInput.Text.Trim = LookupTables2.Decode(41961612) Then
            PrimaryLabel.BackColor = Color.Gainsboro
            PrimaryLabel.Visible = True
            TenthTextBox.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Handles row 4: FourthStatusInput drives SecondaryLabel and NinthTextBox.
    ''' </summary>
    Private Sub ShadeSecondaryLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles FourthStatusInput.TextChanged
        If FourthStatusInput.Text.Trim = StringDecryptor2.GetString(41961728) Or FourthStatusInput.Text.Trim = StringDecryptor2.GetString(41961607) Or FourthStatusInput.Text.Trim = StringDecoder2.GetString(41961653) Then
            SecondaryLabel.BackColor = Color.WhiteSmoke
            SecondaryLabel.Visible = True
            NinthTextBox.Visible = True
        ElseIf FourthStatusInput.Text.Trim = StringTable.Decode(41961625) Or FourthStatusInput.Text.Trim = StringTable.Decode(41961626) Or FourthStatusInput.Text.Trim = StringDecoder.GetString(41961656) Then
            SecondaryLabel.BackColor = Color.LightSteelBlue
            SecondaryLabel.Visible = True
            NinthTextBox.Visible = True
        ElseIf FourthStatusInput.Text.Trim = LookupTables2.Decode(41961604) Or FourthStatusInput.Text.Trim = LookupTables2.Decode(41961605) Or FourthStatusInput.Text.Trim = LookupTables3.DecodeString(41962327) Then
            SecondaryLabel.BackColor = Color.Gainsboro
            SecondaryLabel.Visible = True
            NinthTextBox.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles row 5: FifthStatusInput drives TertiaryLabel and EighthTextBox.
    ''' </summary>
    Private Sub ShadeTertiaryLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles FifthStatusInput.TextChanged
        If FifthStatusInput.Text.Trim = StringDecoder2.GetString(41961654) Or FifthStatusInput.Text.Trim = StringDecoder2.GetString(41961655) Or FifthStatusInput.Text.Trim = StringTable.Decode(41961627) Then
            TertiaryLabel.BackColor = Color.WhiteSmoke
            TertiaryLabel.Visible = True
            EighthTextBox.Visible = True
        ElseIf FifthStatusInput.Text.Trim = StringDecoder.GetString(41961657) Or FifthStatusInput.Text.Trim = StringDecoder.GetString(41961658) Or FifthStatusInput.Text.Trim = LookupTables2.Decode(41961606) Then
            TertiaryLabel.BackColor = Color.LightSteelBlue
            TertiaryLabel.Visible = True
            EighthTextBox.Visible = True
        ElseIf FifthStatusInput.Text.Trim = LookupTables3.DecodeString(41962320) Or FifthStatusInput.Text.Trim = LookupTables3.DecodeString(41961854) Or FifthStatusInput.Text.Trim = LookupTables4.Decode(41961606) Then
            TertiaryLabel.BackColor = Color.Gainsboro
            TertiaryLabel.Visible = True
            EighthTextBox.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Handles row 6: SixthStatusInput drives QuaternaryLabel and SeventhTextBox.
    ''' </summary>
    Private Sub ShadeQuaternaryLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles SixthStatusInput.TextChanged
        If SixthStatusInput.Text.Trim = StringTable.Decode(41961636) Or SixthStatusInput.Text.Trim = StringTable.Decode(41961637) Or SixthStatusInput.Text.Trim = StringDecoder.GetString(41961659) Then
            QuaternaryLabel.BackColor = Color.WhiteSmoke
            QuaternaryLabel.Visible = True
            SeventhTextBox.Visible = True
        ElseIf SixthStatusInput.Text.Trim = LookupTables2.Decode(41961607) Or SixthStatusInput.Text.Trim = LookupTables2.Decode(41961600) Or SixthStatusInput.Text.Trim = LookupTables3.DecodeString(41962321) Then
            QuaternaryLabel.BackColor = Color.LightSteelBlue
            QuaternaryLabel.Visible = True
            SeventhTextBox.Visible = True
        ElseIf SixthStatusInput.Text.Trim = LookupTables4.Decode(41961607) Or SixthStatusInput.Text.Trim = LookupTables4.Decode(41961600) Or SixthStatusInput.Text.Trim = StringDecryptor.DecryptString(41961646) Then
            QuaternaryLabel.BackColor = Color.Gainsboro
            QuaternaryLabel.Visible = True
            SeventhTextBox.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles row 7: SeventhStatusInput drives QuinaryLabel and SixthTextBox.
    ''' </summary>
    Private Sub ShadeQuinaryLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeventhStatusInput.TextChanged
        If SeventhStatusInput.Text.Trim = StringDecoder.GetString(41962308) Or SeventhStatusInput.Text.Trim = StringDecoder.GetString(41962309) Or SeventhStatusInput.Text.Trim = LookupTables2.Decode(41961601) Then
            QuinaryLabel.BackColor = Color.WhiteSmoke
            QuinaryLabel.Visible = True
            SixthTextBox.Visible = True
        ElseIf SeventhStatusInput.Text.Trim = LookupTables3.DecodeString(41962322) Or SeventhStatusInput.Text.Trim = LookupTables3.DecodeString(41962323) Or SeventhStatusInput.Text.Trim = LookupTables4.Decode(41961601) Then
            QuinaryLabel.BackColor = Color.LightSteelBlue
            QuinaryLabel.Visible = True
            SixthTextBox.Visible = True
        ElseIf SeventhStatusInput.Text.Trim = StringDecryptor.DecryptString(41961647) Or SeventhStatusInput.Text.Trim = StringDecryptor.DecryptString(41961640) Or SeventhStatusInput.Text.Trim = LookupTables.Decode(41961613) Then
            QuinaryLabel.BackColor = Color.Gainsboro
            QuinaryLabel.Visible = True
            SixthTextBox.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Handles row 8: EighthStatusInput drives SenaryLabel and FifthTextBox.
    ''' </summary>
    Private Sub ShadeSenaryLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles EighthStatusInput.TextChanged
        If EighthStatusInput.Text.Trim = LookupTables2.Decode(41961602) Or EighthStatusInput.Text.Trim = LookupTables2.Decode(41961603) Or EighthStatusInput.Text.Trim = LookupTables3.DecodeString(41962332) Then
            SenaryLabel.BackColor = Color.WhiteSmoke
            SenaryLabel.Visible = True
            FifthTextBox.Visible = True
        ElseIf EighthStatusInput.Text.Trim = LookupTables4.Decode(41961602) Or EighthStatusInput.Text.Trim = LookupTables4.Decode(41961603) Or EighthStatusInput.Text.Trim = StringDecryptor.DecryptString(41961641) Then
            SenaryLabel.BackColor = Color.LightSteelBlue
            SenaryLabel.Visible = True
            FifthTextBox.Visible = True
        ElseIf EighthStatusInput.Text.Trim = LookupTables.Decode(41961614) Or EighthStatusInput.Text.Trim = LookupTables.Decode(41961615) Or EighthStatusInput.Text.Trim = StringDecoder3.DecodeString(41961651) Then
            SenaryLabel.BackColor = Color.Gainsboro
            SenaryLabel.Visible = True
            FifthTextBox.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles row 9: NinthStatusInput drives SeptenaryLabel and FourthTextBox.
    ''' </summary>
    Private Sub ShadeSeptenaryLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles NinthStatusInput.TextChanged
        If NinthStatusInput.Text.Trim = LookupTables3.DecodeString(41962333) Or NinthStatusInput.Text.Trim = LookupTables3.DecodeString(41961855) Or NinthStatusInput.Text.Trim = LookupTables4.Decode(41961612) Then
            SeptenaryLabel.BackColor = Color.WhiteSmoke
            SeptenaryLabel.Visible = True
            FourthTextBox.Visible = True
        ElseIf NinthStatusInput.Text.Trim = StringDecryptor.DecryptString(41961642) Or NinthStatusInput.Text.Trim = StringDecryptor.DecryptString(41961643) Or NinthStatusInput.Text.Trim = LookupTables.Decode(41961608) Then
            SeptenaryLabel.BackColor = Color.LightSteelBlue
            SeptenaryLabel.Visible = True
            FourthTextBox.Visible = True
        ElseIf NinthStatusInput.Text.Trim = StringDecoder3.DecodeString(41961660) Or NinthStatusInput.Text.Trim = StringDecoder3.DecodeString(41961661) Or NinthStatusInput.Text.Trim = StringDecryptor2.GetString(41961600) Then
            SeptenaryLabel.BackColor = Color.Gainsboro
            SeptenaryLabel.Visible = True
            FourthTextBox.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles row 10: TenthStatusInput drives OctonaryLabel and ThirdTextBox. As in the other
    ''' rows, changing a group here also means editing the matching branch in the other nine
    ''' handlers.
    ''' </summary>
    Private Sub ShadeOctonaryLabel(ByVal sender As Object, ByVal e As System.EventArgs) Handles TenthStatusInput.TextChanged
        If TenthStatusInput.Text.Trim = LookupTables4.Decode(41961613) _
           Or TenthStatusInput.Text.Trim = LookupTables4.Decode(41961614) _
           Or TenthStatusInput.Text.Trim = StringDecryptor.DecryptString(41961652) Then
            OctonaryLabel.BackColor = Color.WhiteSmoke
            OctonaryLabel.Visible = True
            ThirdTextBox.Visible = True
        ElseIf TenthStatusInput.Text.Trim = LookupTables.Decode(41961609) _
            Or TenthStatusInput.Text.Trim = LookupTables.Decode(41961610) _
            Or TenthStatusInput.Text.Trim = StringDecoder3.DecodeString(41961662) Then
            OctonaryLabel.BackColor = Color.LightSteelBlue
            OctonaryLabel.Visible = True
            ThirdTextBox.Visible = True
        ElseIf TenthStatusInput.Text.Trim = StringDecryptor2.GetString(41961601) _
            Or TenthStatusInput.Text.Trim = StringDecryptor2.GetString(41961602) _
            Or TenthStatusInput.Text.Trim = StringDecoder2.GetString(41961648) Then
            OctonaryLabel.BackColor = Color.Gainsboro
            OctonaryLabel.Visible = True
            ThirdTextBox.Visible = True
        End If
    End Sub
End Class
End Namespace
