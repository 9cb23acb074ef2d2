Imports MySql.Data.MySqlClient
Imports App.Text
Imports Dialer
#Region " add new colleciton"
Namespace Payments
Partial Friend NotInheritable Class ReservationForm

#Region " Sub"
    Public Shared SelectedDatePicker As System.Windows.Forms.DateTimePicker
    Public Shared SelectedText As String

    Private Sub Add_New_Collection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'This for datagrid1
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim ts1 As New DataGridTableStyle


        ts1.AlternatingBackColor = Color.GhostWhite
        ts1.SelectionBackColor = Color.LightSteelBlue


        Dim cs1 As New DataGridTextBoxColumn
        cs1.MappingName = "Fullname"
        cs1.HeaderText = "Patient Name"

        cs1.Width = 200
        cs1.NullText = ""
        cs1.Alignment = HorizontalAlignment.Left
        cs1.ReadOnly = True


        ts1.GridColumnStyles.Add(cs1)

        ResultsGrid.TableStyles.Add(ts1)

        Dim cs2 As New DataGridTextBoxColumn
        cs2.MappingName = "Colleciton_Name"
        cs2.HeaderText = "Collection Name"

        cs2.Width = 250
        cs2.NullText = "Patientid"
        cs2.Alignment = HorizontalAlignment.Left
        cs2.ReadOnly = True


        ts1.GridColumnStyles.Add(cs2)
        '==============================================================================================================================================

        Dim sql As String
        sql = "select Patient_Personal_Information.Fullname,Collection_Information.Colleciton_Name from Patient_Personal_Information INNER JOIN Collection_Information ON Patient_Personal_Information.Patientid=Collection_Information.Patientid"


        conn.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id= " & _
        LoginForm.SavedUsernameBox.Text & ";password=" & LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)
        Try
            conn.Open()


            Try
                cmd.Connection = conn
                cmd.CommandText = sql
                da.SelectCommand = cmd
                da.Fill(dt)

            Catch myerror1 As MySqlException
                MsgBox("somekind of error when filling dataset." & vbNewLine & myerror1.Message)

            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server." & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ResultsGrid.DataSource = dt
        If dt.Columns.Count = 0 Then Exit Sub
        NoteLabel.DataBindings.Add(New Binding("Text", dt, "Colleciton_Name"))
        TypeTextBox.DataBindings.Add(New Binding("Text", dt, "Fullname"))

    End Sub


