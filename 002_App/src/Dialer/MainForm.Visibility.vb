Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits Form

    ''' <summary>
    ''' The button is hidden only when all sixty fields hold their expected values. Any single
    ''' difference shows it. The expected values alternate field by field between two decoded
    ''' strings, so moving a field within the chain changes which value it must match.
    ''' </summary>
    Private Sub UpdateControlVisibility()
        ' AndAlso stops at the first mismatch, and the decoder calls after it are skipped. There
        ' is no Trim here, unlike the colour checks below, so added spaces count as a change.
        If TwelfthBox.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           EleventhBox2.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TenthBox.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           NinthBox2.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           EighthBox2.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           FourteenthTextBox.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           ThirteenthTextBox.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TwelfthTextBox.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           EleventhTextBox.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TenthTextBox.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           NinthTextBox.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           EighthTextBox.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           SeventhTextBox.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           SixthTextBox.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           FifthTextBox.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           FourthTextBox.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           ThirdTextBox.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           SecondTextBox.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           FirstTextBox.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           FifteenthTextBox.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox38.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox37.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox36.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox35.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox34.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox33.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox32.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox31.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox30.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox29.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox28.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox27.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox26.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox25.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox24.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox23.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox22.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox21.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox20.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox39.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox19.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox18.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox17.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox16.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox15.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox14.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox13.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox12.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox11.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox10.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox09.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox08.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox07.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox06.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox05.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox04.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox03.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox02.Text = App.Text.LookupTables3.DecodeString(41961797) AndAlso
           TextBox01.Text = App.Text.StringDecryptor2.GetString(41961846) AndAlso
           TextBox41.Text = App.Text.LookupTables3.DecodeString(41961797) Then
            WatchedImageButton.Visible = False
        Else
            WatchedImageButton.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The entry is added only when the text matches exactly, with no trimming. Nothing here checks
    ''' whether the entry is already in the list, so each matching call adds it again.
    ''' </summary>
    Private Sub PopulateList()
        If VolumeBox.Text = App.Text.StringDecoder2.GetString(41961883) Then
            TrackList.Items.Add(App.Text.StringDecoder3.DecodeString(41961652))
        End If
    End Sub

    ''' <summary>
    ''' Gray means both fields still hold the expected value after trimming. If either one differs,
    ''' the button turns yellow.
    ''' </summary>
    Private Sub HighlightYellowOrGray()
        ' Trim makes leading or trailing whitespace count as unchanged.
        If CountBox.Text.Trim = App.Text.LookupTables.Decode(41961839) AndAlso
           NoteBox3.Text.Trim = App.Text.LookupTables.Decode(41961839) Then
            ButtonSlot02.BackColor = Color.Gainsboro
        Else
            ButtonSlot02.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' All four fields are compared with the same decoded value after trimming. Any one field that
    ''' differs turns the button yellow instead of light steel blue.
    ''' </summary>
    Private Sub HighlightSelectedButton()
        If NameBox3.Text.Trim = App.Text.StringDecoder3.DecodeString(41961823) AndAlso
           TitleBox.Text.Trim = App.Text.StringDecoder3.DecodeString(41961823) AndAlso
           PathBox.Text.Trim = App.Text.StringDecoder3.DecodeString(41961823) AndAlso
           SearchBox2.Text.Trim = App.Text.StringDecoder3.DecodeString(41961823) Then
            LogoutButton.BackColor = Color.LightSteelBlue
        Else
            LogoutButton.BackColor = Color.Yellow
        End If
    End Sub

End Class
End Namespace
