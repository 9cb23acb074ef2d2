Imports MySql.Data.MySqlClient
Imports App.Text
Imports Dialer

Namespace AboutBox
Friend NotInheritable Class ClockInForm

    Private Sub No_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub PaymentRecordScrn_Load(
                ByVal sender As System.Object,
                ByVal e As System.EventArgs
                ) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Two paths lead from here. With the checkbox ticked, InsertTodaysDate does the whole job and
    ''' this method exits at once. Otherwise the picker's text is written as the record date, a
    ''' notification row is added and the notification table is reloaded. A MySqlException on the
    ''' update shows a message and returns early, so no notification is logged and the form stays
    ''' open.
    ''' </summary>
    Private Sub Yes_Click() Handles SaveButton.Click

        ' The colon puts both statements on the single-line If, so Exit Sub runs only when the box
        ' is checked.
        If UseNowCheckBox.Checked = True Then Me.InsertTodaysDate() : Exit Sub


        Dim cnAddToRecord As New MySqlConnection
        Dim cmAddToRecord As New MySqlCommand
        Dim daAddToRecord As New MySqlDataAdapter


        ' The server, user and password come from LoginForm's saved fields. The password is
        ' wrapped in double quotes with inner quotes doubled, so ab"c becomes "ab""c" and a ';' or
        ' '"' in it stays part of one value.
        cnAddToRecord.ConnectionString =
            "server=" & LoginForm.SavedServerBox.Text &
            ";uid=" & LoginForm.SavedUsernameBox.Text &
            ";pwd=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" &
            ";database=quadevan;convertzerodatetime=true"

        cmAddToRecord.Connection = cnAddToRecord
        cmAddToRecord.CommandText = "update maxrecord set recorddate = @recorddate where recordid = @recordid"
        ' MainForm.StatusText is the record key here and in every insert and reload below, so all
        ' rows written in one save share that key.
        cmAddToRecord.Parameters.Add("@recordid", MainForm.StatusText.ToString())
        ' DatePicker.Text goes in as a string, so what is stored depends on the picker's display
        ' format and on how the server converts it.
        cmAddToRecord.Parameters.Add("@recorddate", DatePicker.Text)


        Try
            cnAddToRecord.Open()
            cmAddToRecord.ExecuteNonQuery()

        Catch eThrown As MySqlException
            MsgBox("Error " & eThrown.Message)
            Exit Sub
        Finally
            ' This runs on success and on error, including the Exit Sub in the Catch, so the
            ' connection is closed on every path.
            If cnAddToRecord.State <> ConnectionState.Closed Then
                cnAddToRecord.Close()
            End If
        End Try

        ' These run only after the update succeeded. InsertRecord2 comes first so that
        ' LoadNotifications can read back the row it just wrote.
        InsertRecord2()
        LoadNotifications()

        Me.Hide()

    End Sub

    ''' <summary>
    ''' Follows the same steps as the save path, but uses the fixed value in TodaysDate instead of
    ''' the picker's text. It logs through InsertRecord into paymtrq rather than through
    ''' InsertRecord2.
    ''' </summary>
    Private Sub InsertTodaysDate()
        Dim cnAddToRecord As New MySqlConnection
        Dim cmAddToRecord As New MySqlCommand
        Dim daAddToRecord As New MySqlDataAdapter
        Dim TodaysDate As String = LookupTables2.Decode(41961798)

        ' The connection string is built from decoded segments placed around the saved server,
        ' user and password.
        cnAddToRecord.ConnectionString =
            StringDecoder2.GetString(41961794) & LoginForm.SavedServerBox.Text &
            LookupTables4.Decode(41961798) & LoginForm.SavedUsernameBox.Text &
            LookupTables4.Decode(41961799) & LoginForm.SavedPasswordBox.Text &
            LookupTables4.Decode(41961792)

        cmAddToRecord.Connection = cnAddToRecord
        cmAddToRecord.CommandText = StringDecoder3.DecodeString(41961804)
        cmAddToRecord.Parameters.Add(LookupTables3.DecodeString(41961806), MainForm.StatusText.ToString())
        cmAddToRecord.Parameters.Add(StringTable.Decode(41961812), TodaysDate)

        Try
            cnAddToRecord.Open()
            cmAddToRecord.ExecuteNonQuery()

        Catch eThrown As MySqlException
            MsgBox(LookupTables3.DecodeString(41961807) & eThrown.Message)
            Exit Sub
        Finally
            If cnAddToRecord.State <> ConnectionState.Closed Then
                cnAddToRecord.Close()
            End If
        End Try

        ' As on the save path, the log insert and the reload are reached only when the update did
        ' not throw.
        Me.InsertRecord()
        LoadNotifications()

        Me.Hide()

    End Sub


    ''' <summary>
    ''' Inserts a paymtrq row for the current record and logged-in user, with an empty paymt.
    ''' rdatetime is the short date, then "Pending", then the short time, with no separators: date D
    ''' and time T give "DPendingT". Both parts follow the machine's culture. Errors show a message,
    ''' but the caller carries on and still reloads and hides.
    ''' </summary>
    Private Sub InsertRecord()
        Dim cnAddToRecord As New MySqlConnection
        Dim cmAddToRecord As New MySqlCommand
        Dim daAddToRecord As New MySqlDataAdapter

        ' The clock is read for NowTime, for NowDate and again for @rtime, so the values can fall
        ' on different sides of a minute or midnight boundary.
        Dim NowTime As DateTime = DateTime.Now
        Dim TimeString As String = NowTime.ToShortTimeString()
        Dim NowDate As DateTime = DateTime.Now
        Dim DateString As String = NowDate.ToShortDateString()
        Dim message As String = "Pending"

        cnAddToRecord.ConnectionString =
            "server=" & LoginForm.SavedServerBox.Text &
            ";uid=" & LoginForm.SavedUsernameBox.Text &
            ";pwd=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" &
            ";database=quadevan;convertzerodatetime=true"

        cmAddToRecord.Connection = cnAddToRecord
        Dim b = ""

        Try
            cnAddToRecord.Open()
            cmAddToRecord.CommandText = "insert into paymtrq (recordid,vmid,rdatetime,date,rtime,paymt) values(@recordid,@vmid,@rdatetime,@date,@rtime,@paymt)"
            cmAddToRecord.Prepare()
            cmAddToRecord.Parameters.Add("@recordid", MainForm.StatusText.ToString())
            cmAddToRecord.Parameters.Add("@vmid", LoginForm.SavedUsernameBox.Text)
            cmAddToRecord.Parameters.Add("@rtime", DateTime.Now.ToShortTimeString())
            cmAddToRecord.Parameters.Add("@rdatetime", DateString & message & TimeString)
            cmAddToRecord.Parameters.Add("@date", DateString.ToString)
            cmAddToRecord.Parameters.Add("@paymt", b)
            cmAddToRecord.ExecuteNonQuery()

        Catch eThrown As MySqlException
            MsgBox("Error " & eThrown.Message)
        Finally
            If cnAddToRecord.State <> ConnectionState.Closed Then
                cnAddToRecord.Close()
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Works like InsertRecord but writes to notificationtb. The same "Fees Collected for " text
    ''' sits between date and time in rdatetime, and is the prefix of notify.
    ''' </summary>
    Private Sub InsertRecord2()
        Dim cnAddToRecord As New MySqlConnection
        Dim cmAddToRecord As New MySqlCommand
        Dim daAddToRecord As New MySqlDataAdapter

        Dim NowTime As DateTime = DateTime.Now
        Dim TimeString As String = NowTime.ToShortTimeString()
        Dim NowDate As DateTime = DateTime.Now
        Dim DateString As String = NowDate.ToShortDateString()
        Dim message As String = "Fees Collected for "

        cnAddToRecord.ConnectionString =
            "server=" & LoginForm.SavedServerBox.Text &
            ";uid=" & LoginForm.SavedUsernameBox.Text &
            ";pwd=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" &
            ";database=quadevan;convertzerodatetime=true"

        cmAddToRecord.Connection = cnAddToRecord


        ' Picker text X gives the notify value "Fees Collected for X".
        Dim c = message & DatePicker.Text

        Try
            cnAddToRecord.Open()
            cmAddToRecord.CommandText = "insert into notificationtb (recordid,vmid,rdatetime,date,rtime,notify) values(@recordid,@vmid,@rdatetime,@date,@rtime,@notify)"
            cmAddToRecord.Prepare()
            cmAddToRecord.Parameters.Add("@recordid", MainForm.StatusText.ToString())
            cmAddToRecord.Parameters.Add("@vmid", LoginForm.SavedUsernameBox.Text)
            cmAddToRecord.Parameters.Add("@rtime", DateTime.Now.ToShortTimeString())
            cmAddToRecord.Parameters.Add("@rdatetime", DateString & message & TimeString)
            cmAddToRecord.Parameters.Add("@date", DateString.ToString)
            cmAddToRecord.Parameters.Add("@notify", c)
            cmAddToRecord.ExecuteNonQuery()

        Catch eThrown As MySqlException
            ' A failure here is only shown; the caller still reloads notifications and hides the
            ' form.
            MsgBox(StringDecryptor.DecryptString(41961806) & eThrown.Message)
        Finally
            If cnAddToRecord.State <> ConnectionState.Closed Then
                cnAddToRecord.Close()
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Refills MainForm.DataTable7 for the current record, using a query made by joining the record
    ''' id between two decoded fragments. It then sets MainForm.ContextBox.
    ''' </summary>
    Private Sub LoadNotifications()
        Dim NowTime As DateTime = DateTime.Now
        Dim TimeString As String = NowTime.ToShortTimeString()
        NowTime = DateTime.Now
        Dim DateString As String = NowTime.ToShortDateString()
        Dim message As String = StringDecryptor.DecryptString(41961793)

        Dim cnNotify As New MySqlConnection
        Dim cmNotify As New MySqlCommand
        Dim daNotify As New MySqlDataAdapter

        ' Clearing comes before the fetch, so if the open or the fill fails the table is left
        ' empty rather than holding stale rows.
        MainForm.DataTable7.Clear()
        Dim recordId As String = MainForm.StatusText
        Dim query As String = StringDecoder2.GetString(41961813) & recordId & LookupTables.Decode(41961805)

        cnNotify.ConnectionString =
            StringTable.Decode(41961814) & LoginForm.SavedServerBox.Text &
            StringDecryptor.DecryptString(41961807) & LoginForm.SavedUsernameBox.Text &
            StringDecryptor.DecryptString(41961800) & LoginForm.SavedPasswordBox.Text &
            StringDecryptor.DecryptString(41961801)

        Try
            cnNotify.Open()
            ' The inner Try gives query failures their own message, separate from connection
            ' failures. Either way, the outer Finally closes the connection.
            Try
                cmNotify.Connection = cnNotify
                cmNotify.CommandText = query
                daNotify.SelectCommand = cmNotify
                daNotify.Fill(MainForm.DataTable7)
            Catch fillError As MySqlException
                MsgBox(StringDecryptor.DecryptString(41961802) & fillError.Message)
            End Try

        Catch openError As MySqlException
            MessageBox.Show(StringDecryptor2.GetString(41961814) & openError.Message)
        Finally
            If cnNotify.State <> ConnectionState.Closed Then
                cnNotify.Close()
            End If
        End Try

        ' This line sits after the Try, so it runs whether or not the load succeeded.
        MainForm.ContextBox.Text = StringDecoder3.DecodeString(41961801)

    End Sub


End Class
End Namespace
