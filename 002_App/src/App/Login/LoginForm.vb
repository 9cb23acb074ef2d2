Imports MySql.Data.MySqlClient
Imports App.Text


Namespace App.Login
''' <summary>
''' Collects two names, an optional day value and a code for a new group, writes them to a MySQL
''' database and hands them back to the main form. The save runs from CancelButton_Click: it checks
''' the name boxes, inserts the record with a parameterized command, then calls WriteActivityLog to
''' record what was created and LoadGroups to refill the main form's DataTable7 for the current
''' StatusText. Each of the three database methods builds its own connection from the saved server,
''' user name and password boxes on Dialer.LoginForm and closes it in a Finally block. The main
''' form's boxes are shared state: they are read for the header and the log, then overwritten with
''' the values just saved.
''' </summary>
Friend NotInheritable Class LoginForm

    ''' <summary>
    ''' InitializeComponent creates the boxes and buttons that every handler below reads.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows the main form's current selection in the header. When CityBox holds the fixed
    ''' comparison value, the city is left out and only region, country and quantity are joined with
    ''' separators; otherwise all four are joined.
    ''' </summary>
    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Dialer.MainForm.CityBox.Text = StringDecoder3.DecodeString(41961823) Then

            HeaderLabel.Text = Dialer.MainForm.RegionBox.Text & StringDecoder3.DecodeString(41961753) & Dialer.MainForm.CountryBox.Text & StringDecryptor2.GetString(41961762) & Dialer.MainForm.QuantityBox.Text

            Exit Sub
        End If

        HeaderLabel.Text = Dialer.MainForm.RegionBox.Text & LookupTables2.Decode(41961741) & Dialer.MainForm.CountryBox.Text & LookupTables3.DecodeString(41961783) & Dialer.MainForm.CityBox.Text & LookupTables4.Decode(41961736) & Dialer.MainForm.QuantityBox.Text

    End Sub
    ''' <summary>
    ''' Inserts one activity record describing the change just made. sSQL is chosen by four
    ''' independent If checks on the main form's CityBox and this form's DayBox, not an ElseIf
    ''' chain, so when several hold the last matching one wins, and when none holds sSQL is still
    ''' Nothing when it is passed as a parameter.
    ''' </summary>
    Private Sub WriteActivityLog()


        Dim cnn As MySqlConnection = New MySqlConnection
        Dim mycmd As MySqlCommand = New MySqlCommand
        Dim mysda As New MySqlDataAdapter
        Dim sdate As String
        Dim stime As String
        Dim sNote As String

        stime = System.DateTime.Now.ToShortTimeString
        sdate = System.DateTime.Now.ToShortDateString
        sNote = LookupTables.Decode(41961742)

        ' Connection details are read from the saved boxes at call time; no connection is kept
        ' between calls.
        cnn.ConnectionString = LookupTables4.Decode(41961793) & Dialer.LoginForm.SavedServerBox.Text & StringDecoder2.GetString(41961804) & Dialer.LoginForm.SavedUsernameBox.Text _
            & StringDecoder2.GetString(41961805) & Dialer.LoginForm.SavedPasswordBox.Text & StringDecoder2.GetString(41961806)

        mycmd.Connection = cnn

        Dim sSQL As String

        'for creating a independent production group
        If (Dialer.MainForm.CityBox.Text.Trim() = LookupTables.Decode(41961839) And DayBox.Text.Trim() = LookupTables.Decode(41961839)) Then
            sSQL = StringDecoder3.DecodeString(41961754) & Dialer.MainForm.CountryBox.Text & StringTable.Decode(41961752) & Dialer.MainForm.QuantityBox.Text & LookupTables3.DecodeString(41961776) & FirstNameBox.Text & StringDecoder3.DecodeString(41961753) & LastNameBox.Text

        End If

        ' main group with both parent and child creation
        If ((Dialer.MainForm.CityBox.Text.Trim() <> LookupTables2.Decode(41961798)) And DayBox.Text.Trim() = StringDecryptor.DecryptString(41961799)) Then
            sSQL = StringDecoder3.DecodeString(41961754) & Dialer.MainForm.CountryBox.Text & StringTable.Decode(41961752) & Dialer.MainForm.CityBox.Text & LookupTables3.DecodeString(41961783) & Dialer.MainForm.QuantityBox.Text & LookupTables.Decode(41961754) & _
                  FirstNameBox.Text & StringTable.Decode(41961752) & LastNameBox.Text

        End If


        ' main group is already created only want to create child group
        If (Dialer.MainForm.CityBox.Text.Trim() = LookupTables.Decode(41961839)) And (DayBox.Text.Trim() <> LookupTables.Decode(41961839)) Then
            sSQL = StringDecoder.GetString(41961744) & Dialer.MainForm.CountryBox.Text & LookupTables4.Decode(41961736) & Dialer.MainForm.QuantityBox.Text & StringDecoder3.DecodeString(41961755) & FirstNameBox.Text & StringDecoder.GetString(41961745) & DayBox.Text & _
                   StringDecryptor.DecryptString(41961750) & LastNameBox.Text


        End If

        ' Child group is already existing only creating the parent group

        If (Dialer.MainForm.CityBox.Text.Trim <> StringDecoder.GetString(41961796)) And (DayBox.Text.Trim() <> LookupTables4.Decode(41961805)) Then
            sSQL = StringDecoder2.GetString(41961744) & Dialer.MainForm.CountryBox.Text & LookupTables2.Decode(41961741) & Dialer.MainForm.CityBox.Text & StringDecryptor.DecryptString(41961750) & Dialer.MainForm.QuantityBox.Text & StringDecryptor2.GetString(41961763) & FirstNameBox.Text & _
            LookupTables2.Decode(41961741) & DayBox.Text & StringDecryptor2.GetString(41961762) & LastNameBox.Text


        End If


        Try

            cnn.Open()
            ' Prepare runs on the already open connection, and the parameters are added after it.
            mycmd.CommandText = LookupTables.Decode(41961755)
            mycmd.Prepare()

            mycmd.Parameters.Add(StringDecryptor2.GetString(41961772), Dialer.MainForm.StatusText.ToString())
            mycmd.Parameters.Add(StringDecryptor.DecryptString(41961751), Dialer.LoginForm.SavedUsernameBox.Text)
            ' The third value reads the clock again instead of reusing stime; the fourth runs
            ' date, note and time together with no separator beyond what the note itself holds.
            mycmd.Parameters.Add(LookupTables2.Decode(41961742), System.DateTime.Now.ToShortTimeString())
            mycmd.Parameters.Add(LookupTables2.Decode(41961743), sdate & sNote & stime)
            mycmd.Parameters.Add(StringTable.Decode(41961753), sdate.ToString)
            mycmd.Parameters.Add(LookupTables4.Decode(41961737), sSQL)
            mycmd.ExecuteNonQuery()

        Catch r As MySqlException

            ' Only MySqlException is caught and shown; any other exception goes to the caller
            ' after Finally has closed the connection.
            MsgBox(LookupTables2.Decode(41961851) & r.Message)

        Finally

            'This conditions check ensures that connection to the database is closed
            If cnn.State <> ConnectionState.Closed Then
                cnn.Close()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Refills the main form's DataTable7 with the rows for the group id held in StatusText. The
    ''' table is cleared first because Fill adds rows to whatever the table already holds, so a
    ''' reload without clearing would duplicate rows.
    ''' </summary>
    Private Sub LoadGroups()
        Dim sdate As String
        Dim stime As String
        Dim sNote As String

        stime = System.DateTime.Now.ToShortTimeString
        sdate = System.DateTime.Now.ToShortDateString
        sNote = StringDecoder3.DecodeString(41961738)

        Dim cnn As MySqlConnection = New MySqlConnection
        Dim mycmd As MySqlCommand = New MySqlCommand
        Dim mysda As New MySqlDataAdapter

        Dim CollectionChildTable As String
        Dim sSQL As String
        Dim CGID As String

        Dialer.MainForm.DataTable7.Clear()

        CGID = Dialer.MainForm.StatusText
        ' The query is a fixed prefix and suffix around the group id, so the rows returned depend
        ' only on StatusText.
        CollectionChildTable = StringDecoder.GetString(41961728) & CGID & StringDecryptor2.GetString(41961757)
        sSQL = CollectionChildTable

        cnn.ConnectionString = LookupTables2.Decode(41961806) & Dialer.LoginForm.SavedServerBox.Text & StringDecoder3.DecodeString(41961805) & _
            Dialer.LoginForm.SavedUsernameBox.Text & StringDecoder3.DecodeString(41961806) & Dialer.LoginForm.SavedPasswordBox.Text & _
            StringDecoder3.DecodeString(41961807)

        Try

            cnn.Open()

            ' The inner handler reports errors from running the query, the outer one errors from
            ' opening the connection; if Open fails, DataTable7 stays cleared.
            Try

                mycmd.Connection = cnn
                mycmd.CommandText = sSQL

                mysda.SelectCommand = mycmd
                mysda.Fill(Dialer.MainForm.DataTable7)

            Catch ex_sqlherror As MySqlException

                MsgBox(StringDecoder3.DecodeString(41961794) & ex_sqlherror.Message)

            End Try

        Catch ex_sqllerror As MySqlException

            MessageBox.Show(StringTable.Decode(41961805) & ex_sqllerror.Message)

        Finally
            If cnn.State <> ConnectionState.Closed Then
                cnn.Close()
            End If

        End Try

    End Sub

    Private Sub FirstNameBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstNameBox.TextChanged


    End Sub

    ''' <summary>
    ''' Hides the form without saving anything; the instance and its box contents remain for the
    ''' next Show.
    ''' </summary>
    Private Sub OkButton_Click() Handles OkButton.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Saves the group. Both name boxes are checked against a fixed value first, with focus
    ''' returned to the failing box, so nothing is written until both pass.
    ''' </summary>
    Private Sub CancelButton_Click() Handles CancelButton.Click

        If FirstNameBox.Text = LookupTables3.DecodeString(41961797) Then
            MessageBox.Show(StringTable.Decode(41961754), StringDecryptor.DecryptString(41961744), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            FirstNameBox.Focus()
            Exit Sub
        End If
        If LastNameBox.Text = LookupTables3.DecodeString(41961797) Then
            MessageBox.Show(StringTable.Decode(41961755), StringDecryptor.DecryptString(41961744), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            LastNameBox.Focus()
            Exit Sub
        End If

        Dim cnn As MySqlConnection = New MySqlConnection
        Dim mycmd As MySqlCommand = New MySqlCommand
        Dim mysda As New MySqlDataAdapter

        Dim sLookup As String

        ' sLookup places DayBox between the names only when it differs from the fixed value; it is
        ' stored with the record and also copied to the main form's DateBox.
        If DayBox.Text <> StringDecoder.GetString(41961796) Then

            sLookup = FirstNameBox.Text & StringDecoder.GetString(41961745) & DayBox.Text & LookupTables3.DecodeString(41961783) & LastNameBox.Text
        Else
            sLookup = FirstNameBox.Text & StringDecoder3.DecodeString(41961753) & LastNameBox.Text

        End If

        cnn.ConnectionString = StringDecoder.GetString(41961792) & Dialer.LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & LookupTables.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & _
                LookupTables.Decode(41961792)

        mycmd.Connection = cnn

        mycmd.CommandText = StringDecoder2.GetString(41961745)

        ' Populates the command's Parameters collection.
        mycmd.Parameters.Add(StringDecryptor.DecryptString(41961792), Dialer.MainForm.StatusText.ToString())
        mycmd.Parameters.Add(LookupTables2.Decode(41961736), FirstNameBox.Text)
        mycmd.Parameters.Add(StringTable.Decode(41961764), DayBox.Text)
        mycmd.Parameters.Add(StringDecryptor2.GetString(41961773), LastNameBox.Text)
        mycmd.Parameters.Add(LookupTables.Decode(41961764), sLookup)
        mycmd.Parameters.Add(StringDecryptor.DecryptString(41961745), CodeBox.Text)

        Try
            cnn.Open()
            mycmd.ExecuteNonQuery()

        Catch ex As MySqlException

            MsgBox(StringDecryptor2.GetString(41961801) & ex.Message)
            ' On a database error this skips the log, the reload and the main-form update, but
            ' Finally still closes the connection first.
            Exit Sub

        Finally
            'This conditions check ensures that connection to the database is closed
            If cnn.State <> ConnectionState.Closed Then
                cnn.Close()
            End If

        End Try

        ' Order matters: WriteActivityLog must run before the assignments below, because it reads
        ' the main form's CountryBox, CityBox and QuantityBox while they still hold the previous
        ' selection. LoadGroups uses StatusText, which this method leaves unchanged.
        WriteActivityLog()

        LoadGroups()


        ' Copies the saved values back: first name to CountryBox, day to CityBox, last name to
        ' QuantityBox, code to RegionBox and the combined lookup to DateBox. The Load handler
        ' builds its header from these same boxes.
        Dialer.MainForm.CountryBox.Text = FirstNameBox.Text
        Dialer.MainForm.CityBox.Text = DayBox.Text
        Dialer.MainForm.QuantityBox.Text = LastNameBox.Text
        Dialer.MainForm.RegionBox.Text = CodeBox.Text
        Dialer.MainForm.DateBox.Text = sLookup

        ' ContextBox is set to a fixed value before the form is hidden.
        Dialer.MainForm.ContextBox.Text = StringDecryptor.DecryptString(41961734)
        Me.Hide()

    End Sub

End Class


End Namespace
