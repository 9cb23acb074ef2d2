' Records a promise to pay for the record shown on the main form, then refreshes that record's
' history and writes a log entry. The save button drives the flow. It checks the amount and
' inserts the promise row. If CheckBox1 is set it runs a second command. It then reloads the
' shared DateRangeStore.PERSONALDETAILSDATASOURCE7 table, writes the log row and hides the form.
' Each database method builds its own connection from the login form's saved server, username and
' password, runs one command, and closes the connection in a Finally block. A MySqlException
' during the insert stops the whole sequence, while later failures stop only their own step.
Option Strict Off
Option Explicit On

Imports App.Text
Imports MySql.Data.MySqlClient

Namespace AddressLookup
Partial Friend NotInheritable Class FORMPTPDATE
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' WinForms raises Load only before this instance is first shown. Both buttons hide rather than
	''' close, so showing the same instance again does not refresh these two labels.
	''' </summary>
	Private Sub FORMPTPDATE_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Label2.Text = Dialer.MainForm.CountryBox.Text
		Label4.Text = Dialer.MainForm.QuantityBox.Text
	End Sub

	''' <summary>
	''' Runs only when CheckBox1 is checked. The main form's boxes are updated after the Try block,
	''' so they change only when the command succeeded.
	''' </summary>
	Private Sub SubMakePROMISETOPAY()
		Dim GetConnect As New MySql.Data.MySqlClient.MySqlConnection
		Dim GetCommand As New MySql.Data.MySqlClient.MySqlCommand
		Dim GetDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
		' These values are decoded once and used twice: as command parameters and, after success,
		' as the text copied into the main form's boxes, so the database and the screen get
		' identical strings.
		Dim NEWVALUE1 As String = LookupTables.Decode(41961856)
		Dim NEWVALUE2 As String = LookupTables2.Decode(41961962)
		Dim NEWVALUE3 As String = StringDecoder2.GetString(41961857)
		Dim NEWVALUE4 As String = LookupTables.Decode(41961857)
		Dim NEWVALUE5 As String = LookupTables3.DecodeString(41961797)

		' The connection string is the saved server, username and password text spliced between
		' decoded fragments. The other methods here build theirs the same way.
		GetConnect.ConnectionString = StringDecoder.GetString(41961792) & Dialer.LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & _
		LookupTables.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)

		GetCommand.Connection = GetConnect
		GetCommand.CommandText = StringDecoder2.GetString(41961858)
		' Each Add pairs a decoded parameter name with a value. The user id is passed as its
		' string form, like every other value here.
		GetCommand.Parameters.Add(StringDecryptor.DecryptString(41961792), Dialer.MainForm.CurrentUserId.ToString)
		GetCommand.Parameters.Add(LookupTables2.Decode(41961963), NEWVALUE1)
		GetCommand.Parameters.Add(StringTable.Decode(41961983), NEWVALUE2)
		GetCommand.Parameters.Add(StringDecoder2.GetString(41961859), NEWVALUE3)
		GetCommand.Parameters.Add(StringDecryptor2.GetString(41961859), NEWVALUE4)
		GetCommand.Parameters.Add(StringDecoder3.DecodeString(41961865), NEWVALUE5)

		Try
			' Open sits inside the Try, so a failure to connect is also shown through the message
			' box below instead of escaping the method.
			GetConnect.Open()
			GetCommand.ExecuteNonQuery()
		Catch myerror As MySql.Data.MySqlClient.MySqlException
			MsgBox("A, EDITING PERSONAL DETAILS" & myerror.Message)
			Exit Sub
		Finally
			' Finally runs even after Exit Sub in the Catch, so the connection is closed on both
			' the success and the failure path.
			If GetConnect.State <> ConnectionState.Closed Then
				GetConnect.Close()
			End If
		End Try

		' Only NEWVALUE1, 2 and 3 reach the main form. NEWVALUE4 and NEWVALUE5 are only sent as
		' parameters.
		Dialer.MainForm.LastSelectedBox.Text = NEWVALUE1
		Dialer.MainForm.SecondaryBox.Text = NEWVALUE3
		Dialer.MainForm.PrimaryBox.Text = NEWVALUE2
	End Sub

    ''' <summary>
    ''' The save handler has already rejected non-numeric amount text, so CDbl below converts it.
    ''' Format "0.00" turns 1234.5 into "1234.50", with no thousands separator.
    ''' </summary>
    Private Sub AddDealerToLogsWHERE()
        Dim GetConnect As New MySql.Data.MySqlClient.MySqlConnection
        Dim GetCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim GetDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' Both strings use the current culture's short formats, so their text differs between
        ' machines with different regional settings.
        Dim TIMENOW As String = System.DateTime.Now.ToShortTimeString
        Dim DATENOW As String = System.DateTime.Now.ToShortDateString
        Dim NOTETEXT As String = StringDecoder3.DecodeString(41961738)
        Dim PROMISEAMOUNTFORMAT As Double = CDbl(editPROMISEAMOUNT.Text)
        Dim PROMISEAMOUNTCONVERTED As String = Format(PROMISEAMOUNTFORMAT, "0.00")


        GetConnect.ConnectionString = LookupTables2.Decode(41961806) & Dialer.LoginForm.SavedServerBox.Text & StringDecoder3.DecodeString(41961805) & Dialer.LoginForm.SavedUsernameBox.Text & _
                                    StringDecoder3.DecodeString(41961806) & Dialer.LoginForm.SavedPasswordBox.Text & StringDecoder3.DecodeString(41961807)

        GetCommand.Connection = GetConnect

        ' The note text is the amount formatted above plus DateTimePicker1.Text, which is the
        ' picker's displayed text in its own format, each joined with decoded fragments.
        Dim RTBTEXTTOADD As String = StringTable.Decode(41961976) & PROMISEAMOUNTCONVERTED & StringDecryptor.DecryptString(41961982) & DateTimePicker1.Text & StringDecoder2.GetString(41961868)
        Try
            GetConnect.Open()
            GetCommand.CommandText = StringDecoder.GetString(41961750)
            GetCommand.Prepare()
            GetCommand.Parameters.Add(LookupTables3.DecodeString(41961771), Dialer.MainForm.CurrentUserId.ToString)
            GetCommand.Parameters.Add(StringTable.Decode(41961750), Dialer.LoginForm.SavedUsernameBox.Text)
            GetCommand.Parameters.Add(StringDecoder3.DecodeString(41961744), System.DateTime.Now.ToShortTimeString)
            ' This value is the date, a decoded separator text and the time joined into one
            ' string.
            GetCommand.Parameters.Add(StringDecoder3.DecodeString(41961745), DATENOW & NOTETEXT & TIMENOW)
            GetCommand.Parameters.Add(StringDecryptor.DecryptString(41961743), DATENOW.ToString)
            GetCommand.Parameters.Add(StringDecoder2.GetString(41961738), RTBTEXTTOADD)

            GetCommand.ExecuteNonQuery()
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MsgBox("A, EDITING PERSONAL DETAILS" & myerror.Message)
            Exit Sub
        Finally
            If GetConnect.State <> ConnectionState.Closed Then
                GetConnect.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the shared table with the current user's rows. Other code reading
    ''' DateRangeStore.PERSONALDETAILSDATASOURCE7 sees the refreshed data after the save.
    ''' </summary>
    Private Sub LoadDataSource7()
        Dim GetConnect As New MySql.Data.MySqlClient.MySqlConnection
        Dim GetCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim GetDataAdapter7 As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ProfileDataTb7 As New System.Data.DataTable

        ' Clearing first matters because Fill appends rows, so without it each save would add
        ' duplicates of the earlier rows.
        DateRangeStore.PERSONALDETAILSDATASOURCE7.Clear()
        GetConnect.ConnectionString = StringDecryptor.DecryptString(41961795) & Dialer.LoginForm.SavedServerBox.Text & StringTable.Decode(41961801) & Dialer.LoginForm.SavedUsernameBox.Text & _
        StringTable.Decode(41961802) & Dialer.LoginForm.SavedPasswordBox.Text & StringTable.Decode(41961803)
        Dim GetWhere As String = StringDecryptor.DecryptString(41961788)
        Dim GsetSortSTRING As String = LookupTables2.Decode(41961972)

        ' The query is decoded prefix, then the user id as text, then the decoded suffix. With an
        ' id of 42 the text is prefix & "42" & suffix.
        GsetSortSTRING = GsetSortSTRING & Dialer.MainForm.CurrentUserId.ToString & GetWhere

        ' This assignment replaces the one made above, so only this connection string is used when
        ' opening.
        GetConnect.ConnectionString = StringDecoder.GetString(41961792) & Dialer.LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & _
        LookupTables.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)

        Try
            GetConnect.Open()

            ' The inner Try reports query failures with message B. The outer Catch reports open
            ' failures. Exit Sub in either still runs the outer Finally.
            Try
                GetCommand.Connection = GetConnect
                GetCommand.CommandText = GsetSortSTRING
                ' Fill leaves an already-open connection open, so closing it is left to the
                ' Finally below.
                GetDataAdapter7.SelectCommand = GetCommand
                GetDataAdapter7.Fill(DateRangeStore.PERSONALDETAILSDATASOURCE7)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("B, LOADING PERSONAL DETAILS FROM MYSQL" & myerror.Message)
                Exit Sub
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("COULD NOT OPEN DATABASE" & myerror.Message)
            Exit Sub
        Finally
            If GetConnect.State <> ConnectionState.Closed Then
                GetConnect.Close()
            End If
        End Try
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' Hiding keeps this instance and its control contents alive for the next time it is shown.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Saves the promise, optionally logs a payment note, reloads the history, writes a log entry,
    ''' then hides. The literal "NONE" and empty or non-numeric amount text are rejected before
    ''' CDbl below runs.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim TREATAS As String = DateTimePicker1.Text
        Dim CODEADD As Date = CDate(DateTimePicker1.Text)
        Dim TODAYSDATE As Date = Date.Now
        Dim DATENOW As String = TODAYSDATE.ToShortDateString

        ' IsNumeric rejects empty text and letters, so CDbl below cannot fail on them. Text such
        ' as "1,234.50" passes where the culture uses commas for thousands, and CDbl reads it as
        ' 1234.5.
        If editPROMISEAMOUNT.Text = "NONE" OrElse Not IsNumeric(editPROMISEAMOUNT.Text) Then
            MessageBox.Show("PLEASE ENTER A PROMISE TO PAY AMOUNT BEFORE SAVING.", "NO AMOUNT", MessageBoxButtons.OK, MessageBoxIcon.Error)
            editPROMISEAMOUNT.Focus()
            Exit Sub
        Else
        End If
        Dim GetConnect As New MySql.Data.MySqlClient.MySqlConnection
        Dim GetCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim GetDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter

        Dim TIMENOW As String = System.DateTime.Now.ToShortTimeString
        Dim TIDNOW As String = System.DateTime.Now.ToShortDateString

        Dim COLN3 As String = "tidup"

        Dim COLN4 As Double = CDbl(editPROMISEAMOUNT.Text)
        ' With this pattern 1234.5 becomes "1,234.50" and 0.5 becomes "0.50". The raw text is also
        ' sent separately further down.
        Dim COLN4FORMAT As String = Format(COLN4, "##,##0.00")

        Dim DATESEPERATOR As String = StringTable.Decode(41961730)
        ' Month and day come from the picker's Value without zero padding, so a one-digit month
        ' contributes one character between the decoded separators.
        Dim PROMISETOPAYDATEASCONCATENATEDSTRING As String = DateTimePicker1.Value.Year & DATESEPERATOR & DateTimePicker1.Value.Month & DATESEPERATOR & DateTimePicker1.Value.Day
        Dim CODEADD2 As String = "undone"
        ' This joins the same two main-form boxes shown in the labels at load, with a decoded
        ' separator between them.
        Dim ALLSHORTSCUT As String = Dialer.MainForm.CountryBox.Text & StringDecoder.GetString(41961745) & Dialer.MainForm.QuantityBox.Text

        GetConnect.ConnectionString = StringDecryptor.DecryptString(41961795) & Dialer.LoginForm.SavedServerBox.Text & StringTable.Decode(41961801) & Dialer.LoginForm.SavedUsernameBox.Text & _
        StringTable.Decode(41961802) & Dialer.LoginForm.SavedPasswordBox.Text & StringTable.Decode(41961803)

        GetCommand.Connection = GetConnect

        Try
            GetConnect.Open()
            GetCommand.CommandText = LookupTables3.DecodeString(41961883)
            GetCommand.Prepare()
            ' Twelve parameters follow. They are drawn from the main form's boxes, the picker, the
            ' amount as typed and as formatted, the fixed "undone" text and the comments box.
            GetCommand.Parameters.Add(StringDecoder3.DecodeString(41961855), Dialer.MainForm.CurrentUserId.ToString)
            GetCommand.Parameters.Add(StringDecryptor.DecryptString(41961976), ALLSHORTSCUT)
            GetCommand.Parameters.Add(StringDecryptor.DecryptString(41961764), Dialer.MainForm.CodeBox.Text)
            GetCommand.Parameters.Add(LookupTables3.DecodeString(41961756), Dialer.MainForm.NameBox.Text)
            GetCommand.Parameters.Add(StringDecoder.GetString(41961979), Dialer.MainForm.EighthBox.Text)
            GetCommand.Parameters.Add(StringDecoder2.GetString(41961869), Dialer.MainForm.NinthBox.Text)
            GetCommand.Parameters.Add(StringDecoder3.DecodeString(41961866), PROMISETOPAYDATEASCONCATENATEDSTRING)
            GetCommand.Parameters.Add(StringDecoder3.DecodeString(41961867), DateTimePicker1.Text)
            GetCommand.Parameters.Add(LookupTables.Decode(41961858), editPROMISEAMOUNT.Text)
            GetCommand.Parameters.Add(StringDecryptor.DecryptString(41961977), COLN4FORMAT.ToString)
            GetCommand.Parameters.Add(StringTable.Decode(41961977), CODEADD2)
            GetCommand.Parameters.Add(StringTable.Decode(41961978), editCOMMENTS.Text)

            GetCommand.ExecuteNonQuery()
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            ' Only MySqlException is caught here. The steps after this block are skipped when
            ' the insert failed.
            MsgBox("D, ADDING PROMISE TO PAY DATE TO MYSQL" & myerror.Message)
            Exit Sub
        Finally
            If GetConnect.State <> ConnectionState.Closed Then
                GetConnect.Close()
            End If
        End Try

        ' The optional command is reached only after the insert succeeded, because a failed insert
        ' leaves the method in the Catch above.
        If CheckBox1.Checked = True Then
            SubMakePROMISETOPAY()
        Else
        End If

        'CALL PROCEDURE
        LoadDataSource7()
        ' LoadDataSource7 and this log step run even if SubMakePROMISETOPAY failed, because its
        ' Exit Sub leaves only that method. The reload comes after the insert so the new promise
        ' is included.
        AddDealerToLogsWHERE()

        ' The form hides even when the reload or the log write failed, since each of those reports
        ' its own error and returns here.
        Me.Hide()
    End Sub
End Class
End Namespace
