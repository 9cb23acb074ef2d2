' Edits a patient note in a dialog that works on the main form's data. On load it shows the
' current note from the main form. Pressing ImageButton1 deletes the stored memo matching that
' note, logs the edit, reloads the patient's memos into the main form's table, copies the new text
' back and hides. ImageButton2 only hides the dialog.
Namespace App.Dialogs
Friend NotInheritable Class RecordForm
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Private Sub EditNood_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label2.Text = Dialer.MainForm.NoteBox.Text
    End Sub
    Private Sub data()
        Dim con As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmdEdit As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter

        Dim curTimeEdit As String = DateTime.Now.ToShortTimeString
        Dim curDateEdit As String = DateTime.Now.ToShortDateString
        Dim refdate As String = "/"
        ' The password is wrapped in double quotes with inner quotes doubled, so a semicolon or
        ' quote in it stays part of the value. The database name is the login username.
        con.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";Uid=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";Database=" & Dialer.LoginForm.SavedUsernameBox.Text
        cmdEdit.Connection = con
        Dim sqlEditing As String
        ' When the main note equals the decoded string, the logged text keeps only TextBox1.
        ' Otherwise it joins the old note, an "Edited" marker and the new text.
        If Dialer.MainForm.NoteBox.Text = App.Text.StringDecoder3.DecodeString(41961823) Then
            sqlEditing = "UPDATE patientmemo SET tMemo = '" & Me.TextBox1.Text
        Else
            sqlEditing = "UPDATE patientmemo SET tMemo = '" & Dialer.MainForm.NoteBox.Text & "---------Edited---------" & Me.TextBox1.Text
        End If
        Try
            con.Open()
            cmdEdit.CommandText = "INSERT INTO logs (logtype,username,timelog,timesort,datesort,note)" + " " + "VALUES (@type,@username,@timelog,@timesort,@datesort,@note)"
            cmdEdit.Prepare()

            cmdEdit.Parameters.Add("@type", Dialer.MainForm.StatusText.ToString())
            cmdEdit.Parameters.Add("@username", Dialer.LoginForm.SavedUsernameBox.Text)
            cmdEdit.Parameters.Add("@timelog", DateTime.Now.ToShortTimeString())
            ' Joins the short date, a slash and the short time into one string.
            cmdEdit.Parameters.Add("@timesort", curDateEdit & refdate & curTimeEdit)
            cmdEdit.Parameters.Add("@datesort", curDateEdit.ToString())
            cmdEdit.Parameters.Add("@note", sqlEditing)
            ' The UPDATE text built above is stored only as the log's note column and is not run
            ' as its own statement.
            cmdEdit.ExecuteNonQuery()

        Catch Exp As MySql.Data.MySqlClient.MySqlException
            MsgBox("There was an error connecting to the MySQL database.  " + Exp.Message)
        Finally
            ' The connection is closed whether or not the insert failed. Only MySqlException is
            ' caught, so any other error propagates after the close.
            If con.State <> ConnectionState.Closed Then con.Close()
        End Try
    End Sub
    Private Sub comment_Memos()
        Dim curTime As String = DateTime.Now.ToShortTimeString
        Dim curDate As String = DateTime.Now.ToShortDateString
        Dim refdate As String = "/"
        Dim con As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' Fill appends rows, so the table is emptied first to keep an earlier patient's memos out
        ' of the results.
        Dialer.MainForm.DataTable7.Clear()
        Dim patient As String = Dialer.MainForm.StatusText
        Dim sqlP As String = "SELECT * FROM patientmemo WHERE tPatientId=@patientId ORDER BY tMemoId ASC"
        con.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        Try
            con.Open()
            ' The inner handler reports errors from the query and fill. The outer one reports
            ' errors from opening the connection.
            Try
                cmd.Connection = con
                cmd.CommandText = sqlP
                cmd.Parameters.Add("@patientId", patient)
                adapter.SelectCommand = cmd
                adapter.Fill(Dialer.MainForm.DataTable7)


            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox("There was an error connecting to the MySQL database.  " + ex.Message)
            End Try
        Catch ec As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error connection to the MySQL database:" + ec.Message)
        Finally
            If con.State <> ConnectionState.Closed Then con.Close()
        End Try
    End Sub
    Private Sub Cancel() Handles ImageButton2.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' A failed delete is reported and the steps below are skipped.
    ''' </summary>
    Private Sub DeletePateintsNotes() Handles ImageButton1.Click
        Dim con As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        con.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";uid=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";Database=" & Dialer.LoginForm.SavedUsernameBox.Text
        cmd.Connection = con
        ' Deletes only rows whose memo text exactly matches the current note. If several rows
        ' match, all of them are removed; if none match, nothing changes and the steps below still
        ' run.
        cmd.CommandText = "DELETE FROM patientmemo WHERE tPatientId = @patientID and tMemo = @passNote"
        cmd.Parameters.Add("@patientID", Dialer.MainForm.StatusText.ToString())
        cmd.Parameters.Add("@passNote", Dialer.MainForm.NoteBox.Text)
        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Catch Exp As MySql.Data.MySqlClient.MySqlException
            MsgBox("There was an error connecting to the MySQL database.  " + Exp.Message)
            Return
        Finally
            If con.State <> ConnectionState.Closed Then con.Close()
        End Try
        ' Logs the edit and reloads the memo table before the main form's note boxes are changed.
        ' Both steps use NoteBox and StatusText, so NoteBox still holds the old note while they
        ' run.
        data()
        comment_Memos()
        Dialer.MainForm.NoteBox.Text = Me.TextBox1.Text
        Dialer.MainForm.ContextBox.Text = App.Text.StringTable.Decode(41961733)
        Me.Hide()
    End Sub
End Class
End Namespace
