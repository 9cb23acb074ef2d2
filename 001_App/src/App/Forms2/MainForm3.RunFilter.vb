Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the record checks once per loaded record. Each pass reads the current values of the
    ''' form's controls and writes one list entry for each problem found, tagged with the row number
    ''' in SharedIndex. Digit-count checks clear or replace bad values. Date and numeric checks only
    ''' report them. After the loop, one summary entry is added for each flag that was set, and a
    ''' dialog is shown when StatusText ends on one particular value.
    ''' </summary>
    Private Sub RunFilter() Handles ConfirmButton.Click
        '///////////////////// PROCESO DE FILTRO //////////////////
        Dim rowCount As Integer
        Dim total As Integer
        Dim cell As DataGridCell
        Dim rowNumber As Integer
        Dim counter As Integer
        Dim lastRow As Integer

        ' The grid is put on its first row before counting, so the pass starts from the top
        ' whatever row the user had selected.
        ResultsGrid.CurrentRowIndex = 0
        ResultsGrid.Select(0)
        ' The count comes from the binding context of LoadedData, so it is the number of records
        ' bound to the form. With no records it is 0 and the loop body never runs. The flags keep
        ' their starting values, and the summary checks after the loop still run against them.
        rowCount = Me.BindingContext(LoadedData).Count
        total = CInt(rowCount.ToString())
        cell = ResultsGrid.CurrentCell
        rowNumber = cell.RowNumber
        counter = 0
        ' lastRow is the inclusive upper bound of a loop that starts at 1. With 5 records the body
        ' runs for row = 1 to 5, five passes.
        lastRow = total
        ' SharedIndex is the row number written into every message for the current pass. It starts
        ' at 2 and goes up by one per pass, so the first record is reported as 2 and the fifth as
        ' 6. Changing this start value shifts every row number in the list.
        SharedIndex = 2

        ' Each flag starts from a lookup value. It is overwritten inside the loop when its
        ' control's text matches the tested lookup value. Nothing in this method sets a flag back,
        ' so a flag changed in any one row stays changed for the rest of the run. The summary
        ' after the loop therefore reports at most once per field, not once per row.
        Dim tagFlag As String = StringTable.GetString(393197321)
        Dim messageFlag As String = LookupTables6.GetString(393197329)
        Dim greetingFlag As String = StringTables.GetString(1577521145)
        Dim streetFlag As String = LookupTables5.GetString(393197327)
        Dim regionFlag As String = LookupTables.GetString(393197321)
        Dim sidebarFlag As String = LookupTables7.GetString(393197334)
        Dim filter1Flag As String = LookupTables4.GetString(393197333)
        Dim filter2Flag As String = LookupTables2.GetString(393197341)
        Dim date1Flag As String = Lexicon.GetString(393197321)
        Dim inputFlag As String = LookupTables3.GetString(393197323)
        Dim amount1Flag As String = StringTable.GetString(393197321)
        Dim date2Flag As String = LookupTables6.GetString(393197329)
        Dim date5Flag As String = StringTables.GetString(1577521145)
        Dim filter3Flag As String = LookupTables5.GetString(393197327)
        Dim filter4Flag As String = LookupTables.GetString(393197321)
        Dim filter5Flag As String = LookupTables7.GetString(393197334)
        Dim filter6Flag As String = LookupTables4.GetString(393197333)
        Dim gatewayFlag As String = LookupTables2.GetString(393197341)
        Dim zipFlag As String = Lexicon.GetString(393197321)
        Dim countryFlag As String = LookupTables3.GetString(393197323)
        Dim amount5Flag As String = StringTable.GetString(393197321)
        Dim amount12Flag As String = LookupTables6.GetString(393197329)
        Dim ownerFlag As String = StringTables.GetString(1577521145)

        Dim row As Integer
        ' The loop counter row is not used in the body. Row identity in messages comes only from
        ' SharedIndex.
        For row = 1 To lastRow
            ' These tests only record that the field matched in some row. They add no list entry
            ' and touch no control; the summary checks after the loop turn the flags into entries.
            If Owner.Text = StringTables.GetString(1577521140) Then
                ownerFlag = LookupTables5.GetString(393197333)
            End If
            If Tag.Text = LookupTables2.GetString(393197357) Then
                tagFlag = Lexicon.GetString(393197401)
            End If
            If Message.Text = StringTables.GetString(1577521140) Then
                messageFlag = LookupTables5.GetString(393197333)
            End If
            If Greeting.Text = LookupTables2.GetString(393197357) Then
                greetingFlag = Lexicon.GetString(393197401)
            End If
            If Street.Text = StringTables.GetString(1577521140) Then
                streetFlag = LookupTables5.GetString(393197333)
            End If
            If Region.Text = LookupTables2.GetString(393197357) Then
                regionFlag = Lexicon.GetString(393197401)
            End If
            If Sidebar.Text = StringTables.GetString(1577521140) Then
                sidebarFlag = LookupTables5.GetString(393197333)
            End If
            If FilterBox1.Text = LookupTables2.GetString(393197357) Then
                filter1Flag = Lexicon.GetString(393197401)
            End If
            If FilterBox2.Text = StringTables.GetString(1577521140) Then
                filter2Flag = LookupTables5.GetString(393197333)
            End If
            If DateBox1.Text = LookupTables2.GetString(393197357) Then
                date1Flag = Lexicon.GetString(393197401)
            End If
            If InputBox06.Text = StringTables.GetString(1577521140) Then
                inputFlag = LookupTables5.GetString(393197333)
            End If
            If AmountBox01.Text = LookupTables2.GetString(393197357) Then
                amount1Flag = Lexicon.GetString(393197401)
            End If
            If DateBox2.Text = StringTables.GetString(1577521140) Then
                date2Flag = LookupTables5.GetString(393197333)
            End If
            If DateBox5.Text = LookupTables2.GetString(393197357) Then
                date5Flag = Lexicon.GetString(393197401)
            End If
            If FilterBox3.Text = StringTables.GetString(1577521140) Then
                filter3Flag = LookupTables5.GetString(393197333)
            End If
            If FilterBox4.Text = LookupTables2.GetString(393197357) Then
                filter4Flag = Lexicon.GetString(393197401)
            End If
            If FilterBox5.Text = StringTables.GetString(1577521140) Then
                filter5Flag = LookupTables5.GetString(393197333)
            End If
            If FilterBox6.Text = LookupTables2.GetString(393197357) Then
                filter6Flag = Lexicon.GetString(393197401)
            End If
            If GatewayBox.Text = StringTables.GetString(1577521140) Then
                gatewayFlag = LookupTables5.GetString(393197333)
            End If
            If Zip.Text = LookupTables2.GetString(393197357) Then
                zipFlag = Lexicon.GetString(393197401)
            End If
            If Country.Text = StringTables.GetString(1577521140) Then
                countryFlag = LookupTables5.GetString(393197333)
            End If
            If AmountBox05.Text = LookupTables2.GetString(393197357) Then
                amount5Flag = Lexicon.GetString(393197401)
            End If
            If AmountBox12.Text = StringTables.GetString(1577521140) Then
                amount12Flag = LookupTables5.GetString(393197333)
            End If

            ' Username gets the ten-to-eleven-digit rule below. Subtitle, PhoneBox1, Phone,
            ' Address, PhoneBox2 to PhoneBox5, UrlBox and FaxBox repeat the same steps with their
            ' own message keys and caption box. A change to the rule has to be made in each copy
            ' to stay the same across fields.
            If Username.Text <> LookupTables2.GetString(393197357) Then
                Dim userText As String = Username.Text
                ' The five Replace calls build a normalised copy that is tested instead of the
                ' typed text. Each call works on the previous result, so the order matters when
                ' one replacement can produce text that a later one matches. The control itself is
                ' not rewritten, so a value that passes keeps its original formatting.
                Dim userStep1 As String = Replace(userText, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim userStep2 As String = Replace(userStep1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim userStep3 As String = Replace(userStep2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim userStep4 As String = Replace(userStep3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim userDigits As String = Replace(userStep4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                ' Text that still fails IsNumericText after normalising is cleared and reported
                ' with the "not numeric" message pair. The length is not checked in that case.
                If IsNumericText(userDigits) Then
                    ' The accepted length is 10 or 11 characters of the normalised copy. With 9
                    ' characters it is cleared as too short. With 12 it is cleared as too long.
                    ' With 10 or 11 nothing happens and no entry is added.
                    If Len(userDigits) >= 10 Then
                        ' This branch is reached only with a length of 10 or more, so the too-long
                        ' case covers 12 and up.
                        If Len(userDigits) > 11 Then
                            Username.Clear()
                            ' Every entry has the same shape: a message prefix, the row number
                            ' from SharedIndex, a middle part and the caption text from a
                            ' ChoiceBox on MainForm. The caption is read at the moment the entry
                            ' is added, so a later change to that box does not change entries
                            ' already in the list.
                            ItemsList.Items.Add(LookupTables6.GetString(393196767) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox013.Text)
                        End If
                    Else
                        ' Too-short values are cleared, so ProcessRow later in this pass sees an
                        ' empty box for this field.
                        Username.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196330) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox013.Text)
                    End If
                Else
                    Username.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196312) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox013.Text)
                End If
            End If

            If Subtitle.Text <> LookupTables2.GetString(393197357) Then
                Dim subText As String = Subtitle.Text
                Dim subStep1 As String = Replace(subText, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim subStep2 As String = Replace(subStep1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim subStep3 As String = Replace(subStep2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim subStep4 As String = Replace(subStep3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim subDigits As String = Replace(subStep4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(subDigits) Then
                    If Len(subDigits) >= 10 Then
                        If Len(subDigits) > 11 Then
                            Subtitle.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196766) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox014.Text)
                        End If
                    Else
                        Subtitle.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196329) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox014.Text)
                    End If
                Else
                    Subtitle.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196319) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox014.Text)
                End If
            End If

            If PhoneBox1.Text <> LookupTables2.GetString(393197357) Then
                Dim phone1Text As String = PhoneBox1.Text
                Dim phone1Step1 As String = Replace(phone1Text, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim phone1Step2 As String = Replace(phone1Step1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim phone1Step3 As String = Replace(phone1Step2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim phone1Step4 As String = Replace(phone1Step3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim phone1Digits As String = Replace(phone1Step4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(phone1Digits) Then
                    If Len(phone1Digits) >= 10 Then
                        If Len(phone1Digits) > 11 Then
                            PhoneBox1.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196765) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox041.Text)
                        End If
                    Else
                        PhoneBox1.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196328) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox041.Text)
                    End If
                Else
                    PhoneBox1.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196318) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox041.Text)
                End If
            End If

            If Phone.Text <> LookupTables2.GetString(393197357) Then
                Dim phoneText As String = Phone.Text
                Dim phoneStep1 As String = Replace(phoneText, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim phoneStep2 As String = Replace(phoneStep1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim phoneStep3 As String = Replace(phoneStep2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim phoneStep4 As String = Replace(phoneStep3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim phoneDigits As String = Replace(phoneStep4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(phoneDigits) Then
                    If Len(phoneDigits) >= 10 Then
                        If Len(phoneDigits) > 11 Then
                            Phone.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196764) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox016.Text)
                        End If
                    Else
                        Phone.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196335) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox016.Text)
                    End If
                Else
                    Phone.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196317) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox016.Text)
                End If
            End If

            If Address.Text <> LookupTables2.GetString(393197357) Then
                Dim addressText As String = Address.Text
                Dim addressStep1 As String = Replace(addressText, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim addressStep2 As String = Replace(addressStep1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim addressStep3 As String = Replace(addressStep2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim addressStep4 As String = Replace(addressStep3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim addressDigits As String = Replace(addressStep4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(addressDigits) Then
                    If Len(addressDigits) >= 10 Then
                        If Len(addressDigits) > 11 Then
                            Address.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196755) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox017.Text)
                        End If
                    Else
                        Address.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196334) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox017.Text)
                    End If
                Else
                    Address.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196316) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox017.Text)
                End If
            End If

            If PhoneBox2.Text <> LookupTables2.GetString(393197357) Then
                Dim phone2Text As String = PhoneBox2.Text
                Dim phone2Step1 As String = Replace(phone2Text, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim phone2Step2 As String = Replace(phone2Step1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim phone2Step3 As String = Replace(phone2Step2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim phone2Step4 As String = Replace(phone2Step3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim phone2Digits As String = Replace(phone2Step4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(phone2Digits) Then
                    If Len(phone2Digits) >= 10 Then
                        If Len(phone2Digits) > 11 Then
                            PhoneBox2.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196754) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox056.Text)
                        End If
                    Else
                        PhoneBox2.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196333) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox056.Text)
                    End If
                Else
                    PhoneBox2.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196307) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox056.Text)
                End If
            End If

            If PhoneBox3.Text <> LookupTables2.GetString(393197357) Then
                Dim phone3Text As String = PhoneBox3.Text
                Dim phone3Step1 As String = Replace(phone3Text, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim phone3Step2 As String = Replace(phone3Step1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim phone3Step3 As String = Replace(phone3Step2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim phone3Step4 As String = Replace(phone3Step3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim phone3Digits As String = Replace(phone3Step4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(phone3Digits) Then
                    If Len(phone3Digits) >= 10 Then
                        If Len(phone3Digits) > 11 Then
                            PhoneBox3.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196753) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox068.Text)
                        End If
                    Else
                        PhoneBox3.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196332) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox068.Text)
                    End If
                Else
                    PhoneBox3.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196306) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox068.Text)
                End If
            End If

            If PhoneBox4.Text <> LookupTables2.GetString(393197357) Then
                Dim phone4Text As String = PhoneBox4.Text
                Dim phone4Step1 As String = Replace(phone4Text, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim phone4Step2 As String = Replace(phone4Step1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim phone4Step3 As String = Replace(phone4Step2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim phone4Step4 As String = Replace(phone4Step3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim phone4Digits As String = Replace(phone4Step4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(phone4Digits) Then
                    If Len(phone4Digits) >= 10 Then
                        If Len(phone4Digits) > 11 Then
                            PhoneBox4.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196752) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox057.Text)
                        End If
                    Else
                        PhoneBox4.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196323) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox057.Text)
                    End If
                Else
                    PhoneBox4.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196305) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox057.Text)
                End If
            End If

            If PhoneBox5.Text <> LookupTables2.GetString(393197357) Then
                Dim phone5Text As String = PhoneBox5.Text
                Dim phone5Step1 As String = Replace(phone5Text, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim phone5Step2 As String = Replace(phone5Step1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim phone5Step3 As String = Replace(phone5Step2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim phone5Step4 As String = Replace(phone5Step3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim phone5Digits As String = Replace(phone5Step4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(phone5Digits) Then
                    If Len(phone5Digits) >= 10 Then
                        If Len(phone5Digits) > 11 Then
                            PhoneBox5.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196759) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox069.Text)
                        End If
                    Else
                        PhoneBox5.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196322) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox069.Text)
                    End If
                Else
                    PhoneBox5.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196304) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox069.Text)
                End If
            End If

            If UrlBox.Text <> LookupTables2.GetString(393197357) Then
                Dim urlText As String = UrlBox.Text
                Dim urlStep1 As String = Replace(urlText, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim urlStep2 As String = Replace(urlStep1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim urlStep3 As String = Replace(urlStep2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim urlStep4 As String = Replace(urlStep3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim urlDigits As String = Replace(urlStep4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(urlDigits) Then
                    If Len(urlDigits) >= 10 Then
                        If Len(urlDigits) > 11 Then
                            UrlBox.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196758) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox157.Text)
                        End If
                    Else
                        UrlBox.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196321) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox157.Text)
                    End If
                Else
                    UrlBox.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196311) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox157.Text)
                End If
            End If

            If FaxBox.Text <> LookupTables2.GetString(393197357) Then
                Dim faxText As String = FaxBox.Text
                Dim faxStep1 As String = Replace(faxText, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim faxStep2 As String = Replace(faxStep1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim faxStep3 As String = Replace(faxStep2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim faxStep4 As String = Replace(faxStep3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim faxDigits As String = Replace(faxStep4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(faxDigits) Then
                    If Len(faxDigits) >= 10 Then
                        If Len(faxDigits) > 11 Then
                            FaxBox.Clear()
                            ItemsList.Items.Add(LookupTables6.GetString(393196757) & SharedIndex & LookupTables4.GetString(393196332) & MainForm.ChoiceBox158.Text)
                        End If
                    Else
                        FaxBox.Clear()
                        ItemsList.Items.Add(LookupTables7.GetString(393196320) & SharedIndex & StringTable.GetString(393196742) & MainForm.ChoiceBox158.Text)
                    End If
                Else
                    FaxBox.Clear()
                    ItemsList.Items.Add(LookupTables3.GetString(393196310) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox158.Text)
                End If
            End If

            ' Password, NumberBox1, NumberBox2 and TitleBox2 accept 9 or 10 characters instead of
            ' 10 or 11. Here a failing value is replaced with a lookup value instead of being
            ' cleared. Each failure branch writes its own replacement value.
            If Password.Text <> LookupTables2.GetString(393197357) Then
                Dim passText As String = Password.Text
                Dim passStep1 As String = Replace(passText, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim passStep2 As String = Replace(passStep1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim passStep3 As String = Replace(passStep2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim passStep4 As String = Replace(passStep3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim passDigits As String = Replace(passStep4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(passDigits) Then
                    ' With 8 characters the value is too short; with 11 it is too long. 9 and 10
                    ' pass unchanged.
                    If Len(passDigits) >= 9 Then
                        If Len(passDigits) > 10 Then
                            ' Text is assigned, not cleared, so the box holds the lookup value
                            ' when ProcessRow runs for this row.
                            Password.Text = LookupTables5.GetString(393196396)
                            ItemsList.Items.Add(LookupTables4.GetString(393196323) & SharedIndex & LookupTables6.GetString(393196747) & MainForm.ChoiceBox012.Text)
                        End If
                    Else
                        Password.Text = StringTables.GetString(1577520010)
                        ItemsList.Items.Add(LookupTables7.GetString(393196327) & SharedIndex & StringTable.GetString(393196741) & MainForm.ChoiceBox012.Text)
                    End If
                Else
                    Password.Text = LookupTables6.GetString(393196756)
                    ItemsList.Items.Add(LookupTables.GetString(393196319) & SharedIndex & LookupTables3.GetString(393196309) & MainForm.ChoiceBox012.Text)
                End If
            End If

            ' NumberBox1 and TitleBox2 use a different skip comparison and a different five-step
            ' Replace chain from the other digit fields. Their normalised copy can therefore
            ' differ from what the common chain would produce for the same input.
            If NumberBox1.Text <> StringTables.GetString(1577521140) Then
                Dim number1Text As String = NumberBox1.Text
                ' This chain has its own search and replacement keys. Keep it apart from the
                ' common chain used by Username and the others when either one is edited.
                Dim number1Step1 As String = Replace(number1Text, Lexicon.GetString(393197417), LookupTables5.GetString(393197341))
                Dim number1Step2 As String = Replace(number1Step1, LookupTables.GetString(393196318), LookupTables3.GetString(393197369))
                Dim number1Step3 As String = Replace(number1Step2, StringTable.GetString(393196740), LookupTables7.GetString(393197369))
                Dim number1Step4 As String = Replace(number1Step3, LookupTables4.GetString(393197195), LookupTables6.GetString(393197354))
                Dim number1Digits As String = Replace(number1Step4, StringTables.GetString(1577520011), LookupTables2.GetString(393197357))
                If IsNumericText(number1Digits) Then
                    If Len(number1Digits) >= 9 Then
                        If Len(number1Digits) > 10 Then
                            NumberBox1.Text = Lexicon.GetString(393196369)
                            ItemsList.Items.Add(LookupTables6.GetString(393196746) & SharedIndex & LookupTables4.GetString(393196321) & MainForm.ChoiceBox046.Text)
                        End If
                    Else
                        NumberBox1.Text = LookupTables2.GetString(393196320)
                        ItemsList.Items.Add(StringTable.GetString(393196347) & SharedIndex & LookupTables7.GetString(393196326) & MainForm.ChoiceBox046.Text)
                    End If
                Else
                    NumberBox1.Text = LookupTables4.GetString(393196322)
                    ItemsList.Items.Add(LookupTables3.GetString(393196308) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox046.Text)
                End If
            End If

            ' NumberBox2 uses the common Replace chain and the same replacement values as
            ' Password, with the 9-to-10 length rule.
            If NumberBox2.Text <> LookupTables2.GetString(393197357) Then
                Dim number2Text As String = NumberBox2.Text
                Dim number2Step1 As String = Replace(number2Text, LookupTables5.GetString(393197426), Lexicon.GetString(393197374))
                Dim number2Step2 As String = Replace(number2Step1, LookupTables3.GetString(393196313), LookupTables.GetString(393197369))
                Dim number2Step3 As String = Replace(number2Step2, LookupTables7.GetString(393197061), StringTable.GetString(393197363))
                Dim number2Step4 As String = Replace(number2Step3, LookupTables6.GetString(393197296), LookupTables4.GetString(393197363))
                Dim number2Digits As String = Replace(number2Step4, LookupTables2.GetString(393196321), StringTables.GetString(1577521140))
                If IsNumericText(number2Digits) Then
                    If Len(number2Digits) >= 9 Then
                        If Len(number2Digits) > 10 Then
                            NumberBox2.Text = LookupTables5.GetString(393196396)
                            ItemsList.Items.Add(LookupTables4.GetString(393196320) & SharedIndex & LookupTables6.GetString(393196747) & MainForm.ChoiceBox058.Text)
                        End If
                    Else
                        NumberBox2.Text = StringTables.GetString(1577520010)
                        ItemsList.Items.Add(LookupTables7.GetString(393196325) & SharedIndex & StringTable.GetString(393196741) & MainForm.ChoiceBox058.Text)
                    End If
                Else
                    NumberBox2.Text = LookupTables6.GetString(393196756)
                    ItemsList.Items.Add(LookupTables.GetString(393196317) & SharedIndex & LookupTables3.GetString(393196309) & MainForm.ChoiceBox058.Text)
                End If
            End If

            ' TitleBox2 follows the NumberBox1 rule exactly, including its Replace chain and its
            ' replacement values.
            If TitleBox2.Text <> StringTables.GetString(1577521140) Then
                Dim titleText As String = TitleBox2.Text
                Dim titleStep1 As String = Replace(titleText, Lexicon.GetString(393197417), LookupTables5.GetString(393197341))
                Dim titleStep2 As String = Replace(titleStep1, LookupTables.GetString(393196318), LookupTables3.GetString(393197369))
                Dim titleStep3 As String = Replace(titleStep2, StringTable.GetString(393196740), LookupTables7.GetString(393197369))
                Dim titleStep4 As String = Replace(titleStep3, LookupTables4.GetString(393197195), LookupTables6.GetString(393197354))
                Dim titleDigits As String = Replace(titleStep4, StringTables.GetString(1577520011), LookupTables2.GetString(393197357))
                If IsNumericText(titleDigits) Then
                    If Len(titleDigits) >= 9 Then
                        If Len(titleDigits) > 10 Then
                            TitleBox2.Text = Lexicon.GetString(393196369)
                            ItemsList.Items.Add(LookupTables6.GetString(393196745) & SharedIndex & LookupTables4.GetString(393196321) & MainForm.ChoiceBox156.Text)
                        End If
                    Else
                        TitleBox2.Text = LookupTables2.GetString(393196320)
                        ItemsList.Items.Add(StringTable.GetString(393196346) & SharedIndex & LookupTables7.GetString(393196326) & MainForm.ChoiceBox156.Text)
                    End If
                Else
                    TitleBox2.Text = LookupTables4.GetString(393196322)
                    ItemsList.Items.Add(LookupTables3.GetString(393196299) & SharedIndex & LookupTables.GetString(393196312) & MainForm.ChoiceBox156.Text)
                End If
            End If

            ' The date checks report invalid text but leave it in the box. The typed text is
            ' copied into the message, so the list shows exactly what failed.
            If Message.Text <> LookupTables2.GetString(393197357) Then
                If Not IsDateText(Message.Text) Then
                    ItemsList.Items.Add(LookupTables2.GetString(393196327) & SharedIndex & LookupTables4.GetString(393196327) & Message.Text & Lexicon.GetString(393196368) & MainForm.ChoiceBox019.Text)
                    ' StatusText is overwritten by every failing date, numeric or length check.
                    ' After a full run it holds the value from the last failure in the last row
                    ' that had one, not from the first. Each check writes its own value, and only
                    ' one of them opens the dialog after the loop.
                    StatusText = LookupTables2.GetString(393197337)
                End If
            End If

            ' Each date field is compared against its own lookup value before checking. Changing
            ' one of these keys changes which text is skipped for that field only.
            If Code.Text <> StringTable.GetString(393197363) Then
                If Not IsDateText(Code.Text) Then
                    ItemsList.Items.Add(StringTable.GetString(393196345) & SharedIndex & LookupTables3.GetString(393196298) & Code.Text & LookupTables6.GetString(393196744) & MainForm.ChoiceBox020.Text)
                    StatusText = StringTable.GetString(393197437)
                End If
            End If

            If DateBox1.Text <> LookupTables5.GetString(393197341) Then
                If Not IsDateText(DateBox1.Text) Then
                    ItemsList.Items.Add(LookupTables5.GetString(393196387) & SharedIndex & StringTables.GetString(1577520052) & DateBox1.Text & LookupTables.GetString(393196316) & MainForm.ChoiceBox143.Text)
                    StatusText = LookupTables5.GetString(393197333)
                End If
            End If

            If DateBox2.Text <> LookupTables4.GetString(393197363) Then
                If Not IsDateText(DateBox2.Text) Then
                    ' The DateBox2 and DateBox4 messages end without a MainForm caption, unlike
                    ' the other date messages.
                    ItemsList.Items.Add(LookupTables4.GetString(393196326) & SharedIndex & LookupTables7.GetString(393196324) & DateBox2.Text & LookupTables2.GetString(393196326))
                    StatusText = LookupTables.GetString(393197322)
                End If
            End If

            If DateBox3.Text <> LookupTables2.GetString(393197357) Then
                If Not IsDateText(DateBox3.Text) Then
                    ItemsList.Items.Add(LookupTables2.GetString(393196327) & SharedIndex & LookupTables4.GetString(393196327) & DateBox3.Text & Lexicon.GetString(393196375) & MainForm.ChoiceBox142.Text)
                    StatusText = LookupTables2.GetString(393197337)
                End If
            End If

            If DateBox4.Text <> StringTable.GetString(393197363) Then
                If Not IsDateText(DateBox4.Text) Then
                    ItemsList.Items.Add(StringTable.GetString(393196345) & SharedIndex & LookupTables3.GetString(393196298) & DateBox4.Text & LookupTables6.GetString(393196751))
                    StatusText = Lexicon.GetString(393197401)
                End If
            End If

            If DateBox5.Text <> LookupTables6.GetString(393197354) Then
                If Not IsDateText(DateBox5.Text) Then
                    ItemsList.Items.Add(LookupTables6.GetString(393196750) & SharedIndex & StringTable.GetString(393196344) & DateBox5.Text & StringTables.GetString(1577520053) & MainForm.ChoiceBox144.Text)
                    StatusText = LookupTables6.GetString(393197430)
                End If
            End If

            If DateBox6.Text <> LookupTables.GetString(393197369) Then
                If Not IsDateText(DateBox6.Text) Then
                    ItemsList.Items.Add(LookupTables.GetString(393196307) & SharedIndex & LookupTables5.GetString(393196386) & DateBox6.Text & LookupTables7.GetString(393196315) & MainForm.ChoiceBox141.Text)
                    StatusText = LookupTables.GetString(393197322)
                End If
            End If

            ' From here on, fields are checked only with IsNumericText. There is no length rule
            ' and no normalising, so separators that the digit fields would strip make these
            ' values fail.
            If City.Text <> LookupTables2.GetString(393197357) Then
                ' A value that fails is reported with its text and left in the box. It reaches
                ' ProcessRow unchanged.
                If Not IsNumericText(City.Text) Then
                    ItemsList.Items.Add(LookupTables2.GetString(393196327) & SharedIndex & LookupTables4.GetString(393196325) & City.Text & Lexicon.GetString(393196374) & MainForm.ChoiceBox026.Text)
                    StatusText = LookupTables2.GetString(393197337)
                End If
            End If

            If Street.Text <> StringTable.GetString(393197363) Then
                If Not IsNumericText(Street.Text) Then
                    ItemsList.Items.Add(StringTable.GetString(393196345) & SharedIndex & LookupTables3.GetString(393196297) & Street.Text & LookupTables6.GetString(393196749) & MainForm.ChoiceBox023.Text)
                    StatusText = StringTable.GetString(393197437)
                End If
            End If

            If Sidebar.Text <> LookupTables5.GetString(393197341) Then
                If Not IsNumericText(Sidebar.Text) Then
                    ItemsList.Items.Add(LookupTables5.GetString(393196387) & SharedIndex & StringTables.GetString(1577520054) & Sidebar.Text & LookupTables.GetString(393196306) & MainForm.ChoiceBox027.Text)
                    StatusText = LookupTables5.GetString(393197333)
                End If
            End If

            If Region.Text <> LookupTables4.GetString(393197363) Then
                If Not IsNumericText(Region.Text) Then
                    ItemsList.Items.Add(LookupTables4.GetString(393196326) & SharedIndex & LookupTables7.GetString(393196314) & Region.Text & LookupTables2.GetString(393196325) & MainForm.ChoiceBox030.Text)
                    StatusText = LookupTables4.GetString(393197418)
                End If
            End If

            If Email.Text <> LookupTables3.GetString(393197369) Then
                If Not IsNumericText(Email.Text) Then
                    ItemsList.Items.Add(LookupTables3.GetString(393196296) & SharedIndex & Lexicon.GetString(393196373) & Email.Text & StringTable.GetString(393196351) & MainForm.ChoiceBox021.Text)
                    StatusText = LookupTables3.GetString(393197334)
                End If
            End If

            If AmountBox01.Text <> StringTables.GetString(1577521140) Then
                If Not IsNumericText(AmountBox01.Text) Then
                    ' The AmountBox01 message has no MainForm caption at the end. Its StatusText
                    ' value differs from the AmountBox05 and AmountBox12 checks, which share
                    ' theirs.
                    ItemsList.Items.Add(StringTables.GetString(1577520055) & SharedIndex & LookupTables6.GetString(393196748) & AmountBox01.Text & LookupTables5.GetString(393196385))
                    StatusText = StringTable.GetString(393197437)
                End If
            End If

            If AmountBox02.Text <> LookupTables5.GetString(393197341) Then
                If Not IsNumericText(AmountBox02.Text) Then
                    ItemsList.Items.Add(LookupTables5.GetString(393196387) & SharedIndex & StringTables.GetString(1577520054) & AmountBox02.Text & LookupTables.GetString(393196305) & MainForm.ChoiceBox145.Text)
                    StatusText = LookupTables5.GetString(393197333)
                End If
            End If

            If AmountBox03.Text <> LookupTables4.GetString(393197363) Then
                If Not IsNumericText(AmountBox03.Text) Then
                    ItemsList.Items.Add(LookupTables4.GetString(393196326) & SharedIndex & LookupTables7.GetString(393196314) & AmountBox03.Text & LookupTables2.GetString(393196324) & MainForm.ChoiceBox029.Text)
                    StatusText = LookupTables4.GetString(393197418)
                End If
            End If

            If AmountBox04.Text <> LookupTables3.GetString(393197369) Then
                If Not IsNumericText(AmountBox04.Text) Then
                    ItemsList.Items.Add(LookupTables3.GetString(393196296) & SharedIndex & Lexicon.GetString(393196373) & AmountBox04.Text & StringTable.GetString(393196350) & MainForm.ChoiceBox130.Text)
                    StatusText = LookupTables3.GetString(393197334)
                End If
            End If

            If AmountBox05.Text <> StringTables.GetString(1577521140) Then
                If Not IsNumericText(AmountBox05.Text) Then
                    ItemsList.Items.Add(StringTables.GetString(1577520055) & SharedIndex & LookupTables6.GetString(393196748) & AmountBox05.Text & LookupTables5.GetString(393196384) & MainForm.ChoiceBox031.Text)
                    StatusText = StringTables.GetString(1577521144)
                End If
            End If

            If AmountBox06.Text <> LookupTables7.GetString(393197369) Then
                If Not IsNumericText(AmountBox06.Text) Then
                    ItemsList.Items.Add(LookupTables7.GetString(393196313) & SharedIndex & LookupTables.GetString(393196304) & AmountBox06.Text & LookupTables4.GetString(393196324) & MainForm.ChoiceBox131.Text)
                    StatusText = LookupTables7.GetString(393197412)
                End If
            End If

            If AmountBox07.Text <> Lexicon.GetString(393197374) Then
                If Not IsNumericText(AmountBox07.Text) Then
                    ItemsList.Items.Add(Lexicon.GetString(393196372) & SharedIndex & LookupTables2.GetString(393196315) & AmountBox07.Text & LookupTables3.GetString(393196303) & MainForm.ChoiceBox132.Text)
                    StatusText = Lexicon.GetString(393197401)
                End If
            End If

            If AmountBox08.Text <> LookupTables6.GetString(393197354) Then
                If Not IsNumericText(AmountBox08.Text) Then
                    ItemsList.Items.Add(LookupTables6.GetString(393196750) & SharedIndex & StringTable.GetString(393196349) & AmountBox08.Text & StringTables.GetString(1577520048) & MainForm.ChoiceBox133.Text)
                    StatusText = LookupTables6.GetString(393197430)
                End If
            End If

            If AmountBox09.Text <> LookupTables.GetString(393197369) Then
                If Not IsNumericText(AmountBox09.Text) Then
                    ItemsList.Items.Add(LookupTables.GetString(393196307) & SharedIndex & LookupTables5.GetString(393196391) & AmountBox09.Text & LookupTables7.GetString(393196312) & MainForm.ChoiceBox134.Text)
                    StatusText = LookupTables.GetString(393197322)
                End If
            End If

            If AmountBox10.Text <> LookupTables2.GetString(393197357) Then
                If Not IsNumericText(AmountBox10.Text) Then
                    ItemsList.Items.Add(LookupTables2.GetString(393196327) & SharedIndex & LookupTables4.GetString(393196325) & AmountBox10.Text & Lexicon.GetString(393196363) & MainForm.ChoiceBox135.Text)
                    StatusText = LookupTables2.GetString(393197337)
                End If
            End If

            If Footer.Text <> StringTable.GetString(393197363) Then
                If Not IsNumericText(Footer.Text) Then
                    ItemsList.Items.Add(StringTable.GetString(393196345) & SharedIndex & LookupTables3.GetString(393196297) & Footer.Text & LookupTables6.GetString(393196739) & MainForm.ChoiceBox137.Text)
                    StatusText = StringTable.GetString(393197437)
                End If
            End If

            If Header.Text <> LookupTables5.GetString(393197341) Then
                If Not IsNumericText(Header.Text) Then
                    ItemsList.Items.Add(LookupTables5.GetString(393196387) & SharedIndex & StringTables.GetString(1577520054) & Header.Text & LookupTables.GetString(393196311) & MainForm.ChoiceBox138.Text)
                    StatusText = LookupTables5.GetString(393197333)
                End If
            End If

            If Secondary.Text <> LookupTables4.GetString(393197363) Then
                If Not IsNumericText(Secondary.Text) Then
                    ItemsList.Items.Add(LookupTables4.GetString(393196326) & SharedIndex & LookupTables7.GetString(393196314) & Secondary.Text & LookupTables2.GetString(393196314) & MainForm.ChoiceBox139.Text)
                    StatusText = LookupTables4.GetString(393197418)
                End If
            End If

            If AmountBox11.Text <> LookupTables3.GetString(393197369) Then
                If Not IsNumericText(AmountBox11.Text) Then
                    ItemsList.Items.Add(LookupTables3.GetString(393196296) & SharedIndex & Lexicon.GetString(393196373) & AmountBox11.Text & StringTable.GetString(393196348) & MainForm.ChoiceBox140.Text)
                    StatusText = LookupTables3.GetString(393197334)
                End If
            End If

            If AmountBox12.Text <> StringTables.GetString(1577521140) Then
                If Not IsNumericText(AmountBox12.Text) Then
                    ItemsList.Items.Add(StringTables.GetString(1577520055) & SharedIndex & LookupTables6.GetString(393196748) & AmountBox12.Text & LookupTables5.GetString(393196390) & MainForm.ChoiceBox028.Text)
                    StatusText = StringTables.GetString(1577521144)
                End If
            End If

            ' Greeting is the only field with a length limit on free text. Leading and trailing
            ' spaces are trimmed before counting, so "  Good morning  " counts 12 characters.
            If Greeting.Text <> LookupTables7.GetString(393197369) Then
                ' The limit is 19 characters after trimming. Twenty or more is reported, but the
                ' text is not shortened or cleared.
                If Len(Greeting.Text.Trim()) > 19 Then
                    ItemsList.Items.Add(LookupTables5.GetString(393196387) & SharedIndex & Lexicon.GetString(393196362) & MainForm.ChoiceBox022.Text)
                    StatusText = LookupTables4.GetString(393197418)
                End If
            End If

            ' ProcessRow runs after every check for this row. It sees the cleared and replaced
            ' values, and every entry for this row was already added with the current SharedIndex.
            ProcessRow()
            ' SharedIndex is advanced only after ProcessRow, so entries added inside ProcessRow
            ' during this pass would carry the current row's number.
            SharedIndex += 1

            ' The label shows the running total of entries in ItemsList, including entries added
            ' in earlier passes. This method never clears the list, so entries left from an
            ' earlier run are counted too.
            If ItemsList.Items.Count <> 0 Then
                StatusLabel.Text = ItemsList.Items.Count & StringTable.GetString(393196339)
            Else
                StatusLabel.Text = LookupTables.GetString(393196310)
            End If

            ' DoEvents lets the form repaint and handle input between records, so the label
            ' updates during long runs. Event handlers, including ones that change these controls,
            ' can run between passes.
            Application.DoEvents()
        Next

        ' The summary checks run once after all rows and add at most one entry per flag. Each
        ' compares its flag against a lookup value that is separate from the one assigned inside
        ' the loop. Keys on both sides have to be kept in step for an entry to appear.
        If ownerFlag = LookupTables6.GetString(393197430) Then
            ItemsList.Items.Add(LookupTables7.GetString(393196319))
        End If
        ' tagFlag is tested twice, here and after amount5Flag, against different lookup values.
        ' Both tests only make HintLabel visible and add no entry to the list.
        If tagFlag = LookupTables.GetString(393197322) Then
            HintLabel.Visible = True
        End If
        If messageFlag = LookupTables2.GetString(393197337) Then
            ItemsList.Items.Add(LookupTables6.GetString(393196738))
        End If
        If greetingFlag = StringTable.GetString(393197437) Then
            ItemsList.Items.Add(LookupTables.GetString(393196309))
        End If
        If streetFlag = LookupTables5.GetString(393197333) Then
            ItemsList.Items.Add(LookupTables2.GetString(393196313))
        End If
        If regionFlag = LookupTables4.GetString(393197418) Then
            ItemsList.Items.Add(StringTable.GetString(393196338))
        End If
        If sidebarFlag = LookupTables3.GetString(393197334) Then
            ItemsList.Items.Add(LookupTables5.GetString(393196389))
        End If
        ' amount12Flag is checked out of field order, between sidebarFlag and filter1Flag. Summary
        ' entries appear in this order, not the order in which the fields are checked in the loop.
        If amount12Flag = StringTables.GetString(1577521144) Then
            ItemsList.Items.Add(LookupTables4.GetString(393196315))
        End If
        If filter1Flag = LookupTables7.GetString(393197412) Then
            ItemsList.Items.Add(LookupTables3.GetString(393196302))
        End If
        If filter2Flag = Lexicon.GetString(393197401) Then
            ItemsList.Items.Add(StringTables.GetString(1577520049))
        End If
        If date1Flag = LookupTables6.GetString(393197430) Then
            ItemsList.Items.Add(LookupTables7.GetString(393196318))
        End If
        If inputFlag = LookupTables.GetString(393197322) Then
            ItemsList.Items.Add(Lexicon.GetString(393196361))
        End If
        If amount1Flag = LookupTables2.GetString(393197337) Then
            ItemsList.Items.Add(LookupTables6.GetString(393196737))
        End If
        If date2Flag = StringTable.GetString(393197437) Then
            ItemsList.Items.Add(LookupTables.GetString(393196308))
        End If
        If date5Flag = LookupTables5.GetString(393197333) Then
            ItemsList.Items.Add(LookupTables2.GetString(393196312))
        End If
        If filter3Flag = LookupTables4.GetString(393197418) Then
            ItemsList.Items.Add(StringTable.GetString(393196337))
        End If
        If filter4Flag = LookupTables3.GetString(393197334) Then
            ItemsList.Items.Add(LookupTables5.GetString(393196388))
        End If
        If filter5Flag = StringTables.GetString(1577521144) Then
            ItemsList.Items.Add(LookupTables4.GetString(393196314))
        End If
        If filter6Flag = LookupTables7.GetString(393197412) Then
            ItemsList.Items.Add(LookupTables3.GetString(393196301))
        End If
        If gatewayFlag = Lexicon.GetString(393197401) Then
            ItemsList.Items.Add(StringTables.GetString(1577520050))
        End If
        If zipFlag = LookupTables6.GetString(393197430) Then
            ItemsList.Items.Add(LookupTables7.GetString(393196317))
        End If
        If countryFlag = LookupTables.GetString(393197322) Then
            ItemsList.Items.Add(Lexicon.GetString(393196360))
        End If
        If amount5Flag = LookupTables2.GetString(393197337) Then
            ItemsList.Items.Add(LookupTables6.GetString(393196736))
        End If
        ' Second tagFlag test. Even if both tests match, the only effect is HintLabel being
        ' visible.
        If tagFlag = StringTable.GetString(393197437) Then
            HintLabel.Visible = True
        End If

        ' StatusText here is whatever the last failing check in the loop left. If no check failed
        ' in this run, it still holds whatever it held before the method started, because this
        ' method never resets it.
        If StatusText = StringTables.GetString(1577521144) Then
            ' The submit button is hidden before the modal dialog is shown. When the dialog
            ' closes, the button stays hidden; this method does not show it again.
            SubmitButton.Visible = False
            StatusMessageLabel.Text = LookupTables2.GetString(393197357)
            StatusMessageLabel.Visible = False
            ' ShowDialog blocks until MessageForm is closed. ShowInTaskbar is turned off
            ' beforehand so the dialog does not get its own taskbar entry while it is open.
            Dim dialog As New MessageForm
            dialog.ShowInTaskbar = False
            dialog.ShowDialog()
        End If

        ' TitleLabel is made visible on every exit path, after the dialog if one was shown.
        TitleLabel.Visible = True
    End Sub

End Class
End Namespace