#Region " if cancel ka"
    Private Sub canceled()

        Dim mysqlconn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim SDA As New MySqlDataAdapter
        Dim timenow As String = Date.Now.ToShortTimeString
        Dim datetoday As String = Date.Now.ToShortDateString
        Dim mysttr1 As String = "Canceled"

        mysqlconn.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id= " & _
        LoginForm.SavedUsernameBox.Text & ";password=" & LoginForm.SavedPasswordBox.Text & StringDecoder2.GetString(41961806)

        command.Connection = mysqlconn

        Dim myErrors As String
        myErrors = LookupTables2.Decode(41962320) & NoteLabel.Text & LookupTables.Decode(41962366) & DatePicker.Text & StringTable.Decode(41962248)

        Try

            mysqlconn.Open()

            'ERRORLOGS
            command.CommandText = "Insert into ALLHISTORY(ErrorID,PatientID,DateOfChange,AdjustedTime,TypeOfHistory,Type)values(@ErrorId,@PatientID,@DateOfChange,@AdjustedTimeHistory,@TypeOfHistory,@Type)"
            command.Prepare()

            command.Parameters.Add("@ErrorId", MainForm.StatusText.ToString)
            command.Parameters.Add("@PatientID", LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add("@AdjustedTimeHistory", System.DateTime.Now.ToShortTimeString)

            command.Parameters.Add("@DateOfChange", datetoday & mysttr1 & timenow)

            command.Parameters.Add("@TypeOfHistory", datetoday.ToString)
            command.Parameters.Add("@Type", myErrors)


            command.ExecuteNonQuery()
        Catch mysqlerror1 As MySqlException
            MsgBox("HISTORY EDITED COLLECTIONS :" & mysqlerror1.Message)
        Finally
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If
        End Try
    End Sub
#End Region

    Private Sub ReloadLetters()

        Dim timenow As String = Date.Now.ToShortTimeString
        Dim datetoday As String = Date.Now.ToShortDateString
        Dim mysttr1 As String = StringDecoder3.DecodeString(41961738)
        Dim mysqlconn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim SDA As New MySqlDataAdapter
        LetterForm.LetterTable.Clear()
        Dim val As String
        val = MainForm.StatusText

        mysqlconn.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id= " & _
        LoginForm.SavedUsernameBox.Text & ";password=" & LoginForm.SavedPasswordBox.Text & StringDecryptor2.GetString(41961795)

        Dim sqlend As String = LookupTables3.DecodeString(41961951)
        Dim sql As String = StringTable.Decode(41962353)
        sql = sql & MySqlHelper.EscapeString(MainForm.StatusText.ToString) & sqlend

        mysqlconn.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id= " & _
        LoginForm.SavedUsernameBox.Text & ";password=" & LoginForm.SavedPasswordBox.Text & StringDecryptor.DecryptString(41961801)

        Try

            mysqlconn.Open()

            Try


                command.Connection = mysqlconn
                command.CommandText = sql
                SDA.SelectCommand = command
                SDA.Fill(LetterForm.LetterTable)

            Catch myerror1 As MySqlException
                MsgBox("somekind of error when filling dataset." & vbNewLine & myerror1.Message)

            End Try


        Catch myerror As MySqlException

            MessageBox.Show("Error connecting to the server." & myerror.Message)

        Finally

            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If


        End Try
    End Sub

#End Region

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateFilterCheckBox.CheckedChanged
        If DateFilterCheckBox.Checked = True Then


            FilterDatePicker.Enabled = True
        Else
            FilterDatePicker.Enabled = False


        End If
    End Sub

    Private Sub ImageButton2_Click_1() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles OkButton.Click

        If TypeTextBox.Text = "Patient" Then

            SelectedDatePicker = DatePicker
            SelectedText = NoteLabel.Text


            Me.Hide()
            Dim frm As New PaymentForm
            frm.ShowInTaskbar = False
            frm.ShowDialog()


        ElseIf TypeTextBox.Text = "Third Party" Then


            SelectedDatePicker = DatePicker
            SelectedText = NoteLabel.Text


            Me.Hide()
            Dim frm As New SettlementForm

            frm.ShowInTaskbar = False
            frm.ShowDialog()

        Else
            Dim mysqlconn As New MySqlConnection
            Dim command As New MySqlCommand
            Dim SDA As New MySqlDataAdapter
            Dim codeinfo As String = StringDecryptor.DecryptString(41961980) & MainForm.CodeBox.Text & StringTable.Decode(41961981)
            Dim timenow As String = Date.Now.ToShortTimeString
            Dim datetoday As String = Date.Now.ToShortDateString
            Dim typeofchange As String = LookupTables4.Decode(41961803)
            Dim yearText As String = CStr(DatePicker.Value.Year)
            Dim monthText As String = CStr(DatePicker.Value.Month)
            Dim dayText As String = CStr(DatePicker.Value.Day)
            Dim separator As String = LookupTables2.Decode(41961833)
            Dim date1 As String = yearText & separator & monthText & separator & dayText
            Dim status As String = LookupTables.Decode(41962367)
            Dim servicecodes As String = MainForm.SharedTextBox48.Text & StringDecoder2.GetString(41962242) & MainForm.SharedTextBox49.Text & LookupTables2.Decode(41962346) & MainForm.SharedTextBox50.Text & StringDecryptor.DecryptString(41961559) & LookupTables4.Decode(41961736) & MainForm.SharedTextBox51.Text & StringDecoder3.DecodeString(41961753) & MainForm.SharedTextBox52.Text

            Dim reactivation As String
            If DateFilterCheckBox.Checked Then
                reactivation = FilterDatePicker.Text
            Else
                reactivation = StringDecoder.GetString(41961796)
            End If

            mysqlconn.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";user id= " & _
            LoginForm.SavedUsernameBox.Text & ";password=" & LoginForm.SavedPasswordBox.Text & LookupTables4.Decode(41961792)

            Dim enabledvalue As String = StringDecoder2.GetString(41962272)

            command.Connection = mysqlconn

            Dim NullValueCollection As String
            NullValueCollection = System.DBNull.Value.ToString

            Try

                mysqlconn.Open()

                command.CommandText = LookupTables2.Decode(41962335)
                command.Prepare()

                command.Parameters.Add(LookupTables4.Decode(41961860), MainForm.StatusText.ToString)
                command.Parameters.Add(StringDecoder.GetString(41961806), MainForm.CodeBox.Text)
                command.Parameters.Add(StringDecryptor2.GetString(41962333), MainForm.RegionBox.Text)
                command.Parameters.Add(StringDecryptor.DecryptString(41962260), MainForm.CountryBox.Text)
                command.Parameters.Add(LookupTables2.Decode(41962328), MainForm.CityBox.Text)
                command.Parameters.Add(StringDecoder2.GetString(41962262), MainForm.QuantityBox.Text)
                command.Parameters.Add(LookupTables.Decode(41961764), MainForm.SharedTextBox47.Text)
                command.Parameters.Add(LookupTables3.DecodeString(41961790), MainForm.SharedTextBox48.Text)
                command.Parameters.Add(StringTable.Decode(41962355), MainForm.SharedTextBox49.Text)
                command.Parameters.Add(StringDecoder3.DecodeString(41962278), MainForm.SharedTextBox50.Text)
                command.Parameters.Add(LookupTables4.Decode(41962331), MainForm.SharedTextBox51.Text)
                command.Parameters.Add(StringDecoder.GetString(41962267), MainForm.SharedTextBox52.Text)
                command.Parameters.Add(StringDecryptor2.GetString(41962334), MainForm.SharedTextBox26.Text)
                command.Parameters.Add(StringDecryptor.DecryptString(41962261), MainForm.SharedTextBox28.Text)
                command.Parameters.Add(LookupTables2.Decode(41962329), MainForm.AddressBox2.Text)
                command.Parameters.Add(StringDecoder2.GetString(41962263), MainForm.SharedTextBox29.Text)
                command.Parameters.Add(LookupTables.Decode(41962339), MainForm.SharedTextBox30.Text)
                command.Parameters.Add(LookupTables3.DecodeString(41962264), MainForm.SharedTextBox31.Text)
                command.Parameters.Add(StringTable.Decode(41961744), MainForm.SharedTextBox32.Text)
                command.Parameters.Add(StringDecoder3.DecodeString(41962279), MainForm.SharedTextBox33.Text)
                command.Parameters.Add(LookupTables4.Decode(41962340), MainForm.SharedTextBox34.Text)
                command.Parameters.Add(StringDecoder.GetString(41962276), MainForm.SharedTextBox35.Text)
                command.Parameters.Add(StringDecryptor2.GetString(41962335), MainForm.SharedTextBox36.Text)
                command.Parameters.Add(StringDecryptor.DecryptString(41962262), date1)
                command.Parameters.Add(LookupTables4.Decode(41962341), DatePicker.Text)
                command.Parameters.Add(LookupTables2.Decode(41961961), NoteLabel.Text)
                command.Parameters.Add(StringTable.Decode(41962249), MainForm.SharedTextBox37.Text)
                command.Parameters.Add(StringDecoder3.DecodeString(41962294), status)
                command.Parameters.Add(LookupTables.Decode(41962360), monthText)
                command.Parameters.Add(StringDecryptor.DecryptString(41962272), dayText)
                command.Parameters.Add(LookupTables4.Decode(41962352), yearText)
                command.Parameters.Add(LookupTables3.DecodeString(41962291), servicecodes)
                command.Parameters.Add(LookupTables2.Decode(41962347), NullValueCollection)
                command.Parameters.Add(StringDecoder.GetString(41962291), NullValueCollection)
                command.Parameters.Add(StringTable.Decode(41962250), NullValueCollection)
                command.Parameters.Add(StringDecoder2.GetString(41962273), NullValueCollection)
                command.Parameters.Add(StringDecryptor2.GetString(41962351), NullValueCollection)
                command.Parameters.Add(StringDecoder3.DecodeString(41962295), codeinfo)
                command.Parameters.Add(LookupTables.Decode(41962331), enabledvalue)
                command.Parameters.Add(StringDecryptor.DecryptString(41962273), NullValueCollection)
                command.Parameters.Add(LookupTables4.Decode(41962353), NullValueCollection)
                command.Parameters.Add(LookupTables3.DecodeString(41962300), NullValueCollection)
                command.Parameters.Add(LookupTables2.Decode(41962356), NullValueCollection)
                command.Parameters.Add(StringDecoder.GetString(41962300), NullValueCollection)
                command.Parameters.Add(StringTable.Decode(41962251), NullValueCollection)
                command.Parameters.Add(StringDecoder2.GetString(41962269), NullValueCollection)
                command.Parameters.Add(StringDecryptor2.GetString(41962341), NullValueCollection)
                command.Parameters.Add(StringDecoder3.DecodeString(41962284), NullValueCollection)
                command.Parameters.Add(LookupTables.Decode(41962350), reactivation)

                command.ExecuteNonQuery()
            Catch mysqlerror3 As MySqlException
                MsgBox(LookupTables4.Decode(41961843) & mysqlerror3.Message)
            Finally
                If mysqlconn.State <> ConnectionState.Closed Then
                    mysqlconn.Close()
                End If
            End Try

            ReloadLetters()
            canceled()

            Me.Hide()

        End If
    End Sub

End Class
End Namespace
#End Region
