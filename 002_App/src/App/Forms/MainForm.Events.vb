Imports MySql.Data.MySqlClient
Imports App.Text
Imports Dialer
Imports Dialogs

Namespace App.Forms
Partial Friend NotInheritable Class MainForm
    Inherits Form

#Region "BUTTON EVENTS"
    Private Sub ConfirmClick(ByVal sender As System.Object, ByVal e As EventArgs) Handles BrowseButton2.Click

        If HeaderBox.Text = StringDecryptor2.GetString(41961506) Then
            MessageBox.Show(StringDecryptor.DecryptString(41961490), StringTable.Decode(41961927), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf HeaderBox.Text = LookupTables.Decode(41961914) Then
            MessageBox.Show(LookupTables3.DecodeString(41961665), StringDecryptor2.GetString(41961923), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf ClearBox.Text = LookupTables4.Decode(41961548) Then
            If MessageBox.Show(StringDecoder.GetString(41961504), LookupTables.Decode(41961508), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                SaveAuditEntry()
                InsertRecord()
                UpdateStocks()
            End If
        Else
            MessageBox.Show(StringDecoder.GetString(41961511), LookupTables.Decode(41961921), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
    End Sub
    Private Sub InsertRecord()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adapt As New MySqlDataAdapter
        conn.ConnectionString = StringDecoder3.DecodeString(41961792) & _
                                           Dialer.LoginForm.SavedServerBox.Text & _
                                           LookupTables2.Decode(41961793) & _
                                           Dialer.LoginForm.SavedUsernameBox.Text & _
                                           LookupTables2.Decode(41961794) & _
                                            Dialer.LoginForm.SavedPasswordBox.Text & _
                                            LookupTables2.Decode(41961795)

        comm.Connection = conn

        comm.CommandText = StringDecryptor.DecryptString(41961491)
        comm.Parameters.Add(StringDecoder.GetString(41961752), ApplyBox.Text)
        Try
            conn.Open()
            comm.ExecuteNonQuery()


        Catch ex As MySqlException

            MsgBox(LookupTables3.DecodeString(41961807) & ex.Message)

        Finally

            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If



        End Try
    End Sub
    Private Sub ShowDetailsDialog(ByVal sender As System.Object, ByVal e As EventArgs) Handles EditButton.Click
        If ClearBox.Text = StringTable.Decode(41961906) Then
            PrintPreviewForm.CurrentReportName = StringDecoder3.DecodeString(41961914)
            Dim frm As New PrintPreviewForm
            frm.ShowInTaskbar = False
            frm.ShowDialog()
        Else
            MessageBox.Show(StringDecoder3.DecodeString(41961505), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
    End Sub
    Private Sub UpdateConvertedText(ByVal sender As System.Object, ByVal e As EventArgs) Handles TextBox6.TextChanged
        Select Case TextBox6.Text
            Case StringDecoder.GetString(41961796)
            Case Else
                StatusLabel.Text = AmountToWords(TextBox6.Text)
        End Select
    End Sub
    Private Sub ShowHistoryDialog() Handles ResetButton.Click
        Dim frm As New LoanCalculatorForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub
    ' Points the shared boxes RecordForm reads at this form's nineteen record boxes, in their order.
    Private Sub ShowRecordDialog() Handles RecordButton.Click
        SharedTextBox1 = DescriptionBox
        SharedTextBox2 = PathBox
        SharedTextBox3 = TitleBox
        SharedTextBox4 = NotesBox2
        SharedTextBox5 = SearchBox
        SharedTextBox6 = ResultBox
        SharedTextBox7 = ImportBox
        SharedTextBox8 = ExportBox
        SharedTextBox9 = BackupBox
        SharedTextBox10 = LogBox
        SharedTextBox11 = SaveBox
        SharedTextBox12 = LoadBox
        SharedTextBox13 = ModeBox
        SharedTextBox14 = FilterBox
        SharedTextBox15 = ShowBox
        SharedTextBox16 = ApplyBox
        SharedTextBox17 = CancelBox
        SharedTextBox18 = ClearBox
        SharedTextBox19 = PreviewBox
        Dim frm As New RecordForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub
#End Region

#Region "TEXT EVENTS"
    Private Sub RunWhileValidLength(ByVal sender As System.Object, ByVal e As EventArgs) Handles TextBox3.TextChanged
        If Len(TextBox3.Text) = 9 Then
            CheckRecordExists()
        End If

    End Sub
    Private Sub CheckRecordExists()

        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adapt As New MySqlDataAdapter
        Dim count As Integer
        Dim sqlCommand As String = StringDecoder.GetString(41961829)
        Dim sqlItem As String = StringDecoder3.DecodeString(41961506)
        sqlItem &= TextBox3.Text.Replace("\", "\\").Replace("'", "''") & sqlCommand

        conn.ConnectionString = LookupTables.Decode(41961733) & _
                                           Dialer.LoginForm.SavedServerBox.Text & _
                                           StringDecoder.GetString(41961854) & _
                                           Dialer.LoginForm.SavedUsernameBox.Text & _
                                           StringDecoder.GetString(41961855) & _
                                            Dialer.LoginForm.SavedPasswordBox.Text & _
                                            StringDecoder.GetString(41961848)
        Try
            conn.Open()

            Try
                comm.Connection = conn
                comm.CommandText = sqlItem
                adapt.SelectCommand = comm
                count = CInt(comm.ExecuteScalar)


            Catch ex As MySqlException

                MsgBox(StringDecryptor.DecryptString(41961802) & ex.Message)

            End Try
        Catch exMain As MySqlException
            MessageBox.Show(StringDecryptor2.GetString(41961814) & exMain.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try

        If count > 0 Then
            VersionLabel.BackColor = Color.Green
            VersionLabel.ForeColor = Color.White
            VersionLabel.Text = LookupTables.Decode(41961509)
            LoadResults()
        Else
            VersionLabel.BackColor = Color.Red
            VersionLabel.ForeColor = Color.Black
            VersionLabel.Text = StringDecoder.GetString(41961505)
            If ValidateCheckDigit(TextBox3.Text) Then
                MessageBox.Show(LookupTables3.DecodeString(41961666))
            Else
                MessageBox.Show(StringDecoder2.GetString(41961496))
            End If

        End If
    End Sub
    Private Sub LoadResults()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adapt As New MySqlDataAdapter
        BankRecords.Clear()
        Dim sqlCommand As String = LookupTables2.Decode(41961746)
        Dim sqlItem As String = StringDecryptor2.GetString(41961507)
        sqlItem &= TextBox3.Text.Replace("\", "\\").Replace("'", "''") & sqlCommand

        conn.ConnectionString = StringDecoder3.DecodeString(41961792) & _
                                           Dialer.LoginForm.SavedServerBox.Text & _
                                           LookupTables2.Decode(41961793) & _
                                           Dialer.LoginForm.SavedUsernameBox.Text & _
                                           LookupTables2.Decode(41961794) & _
                                            Dialer.LoginForm.SavedPasswordBox.Text & _
                                            LookupTables2.Decode(41961795)

        Try
            conn.Open()

            Try
                comm.Connection = conn
                comm.CommandText = sqlItem
                adapt.SelectCommand = comm
                adapt.Fill(BankRecords)

            Catch ex As MySqlException

                MsgBox(StringDecryptor.DecryptString(41961802) & ex.Message)

            End Try
        Catch exMain As MySqlException

            MessageBox.Show(StringDecryptor2.GetString(41961814) & exMain.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try


        UserBox.Text = FooterBox.Text
        NotesBox.Text = InfoBox.Text
        CodeBox.Text = InfoLabelBox.Text
    End Sub
    Public Function ValidateCheckDigit(ByVal value As String) As Boolean
        Dim lngSum As Long
        lngSum = 3 * Val(Mid(value, 1, 1)) + _
                 7 * Val(Mid(value, 2, 1)) + _
                     1 * Val(Mid(value, 3, 1)) + _
                 3 * Val(Mid(value, 4, 1)) + _
                 7 * Val(Mid(value, 5, 1)) + _
                     1 * Val(Mid(value, 6, 1)) + _
                 3 * Val(Mid(value, 7, 1)) + _
                 7 * Val(Mid(value, 8, 1)) + _
                     1 * Val(Mid(value, 9, 1))
        ValidateCheckDigit = (lngSum Mod 10) = 0
    End Function

#End Region

#Region "COMBOBOX EVENTS"
    Private Sub ValidateCodeField(ByVal sender As System.Object, ByVal e As EventArgs) Handles BrowseButton.Click
        If TextBox3.Text.Trim = LookupTables2.Decode(41961798) Then
            MessageBox.Show(StringDecoder2.GetString(41961497))
        ElseIf ValidateCheckDigit(TextBox3.Text) = False Then
            MessageBox.Show(StringDecoder2.GetString(41961496))
        Else
            MessageBox.Show(LookupTables3.DecodeString(41961667))
        End If

    End Sub
#End Region

    Private Sub SaveTimestampedLog()

        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adapt As New MySqlDataAdapter
        Dim time As String = Date.Now.ToShortTimeString
        Dim mydate As String = Date.Now.ToShortDateString
        Dim vbSlash As String = StringDecryptor.DecryptString(41961793)
        Dim amountfixer As Double = CDbl(TextBox6.Text)
        Dim amountfixer2 As String = Format(amountfixer, StringDecoder3.DecodeString(41961799))
        conn.ConnectionString = StringTable.Decode(41961814) & _
                                           Dialer.LoginForm.SavedServerBox.Text & _
                                           StringDecryptor.DecryptString(41961807) & _
                                           Dialer.LoginForm.SavedUsernameBox.Text & _
                                           StringDecryptor.DecryptString(41961800) & _
                                            Dialer.LoginForm.SavedPasswordBox.Text & _
                                            StringDecryptor.DecryptString(41961801)

        comm.Connection = conn

        Dim narration As String = StringDecryptor2.GetString(41961516) & TextBox2.Text & LookupTables2.Decode(41961500) & amountfixer2 & StringDecoder3.DecodeString(41961507) & DateTimePicker1.Text


        Try
            conn.Open()
            comm.CommandText = LookupTables4.Decode(41961806)
            comm.Prepare()
            comm.Parameters.Add(LookupTables.Decode(41961794), Dialer.MainForm.StatusText.ToString)
            comm.Parameters.Add(LookupTables3.DecodeString(41961896), Dialer.LoginForm.SavedUsernameBox.Text)
            comm.Parameters.Add(StringTable.Decode(41961869), Date.Now.ToShortTimeString)
            comm.Parameters.Add(StringTable.Decode(41961870), mydate & vbSlash & time)
            comm.Parameters.Add(StringDecryptor2.GetString(41961878), mydate.ToString)
            comm.Parameters.Add(LookupTables2.Decode(41961977), narration)

            comm.ExecuteNonQuery()


        Catch ex As MySqlException

            MsgBox(StringTable.Decode(41961731) & ex.Message)

        Finally

            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If



        End Try
    End Sub

    ''' <summary>
    ''' The stocks update ConfirmClick calls is written nowhere in the project, and nothing tells
    ''' what it updates: it does nothing.
    ''' </summary>
    Private Sub UpdateStocks()
    End Sub

    Private Sub SaveAuditEntry()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adapt As New MySqlDataAdapter
        Dim time As String = Date.Now.ToShortTimeString
        Dim mydate As String = Date.Now.ToShortDateString
        Dim vbSlash As String = LookupTables.Decode(41961742)
        conn.ConnectionString = LookupTables4.Decode(41961793) & _
                                           Dialer.LoginForm.SavedServerBox.Text & _
                                           StringDecoder2.GetString(41961804) & _
                                           Dialer.LoginForm.SavedUsernameBox.Text & _
                                           StringDecoder2.GetString(41961805) & _
                                            Dialer.LoginForm.SavedPasswordBox.Text & _
                                            StringDecoder2.GetString(41961806)

        comm.Connection = conn

        Dim narration As String = StringDecoder.GetString(41961506) & PathBox.Text


        Try
            conn.Open()
            comm.CommandText = StringDecoder.GetString(41961750)
            comm.Prepare()
            comm.Parameters.Add(LookupTables3.DecodeString(41961771), Dialer.MainForm.StatusText.ToString)
            comm.Parameters.Add(StringTable.Decode(41961750), Dialer.LoginForm.SavedUsernameBox.Text)
            comm.Parameters.Add(StringDecoder3.DecodeString(41961744), Date.Now.ToShortTimeString)
            comm.Parameters.Add(StringDecoder3.DecodeString(41961745), mydate & vbSlash & time)
            comm.Parameters.Add(StringDecryptor.DecryptString(41961743), mydate.ToString)
            comm.Parameters.Add(StringDecoder2.GetString(41961738), narration)

            comm.ExecuteNonQuery()


        Catch ex As MySqlException

            MsgBox(StringDecoder3.DecodeString(41961732) & ex.Message)

        Finally

            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If



        End Try
    End Sub
    Private Sub ValidateFormFields(ByVal sender As System.Object, ByVal e As EventArgs) Handles SubmitButton.Click
        If TextBox2.Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961501), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox2.Focus()
            Exit Sub
        ElseIf TextBox1.Text.Trim = StringTable.Decode(41961797) Then
            MessageBox.Show(StringDecoder3.DecodeString(41961516), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Focus()
            Exit Sub
        ElseIf TextBox3.Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961502), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox3.Focus()
            Exit Sub
        ElseIf TextBox6.Text.Trim = StringTable.Decode(41961797) Then
            MessageBox.Show(StringDecoder3.DecodeString(41961479), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox6.Focus()
            Exit Sub
        ElseIf NameBox2.Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961503), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            NameBox2.Focus()
            Exit Sub
        ElseIf EmailBox.Text.Trim = StringTable.Decode(41961797) Then
            MessageBox.Show(StringDecoder3.DecodeString(41961517), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            EmailBox.Focus()
            Exit Sub
        ElseIf PhoneBox.Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961496), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            PhoneBox.Focus()
            Exit Sub
        ElseIf AddressBox.Text.Trim = StringTable.Decode(41961797) Then
            MessageBox.Show(StringDecoder3.DecodeString(41961518), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            AddressBox.Focus()
            Exit Sub
        ElseIf CommentBox.Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961497), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            CommentBox.Focus()
            Exit Sub
        ElseIf UserBox.Text.Trim = StringTable.Decode(41961797) Then
            MessageBox.Show(StringDecoder3.DecodeString(41961519), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            UserBox.Focus()
            Exit Sub
        ElseIf CodeBox.Text.Trim = StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(LookupTables2.Decode(41961498), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            CodeBox.Focus()
            Exit Sub
        ElseIf OptionNo.Checked = True And TotalBox.Text.Trim = StringDecoder.GetString(41961796) Then
            MessageBox.Show(StringDecoder.GetString(41961595), LookupTables.Decode(41961921), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TotalBox.Focus()
            Exit Sub
        Else
            Global.Dialogs.MainForm.DatePicker = DateTimePicker1
            Global.Dialogs.MainForm.NoteBox = TextBox6
            Global.Dialogs.MainForm.CommentBox = ScanBox
            Dim frmz As New PaymentScheduleForm
            frmz.ShowInTaskbar = False
            frmz.ShowDialog()


        End If
    End Sub
    Private Sub EnsureNumericInput(ByVal sender As System.Object, ByVal e As EventArgs) Handles TextBox2.TextChanged
        If TextBox2.Text <> "" AndAlso Not IsNumeric(TextBox2.Text) Then
            MessageBox.Show(StringDecoder.GetString(41961971), LookupTables.Decode(41961921), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox2.Clear()
            TextBox2.Focus()
            Exit Sub
        End If
    End Sub
End Class
End Namespace
