' Clears the form's many entry boxes on one button click, and checks that the text in each of
' twenty numeric boxes is a number when focus leaves the box. The twenty boxes are NumericBoxA1 to
' A10 and NumericBoxB1 to B10. Each validator first compares the box's text with a value fetched
' from a lookup class and returns at once on a match, so that value passes unchecked. Any other
' text that IsNumeric rejects brings up an error message, after which focus goes back to the box
' and its text is wiped. The handlers share no state beyond the controls, and each B handler
' passes the same lookup arguments as its A counterpart.
Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when ImageButton2 is clicked and empties each box listed below, one Clear call per
    ''' control, with no confirmation. Only the boxes named here are reset, so a box added to the
    ''' form stays filled after a reset until a Clear call is added for it. Clear changes only the
    ''' Text and moves no focus, so none of the Leave validators below are raised by these calls.
    ''' </summary>
    Private Sub ResetAllFields(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImageButton2.Click
        FilterBox.Clear()
        EntryBox1.Clear()
        ReportBox.Clear()
        EntryBox2.Clear()
        EntryBox3.Clear()
        InputBox06.Clear()
        InputBox05.Clear()
        FilteredInputBox04.Clear()
        FilteredInputBox03.Clear()
        InputBox02.Clear()
        InputBox01.Clear()
        EntryBox4.Clear()
        ThirdTextBox.Clear()
        SecondTextBox.Clear()
        FirstTextBox.Clear()
        SixthTextBox.Clear()
        FifthTextBox.Clear()
        FourthTextBox.Clear()
        TwelfthTextBox.Clear()
        EleventhTextBox.Clear()
        TenthTextBox.Clear()
        NinthTextBox.Clear()
        EighthTextBox.Clear()
        SeventhTextBox.Clear()
        ThirteenthTextBox.Clear()
        EntryBox5.Clear()
        EntryBox6.Clear()
        EntryBox7.Clear()
        EntryBox8.Clear()
        ' The numeric boxes are emptied like the rest; an emptied numeric box is checked again
        ' only after the user enters it and leaves it.
        NumericBoxA1.Clear()
        NumericBoxA2.Clear()
        EntryBox9.Clear()
        NumericBoxA4.Clear()
        NumericBoxA3.Clear()
        NumericBoxA5.Clear()
        NumericBoxA6.Clear()
        NumericBoxA7.Clear()
        NumericBoxA8.Clear()
        InputBox18.Clear()
        InputBox17.Clear()
        InputBox16.Clear()
        InputBox15.Clear()
        InputBox14.Clear()
        InputBox13.Clear()
        InputBox12.Clear()
        InputBox11.Clear()
        InputBox10.Clear()
        InputBox9.Clear()
        InputBox8.Clear()
        InputBox7.Clear()
        InputBox6.Clear()
        InputBox5.Clear()
        InputBox4.Clear()
        InputBox3.Clear()
        InputBox2.Clear()
        InputBox1.Clear()
        EntryBox10.Clear()
        EntryBox11.Clear()
        EntryBox12.Clear()
        EntryBox13.Clear()
        EntryBox14.Clear()
        EntryBox15.Clear()
        EntryBox16.Clear()
        EntryBox17.Clear()
        EntryBox18.Clear()
        EntryBox19.Clear()
        EntryBox20.Clear()
        EntryBox21.Clear()
        CountryBox.Clear()
        ZipBox.Clear()
        CityBox.Clear()
        AddressBox.Clear()
        EmailBox.Clear()
        PhoneBox.Clear()
        OwnerBox.Clear()
        NotesBox.Clear()
        SubjectBox.Clear()
        TitleBox.Clear()
        SearchBox.Clear()
        InputBox37.Clear()
        InputBox36.Clear()
        InputBox35.Clear()
        InputBox34.Clear()
        InputBox33.Clear()
        InputBox32.Clear()
        InputBox31.Clear()
        InputBox30.Clear()
        InputBox29.Clear()
        InputBox28.Clear()
        InputBox27.Clear()
        InputBox26.Clear()
        InputBox25.Clear()
        InputBox24.Clear()
        InputBox23.Clear()
        InputBox22.Clear()
        InputBox21.Clear()
        InputBox20.Clear()
        InputBox19.Clear()
        EntryBox22.Clear()
        InputBox202.Clear()
        InputBox192.Clear()
        InputBox182.Clear()
        InputBox172.Clear()
        InputBox162.Clear()
        InputBox152.Clear()
        InputBox142.Clear()
        InputBox132.Clear()
        EntryBox23.Clear()
        EntryBox24.Clear()
        EntryBox25.Clear()
        EntryBox26.Clear()
        EntryBox27.Clear()
        EntryBox28.Clear()
        InputBox122.Clear()
        InputBox112.Clear()
        InputBox102.Clear()
        InputBox09.Clear()
        InputBox08.Clear()
        InputBox07.Clear()
        EntryBox29.Clear()
        InputBox352.Clear()
        InputBox342.Clear()
        InputBox332.Clear()
        EntryBox30.Clear()
        EntryBox31.Clear()
        EntryBox32.Clear()
        InputBox372.Clear()
        InputBox362.Clear()
        ' The second codebtor's boxes are cleared as one group, each by its own call.
        codebtor2SocialSecurityNumberBox.Clear()
        codebtor2FirstNameBox.Clear()
        codebtor2MiddleNameBox.Clear()
        codebtor2LastNameBox.Clear()
        codebtor2AddressBox.Clear()
        codebtor2Address2Box.Clear()
        codebtor2CityBox.Clear()
        codebtor2StateBox.Clear()
        codebtor2ZipBox.Clear()
        NineteenthTextBox.Clear()
        EighteenthTextBox.Clear()
        SeventeenthTextBox.Clear()
        SixteenthTextBox.Clear()
        FifteenthTextBox.Clear()
        FourteenthTextBox.Clear()
        AliasBox.Clear()
        ReferenceBox.Clear()
        TagBox.Clear()
        MemoBox.Clear()
        NameBox.Clear()
        SearchHintBox.Clear()
        InputBox322.Clear()
        InputBox312.Clear()
        InputBox302.Clear()
        InputBox292.Clear()
        InputBox282.Clear()
        InputBox272.Clear()
        InputBox262.Clear()
        InputBox252.Clear()
        InputBox242.Clear()
        EntryBox33.Clear()
        EntryBox34.Clear()
        TwentiethTextBox.Clear()
        EntryBox35.Clear()
        InputBox232.Clear()
        InputBox222.Clear()
        InputBox212.Clear()
        ' NumericBoxA9, A10 and B1 to B10 come at the end of the list, apart from A1 to A8, but
        ' each is cleared in the same way.
        NumericBoxA9.Clear()
        NumericBoxA10.Clear()
        NumericBoxB1.Clear()
        NumericBoxB2.Clear()
        NumericBoxB3.Clear()
        NumericBoxB4.Clear()
        NumericBoxB5.Clear()
        NumericBoxB6.Clear()
        NumericBoxB7.Clear()
        NumericBoxB8.Clear()
        NumericBoxB9.Clear()
        EntryBox36.Clear()
        EntryBox37.Clear()
        EntryBox38.Clear()
        EntryBox39.Clear()
        EntryBox40.Clear()
        NumericBoxB10.Clear()
    End Sub

    ''' <summary>
    ''' Runs when focus leaves NumericBoxA1. The text is accepted if it equals the lookup value
    ''' below or if IsNumeric accepts it. A rejected entry shows an error, sends focus back to
    ''' NumericBoxA1 and empties it. Accepted text is left as typed, without trimming or conversion,
    ''' so any later code must still parse it.
    ''' </summary>
    Private Sub ValidateFirstEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA1.Leave
        ' Text equal to the value that LookupTables2.jip returns for this argument skips the
        ' numeric test entirely, so it passes even where IsNumeric would refuse it.
        If NumericBoxA1.Text = LookupTables2.jip(393197357) Then
            Exit Sub
        End If
        ' IsNumeric is Visual Basic's test for text that can be converted to a number under the
        ' current culture. For example, "12.5" passes and leaves the box untouched, while "12a"
        ' fails and takes the Else branch. A passing value takes the empty branch, so nothing
        ' changes.
        If IsNumeric(NumericBoxA1.Text) Then

        Else
            ' The message box is modal, so the focus and clear steps below wait until the user
            ' dismisses it. Both the text and the caption come from lookup calls.
            MessageBox.Show(LookupTables.Ⴃ(393196243), LookupTables3.Ⴃ(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Focus goes back to the box before its text is cleared, so the user lands on an empty
            ' NumericBoxA1 and must type again. Leaving it again with text that fails shows the
            ' same message again.
            NumericBoxA1.Focus()
            NumericBoxA1.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Same check as ValidateFirstEntry, applied to NumericBoxA2 with its own lookup calls for the
    ''' skip value, the message and the caption.
    ''' </summary>
    Private Sub ValidateSecondEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA2.Leave
        If NumericBoxA2.Text = StringTable.Ⴃ(393197363) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxA2.Text) Then

        Else
            ' The rejected text is not saved anywhere before Clear runs, so it cannot be restored
            ' after the error.
            MessageBox.Show(LookupTables2.jip(393196124), StringTables.Ⴃ(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxA2.Focus()
            NumericBoxA2.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxA3 on Leave. Its skip value comes from LookupTables5, and its message
    ''' and caption come from StringTable and LookupTables7.
    ''' </summary>
    Private Sub ValidateThirdEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA3.Leave
        If NumericBoxA3.Text = LookupTables5.Ⴃ(393197341) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxA3.Text) Then

        Else
            MessageBox.Show(StringTable.Ⴃ(393196283), LookupTables7.Ⴃ(393197363), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxA3.Focus()
            ' Clear comes last, so the user sees the error while the bad text is still in the box
            ' only until the dialog is closed.
            NumericBoxA3.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxA4. Its skip value and the caption both use the argument 393197363, but
    ''' through different lookup classes.
    ''' </summary>
    Private Sub ValidateFourthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA4.Leave
        If NumericBoxA4.Text = LookupTables4.Ⴃ(393197363) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxA4.Text) Then

        Else
            MessageBox.Show(LookupTables5.Ⴃ(393196102), Lexicon.Ⴃ(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxA4.Focus()
            NumericBoxA4.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxA5 in the same three steps: the skip comparison, the IsNumeric test,
    ''' then the error, focus and clear on failure.
    ''' </summary>
    Private Sub ValidateFifthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA5.Leave
        If NumericBoxA5.Text = LookupTables3.Ⴃ(393197369) Then
            Exit Sub
        End If
        ' Take the text "7": IsNumeric accepts it, so the empty branch runs. With "seven", the
        ' error appears and the box is emptied.
        If IsNumeric(NumericBoxA5.Text) Then

        Else
            MessageBox.Show(LookupTables4.Ⴃ(393197144), LookupTables6.Ⴃ(393197365), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxA5.Focus()
            NumericBoxA5.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxA6. Its skip value is fetched from StringTables with a different
    ''' argument range from most of the other handlers.
    ''' </summary>
    Private Sub ValidateSixthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA6.Leave
        If NumericBoxA6.Text = StringTables.Ⴃ(1577521140) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxA6.Text) Then

        Else
            MessageBox.Show(LookupTables3.Ⴃ(393196133), LookupTables.Ⴃ(393197373), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxA6.Focus()
            NumericBoxA6.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxA7. The caption comes from LookupTables2.jip rather than a Ⴃ member.
    ''' </summary>
    Private Sub ValidateSeventhEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA7.Leave
        If NumericBoxA7.Text = LookupTables7.Ⴃ(393197369) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxA7.Text) Then

        Else
            MessageBox.Show(StringTables.Ⴃ(1577519573), LookupTables2.jip(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxA7.Focus()
            NumericBoxA7.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxA8. The skip value comes from Lexicon, and the message and caption come
    ''' from LookupTables7 and StringTable.
    ''' </summary>
    Private Sub ValidateEighthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA8.Leave
        If NumericBoxA8.Text = Lexicon.Ⴃ(393197374) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxA8.Text) Then

        Else
            MessageBox.Show(LookupTables7.Ⴃ(393196793), StringTable.Ⴃ(393197322), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxA8.Focus()
            NumericBoxA8.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxA9 the same way. The A9 and A10 boxes are checked like the others even
    ''' though the reset clears them apart from A1 to A8.
    ''' </summary>
    Private Sub ValidateNinthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA9.Leave
        If NumericBoxA9.Text = LookupTables6.Ⴃ(393197354) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxA9.Text) Then

        Else
            MessageBox.Show(Lexicon.Ⴃ(393196745), LookupTables5.Ⴃ(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxA9.Focus()
            NumericBoxA9.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Last of the A handlers. It validates NumericBoxA10 with LookupTables for the skip value and
    ''' LookupTables6 and LookupTables4 for the error text.
    ''' </summary>
    Private Sub ValidateTenthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxA10.Leave
        If NumericBoxA10.Text = LookupTables.Ⴃ(393197369) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxA10.Text) Then

        Else
            MessageBox.Show(LookupTables6.Ⴃ(393196136), LookupTables4.Ⴃ(393197361), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxA10.Focus()
            NumericBoxA10.Clear()
        End If
    End Sub

    ''' <summary>
    ''' NumericBoxB1 gets the same skip value, message and caption as NumericBoxA1 because it passes
    ''' identical lookup arguments. Changing one handler's lookups does not change the other's.
    ''' </summary>
    Private Sub ValidateEleventhEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB1.Leave
        If NumericBoxB1.Text = LookupTables2.jip(393197357) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB1.Text) Then

        Else
            MessageBox.Show(LookupTables.Ⴃ(393196243), LookupTables3.Ⴃ(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB1.Focus()
            NumericBoxB1.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxB2 with the same lookups as NumericBoxA2, so both boxes accept and
    ''' reject exactly the same text.
    ''' </summary>
    Private Sub ValidateTwelfthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB2.Leave
        If NumericBoxB2.Text = StringTable.Ⴃ(393197363) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB2.Text) Then

        Else
            MessageBox.Show(LookupTables2.jip(393196124), StringTables.Ⴃ(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB2.Focus()
            NumericBoxB2.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxB3 with the same lookups as NumericBoxA3.
    ''' </summary>
    Private Sub ValidateThirteenthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB3.Leave
        If NumericBoxB3.Text = LookupTables5.Ⴃ(393197341) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB3.Text) Then

        Else
            MessageBox.Show(StringTable.Ⴃ(393196283), LookupTables7.Ⴃ(393197363), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB3.Focus()
            NumericBoxB3.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxB4 with the same lookups as NumericBoxA4, including the shared argument
    ''' for the skip value and the caption.
    ''' </summary>
    Private Sub ValidateFourteenthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB4.Leave
        If NumericBoxB4.Text = LookupTables4.Ⴃ(393197363) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB4.Text) Then

        Else
            MessageBox.Show(LookupTables5.Ⴃ(393196102), Lexicon.Ⴃ(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB4.Focus()
            NumericBoxB4.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxB5 with the same lookups as NumericBoxA5.
    ''' </summary>
    Private Sub ValidateFifteenthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB5.Leave
        If NumericBoxB5.Text = LookupTables3.Ⴃ(393197369) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB5.Text) Then

        Else
            MessageBox.Show(LookupTables4.Ⴃ(393197144), LookupTables6.Ⴃ(393197365), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB5.Focus()
            NumericBoxB5.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxB6 with the same lookups as NumericBoxA6, fetching its skip value from
    ''' StringTables.
    ''' </summary>
    Private Sub ValidateSixteenthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB6.Leave
        If NumericBoxB6.Text = StringTables.Ⴃ(1577521140) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB6.Text) Then

        Else
            MessageBox.Show(LookupTables3.Ⴃ(393196133), LookupTables.Ⴃ(393197373), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB6.Focus()
            NumericBoxB6.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxB7 with the same lookups as NumericBoxA7, taking its caption from
    ''' LookupTables2.jip.
    ''' </summary>
    Private Sub ValidateSeventeenthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB7.Leave
        If NumericBoxB7.Text = LookupTables7.Ⴃ(393197369) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB7.Text) Then

        Else
            MessageBox.Show(StringTables.Ⴃ(1577519573), LookupTables2.jip(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB7.Focus()
            NumericBoxB7.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxB8 with the same lookups as NumericBoxA8.
    ''' </summary>
    Private Sub ValidateEighteenthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB8.Leave
        If NumericBoxB8.Text = Lexicon.Ⴃ(393197374) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB8.Text) Then

        Else
            MessageBox.Show(LookupTables7.Ⴃ(393196793), StringTable.Ⴃ(393197322), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB8.Focus()
            NumericBoxB8.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Validates NumericBoxB9 with the same lookups as NumericBoxA9. On failure it clears only
    ''' NumericBoxB9 and leaves every other box alone.
    ''' </summary>
    Private Sub ValidateNineteenthEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB9.Leave
        If NumericBoxB9.Text = LookupTables6.Ⴃ(393197354) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB9.Text) Then

        Else
            MessageBox.Show(Lexicon.Ⴃ(393196745), LookupTables5.Ⴃ(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB9.Focus()
            NumericBoxB9.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Last of the twenty validators. NumericBoxB10 uses the same lookups as NumericBoxA10, and
    ''' like every handler here it touches the box only after an IsNumeric failure.
    ''' </summary>
    Private Sub ValidateTwentiethEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericBoxB10.Leave
        If NumericBoxB10.Text = LookupTables.Ⴃ(393197369) Then
            Exit Sub
        End If
        If IsNumeric(NumericBoxB10.Text) Then

        Else
            MessageBox.Show(LookupTables6.Ⴃ(393196136), LookupTables4.Ⴃ(393197361), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NumericBoxB10.Focus()
            NumericBoxB10.Clear()
        End If
    End Sub

End Class
End Namespace
