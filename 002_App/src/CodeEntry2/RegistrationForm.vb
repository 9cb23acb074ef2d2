' Loads one applicant's demographic row from MySQL when the form opens and binds its columns to
' the form's text boxes. The row is keyed by Dialer.MainForm.StatusText. The bound DataTable is
' also kept in the shared PatientData field, so UpdateRecord can clear and refill it in place; the
' bindings then show the fresh values without being rebuilt. That refresh runs when ReasonBox
' receives the exact text "INSERT INFO". Two buttons dial the primary or secondary phone through
' Skype and store the call on Dialer.MainForm, and both refuse while MainForm.Mode is "ADD
' APPLICANT".
Imports MySql.Data.MySqlClient
Namespace CodeEntry2
    Friend Class RegistrationForm
        ''' <summary>
        ''' Shared reference to the box whose text change triggers a refresh; it is set before the
        ''' intake dialog opens, so other code can reach ReasonBox through it.
        ''' </summary>
        Public Shared SelectedField As TextBox
        Private Sub Button1_Click(ByVal Button1 As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
            ' Assigned before ShowDialog so the field already points at ReasonBox for the whole
            ' time the modal dialog is open.
            SelectedField = ReasonBox
            Dim forma As New PatientIntakeForm
            forma.ShowInTaskbar = False
            forma.ShowDialog()

        End Sub
        ''' <summary>
        ''' Same DataTable instance the Load bindings use, assigned only at the end of a successful
        ''' Load; UpdateRecord refills it rather than replacing it so those bindings stay attached.
        ''' </summary>
        Public Shared PatientData As DataTable
        Private Sub APPLICANTDEMOGRAPHICS(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Dim MyCon As New MySqlConnection
            Dim SqlCmd As New MySqlCommand
            Dim SqlDa As New MySqlDataAdapter
            Dim DDS As New DataTable
            Dim SQLString As String
            Dim SQLEnd As String

            ' Credentials come from LoginForm's saved boxes. The password is wrapped in double
            ' quotes with embedded quotes doubled, so a"b becomes "a""b" and a password holding ;
            ' or " still parses as one value.
            MyCon.ConnectionString = "" _
           & "SERVER=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
           & "UID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
           & "PWD=""" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;" _
           & "DATABASE=mysql;"

            SQLEnd = ""
            SQLString = "Select * from dataappdemort where idnumber = "
            ' The id is sent as a parameter, not concatenated into the text, and SQLEnd adds
            ' nothing here.
            SQLString = SQLString & "@idnumber" & SQLEnd

            MyCon.ConnectionString = "" _
            & "SERVER=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
            & "UID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "PWD=""" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;" _
            & "DATABASE=mysql;"

            'Try the database connection.
            Try
                MyCon.Open()
                ' Command errors are caught here and connection errors below. Both show a
                ' message and leave Load before any binding is made.
                Try
                    SqlCmd.Connection = MyCon
                    SqlCmd.CommandText = SQLString
                    ' The key is whatever StatusText.ToString returns, bound to @idnumber.
                    SqlCmd.Parameters.AddWithValue("@idnumber", Dialer.MainForm.StatusText.ToString)
                    SqlDa.SelectCommand = SqlCmd
                    'Loads the DataAdapter object
                    SqlDa.Fill(DDS)
                Catch SqlEx As MySqlException
                    ' Exit Sub skips all bindings, so the boxes stay unbound; the Finally below
                    ' still closes the connection.
                    MsgBox("There was an error executing the SQL command: " & SqlEx.Message)
                    Exit Sub
                End Try

            Catch MyConError As MySqlException
                MessageBox.Show("DATABASE CONNECTION FAILURE! " & MyConError.Message)
                Exit Sub
            Finally
                ' Finally runs on every path, including the Exit Sub in either Catch, so the
                ' connection is closed whether Fill succeeded or not.
                If MyCon.State <> ConnectionState.Closed Then
                    MyCon.Close()
                End If
            End Try


            'Bind the different fields to the record set.
            FirstNameBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "first_name"))
            ' Each box binds its Text to one column; with zero matching rows the boxes stay blank,
            ' and with several they show the table's current row, the first.
            MiddleNameBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "on1"))
            LastNameBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "last_name"))
            AddressBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "address"))
            Address2Box.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "address2"))
            CityBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "city"))
            StateBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "state"))
            ZipBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "zip"))
            SocialBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "SSN"))
            BirthDateBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "dob"))
            EmployerBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "employer"))
            EmployerAddressBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "employeraddress"))
            EmployerCityBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "employercity"))
            EmployerStateBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "employerstate"))
            EmployerZipBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "employerzip"))
            PrimaryPhoneBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "phone1"))
            SecondaryPhoneBox.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DDS, "seco"))
            ' Published only after binding succeeds, which is what lets UpdateRecord find a table
            ' to refill.
            PatientData = DDS


        End Sub

        Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReasonBox.TextChanged
            ' Exact, case-sensitive match; any other text is simply wiped.
            If ReasonBox.Text = "INSERT INFO" Then
                UpdateRecord()
            End If
            ' Clearing the box raises TextChanged once more, which finds no match and sets ""
            ' again without raising another event, so there is no loop.
            ReasonBox.Text = ""


        End Sub
        ''' <summary>
        ''' Reruns Load's query but fills the existing PatientData table, so every box bound in Load
        ''' picks up the current database values; errors are shown and the form keeps the emptied
        ''' table.
        ''' </summary>
        Private Sub UpdateRecord()


            Dim MyCon As New MySqlConnection
            Dim SqlCmd As New MySqlCommand
            Dim SqlDa As New MySqlDataAdapter
            Dim SQLString As String
            Dim SQLEnd As String

            'we must clear the record set because it is updated from the last pull
            PatientData.Clear()
            'Now we make another pull to get the current database copy
            MyCon.ConnectionString = "" _
           & "SERVER=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
           & "UID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
           & "PWD=""" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;" _
           & "DATABASE=mysql;"

            SQLEnd = ""
            SQLString = "Select * from dataappdemort where idnumber = "
            SQLString = SQLString & "@idnumber" & SQLEnd

            MyCon.ConnectionString = "" _
            & "SERVER=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
            & "UID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "PWD=""" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;" _
            & "DATABASE=mysql;"

            'Try the database connection.
            Try
                MyCon.Open()
                ' No Exit Sub is needed in these Catch blocks because nothing follows the Try; the
                ' table is left cleared if the query fails.
                Try
                    SqlCmd.Connection = MyCon
                    SqlCmd.CommandText = SQLString
                    SqlCmd.Parameters.AddWithValue("@idnumber", Dialer.MainForm.StatusText.ToString)
                    SqlDa.SelectCommand = SqlCmd
                    'Loads the DataAdapter object
                    SqlDa.Fill(PatientData)
                Catch SqlEx As MySqlException
                    MsgBox("There was an error executing the SQL command: " & SqlEx.Message)
                End Try

            Catch MyConError As MySqlException
                MessageBox.Show("DATABASE CONNECTION FAILURE! " & MyConError.Message)
            Finally
                If MyCon.State <> ConnectionState.Closed Then
                    MyCon.Close()
                End If
            End Try


        End Sub

        Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButtonValue.Click
            ' A record still being added has no saved row to dial from, so calling is refused
            ' until it is saved.
            If Dialer.MainForm.Mode = "ADD APPLICANT" Then
                MessageBox.Show("SAVE INFO FIRST!", "ResidentReview=1", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Whitespace-only numbers count as missing.
            If SecondaryPhoneBox.Text.Trim = "" Then
                MessageBox.Show("NO SECONDARY PHONE ON RECORD", "ResidentReview=2", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim MyPhone As SKYPE4COMLib.Skype
            ' A fresh Skype COM object is created on each click; the two checks below stop before
            ' any call if Skype cannot be attached or its client is not running.
            MyPhone = New SKYPE4COMLib.SkypeClass()
            Dim xstring As String
            With MyPhone
                If .AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
                    MessageBox.Show("SKYPE IS NOT AVAILABLE")
                    Exit Sub
                End If
                'Check to make sure Skype is running. 
                If Not .Client.IsRunning Then
                    MessageBox.Show("SKYPE IS NOT RUNNING")
                    Exit Sub
                End If
                ' Suppresses Skype's own prompts so only the placed call rings.
                .SilentMode = True
                'Sets it so that only the call that is selected will ring, no test messages or anything will. 
                xstring = SecondaryPhoneBox.Text.Replace("-", "")
                ' Only hyphens are removed: 555-123-4567 becomes "call 5551234567", while spaces
                ' or parentheses pass through unchanged.
                xstring = "call " & xstring

                Try
                    ' The returned call's Id and object are stored on MainForm so other code can
                    ' reach the call in progress; any failure here is reported rather than thrown.
                    Dim obj As SKYPE4COMLib.Call = .PlaceCall(xstring, "1", "", "1")
                    Dialer.MainForm.CallId = obj.Id
                    Dialer.MainForm.ActiveCall = obj
                Catch ex As Exception
                    MessageBox.Show("EXCEPTION ESTABLISHING OUTGOING CALL! " & ex.Message & "  " & ex.Source)
                End Try

            End With

        End Sub


        ''' <summary>
        ''' Same flow as the secondary-phone button, dialing PrimaryPhoneBox instead.
        ''' </summary>
        Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallPrimaryButton.Click
            If Dialer.MainForm.Mode = "ADD APPLICANT" Then
                MessageBox.Show("FIRST SAVE THE" & vbNewLine & "NEW INFO !!", "ResidentReview=8", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If PrimaryPhoneBox.Text.Trim = "" Then
                MessageBox.Show("NO PRIMARY PHONE ON FILE", "ResidentReview=9", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim MyPhone As SKYPE4COMLib.Skype
            MyPhone = New SKYPE4COMLib.SkypeClass()
            Dim xstring As String

            With MyPhone
                If .AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
                    MessageBox.Show("SKYPE IS NOT AVAILABLE")
                    Exit Sub
                End If
                If Not .Client.IsRunning Then
                    MessageBox.Show("SKYPE IS NOT RUNNING")
                    Exit Sub
                End If
                .SilentMode = True
                'Sets it so that only the call that is selected will ring, no test messages or anything will. 
                xstring = PrimaryPhoneBox.Text.Replace("-", "")
                xstring = "call " & xstring

                Try
                    Dim obj As SKYPE4COMLib.Call = .PlaceCall(xstring, "1", "", "1")
                    Dialer.MainForm.CallId = obj.Id
                    Dialer.MainForm.ActiveCall = obj
                Catch ex As Exception
                    MessageBox.Show("EXCEPTION ESTABLISHING OUTGOING CALL! " & ex.Message & " " & ex.Source)
                End Try

            End With

        End Sub

        ''' <summary>
        ''' Hides rather than closes, so this instance and its bound data remain, then sets
        ''' MainForm's ContextBox to "SSN SEARCH".
        ''' </summary>
        Private Sub imgCheck_Click() Handles SubmitImageButton.Click
            Me.Hide()
            Dialer.MainForm.ContextBox.Text = "SSN SEARCH"

        End Sub


    End Class
End Namespace
