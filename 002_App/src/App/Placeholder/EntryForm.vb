' Joins the text typed into three boxes and writes it to a MySQL database, then adds follow-up
' rows. Clicking ImageButton1 runs a command with Dialer.MainForm.StatusText and the joined value
' as parameters. It then calls InsertRelatedRecord if CheckBox1 is ticked, calls InsertNote,
' copies the joined value into CodebtorForm.SharedPrimaryPhone and hides the form. Each database
' step builds its own connection string from the server, user name and password boxes on
' Dialer.LoginForm, so those must be filled before any click. The TextChanged handlers move focus
' to the next box once each box reaches its set length.
Imports System.Data
Imports MySql.Data.MySqlClient

Namespace App.Placeholder
''' <summary>
''' Both buttons hide the form instead of closing it, so the same instance and its box contents stay
''' alive between uses.
''' </summary>
Friend NotInheritable Class EntryForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Inserts one row whose parameters mix fields from Dialer.MainForm, the three joined boxes and
    ''' fixed texts from App.Text lookup calls. A MySqlException is shown in a message box and not
    ''' rethrown, so the caller goes on to InsertNote anyway.
    ''' </summary>
    Private Sub InsertRelatedRecord()
        Dim mySQLConn As New MySqlConnection
        Dim mySQLComm As New MySqlCommand
        Dim mySQLDA As New MySqlDataAdapter

        Dim DateNow As String = Date.Now().ToShortTimeString
        Dim Datenow2 As String = Date.Now().ToShortDateString
        Dim Finddate As String = App.Text.StringDecoder.GetString(41961748)
        Dim BT As String = App.Text.StringDecryptor2.GetString(41962466)
        Dim PatientBalance As String = App.Text.StringDecryptor.DecryptString(41962403)
        Dim Description As String = App.Text.LookupTables2.Decode(41961859)

        ' Rebuilt on every call, so a change to the login boxes takes effect on the next insert
        ' without any cached connection.
        mySQLConn.ConnectionString = App.Text.StringTable.Decode(41961814) & Dialer.LoginForm.SavedServerBox.Text & App.Text.StringDecryptor.DecryptString(41961807) & Dialer.LoginForm.SavedUsernameBox.Text _
                                     & App.Text.StringDecryptor.DecryptString(41961800) & Dialer.LoginForm.SavedPasswordBox.Text _
                                     & App.Text.StringDecryptor.DecryptString(41961801)

        mySQLComm.Connection = mySQLConn

        Try
            mySQLConn.Open()
            mySQLComm.CommandText = App.Text.LookupTables4.Decode(41962467)
            mySQLComm.Prepare()

            ' This join uses two separators from lookup calls, which are not the ones used in
            ' ImageButton1_Click, so the stored value need not match. For example, boxes holding
            ' 123, 456 and 7890 give 123, then the first separator, 456, the second separator and
            ' 7890, with nothing trimmed.
            Dim Dplus As String = Me.TextBox1.Text & App.Text.LookupTables.Decode(41961939) & Me.TextBox2.Text & App.Text.StringTable.Decode(41961730) & Me.TextBox3.Text


            mySQLComm.Parameters.Add(App.Text.LookupTables.Decode(41961761), Dialer.MainForm.StatusText.ToString)
            mySQLComm.Parameters.Add(App.Text.LookupTables3.DecodeString(41962051), Dplus)
            mySQLComm.Parameters.Add(App.Text.LookupTables2.Decode(41961980), Dialer.MainForm.NameBox.Text)
            mySQLComm.Parameters.Add(App.Text.StringDecoder2.GetString(41961887), BT)
            mySQLComm.Parameters.Add(App.Text.StringDecryptor2.GetString(41961887), PatientBalance)
            mySQLComm.Parameters.Add(App.Text.StringDecoder3.DecodeString(41961892), Description)
            mySQLComm.Parameters.Add(App.Text.LookupTables.Decode(41961886), Dialer.MainForm.CountryBox.Text)
            mySQLComm.Parameters.Add(App.Text.LookupTables3.DecodeString(41962060), Dialer.MainForm.QuantityBox.Text)
            mySQLComm.Parameters.Add(App.Text.StringTable.Decode(41962488), Dialer.MainForm.SharedTextBox30.Text)
            mySQLComm.Parameters.Add(App.Text.StringDecoder3.DecodeString(41961735), Dialer.MainForm.AddressBox2.Text)

            mySQLComm.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(App.Text.LookupTables3.DecodeString(41961807) & myerror.Message)
        Finally : If mySQLConn.State <> ConnectionState.Closed Then mySQLConn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Writes a note row holding the current user name, the time, the date and a text x about the
    ''' entered value. It reads CodebtorForm.SharedPrimaryPhone before ImageButton1_Click overwrites
    ''' it, so x can name the previous value.
    ''' </summary>
    Private Sub InsertNote()
        Dim mySQLConn As New MySqlConnection
        Dim mySQLComm As New MySqlCommand
        Dim mySQLDA As New MySqlDataAdapter


        Dim DateNow As String = Date.Now().ToShortTimeString
        Dim Datenow2 As String = Date.Now().ToShortDateString
        Dim Paymentvalue As String = App.Text.LookupTables2.Decode(41961835)

        mySQLConn.ConnectionString = App.Text.StringTable.Decode(41961814) & Dialer.LoginForm.SavedServerBox.Text & App.Text.StringDecryptor.DecryptString(41961807) & Dialer.LoginForm.SavedUsernameBox.Text _
                                     & App.Text.StringDecryptor.DecryptString(41961800) & Dialer.LoginForm.SavedPasswordBox.Text _
                                     & App.Text.StringDecryptor.DecryptString(41961801)

        Dim separator As String = App.Text.StringTable.Decode(41961730)
        Dim Dplus As String = Me.TextBox1.Text & separator & Me.TextBox2.Text & separator & Me.TextBox3.Text

        mySQLComm.Connection = mySQLConn
        Dim x As String
        ' x has two base forms. If the trimmed previous value equals a fixed lookup text, x is a
        ' prefix followed by Dplus. Otherwise x is a prefix, the previous value, a middle text and
        ' Dplus. The check below may replace either form.
        If CodebtorForm.SharedPrimaryPhone.Text.Trim = App.Text.LookupTables3.DecodeString(41961797) Then
            x = App.Text.StringTable.Decode(41962380) & Dplus
        Else
            x = App.Text.StringDecoder2.GetString(41962422) & CodebtorForm.SharedPrimaryPhone.Text & App.Text.LookupTables4.Decode(41961771) & Dplus
        End If

        ' When all three boxes match fixed lookup texts, x is replaced so the note names only the
        ' previous value. Only TextBox1 is trimmed in this comparison; TextBox2 and TextBox3 are
        ' compared exactly as typed.
        If Me.TextBox1.Text.Trim = App.Text.LookupTables4.Decode(41961805) And Me.TextBox2.Text = App.Text.StringDecoder2.GetString(41961792) And Me.TextBox3.Text = App.Text.StringDecryptor.DecryptString(41961799) Then
            x = App.Text.StringDecryptor.DecryptString(41962410) & CodebtorForm.SharedPrimaryPhone.Text
        End If


        Try
            mySQLConn.Open()
            mySQLComm.CommandText = App.Text.LookupTables4.Decode(41961806)
            mySQLComm.Prepare()


            mySQLComm.Parameters.Add(App.Text.LookupTables.Decode(41961794), Dialer.MainForm.StatusText.ToString)
            mySQLComm.Parameters.Add(App.Text.LookupTables3.DecodeString(41961896), Dialer.LoginForm.SavedUsernameBox.Text)
            mySQLComm.Parameters.Add(App.Text.StringTable.Decode(41961869), Date.Now().ToShortTimeString)
            ' One value made of the short date, a fixed lookup text and the short time, taken from
            ' the two values captured when the method started.
            mySQLComm.Parameters.Add(App.Text.StringTable.Decode(41961870), Datenow2 & Paymentvalue & DateNow)
            mySQLComm.Parameters.Add(App.Text.StringDecryptor2.GetString(41961878), Datenow2.ToString)
            mySQLComm.Parameters.Add(App.Text.LookupTables2.Decode(41961977), x)
            mySQLComm.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(App.Text.StringTable.Decode(41961731) & myerror.Message)
        Finally : If mySQLConn.State <> ConnectionState.Closed Then mySQLConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Focus moves only when the length equals exactly 3. Pasting longer text therefore skips the
    ''' jump and leaves focus in this box.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If Len(Me.TextBox1.Text) = 3 Then

            Me.TextBox2.Focus()

        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

        If Len(Me.TextBox2.Text) = 3 Then

            Me.TextBox3.Focus()

        End If

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

        ' The third box waits for four characters instead of three before moving focus to
        ' ImageButton1.
        If Len(Me.TextBox3.Text) = 4 Then

            Me.ImageButton1.Focus()

        End If

    End Sub

    Private Sub EntryForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Cancel path: hides the form and writes nothing to the database.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click


        Me.Hide()

    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        Dim mySQLConn As New MySqlConnection
        Dim mySQLComm As New MySqlCommand
        Dim mySQLDA As New MySqlDataAdapter


        Dim hyphen As String = App.Text.StringDecryptor2.GetString(41961744)
        Dim Dplus As String = Me.TextBox1.Text & hyphen & Me.TextBox2.Text & hyphen & Me.TextBox3.Text


        ' When all three trimmed boxes equal fixed lookup texts, Dplus becomes a single lookup
        ' text instead of the joined form. That replaced value is what gets stored and copied to
        ' CodebtorForm.
        If Me.TextBox1.Text.Trim = App.Text.LookupTables2.Decode(41961798) And Me.TextBox2.Text.Trim = App.Text.LookupTables2.Decode(41961798) And Me.TextBox3.Text.Trim = App.Text.LookupTables3.DecodeString(41961797) Then

            Dplus = App.Text.LookupTables3.DecodeString(41961797)

        End If


        mySQLConn.ConnectionString = App.Text.StringDecoder.GetString(41961792) & Dialer.LoginForm.SavedServerBox.Text & App.Text.LookupTables.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text _
                                    & App.Text.LookupTables.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text _
                                    & App.Text.LookupTables.Decode(41961792)

        mySQLComm.Connection = mySQLConn
        mySQLComm.CommandText = App.Text.StringDecoder2.GetString(41962423)
        mySQLComm.Parameters.Add(App.Text.StringDecryptor.DecryptString(41961792), Dialer.MainForm.StatusText.ToString)
        mySQLComm.Parameters.Add(App.Text.LookupTables2.Decode(41962484), Dplus)

        Try
            mySQLConn.Open()
            mySQLComm.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox(App.Text.LookupTables.Decode(41961793) & myerror.Message)
            ' Return skips the inserts, the copy to CodebtorForm and the hide, while Finally still
            ' closes the connection.
            Return
        Finally : If mySQLConn.State <> ConnectionState.Closed Then mySQLConn.Close()
        End Try

        ' All three database steps run in order: the account update, the optional related record,
        ' then the note. Each opens and closes its own connection and reports a
        ' MySqlException in a message box; a failed update returns before the later inserts
        ' and leaves the dialog open.
        If Me.CheckBox1.Checked = True Then

            Call InsertRelatedRecord()

        End If

        Call InsertNote()

        ' This runs after InsertNote so that the note can still read the old value before it is
        ' replaced.
        CodebtorForm.SharedPrimaryPhone.Text = Dplus


        Me.Hide()
    End Sub
End Class
End Namespace
