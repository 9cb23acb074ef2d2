Imports System.Text
Imports MySql.Data.MySqlClient
Imports ResourceStrings
Imports MessageStrings

Namespace App.Grids
    Partial Public NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Reads every field of the form and reformats the phones, SSN, dates and amounts. It then
        ''' runs SanitizeName on most values and saves everything with one parameterised statement.
        ''' Failures while opening or executing show a dialog. Failures in the formatting steps
        ''' happen before the Try and propagate to the caller.
        ''' </summary>
        Private Sub SaveRecord()
            'begins insertion functio
            Dim newConection As New MySqlConnection
            Dim newCommand As New MySqlCommand
            Dim newAdapter As New MySqlDataAdapter
            Dim newDatatable As New DataTable

            Dim insrtime As String = Date.Now.ToShortTimeString
            Dim insrdate As String = Date.Now.ToShortDateString
            Dim processid As String = LookupTables3.Ⴃ(393197142)
            Dim mydbnull As String = System.DBNull.Value.ToString

            ' Server, user and password are read from LoginForm's shared fields at the moment of
            ' the save. The values last entered there are the ones used.
            newConection.ConnectionString = LookupTables3.Ⴃ(393197404) + Global.App.Controls.LoginForm._lastServerBox.Text + LookupTables.Ⴃ(393197431) + Global.App.Controls.LoginForm._lastUserBox.Text _
                            + LookupTables.Ⴃ(393197430) + Global.App.Controls.LoginForm._lastPasswordBox.Text + LookupTables.Ⴃ(393197429)
            newCommand.Connection = newConection

            ' The eighteen pieces are joined in this declaration order when CommandText is set,
            ' with nothing placed between them. Reordering or renaming these variables changes the
            ' statement text.
            Dim sqlstrw As String = StringTable.Ⴃ(393195798)
            Dim sqlstg As String = LookupTables6.Ⴃ(393196252)
            Dim sqlstd As String = StringTables.Ⴃ(1577519544)
            Dim sqlstm As String = LookupTables5.Ⴃ(393195828)
            Dim sqlstfn As String = LookupTables.Ⴃ(393195869)
            Dim sqlstfs As String = LookupTables7.Ⴃ(393196252)
            Dim sqlstfl As String = LookupTables4.Ⴃ(393195855)
            Dim sqlstfr As String = LookupTables2.jip(393195834)
            Dim sqlsta As String = Lexicon.Ⴃ(393195858)
            Dim sqlstb As String = LookupTables3.Ⴃ(393196237)
            Dim sqlstc As String = StringTable.Ⴃ(393195797)
            Dim sqlstd1 As String = LookupTables6.Ⴃ(393196243)
            Dim sqlste As String = StringTables.Ⴃ(1577519545)
            Dim sqlstf As String = LookupTables5.Ⴃ(393195819)
            Dim sqlstg1 As String = LookupTables.Ⴃ(393195868)
            Dim sqlsth As String = LookupTables7.Ⴃ(393196243)
            Dim sqlsti As String = LookupTables4.Ⴃ(393195854)
            Dim sqlstj As String = LookupTables2.jip(393195833)

            ' Each phone block follows the same steps: five Replace passes, an IsNumeric test,
            ' CLng, then String.Format with a number pattern. The eleven blocks use only five
            ' distinct sets of keys and patterns.
            Dim phone1 As String = LabelBox().Text
            Dim phone1a, phone1b, phone1c, phone1d, phone1e As String
            Dim phone1Number As Long
            Dim phone1Formatted As String
            ' Formatting runs only when LogCheck is unchecked and the trimmed text differs from
            ' the compared value. Otherwise the raw, untrimmed text goes on to SanitizeName
            ' unchanged.
            If Not LogCheck.Checked AndAlso LabelBox().Text.Trim() <> LookupTables5.Ⴃ(393197341) Then
                phone1a = Replace(phone1, StringTable.Ⴃ(393197537), LookupTables7.Ⴃ(393197369))
                phone1b = Replace(phone1a, LookupTables4.Ⴃ(393195853), LookupTables6.Ⴃ(393197354))
                phone1c = Replace(phone1b, StringTables.Ⴃ(1577519546), LookupTables2.jip(393197357))
                phone1d = Replace(phone1c, Lexicon.Ⴃ(393197078), LookupTables5.Ⴃ(393197341))
                phone1e = Replace(phone1d, LookupTables.Ⴃ(393195859), LookupTables3.Ⴃ(393197369))
                ' phone1 is reassigned only inside this branch. If the stripped text is not
                ' numeric, the original box text is kept, not the partly stripped copy.
                If IsNumeric(phone1e) Then
                    ' IsNumeric also accepts digit strings larger than Long.MaxValue. For those,
                    ' CLng throws OverflowException here, outside the Try, so no dialog is shown
                    ' and nothing is saved.
                    phone1Number = CLng(phone1e)
                    phone1Formatted = String.Format(LookupTables2.jip(393195832), phone1Number)
                    phone1 = phone1Formatted
                End If
            End If

            Dim phone2 As String = CommentBox().Text
            Dim phone2a, phone2b, phone2c, phone2d, phone2e As String
            Dim phone2Number As Long
            Dim phone2Formatted As String
            If Not LogCheck.Checked AndAlso CommentBox().Text.Trim() <> LookupTables6.Ⴃ(393197354) Then
                phone2a = Replace(phone2, Lexicon.Ⴃ(393197417), LookupTables5.Ⴃ(393197341))
                phone2b = Replace(phone2a, LookupTables.Ⴃ(393196318), LookupTables3.Ⴃ(393197369))
                phone2c = Replace(phone2b, StringTable.Ⴃ(393196740), LookupTables7.Ⴃ(393197369))
                phone2d = Replace(phone2c, LookupTables4.Ⴃ(393197195), LookupTables6.Ⴃ(393197354))
                phone2e = Replace(phone2d, StringTables.Ⴃ(1577520011), LookupTables2.jip(393197357))
                If IsNumeric(phone2e) Then
                    phone2Number = CLng(phone2e)
                    phone2Formatted = String.Format(LookupTables7.Ⴃ(393196242), phone2Number)
                    phone2 = phone2Formatted
                End If
            End If

            Dim phone3 As String = Me.Slot09.Text
            Dim phone3a, phone3b, phone3c, phone3d, phone3e As String
            Dim phone3Number As Long
            Dim phone3Formatted As String
            If Not LogCheck.Checked AndAlso Me.Slot09.Text.Trim() <> LookupTables3.Ⴃ(393197369) Then
                phone3a = Replace(phone3, LookupTables4.Ⴃ(393197264), LookupTables6.Ⴃ(393197354))
                phone3b = Replace(phone3a, StringTables.Ⴃ(1577520834), LookupTables2.jip(393197357))
                phone3c = Replace(phone3b, Lexicon.Ⴃ(393195857), LookupTables5.Ⴃ(393197341))
                phone3d = Replace(phone3c, LookupTables.Ⴃ(393197070), LookupTables3.Ⴃ(393197369))
                phone3e = Replace(phone3d, StringTable.Ⴃ(393197174), LookupTables7.Ⴃ(393197369))
                If IsNumeric(phone3e) Then
                    phone3Number = CLng(phone3e)
                    phone3Formatted = String.Format(LookupTables5.Ⴃ(393195818), phone3Number)
                    phone3 = phone3Formatted
                End If
            End If

            Dim phone4 As String = UserBox().Text
            Dim phone4a, phone4b, phone4c, phone4d, phone4e As String
            Dim phone4Number As Long
            Dim phone4Formatted As String
            If Not LogCheck.Checked AndAlso UserBox().Text.Trim() <> LookupTables2.jip(393197357) Then
                phone4a = Replace(phone4, LookupTables.Ⴃ(393197424), LookupTables3.Ⴃ(393197369))
                phone4b = Replace(phone4a, StringTable.Ⴃ(393195796), LookupTables7.Ⴃ(393197369))
                phone4c = Replace(phone4b, LookupTables4.Ⴃ(393197094), LookupTables6.Ⴃ(393197354))
                phone4d = Replace(phone4c, StringTables.Ⴃ(1577520895), LookupTables2.jip(393197357))
                phone4e = Replace(phone4d, Lexicon.Ⴃ(393195856), LookupTables5.Ⴃ(393197341))
                If IsNumeric(phone4e) Then
                    phone4Number = CLng(phone4e)
                    phone4Formatted = String.Format(LookupTables6.Ⴃ(393196242), phone4Number)
                    phone4 = phone4Formatted
                End If
            End If

            Dim phone5 As String = PasswordBox().Text
            Dim phone5a, phone5b, phone5c, phone5d, phone5e As String
            Dim phone5Number As Long
            Dim phone5Formatted As String
            If Not LogCheck.Checked AndAlso PasswordBox().Text.Trim() <> LookupTables7.Ⴃ(393197369) Then
                phone5a = Replace(phone5, StringTables.Ⴃ(1577520711), LookupTables2.jip(393197357))
                phone5b = Replace(phone5a, Lexicon.Ⴃ(393195863), LookupTables5.Ⴃ(393197341))
                phone5c = Replace(phone5b, LookupTables.Ⴃ(393195858), LookupTables3.Ⴃ(393197369))
                phone5d = Replace(phone5c, StringTable.Ⴃ(393197120), LookupTables7.Ⴃ(393197369))
                phone5e = Replace(phone5d, LookupTables4.Ⴃ(393197157), LookupTables6.Ⴃ(393197354))
                If IsNumeric(phone5e) Then
                    phone5Number = CLng(phone5e)
                    phone5Formatted = String.Format(LookupTables3.Ⴃ(393196236), phone5Number)
                    phone5 = phone5Formatted
                End If
            End If

            Dim phone6 As String = Slot21.Text
            Dim phone6a, phone6b, phone6c, phone6d, phone6e As String
            Dim phone6Number As Long
            Dim phone6Formatted As String
            If Not LogCheck.Checked AndAlso Slot21.Text.Trim() <> LookupTables5.Ⴃ(393197341) Then
                ' phone6 uses exactly the same keys, compared value and pattern as phone1, and
                ' phone11 does too. The three blocks stay identical only if they are edited
                ' together.
                phone6a = Replace(phone6, StringTable.Ⴃ(393197537), LookupTables7.Ⴃ(393197369))
                phone6b = Replace(phone6a, LookupTables4.Ⴃ(393195853), LookupTables6.Ⴃ(393197354))
                phone6c = Replace(phone6b, StringTables.Ⴃ(1577519546), LookupTables2.jip(393197357))
                phone6d = Replace(phone6c, Lexicon.Ⴃ(393197078), LookupTables5.Ⴃ(393197341))
                phone6e = Replace(phone6d, LookupTables.Ⴃ(393195859), LookupTables3.Ⴃ(393197369))
                If IsNumeric(phone6e) Then
                    phone6Number = CLng(phone6e)
                    phone6Formatted = String.Format(LookupTables2.jip(393195832), phone6Number)
                    phone6 = phone6Formatted
                End If
            End If

            Dim phone7 As String = Slot30.Text
            Dim phone7a, phone7b, phone7c, phone7d, phone7e As String
            Dim phone7Number As Long
            Dim phone7Formatted As String
            If Not LogCheck.Checked AndAlso Slot30.Text.Trim() <> LookupTables6.Ⴃ(393197354) Then
                ' phone7 repeats phone2's keys, compared value and pattern, so edits to one belong
                ' in both.
                phone7a = Replace(phone7, Lexicon.Ⴃ(393197417), LookupTables5.Ⴃ(393197341))
                phone7b = Replace(phone7a, LookupTables.Ⴃ(393196318), LookupTables3.Ⴃ(393197369))
                phone7c = Replace(phone7b, StringTable.Ⴃ(393196740), LookupTables7.Ⴃ(393197369))
                phone7d = Replace(phone7c, LookupTables4.Ⴃ(393197195), LookupTables6.Ⴃ(393197354))
                phone7e = Replace(phone7d, StringTables.Ⴃ(1577520011), LookupTables2.jip(393197357))
                If IsNumeric(phone7e) Then
                    phone7Number = CLng(phone7e)
                    phone7Formatted = String.Format(LookupTables7.Ⴃ(393196242), phone7Number)
                    phone7 = phone7Formatted
                End If
            End If

            Dim phone8 As String = Slot22.Text
            Dim phone8a, phone8b, phone8c, phone8d, phone8e As String
            Dim phone8Number As Long
            Dim phone8Formatted As String
            If Not LogCheck.Checked AndAlso Slot22.Text.Trim() <> LookupTables3.Ⴃ(393197369) Then
                ' phone8 repeats phone3's keys, compared value and pattern, so edits to one belong
                ' in both.
                phone8a = Replace(phone8, LookupTables4.Ⴃ(393197264), LookupTables6.Ⴃ(393197354))
                phone8b = Replace(phone8a, StringTables.Ⴃ(1577520834), LookupTables2.jip(393197357))
                phone8c = Replace(phone8b, Lexicon.Ⴃ(393195857), LookupTables5.Ⴃ(393197341))
                phone8d = Replace(phone8c, LookupTables.Ⴃ(393197070), LookupTables3.Ⴃ(393197369))
                phone8e = Replace(phone8d, StringTable.Ⴃ(393197174), LookupTables7.Ⴃ(393197369))
                If IsNumeric(phone8e) Then
                    phone8Number = CLng(phone8e)
                    phone8Formatted = String.Format(LookupTables5.Ⴃ(393195818), phone8Number)
                    phone8 = phone8Formatted
                End If
            End If

            Dim phone9 As String = Slot31.Text
            Dim phone9a, phone9b, phone9c, phone9d, phone9e As String
            Dim phone9Number As Long
            Dim phone9Formatted As String
            If Not LogCheck.Checked AndAlso Slot31.Text.Trim() <> LookupTables2.jip(393197357) Then
                ' phone9 repeats phone4's keys, compared value and pattern, so edits to one belong
                ' in both.
                phone9a = Replace(phone9, LookupTables.Ⴃ(393197424), LookupTables3.Ⴃ(393197369))
                phone9b = Replace(phone9a, StringTable.Ⴃ(393195796), LookupTables7.Ⴃ(393197369))
                phone9c = Replace(phone9b, LookupTables4.Ⴃ(393197094), LookupTables6.Ⴃ(393197354))
                phone9d = Replace(phone9c, StringTables.Ⴃ(1577520895), LookupTables2.jip(393197357))
                phone9e = Replace(phone9d, Lexicon.Ⴃ(393195856), LookupTables5.Ⴃ(393197341))
                If IsNumeric(phone9e) Then
                    phone9Number = CLng(phone9e)
                    phone9Formatted = String.Format(LookupTables6.Ⴃ(393196242), phone9Number)
                    phone9 = phone9Formatted
                End If
            End If

            Dim phone10 As String = TextBox09.Text
            Dim phone10a, phone10b, phone10c, phone10d, phone10e As String
            Dim phone10Number As Long
            Dim phone10Formatted As String
            If Not LogCheck.Checked AndAlso TextBox09.Text.Trim() <> LookupTables7.Ⴃ(393197369) Then
                ' phone10 repeats phone5's keys, compared value and pattern, so edits to one
                ' belong in both.
                phone10a = Replace(phone10, StringTables.Ⴃ(1577520711), LookupTables2.jip(393197357))
                phone10b = Replace(phone10a, Lexicon.Ⴃ(393195863), LookupTables5.Ⴃ(393197341))
                phone10c = Replace(phone10b, LookupTables.Ⴃ(393195858), LookupTables3.Ⴃ(393197369))
                phone10d = Replace(phone10c, StringTable.Ⴃ(393197120), LookupTables7.Ⴃ(393197369))
                phone10e = Replace(phone10d, LookupTables4.Ⴃ(393197157), LookupTables6.Ⴃ(393197354))
                If IsNumeric(phone10e) Then
                    phone10Number = CLng(phone10e)
                    phone10Formatted = String.Format(LookupTables3.Ⴃ(393196236), phone10Number)
                    phone10 = phone10Formatted
                End If
            End If

            Dim phone11 As String = TextBox10.Text
            Dim phone11a, phone11b, phone11c, phone11d, phone11e As String
            Dim phone11Number As Long
            Dim phone11Formatted As String
            If Not LogCheck.Checked AndAlso TextBox10.Text.Trim() <> LookupTables5.Ⴃ(393197341) Then
                phone11a = Replace(phone11, StringTable.Ⴃ(393197537), LookupTables7.Ⴃ(393197369))
                phone11b = Replace(phone11a, LookupTables4.Ⴃ(393195853), LookupTables6.Ⴃ(393197354))
                phone11c = Replace(phone11b, StringTables.Ⴃ(1577519546), LookupTables2.jip(393197357))
                phone11d = Replace(phone11c, Lexicon.Ⴃ(393197078), LookupTables5.Ⴃ(393197341))
                phone11e = Replace(phone11d, LookupTables.Ⴃ(393195859), LookupTables3.Ⴃ(393197369))
                If IsNumeric(phone11e) Then
                    phone11Number = CLng(phone11e)
                    phone11Formatted = String.Format(LookupTables2.jip(393195832), phone11Number)
                    phone11 = phone11Formatted
                End If
            End If

            Dim ssn As String = KeywordBox().Text
            Dim ssnA, ssnB, ssnC As String
            Dim ssnBuilder As StringBuilder
            ' The SSN and the three dates are controlled by CompressCheck, not LogCheck. The
            ' phones answer only to LogCheck, and the amounts answer to neither.
            If Not CompressCheck.Checked Then
                ' This comparison uses Text without Trim. A value with surrounding spaces does not
                ' take this branch and goes through the cleaning path instead.
                If KeywordBox().Text = LookupTables4.Ⴃ(393197363) Then
                    ' A match here stores a fixed value and skips both the cleaning and the
                    ' Inserts.
                    ssn = LookupTables2.jip(393196320)
                Else
                    ssnA = Replace(KeywordBox().Text, LookupTables4.Ⴃ(393197264), LookupTables6.Ⴃ(393197354))
                    ssnB = Replace(ssnA, StringTables.Ⴃ(1577520895), LookupTables2.jip(393197357))
                    ssnC = Replace(ssnB, Lexicon.Ⴃ(393196258), LookupTables5.Ⴃ(393197341))
                    ssnBuilder = New StringBuilder(ssnC)
                    ' The cleaned text is compared again here. A match stores a fixed value and
                    ' skips the Inserts, each of which is made only when the text is long enough.
                    If ssnC = LookupTables6.Ⴃ(393197354) Then
                        ssn = StringTables.Ⴃ(1577520010)
                    Else
                        ' The second Insert counts positions in the string that the first Insert
                        ' has already lengthened. With a one-character separator S, the nine
                        ' characters 123456789 become 123S45S6789. The split is not after the
                        ' sixth original character.
                        If ssnBuilder.Length >= 3 Then ssnBuilder.Insert(3, LookupTables2.jip(393197095))
                        If ssnBuilder.Length >= 6 Then ssnBuilder.Insert(6, LookupTables3.Ⴃ(393197392))
                        ssn = ssnBuilder.ToString()
                    End If
                End If
            End If

            Dim date1 As String = InputBox31.Text
            Dim date1a, date1b, date1c As String
            Dim date1Builder As StringBuilder
            ' Unlike the phone checks, the date checks compare Text untrimmed. Text made only of
            ' spaces is therefore cleaned and split rather than skipped.
            If Not CompressCheck.Checked AndAlso InputBox31.Text <> LookupTables3.Ⴃ(393197369) Then
                date1a = Replace(InputBox31.Text, LookupTables5.Ⴃ(393197426), Lexicon.Ⴃ(393197374))
                date1b = Replace(date1a, LookupTables3.Ⴃ(393197309), LookupTables.Ⴃ(393197369))
                date1c = Replace(date1b, LookupTables7.Ⴃ(393196501), StringTable.Ⴃ(393197363))
                date1Builder = New StringBuilder(date1c)
                ' The date Inserts follow the same rule as the SSN: index 6 is counted after the
                ' first insert. A separator is left out when the cleaned date is too short for its
                ' position.
                If date1Builder.Length >= 3 Then date1Builder.Insert(3, LookupTables6.Ⴃ(393197544))
                If date1Builder.Length >= 6 Then date1Builder.Insert(6, LookupTables5.Ⴃ(393197426))
                date1 = date1Builder.ToString()
            End If

            Dim date2 As String = InputBox32.Text
            Dim date2a, date2b, date2c As String
            Dim date2Builder As StringBuilder
            If Not CompressCheck.Checked AndAlso InputBox32.Text <> LookupTables5.Ⴃ(393197341) Then
                ' date2 and date3 use their own Replace keys and separators, which differ from
                ' date1's, so each date block has to be edited separately.
                date2a = Replace(InputBox32.Text, LookupTables2.jip(393197095), StringTables.Ⴃ(1577521140))
                date2b = Replace(date2a, LookupTables5.Ⴃ(393197160), Lexicon.Ⴃ(393197374))
                date2c = Replace(date2b, LookupTables3.Ⴃ(393196480), LookupTables.Ⴃ(393197369))
                date2Builder = New StringBuilder(date2c)
                If date2Builder.Length >= 3 Then date2Builder.Insert(3, LookupTables7.Ⴃ(393197150))
                If date2Builder.Length >= 6 Then date2Builder.Insert(6, LookupTables2.jip(393197095))
                date2 = date2Builder.ToString()
            End If

            Dim date3 As String = TextBox08.Text
            Dim date3a, date3b, date3c As String
            Dim date3Builder As StringBuilder
            If Not CompressCheck.Checked AndAlso TextBox08.Text <> LookupTables2.jip(393197357) Then
                date3a = Replace(TextBox08.Text, LookupTables6.Ⴃ(393197544), LookupTables4.Ⴃ(393197363))
                date3b = Replace(date3a, LookupTables2.jip(393197074), StringTables.Ⴃ(1577521140))
                date3c = Replace(date3b, LookupTables5.Ⴃ(393196067), Lexicon.Ⴃ(393197374))
                date3Builder = New StringBuilder(date3c)
                If date3Builder.Length >= 3 Then date3Builder.Insert(3, LookupTables3.Ⴃ(393197392))
                If date3Builder.Length >= 6 Then date3Builder.Insert(6, LookupTables6.Ⴃ(393197544))
                date3 = date3Builder.ToString()
            End If

            Dim amount1 As String = PhoneBox().Text
            Dim amount1Clean As String
            ' Each amount field gets one Replace pass, whatever the checkboxes say. amount1 and
            ' amount6 share the same pair of keys, as do amount2 and amount7, and amount3 and
            ' amount8.
            If PhoneBox().Text <> LookupTables5.Ⴃ(393197341) Then
                amount1Clean = Replace(PhoneBox().Text, LookupTables2.jip(393196155), StringTables.Ⴃ(1577521140))
                amount1 = amount1Clean
            End If

            Dim amount2 As String = Me.Slot13.Text
            Dim amount2Clean As String
            If Me.Slot13.Text <> LookupTables6.Ⴃ(393197354) Then
                amount2Clean = Replace(Me.Slot13.Text, LookupTables7.Ⴃ(393196501), StringTable.Ⴃ(393197363))
                amount2 = amount2Clean
            End If

            Dim amount3 As String = TextBox07.Text
            Dim amount3Clean As String
            If TextBox07.Text <> LookupTables3.Ⴃ(393197369) Then
                amount3Clean = Replace(TextBox07.Text, LookupTables5.Ⴃ(393196067), Lexicon.Ⴃ(393197374))
                amount3 = amount3Clean
            End If

            Dim amount4 As String = TextBox15.Text
            Dim amount4Clean As String
            If TextBox15.Text <> LookupTables2.jip(393197357) Then
                amount4Clean = Replace(TextBox15.Text, LookupTables6.Ⴃ(393196241), LookupTables4.Ⴃ(393197363))
                amount4 = amount4Clean
            End If

            Dim amount5 As String = Slot20.Text
            Dim amount5Clean As String
            If Slot20.Text <> LookupTables7.Ⴃ(393197369) Then
                amount5Clean = Replace(Slot20.Text, LookupTables3.Ⴃ(393196480), LookupTables.Ⴃ(393197369))
                amount5 = amount5Clean
            End If

            Dim amount6 As String = Slot29.Text
            Dim amount6Clean As String
            If Slot29.Text <> LookupTables5.Ⴃ(393197341) Then
                amount6Clean = Replace(Slot29.Text, LookupTables2.jip(393196155), StringTables.Ⴃ(1577521140))
                amount6 = amount6Clean
            End If

            Dim amount7 As String = InputBox07.Text
            Dim amount7Clean As String
            If InputBox07.Text <> LookupTables6.Ⴃ(393197354) Then
                amount7Clean = Replace(InputBox07.Text, LookupTables7.Ⴃ(393196501), StringTable.Ⴃ(393197363))
                amount7 = amount7Clean
            End If

            Dim amount8 As String = DateBox().Text
            Dim amount8Clean As String
            If DateBox().Text <> LookupTables3.Ⴃ(393197369) Then
                amount8Clean = Replace(DateBox().Text, LookupTables5.Ⴃ(393196067), Lexicon.Ⴃ(393197374))
                amount8 = amount8Clean
            End If

            ' These fixed values are bound to two parameters further down, presetValue2 first and
            ' presetValue1 later. They are not read from the form.
            Dim presetValue1 As String = LookupTables7.Ⴃ(393197414)
            Dim presetValue2 As String = LookupTables4.Ⴃ(393195852)

            'final data cleaning
            Dim cash1 As String = SanitizeName(TertiaryTextBox().Text)
            Dim cash2 As String = SanitizeName(NoteBox().Text)
            Dim cash3 As String = SanitizeName(PriceTextBox.Text)
            Dim cash4 As String = SanitizeName(TotalBox().Text)
            Dim cash5 As String = SanitizeName(SizeBox().Text)
            Dim cash6 As String = SanitizeName(PriceBox().Text)
            Dim cash7 As String = SanitizeName(AddressTextBox.Text)
            Dim cash8 As String = SanitizeName(QuantityBox().Text)
            Dim cash9 As String = SanitizeName(AddressBox().Text)
            ' The formatted values are sanitized in place, after the formatting above, so
            ' SanitizeName works on the final formatted text.
            amount1 = SanitizeName(amount1)
            Dim cash10 As String = SanitizeName(Me.NameBox().Text)
            ' FilterBox is read here into cash11 and again into cash93, so those two parameters
            ' always carry the same value.
            Dim cash11 As String = SanitizeName(FilterBox().Text)
            amount8 = SanitizeName(amount8)
            Dim cash12 As String = SanitizeName(StatusBox().Text)
            Dim cash13 As String = SanitizeName(EmailBox().Text)
            Dim cash14 As String = SanitizeName(RegionBox().Text)
            Dim cash15 As String = SanitizeName(CityBox().Text)
            Dim cash16 As String = SanitizeName(UserTextBox.Text)
            Dim cash17 As String = SanitizeName(CountryBox().Text)
            Dim cash18 As String = SanitizeName(ReferenceBox().Text)
            ssn = SanitizeName(ssn)
            phone1 = SanitizeName(phone1)
            phone2 = SanitizeName(phone2)
            Dim cash19 As String = SanitizeName(SourceBox().Text)
            phone4 = SanitizeName(phone4)
            phone5 = SanitizeName(phone5)
            Dim cash20 As String = SanitizeName(LeadBox01.Text)
            Dim cash21 As String = SanitizeName(LeadBox02.Text)
            Dim cash22 As String = SanitizeName(TextBox01.Text)
            Dim cash23 As String = SanitizeName(TextBox02.Text)
            Dim cash24 As String = SanitizeName(TextBox03.Text)
            Dim cash25 As String = SanitizeName(TextBox04.Text)
            Dim cash26 As String = SanitizeName(TextBox05.Text)
            Dim cash27 As String = SanitizeName(TextBox06.Text)
            amount3 = SanitizeName(amount3)
            date3 = SanitizeName(date3)
            phone10 = SanitizeName(phone10)
            phone11 = SanitizeName(phone11)
            Dim cash28 As String = SanitizeName(TextBox11.Text)
            Dim cash29 As String = SanitizeName(TextBox12.Text)
            Dim cash30 As String = SanitizeName(TextBox13.Text)
            Dim cash31 As String = SanitizeName(TextBox14.Text)
            amount4 = SanitizeName(amount4)
            Dim cash32 As String = SanitizeName(MemoBox().Text)
            Dim cash33 As String = SanitizeName(Slot02.Text)
            Dim cash34 As String = SanitizeName(Slot03.Text)
            Dim cash35 As String = SanitizeName(Slot04.Text)
            Dim cash36 As String = SanitizeName(Slot05.Text)
            Dim cash37 As String = SanitizeName(Me.Slot07.Text)
            Dim cash38 As String = SanitizeName(Me.Slot08.Text)
            phone3 = SanitizeName(phone3)
            Dim cash39 As String = SanitizeName(Me.Slot14.Text)
            Dim cash40 As String = SanitizeName(EmailTextBox.Text)
            Dim cash41 As String = SanitizeName(Me.Slot15.Text)
            Dim cash42 As String = SanitizeName(Me.Slot16.Text)
            Dim cash43 As String = SanitizeName(Slot17.Text)
            Dim cash44 As String = SanitizeName(NotesTextBox.Text)
            Dim cash45 As String = SanitizeName(Slot18.Text)
            Dim cash46 As String = SanitizeName(Slot19.Text)
            amount5 = SanitizeName(amount5)
            phone6 = SanitizeName(phone6)
            phone8 = SanitizeName(phone8)
            Dim cash47 As String = SanitizeName(Slot23.Text)
            Dim cash48 As String = SanitizeName(TagsTextBox.Text)
            Dim cash49 As String = SanitizeName(Slot24.Text)
            Dim cash50 As String = SanitizeName(Slot25.Text)
            Dim cash51 As String = SanitizeName(Slot26.Text)
            Dim cash52 As String = SanitizeName(SearchTextBox.Text)
            Dim cash53 As String = SanitizeName(Slot27.Text)
            Dim cash54 As String = SanitizeName(Slot28.Text)
            amount6 = SanitizeName(amount6)
            phone7 = SanitizeName(phone7)
            phone9 = SanitizeName(phone9)
            Dim cash55 As String = SanitizeName(Slot32.Text)
            Dim cash56 As String = SanitizeName(Slot33.Text)
            Dim cash57 As String = SanitizeName(Slot35.Text)
            Dim cash58 As String = SanitizeName(Slot36.Text)
            Dim cash59 As String = SanitizeName(Slot37.Text)
            Dim cash60 As String = SanitizeName(Slot38.Text)
            Dim cash61 As String = SanitizeName(InputBox01.Text)
            Dim cash62 As String = SanitizeName(InputBox02.Text)
            Dim cash63 As String = SanitizeName(InputBox03.Text)
            Dim cash64 As String = SanitizeName(InputBox04.Text)
            Dim cash65 As String = SanitizeName(InputBox05.Text)
            Dim cash66 As String = SanitizeName(InputBox06.Text)
            amount7 = SanitizeName(amount7)
            Dim cash67 As String = SanitizeName(InputBox10.Text)
            Dim cash68 As String = SanitizeName(InputBox11.Text)
            Dim cash69 As String = SanitizeName(InputBox08.Text)
            Dim cash70 As String = SanitizeName(InputBox09.Text)
            Dim cash71 As String = SanitizeName(Me.Slot10.Text)
            Dim cash72 As String = SanitizeName(Me.Slot11.Text)
            Dim cash73 As String = SanitizeName(Me.Slot12.Text)
            amount2 = SanitizeName(amount2)
            Dim cash74 As String = SanitizeName(InputBox13.Text)
            Dim cash75 As String = SanitizeName(InputBox14.Text)
            Dim cash76 As String = SanitizeName(InputBox15.Text)
            Dim cash77 As String = SanitizeName(InputBox19.Text)
            Dim cash78 As String = SanitizeName(InputBox20.Text)
            Dim cash79 As String = SanitizeName(InputBox21.Text)
            Dim cash80 As String = SanitizeName(InputBox22.Text)
            Dim cash81 As String = SanitizeName(Me.InputBox23.Text)
            Dim cash82 As String = SanitizeName(InputBox24.Text)
            Dim cash83 As String = SanitizeName(InputBox25.Text)
            Dim cash84 As String = SanitizeName(InputBox26.Text)
            Dim cash85 As String = SanitizeName(InputBox27.Text)
            Dim cash86 As String = SanitizeName(LogTextBox.Text)
            Dim cash87 As String = SanitizeName(PrimaryTextBox().Text)
            Dim cash88 As String = SanitizeName(SecondaryTextBox().Text)
            Dim cash89 As String = SanitizeName(InputBox28.Text)
            Dim cash90 As String = SanitizeName(InputBox29.Text)
            Dim cash91 As String = SanitizeName(Me.CodeBox().Text)
            Dim cash92 As String = SanitizeName(NameTextBox.Text)
            Dim cash93 As String = SanitizeName(FilterBox().Text)
            Dim cash94 As String = SanitizeName(HostBox.Text)
            Dim cash95 As String = SanitizeName(PortBox.Text)
            Dim cash96 As String = SanitizeName(UserBox.Text)
            Dim cash97 As String = SanitizeName(PasswordBox.Text)
            Dim cash98 As String = SanitizeName(TimeoutBox.Text)
            Dim cash99 As String = SanitizeName(CommentBox.Text)
            Dim cash100 As String = SanitizeName(TitleBox.Text)
            Dim cash101 As String = SanitizeName(NameBox.Text)
            Dim cash102 As String = SanitizeName(BackupBox.Text)
            Dim cash103 As String = SanitizeName(PathBox.Text)
            Dim cash104 As String = SanitizeName(LimitBox.Text)
            Dim cash105 As String = SanitizeName(OffsetBox.Text)
            Dim cash106 As String = SanitizeName(SizeBox.Text)
            Dim cash107 As String = SanitizeName(StyleBox.Text)
            Dim cash108 As String = SanitizeName(FontBox.Text)
            Dim cash109 As String = SanitizeName(ColorBox.Text)
            Dim cash110 As String = SanitizeName(DepthBox.Text)
            Dim cash111 As String = SanitizeName(HeightBox.Text)
            Dim cash112 As String = SanitizeName(WidthBox.Text)
            Dim cash113 As String = SanitizeName(NoteBox.Text)
            Dim cash114 As String = SanitizeName(ExtraBox01.Text)
            Dim cash115 As String = SanitizeName(ExtraBox02.Text)
            Dim cash116 As String = SanitizeName(ExtraBox03.Text)
            Dim cash117 As String = SanitizeName(ExtraBox04.Text)
            Dim cash118 As String = SanitizeName(ExtraBox05.Text)
            Dim cash119 As String = SanitizeName(ExtraBox06.Text)
            Dim cash120 As String = SanitizeName(ExtraBox07.Text)
            Dim cash121 As String = SanitizeName(ExtraBox08.Text)
            Dim cash122 As String = SanitizeName(OptionBox01.Text)
            Dim cash123 As String = SanitizeName(OptionBox02.Text)
            Dim cash124 As String = SanitizeName(OptionBox03.Text)
            Dim cash125 As String = SanitizeName(OptionBox04.Text)
            Dim cash126 As String = SanitizeName(SuffixBox.Text)
            Dim cash127 As String = SanitizeName(PrefixBox.Text)
            Dim cash128 As String = SanitizeName(FilterBox.Text)
            Dim cash129 As String = SanitizeName(ModeBox.Text)
            Dim cash130 As String = SanitizeName(LevelBox.Text)
            Dim cash131 As String = SanitizeName(ScaleBox.Text)
            Dim cash132 As String = SanitizeName(DelayBox.Text)
            Dim cash133 As String = SanitizeName(RetryBox.Text)
            Dim cash134 As String = SanitizeName(DetailBox01.Text)
            Dim cash135 As String = SanitizeName(DetailBox02.Text)
            Dim cash136 As String = SanitizeName(DetailBox03.Text)
            Dim cash137 As String = SanitizeName(DetailBox04.Text)
            Dim cash138 As String = SanitizeName(DetailBox05.Text)
            Dim cash139 As String = SanitizeName(DetailBox06.Text)
            Dim cash140 As String = SanitizeName(DetailBox07.Text)
            Dim cash141 As String = SanitizeName(DetailBox08.Text)
            Dim cash142 As String = SanitizeName(HistoryBox01.Text)
            Dim cash143 As String = SanitizeName(HistoryBox02.Text)
            Dim cash144 As String = SanitizeName(HistoryBox03.Text)
            Dim cash145 As String = SanitizeName(HistoryBox04.Text)
            Dim cash146 As String = SanitizeName(HistoryBox05.Text)
            Dim cash147 As String = SanitizeName(HistoryBox06.Text)
            Dim cash148 As String = SanitizeName(HistoryBox07.Text)
            Dim cash149 As String = SanitizeName(HistoryBox08.Text)
            Dim cash150 As String = SanitizeName(HistoryBox09.Text)
            Dim cash151 As String = SanitizeName(HistoryBox10.Text)
            Dim cash152 As String = SanitizeName(ExtraBox09.Text)
            Dim cash153 As String = SanitizeName(ExtraBox10.Text)
            Dim cash154 As String = SanitizeName(TextBox16.Text)
            Dim cash155 As String = SanitizeName(TextBox17.Text)

            'add command
            Try
                ' Open sits inside the Try, so a refused connection also ends in the error dialog,
                ' and the Finally block still runs.
                newConection.Open()
                newCommand.CommandText = sqlstrw + sqlstg + sqlstd + sqlstm + sqlstfn + sqlstfs + sqlstfl + sqlstfr + sqlsta + _
                    sqlstb + sqlstc + sqlstd1 + sqlste + sqlstf + sqlstg1 + sqlsth + sqlsti + sqlstj
                newCommand.Prepare()
                ' Every value added is a String. TitleBox, ZipBox, ConfirmBox, TextBox18,
                ' Slot34, InputBox16, InputBox17, InputBox30, PhoneTextBox and
                ' InputBox12 are bound as typed, without SanitizeName. date1 and date2 are
                ' bound as formatted, also without SanitizeName.
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196996), cash1)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577520426), cash2)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196227), cash3)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195831), cash4)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393196840), cash5)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196854), cash6)
                newCommand.Parameters.Add(LookupTables2.jip(393196816), cash7)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196829), cash8)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393197010), cash9)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393197039), amount1)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196138), cash10)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519547), TitleBox().Text)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196836), cash11)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393196834), amount8)
                newCommand.Parameters.Add(StringTable.Ⴃ(393197017), cash12)
                newCommand.Parameters.Add(LookupTables2.jip(393196961), cash13)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196228), cash14)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393197149), cash15)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195862), cash16)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196903), cash17)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577520594), ZipBox().Text)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393197257), cash18)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393196817), ssn)
                newCommand.Parameters.Add(StringTable.Ⴃ(393195787), phone1)
                newCommand.Parameters.Add(LookupTables2.jip(393195839), phone2)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195857), cash19)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196052), phone4)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195861), phone5)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196241), ConfirmBox().Text)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196226), cash20)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195843), cash21)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195817), cash22)
                newCommand.Parameters.Add(StringTable.Ⴃ(393195786), cash23)
                newCommand.Parameters.Add(LookupTables2.jip(393195838), cash24)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195856), cash25)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196240), cash26)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195860), cash27)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196240), amount3)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519524), date3)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196225), phone10)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196249), phone11)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195816), TextBox18.Text)
                newCommand.Parameters.Add(LookupTables2.jip(393195837), cash28)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195863), cash29)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196247), cash30)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195851), cash31)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196247), amount4)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519525), cash32)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196224), cash33)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195842), cash34)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195823), cash35)
                newCommand.Parameters.Add(StringTable.Ⴃ(393195785), cash36)
                ' mydbnull fills columns that this form does not collect. Each of these lines
                ' supplies a value for one name in the statement, so they change together with the
                ' statement text.
                newCommand.Parameters.Add(LookupTables2.jip(393195836), mydbnull)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195862), cash37)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196246), cash38)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195850), phone3)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196246), cash39)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519526), cash40)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196231), cash41)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195841), cash42)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393196064), cash43)
                newCommand.Parameters.Add(StringTable.Ⴃ(393195784), cash44)
                newCommand.Parameters.Add(LookupTables2.jip(393196088), cash45)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195861), cash46)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196491), amount5)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195849), phone6)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196490), phone8)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519625), cash47)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196485), cash48)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196254), cash49)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393196070), cash50)
                newCommand.Parameters.Add(StringTable.Ⴃ(393195791), cash51)
                newCommand.Parameters.Add(LookupTables2.jip(393195827), cash52)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195860), cash53)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196245), cash54)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195848), amount6)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196245), phone7)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519527), phone9)
                ' This run of mydbnull entries covers a block of columns left without form input.
                ' Adding a field to the form means replacing the matching entry here, not
                ' appending a new one.
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196230), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195840), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195822), mydbnull)
                newCommand.Parameters.Add(StringTable.Ⴃ(393195790), mydbnull)
                newCommand.Parameters.Add(LookupTables2.jip(393195826), mydbnull)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195851), mydbnull)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196244), mydbnull)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195855), mydbnull)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196244), mydbnull)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519520), mydbnull)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196980), cash55)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196957), cash56)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195821), Slot34.Text)
                newCommand.Parameters.Add(LookupTables2.jip(393197383), cash57)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195850), cash58)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393197402), cash59)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195854), mydbnull)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196235), mydbnull)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519521), mydbnull)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196229), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195847), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195820), mydbnull)
                newCommand.Parameters.Add(StringTable.Ⴃ(393195789), mydbnull)
                newCommand.Parameters.Add(LookupTables2.jip(393195825), mydbnull)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195849), mydbnull)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196235), mydbnull)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195853), mydbnull)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196234), mydbnull)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519522), mydbnull)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196228), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195846), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195811), mydbnull)
                newCommand.Parameters.Add(StringTable.Ⴃ(393195788), mydbnull)
                newCommand.Parameters.Add(LookupTables2.jip(393195824), mydbnull)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195848), mydbnull)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196234), mydbnull)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195852), mydbnull)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196233), mydbnull)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519523), mydbnull)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195835), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195845), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195810), mydbnull)
                newCommand.Parameters.Add(StringTable.Ⴃ(393197163), cash60)
                newCommand.Parameters.Add(LookupTables2.jip(393195831), cash61)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195855), cash62)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196233), cash63)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393196975), cash64)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196971), cash65)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519532), cash66)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195834), amount7)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195844), cash67)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195809), cash68)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196199), mydbnull)
                newCommand.Parameters.Add(LookupTables2.jip(393196150), mydbnull)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196287), mydbnull)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196038), mydbnull)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393196249), mydbnull)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196159), mydbnull)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519669), mydbnull)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196146), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196240), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393196115), mydbnull)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196198), mydbnull)
                newCommand.Parameters.Add(LookupTables2.jip(393196149), mydbnull)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196286), mydbnull)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196037), mydbnull)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393196248), mydbnull)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196158), mydbnull)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519670), mydbnull)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196145), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196247), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393196114), mydbnull)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196197), mydbnull)
                newCommand.Parameters.Add(LookupTables2.jip(393196148), mydbnull)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196285), mydbnull)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196036), mydbnull)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393196255), cash69)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196232), cash70)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519671), cash71)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195833), cash72)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196246), cash73)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195808), amount2)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196187), mydbnull)
                newCommand.Parameters.Add(LookupTables2.jip(393196139), mydbnull)
                ' date1 is bound in the middle of the mydbnull run. Its position here has no
                ' effect on binding, only its name does.
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196275), date1)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196155), mydbnull)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393196253), mydbnull)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196157), mydbnull)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519664), mydbnull)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196144), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196245), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393196113), mydbnull)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196186), mydbnull)
                newCommand.Parameters.Add(LookupTables2.jip(393196094), date2)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196274), mydbnull)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196154), mydbnull)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393196252), mydbnull)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196156), mydbnull)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519665), mydbnull)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196151), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196244), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393196112), mydbnull)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196185), presetValue2)
                newCommand.Parameters.Add(LookupTables2.jip(393196138), cash74)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196117), cash75)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196232), cash76)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393196201), InputBox16.Text)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519688), InputBox17.Text)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196204), cash77)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393197267), cash78)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196159), cash79)
                newCommand.Parameters.Add(LookupTables2.jip(393197285), cash80)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196116), cash81)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196239), cash82)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393196207), cash83)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196914), cash84)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519690), cash85)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195832), cash86)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393197273), cash87)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195815), cash88)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196157), cash89)
                newCommand.Parameters.Add(LookupTables2.jip(393195830), cash90)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195854), mydbnull)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196836), InputBox30.Text)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196239), mydbnull)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577520414), cash91)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393196149), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196233), PhoneTextBox.Text)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196191), cash92)
                newCommand.Parameters.Add(LookupTables2.jip(393195829), mydbnull)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196237), cash93)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196238), presetValue1)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195843), InputBox12.Text)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519533), mydbnull)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195839), cash94)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393196195), cash95)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195814), cash96)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196156), cash97)
                newCommand.Parameters.Add(LookupTables2.jip(393195828), cash98)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196104), cash99)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196237), cash100)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393196195), cash101)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196238), cash102)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519733), cash103)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195838), cash104)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519534), cash105)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196237), cash106)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195842), cash107)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196236), cash108)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196110), cash109)
                newCommand.Parameters.Add(LookupTables2.jip(393195819), cash110)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196179), cash111)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195813), cash112)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195963), cash113)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195837), cash114)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519535), cash115)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196236), cash116)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195841), cash117)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196227), cash118)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196108), cash119)
                newCommand.Parameters.Add(LookupTables2.jip(393195818), cash120)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196177), cash121)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195812), cash122)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195962), cash123)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195836), cash124)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519528), cash125)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196227), cash126)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195840), cash127)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196226), cash128)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196098), cash129)
                newCommand.Parameters.Add(LookupTables2.jip(393195817), cash130)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196183), cash131)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195803), cash132)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195961), cash133)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195827), cash134)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519529), cash135)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196226), cash136)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195847), cash137)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196225), cash138)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196096), cash139)
                newCommand.Parameters.Add(LookupTables2.jip(393195816), cash140)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196181), cash141)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195802), cash142)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195960), cash143)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195826), cash144)
                newCommand.Parameters.Add(StringTables.Ⴃ(1577519530), cash145)
                newCommand.Parameters.Add(LookupTables7.Ⴃ(393196225), cash146)
                newCommand.Parameters.Add(Lexicon.Ⴃ(393195846), cash147)
                newCommand.Parameters.Add(LookupTables6.Ⴃ(393196224), cash148)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393196102), cash149)
                newCommand.Parameters.Add(LookupTables2.jip(393195823), cash150)
                newCommand.Parameters.Add(StringTable.Ⴃ(393196171), cash151)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195801), cash152)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195967), cash153)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195825), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195966), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393197392), cash154)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195965), cash155)
                newCommand.Parameters.Add(LookupTables3.Ⴃ(393195824), mydbnull)
                newCommand.Parameters.Add(LookupTables4.Ⴃ(393195964), mydbnull)
                newCommand.Parameters.Add(LookupTables5.Ⴃ(393195800), mydbnull)
                newCommand.Parameters.Add(StringTable.Ⴃ(393195779), mydbnull)
                newCommand.Parameters.Add(LookupTables2.jip(393195822), mydbnull)
                newCommand.Parameters.Add(LookupTables.Ⴃ(393195853), mydbnull)
                ' The statement runs once. The row count returned by ExecuteNonQuery is not
                ' checked, so success only means that no exception was raised.
                newCommand.ExecuteNonQuery()
            Catch myerror As Exception
                ' Any exception leads here, whether from Open, Prepare, a parameter or the
                ' statement itself. The exception object is not passed to the dialog, so its
                ' message is not shown.
                Dim createmyerror As New Global.App.Login.LoginForm
                createmyerror.ShowInTaskbar = False
                ' ShowDialog blocks until the dialog is closed, so the next line runs only after
                ' the user dismisses it.
                createmyerror.ShowDialog()
                SharedStringThree = LookupTables6.Ⴃ(393197430)
            Finally
                ' This runs on success and on failure. Exceptions thrown before the Try never open
                ' the connection, so there is nothing to close for them.
                If newConection.State <> ConnectionState.Closed Then
                    newConection.Close()
                End If
            End Try
            'ends insertion function
        End Sub

    End Class
End Namespace
