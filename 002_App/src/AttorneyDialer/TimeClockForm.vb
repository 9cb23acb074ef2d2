' Shows and edits a status note for the account in Dialer.MainForm.CurrentUserId, then writes it
' back when the form is submitted. Load fills a DataTable and binds StatusBox to it, and a
' one-shot timer then moves focus to that box. Submit takes one of two paths depending on
' ConfirmCheckBox: the note write and suspension, or the status update and activation. Each path
' then updates boxes on the main form and hides this form. Every database method builds its own
' connection from the server, user and password boxes on Dialer.LoginForm, and closes it in a
' Finally block.
Imports MySql.Data.MySqlClient
Imports App.Text

Namespace AttorneyDialer
Friend NotInheritable Class TimeClockForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Hide keeps this instance, its data binding and its controls alive, so the form can be shown
    ''' again without being rebuilt.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The outer Try catches failures to open the connection and the inner Try catches failures
    ''' while filling. Either way the error text is shown, and Finally closes the connection only if
    ''' it reached a non-closed state.
    ''' </summary>
    Private Sub TimeClockForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adptr As New MySqlDataAdapter
        Dim table As New DataTable
        Dim quote As String = "'"
        ' The user id is appended as text to the end of the query rather than passed as a
        ' parameter.
        Dim query As String = StringDecryptor.DecryptString(41962085) & Dialer.MainForm.CurrentUserId
        conn.ConnectionString = (LookupTables3.DecodeString(41961792) & Dialer.LoginForm.SavedServerBox.Text & StringDecryptor2.GetString(41961793) & Dialer.LoginForm.SavedUsernameBox.Text & StringDecryptor2.GetString(41961794) & Dialer.LoginForm.SavedPasswordBox.Text & StringDecryptor2.GetString(41961795))
        Try
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = query
                adptr.SelectCommand = comm
                adptr.Fill(table)
            Catch fillEx As MySqlException
                MsgBox(StringDecoder3.DecodeString(41961794) & fillEx.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show(StringTable.Decode(41961805) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' Binds a property of StatusBox to a column of the filled table, so the box shows that
        ' column's value for the table's current row.
        StatusBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), table, StringDecoder2.GetString(41962084)))
        ' Starts the one-shot timer whose Tick handler stops it and focuses StatusBox after the
        ' form has finished loading.
        ResetTimer.Start()
    End Sub

    ''' <summary>
    ''' Writes the current StatusBox text for the current user through a parameterized command on
    ''' its own short-lived connection.
    ''' </summary>
    Private Sub Status2()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adptr As New MySqlDataAdapter
        conn.ConnectionString = (LookupTables4.Decode(41961793) & Dialer.LoginForm.SavedServerBox.Text & StringDecoder2.GetString(41961804) & Dialer.LoginForm.SavedUsernameBox.Text & StringDecoder2.GetString(41961805) & Dialer.LoginForm.SavedPasswordBox.Text & StringDecoder2.GetString(41961806))
        comm.Connection = conn
        comm.CommandText = LookupTables2.Decode(41962404)
        comm.Parameters.Add(StringDecryptor2.GetString(41961483), Dialer.MainForm.CurrentUserId.ToString)
        comm.Parameters.Add(StringDecryptor.DecryptString(41962086), StatusBox.Text)
        Try
            conn.Open()
            comm.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecoder3.DecodeString(41961732) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' In the checked branch, Status2 stores the note before SuspendAccount reads StatusBox again.
    ''' Database errors are caught and shown inside the called methods, so the main-form boxes are
    ''' updated and the form hides even after a failed write.
    ''' </summary>
    Private Sub SubmitButton_Click() Handles SubmitButton.Click
        If ConfirmCheckBox.Checked Then
            Call Status2()
            Call SuspendAccount()
            Dialer.MainForm.SelectedBox.Text = "NO"
            Me.Hide()
        Else
            Call UpdateStatus()
            ActivateAccount()
            Dialer.MainForm.ActiveBox.Text = "Active"
            Dialer.MainForm.SelectedBox.Text = "Activate"
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Writes a fixed status value, fetched once into statusData, for the current user into the
    ''' ChargeBacks database.
    ''' </summary>
    Private Sub UpdateStatus()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adptr As New MySqlDataAdapter
        Dim statusData As String = StringDecryptor.DecryptString(41961799)
        ' The password is wrapped in double quotes with inner quotes doubled, so a semicolon or
        ' quote in it does not break the connection string. For example, ab"c;d becomes "ab""c;d".
        conn.ConnectionString = ("server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";database=ChargeBacks;")
        comm.Connection = conn
        comm.CommandText = StringTable.Decode(41962419)
        comm.Parameters.Add(LookupTables.Decode(41961851), Dialer.MainForm.CurrentUserId.ToString)
        comm.Parameters.Add(LookupTables3.DecodeString(41962106), statusData)
        Try
            conn.Open()
            comm.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Oops, " & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Stopping first makes the focus change happen once per Start call, not on every interval.
    ''' </summary>
    Private Sub ResetTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetTimer.Tick
        ResetTimer.Stop()
        StatusBox.Focus()
    End Sub

    ''' <summary>
    ''' Checking the box clears the note; unchecking it leaves StatusBox as it is.
    ''' </summary>
    Private Sub ConfirmCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfirmCheckBox.CheckedChanged
        If ConfirmCheckBox.Checked = True Then
            StatusBox.Clear()
            Exit Sub
        End If
    End Sub

    Private Sub StatusBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusBox.TextChanged
        ' The text is not trimmed. Every further change while the box holds more than 200
        ' characters shows the warning again.
        If StatusBox.TextLength > 200 Then
            MessageBox.Show("Too long of a note. Please try narrowing it down!", "NOTE TOO LONG!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Marks the account as suspended in the sales database, keyed by MEMBER_ACCOUNT equal to the
    ''' current user id. It stores the note as CreditCardStatus, the logged-in user name in Suspend,
    ''' and the current time in LastSusOrDisDate.
    ''' </summary>
    Private Sub SuspendAccount()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adptr As New MySqlDataAdapter
        ' Both strings follow the current culture's short formats, so their text differs between
        ' machines with different regional settings.
        Dim time1 As String = DateTime.Now.ToShortTimeString
        Dim Date1 As String = DateTime.Now.ToShortDateString
        Dim separator As String = StringDecoder2.GetString(41961777)
        conn.ConnectionString = ("server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";database=sales;")
        ' Single quotes are stripped from the note, e.g. "can't pay" becomes "cant pay".
        Dim STATUSData As String = Replace(StatusBox.Text, "'", "")
        comm.Connection = conn
        Dim creditCardStatus As String = STATUSData
        Try
            conn.Open()
            ' Values reach the statement only through the @-named placeholders, which are matched
            ' by name to the parameters added below.
            comm.CommandText = "Update " & "CustomerAccounts SET " & "CreditCardStatus = @CreditCardStatus, Suspend = @Suspend, LastSusOrDisDate = @LastSusOrDisDate WHERE MEMBER_ACCOUNT = @MEMBER_ACCOUNT"
            comm.Prepare()
            comm.Parameters.Add("@MEMBER_ACCOUNT", Dialer.MainForm.CurrentUserId.ToString)
            comm.Parameters.Add("@Suspend", Dialer.LoginForm.SavedUsernameBox.Text)
            comm.Parameters.Add("@LastSusOrDisDate", DateTime.Now)
            comm.Parameters.Add("@LastSusOrDisReason", Date1 & separator & time1)
            comm.Parameters.Add("@ServeageSusOrDis", Date1.ToString)
            comm.Parameters.Add("@CreditCardStatus", creditCardStatus)
            comm.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Unable to Update Suspend Data to Account!  " & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors SuspendAccount, but uses a fixed credit card status instead of the note, and builds
    ''' its connection string from the looked-up pieces without quoting the password.
    ''' </summary>
    Private Sub ActivateAccount()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adptr As New MySqlDataAdapter
        Dim time1 As String = DateTime.Now.ToShortTimeString
        Dim Date1 As String = DateTime.Now.ToShortDateString
        Dim separator As String = StringTable.Decode(41961788)
        conn.ConnectionString = (StringDecryptor2.GetString(41961829) & Dialer.LoginForm.SavedServerBox.Text & LookupTables3.DecodeString(41961818) & Dialer.LoginForm.SavedUsernameBox.Text & LookupTables3.DecodeString(41961819) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables3.DecodeString(41961828))
        comm.Connection = conn
        Dim creditCardStatus As String = StringDecryptor.DecryptString(41962080)
        Try
            conn.Open()
            comm.CommandText = StringDecoder2.GetString(41961812)
            comm.Prepare()
            comm.Parameters.Add(StringDecoder.GetString(41961806), Dialer.MainForm.CurrentUserId.ToString)
            comm.Parameters.Add(StringDecryptor2.GetString(41961813), Dialer.LoginForm.SavedUsernameBox.Text)
            comm.Parameters.Add(StringDecryptor.DecryptString(41961804), DateTime.Now.ToShortTimeString)
            comm.Parameters.Add(StringDecryptor.DecryptString(41961805), Date1 & separator & time1)
            comm.Parameters.Add(LookupTables3.DecodeString(41961801), Date1.ToString)
            comm.Parameters.Add(StringDecoder3.DecodeString(41961800), creditCardStatus)
            comm.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecryptor.DecryptString(41961806) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub

End Class
End Namespace
