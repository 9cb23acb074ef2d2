' Shows and passes on the employment details of one inmate_info record, for the person and the
' spouse. On load it queries inmate_info with a LIKE pattern built from
' Dialer.MainForm.StatusText, fills a local DataTable and binds sixteen text boxes to its columns.
' Button5 publishes those boxes through the shared fields and opens an IntakeForm as a modal
' dialog. Button24 and Button1 place a Skype call to the work phone or spouse phone value and
' record the call on Dialer.MainForm. ImageButton1 copies several values into MainForm boxes,
' refills MainForm.DataTable7 with the same query and hides the form.
Imports MySql.Data.MySqlClient
Imports App.Text

Namespace CodeEntry2
Partial Friend NotInheritable Class EmploymentForm


    ''' <summary>
    ''' These shared fields stay Nothing until Button5_Click assigns them. After that they hold the
    ''' form's control objects, not copies of the text, so a reader sees later edits and keeps a
    ''' reference to this form's controls.
    ''' </summary>
    Public Shared EmployerOccupation As Windows.Forms.TextBox
    Public Shared EmployerName As Windows.Forms.TextBox
    Public Shared EmployerAddress As Windows.Forms.TextBox
    Public Shared EmployerCity As Windows.Forms.TextBox
    Public Shared EmployerState As Windows.Forms.TextBox
    Public Shared EmployerZip As Windows.Forms.TextBox
    Public Shared CurrentEmployerStatus As Windows.Forms.TextBox
    Public Shared SpouseOccupation As Windows.Forms.TextBox
    Public Shared SpouseEmployer As Windows.Forms.TextBox
    Public Shared SpouseName As Windows.Forms.TextBox
    Public Shared SpouseAddress As Windows.Forms.TextBox
    Public Shared SpouseCity As Windows.Forms.TextBox
    Public Shared SpouseState As Windows.Forms.TextBox
    Public Shared SpouseZip As Windows.Forms.TextBox
    Public Shared WorkPhone As Windows.Forms.TextBox
    Public Shared SpousePhone As Windows.Forms.TextBox

    ''' <summary>
    ''' Refills Dialer.MainForm.DataTable7 with the inmate_info rows whose TimeID contains the
    ''' current StatusText. Clearing first means the table holds only this query's rows, and it
    ''' stays empty if the connection or the select fails.
    ''' </summary>
    Private Sub TOINMATEINFO()

        Dim thetime As String = Date.Now.ToShortTimeString
        Dim thedate As String = Date.Now.ToShortDateString
        Dim noob As String = "00"
        Dim myConnection As New MySqlConnection
        Dim mycommand As New MySqlCommand
        Dim myadapter As New MySqlDataAdapter
        Dialer.MainForm.DataTable7.Clear()
        Dim value As String = Dialer.MainForm.StatusText
        ' The pattern wraps StatusText in % on both sides, so "123" matches a TimeID such as
        ' "A1234". An empty StatusText gives "%%", which matches every non-null TimeID.
        Dim commandString As String = "SELECT * FROM inmate_info WHERE TimeID LIKE @TimeID"
        ' The password is wrapped in double quotes and any embedded quote is doubled, so ab"c
        ' becomes "ab""c". A password containing ; or " then cannot split the connection string.
        myConnection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + _
                                        ";user ID=" + Dialer.LoginForm.SavedUsernameBox.Text + _
                                        ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + _
                                        ";Persist Security Info=False;database=teleWEB"
        ' The outer Try catches failures from Open and the inner Try catches failures from the
        ' select. Finally closes the connection in both cases.
        Try
            myConnection.Open()

            Try
                mycommand.Connection = myConnection
                mycommand.CommandText = commandString
                ' A parameter carries the pattern, so StatusText is never spliced into the SQL
                ' text.
                mycommand.Parameters.AddWithValue("@TimeID", "%" + value + "%")
                myadapter.SelectCommand = mycommand
                myadapter.Fill(Dialer.MainForm.DataTable7)

            Catch myerror As MySqlException
                MsgBox("Error selecting the records from the table! " + myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server!" + myerror.Message)

        Finally
            ' Must always close the connection.  This is the
            ' only way the app will release the connection 
            ' so that the pool can use it again.
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Loads the matching record once per form instance and binds the edit boxes to it. Binding the
    ''' same property twice on one control would raise an error, so this must not be run again on
    ''' the same instance.
    ''' </summary>
    Private Sub EmploymentForm_Load(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myConnection As New MySqlConnection
        Dim mycommand As New MySqlCommand
        Dim myadapter As New MySqlDataAdapter
        ' The table is local, but each Binding keeps a reference to it as its data source. The
        ' table therefore outlives this method and backs the boxes for as long as the form exists.
        Dim mySelectQuery As New System.Data.DataTable

        myConnection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + _
                                        ";user ID=" + Dialer.LoginForm.SavedUsernameBox.Text + _
                                        ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + _
                                        ";Persist Security Info=False;database=teleWEB"
        Dim likeSuffix As String = "%"
        Dim commandString As String = "SELECT * FROM inmate_info WHERE TimeID LIKE @TimeID"
        ' For example, a StatusText of "42" gives "%42%", the same pattern TOINMATEINFO builds.
        Dim timeIdPattern As String = "%" + Dialer.MainForm.StatusText.ToString() + likeSuffix
        myConnection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + _
                                        ";user ID=" + Dialer.LoginForm.SavedUsernameBox.Text + _
                                        ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + _
                                        ";Persist Security Info=False;database=teleWEB"

        Try
            myConnection.Open()

            Try
                mycommand.Connection = myConnection
                mycommand.CommandText = commandString
                mycommand.Parameters.AddWithValue("@TimeID", timeIdPattern)
                myadapter.SelectCommand = mycommand
                ' If no rows match, the table still gets its columns, and the bound boxes show
                ' nothing.
                myadapter.Fill(mySelectQuery)

            Catch myError As MySqlException
                MsgBox("Error selecting the records from the table! " + myError.Message)
                ' Returning here skips all the bindings, so the form opens with empty boxes.
                ' Finally still closes the connection before the method exits.
                Return
            End Try


        Catch myError As MySqlException
            MessageBox.Show("Error connecting to the server!" + myError.Message)
            Return

        Finally
            ' Must always close the connection.  This is the
            ' only way the app will release the connection 
            ' so that the pool can use it again.
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try

        ' All sixteen bindings share mySelectQuery, so they move together and show the same row,
        ' the first one after the fill. Each third argument names the column bound to that box.
        OCCUPATION.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder.GetString(41962457)))
        EMPLOYERNAMEBOX.DataBindings.Add(New Binding("Text", mySelectQuery, LookupTables3.DecodeString(41962468)))
        EMPLOYERADDRESSBOX.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecryptor.DecryptString(41962446)))
        EMPLOYERCITYBOX.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder3.DecodeString(41962457)))
        EMPLOYERSTATEBOX.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder2.GetString(41962454)))
        EMPLOYERZIPBOX.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder.GetString(41962458)))
        CURRENTLYEMPOYED.DataBindings.Add(New Binding("Text", mySelectQuery, LookupTables3.DecodeString(41962469)))
        SPOUSEOCCUPATIONBOX.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecryptor.DecryptString(41962447)))
        SPOUSENAMEBOX.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder3.DecodeString(41961711)))
        SPOUSEEMPLOYERBOX.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder2.GetString(41962455)))
        SPOUSEEMPLOYERADDRESS.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder.GetString(41962459)))
        SPOUSEEMPLOYERCITY.DataBindings.Add(New Binding("Text", mySelectQuery, LookupTables3.DecodeString(41962470)))
        SPOUSEEMPLOYERSTATE.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecryptor.DecryptString(41962440)))
        SPOUSEEMPLOYERZIP.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder3.DecodeString(41962458)))
        WORKPHONEBOX.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder2.GetString(41962448)))
        SPOUSEWORKPHONE.DataBindings.Add(New Binding("Text", mySelectQuery, StringDecoder.GetString(41962468)))

    End Sub

    ''' <summary>
    ''' Publishes the form's boxes through the shared fields before opening IntakeForm, so they are
    ''' set by the time the dialog runs.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        SpouseName = SPOUSENAMEBOX
        EmployerName = EMPLOYERNAMEBOX
        EmployerOccupation = OCCUPATION
        EmployerAddress = EMPLOYERADDRESSBOX
        EmployerCity = EMPLOYERCITYBOX
        EmployerState = EMPLOYERSTATEBOX
        EmployerZip = EMPLOYERZIPBOX
        CurrentEmployerStatus = CURRENTLYEMPOYED
        SpouseEmployer = SPOUSEEMPLOYERBOX
        SpouseOccupation = SPOUSEOCCUPATIONBOX
        SpouseAddress = SPOUSEEMPLOYERADDRESS
        SpouseCity = SPOUSEEMPLOYERCITY
        SpouseState = SPOUSEEMPLOYERSTATE
        SpouseZip = SPOUSEEMPLOYERZIP
        WorkPhone = WORKPHONEBOX
        SpousePhone = SPOUSEWORKPHONE

        Dim form As New IntakeForm
        form.ShowInTaskbar = False
        ' ShowDialog blocks until IntakeForm closes, and the form is kept out of the taskbar.
        form.ShowDialog()


    End Sub

    ''' <summary>
    ''' Places a Skype call to the value in WORKPHONEBOX. Each failed check shows a message and
    ''' returns before any Skype call is made.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click

        If Dialer.MainForm.Mode = "Visitation" Then
            MessageBox.Show("You are using Visitation Login 'leave'. Please change your Agent Type to 'Write Letters' to use this feature!", "Cannot Call Party...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' Trim makes a box holding only spaces count as empty.
        If WORKPHONEBOX.Text.Trim = "" Then
            MessageBox.Show("Skype Id field empty for this Party!", "Cannot Call Party...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim skype As New SKYPE4COMLib.Skype
        ' Attachment is checked before the client's running state, so a denied attachment is the
        ' first problem reported.
        If skype.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Please make sure you allow Inmate Resource to access Skype. Open Skype, go to Tools > Options > Privacy, and add Inmate Resource to your Allow List.")
            Exit Sub
        End If
        If skype.Client.IsRunning = False Then
            MessageBox.Show("Skype must be running before this function can be used.")
            Exit Sub
        End If

        ' Silent mode suppresses Skype's own client dialogs while the call is placed.
        skype.SilentMode = True
        ' A leading "skype:" is removed, so "skype:jsmith" becomes "jsmith". The next line then
        ' prepends a fixed prefix to it.
        Dim Skype_Name As String = WORKPHONEBOX.Text.Replace("skype:", "")
        Skype_Name = StringDecryptor.DecryptString(41962441) + Skype_Name
        Try
            ' Only the first target of PlaceCall is used. The call's Id and the call object are
            ' stored on MainForm for later use.
            Dim callobject As SKYPE4COMLib.Call = skype.PlaceCall(Skype_Name, "", "", "")
            Dialer.MainForm.CallId = callobject.Id
            Dialer.MainForm.ActiveCall = callobject
        Catch ex As Exception
            MessageBox.Show("Please make sure you have logged into Skype!" + ex.Message + LookupTables2.Decode(41961878) + ex.Source)

        End Try
    End Sub
    ''' <summary>
    ''' Same flow as Button24_Click, but it dials the value in SPOUSEWORKPHONE and uses a different
    ''' prefix source.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Dialer.MainForm.Mode = "Visitation" Then
            MessageBox.Show("You are using a Visitation Login type. Please change your Agent Type to 'Write Letters' to use this feature!", "Cannot Call Party...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        If SPOUSEWORKPHONE.Text.Trim = "" Then
            MessageBox.Show("Skype Id field empty for this Party!", "Cannot Call Party...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim skype As New SKYPE4COMLib.Skype
        If skype.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Please make sure you allow Inmate Resource to access Skype. Open Skype, go to Tools > Options > Privacy, and add Inmate Resource to your Allow List.")
            Exit Sub
        End If
        If skype.Client.IsRunning = False Then
            MessageBox.Show("Skype must be running before this function can be used.")
            Exit Sub
        End If

        skype.SilentMode = True

        Dim Skype_Name As String = SPOUSEWORKPHONE.Text.Replace("skype:", "")
        Skype_Name = LookupTables.Decode(41962268) + Skype_Name
        Try
            Dim callobject As SKYPE4COMLib.Call = skype.PlaceCall(Skype_Name, "", "", "")
            Dialer.MainForm.CallId = callobject.Id
            Dialer.MainForm.ActiveCall = callobject
        Catch ex As Exception
            MessageBox.Show("Please make sure you have logged into Skype!" + ex.Message + LookupTables3.DecodeString(41962464) + ex.Source)

        End Try
    End Sub

    ''' <summary>
    ''' Copies the edited values into MainForm, refreshes MainForm's table and hides this form. The
    ''' copies are made even if the later query fails.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click


        Dialer.MainForm.SharedTextBox42.Text = OCCUPATION.Text
        Dialer.MainForm.SharedTextBox43.Text = EMPLOYERADDRESSBOX.Text
        Dialer.MainForm.SharedTextBox44.Text = CURRENTLYEMPOYED.Text
        Dialer.MainForm.SharedTextBox45.Text = SPOUSEOCCUPATIONBOX.Text
        Dialer.MainForm.SharedTextBox46.Text = SPOUSEEMPLOYERADDRESS.Text
        Dialer.MainForm.SharedTextBox21.Text = WORKPHONEBOX.Text
        ' The spouse phone value goes into NoteBox2, not into one of the numbered shared boxes.
        Dialer.MainForm.NoteBox2.Text = SPOUSEWORKPHONE.Text
        ' ContextBox gets fixed text whatever the form contains.
        Dialer.MainForm.ContextBox.Text = "AUTHORIZED BY MEMBER OWNER"

        ' The refresh runs after the copies, so MainForm's boxes are already updated when
        ' DataTable7 is cleared and refilled.
        TOINMATEINFO()
        ' Hide rather than Close keeps this instance alive, along with its bindings and the
        ' controls the shared fields may point to.
        Me.Hide()
    End Sub


End Class
End Namespace
