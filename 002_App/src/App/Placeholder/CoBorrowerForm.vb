' Shows the two co-debtors of the current case and lets the user edit them, record entries for
' them and call their phone numbers. On load it reads the accounts rows whose Case_No equals
' MainForm.StatusText and binds each text box on the form to a CODEBTOR1 or CODEBTOR2 column. The
' edit and record-entry buttons pass this form's own text boxes to other dialogs through the
' shared Borrower1 and Borrower2 fields and DialogTitle, so those fields must be set before the
' dialog opens. Four call buttons dial a co-debtor number through the Skype COM library and store
' the resulting call on MainForm. The image button hides the form and reloads MainForm.DataTable7
' for the same case.
Imports SKYPE4COMLib
Namespace App.Placeholder
''' <summary>
''' Every database read here rebuilds its connection string from the saved login boxes on LoginForm,
''' so a change to those boxes takes effect on the next load without reopening this form.
''' </summary>
Friend NotInheritable Class CoBorrowerForm
    ' The database of the two accounts connections below is named nowhere; like
    ' Dialer/MainForm.Search.vb:72 it is the login user's own database.
    Private ReadOnly Property mdbname As String
        Get
            ' The value is read anew on each access, so the user id and the database name in the
            ' connection strings always come from the same box.
            Return Dialer.LoginForm.SavedUsernameBox.Text
        End Get
    End Property
    ''' <summary>
    ''' Shared hand-off slots for co-debtor 1. Button5 and Button7 point them at this form's text
    ''' boxes, and Button8 points them at co-debtor 2's boxes. TextBox is a reference type, so a
    ''' dialog that reads or edits these fields works on the live boxes of this form, not on copies.
    ''' </summary>
    Public Shared Borrower1FirstName As System.Windows.Forms.TextBox
    Public Shared Borrower1MiddleName As System.Windows.Forms.TextBox
    Public Shared Borrower1LastName As System.Windows.Forms.TextBox
    Public Shared Borrower1Address As System.Windows.Forms.TextBox
    Public Shared Borrower1Address2 As System.Windows.Forms.TextBox
    Public Shared Borrower1City As System.Windows.Forms.TextBox
    Public Shared Borrower1State As System.Windows.Forms.TextBox
    Public Shared Borrower1Zip As System.Windows.Forms.TextBox
    Public Shared Borrower1PrimaryPhone As System.Windows.Forms.TextBox
    Public Shared Borrower1SecondaryPhone As System.Windows.Forms.TextBox
    Public Shared Borrower1Social As System.Windows.Forms.TextBox
    Public Shared Borrower1Occupation As System.Windows.Forms.TextBox
    Public Shared Borrower1Employer As System.Windows.Forms.TextBox
    Public Shared Borrower1EmployerAddress As System.Windows.Forms.TextBox
    Public Shared Borrower1EmployerCity As System.Windows.Forms.TextBox
    Public Shared Borrower1EmployerState As System.Windows.Forms.TextBox
    Public Shared Borrower1EmployerZip As System.Windows.Forms.TextBox
    Public Shared Borrower1ContactInfo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shared hand-off slots for co-debtor 2, filled only by Button6 before Borrower2Dialog opens.
    ''' They stay Nothing until that button has been clicked once.
    ''' </summary>
    Public Shared Borrower2FirstName As System.Windows.Forms.TextBox
    Public Shared Borrower2MiddleName As System.Windows.Forms.TextBox
    Public Shared Borrower2LastName As System.Windows.Forms.TextBox
    Public Shared Borrower2Address As System.Windows.Forms.TextBox
    Public Shared Borrower2Address2 As System.Windows.Forms.TextBox
    Public Shared Borrower2City As System.Windows.Forms.TextBox
    Public Shared Borrower2State As System.Windows.Forms.TextBox
    Public Shared Borrower2Zip As System.Windows.Forms.TextBox
    Public Shared Borrower2PrimaryPhone As System.Windows.Forms.TextBox
    Public Shared Borrower2SecondaryPhone As System.Windows.Forms.TextBox
    Public Shared Borrower2Social As System.Windows.Forms.TextBox
    Public Shared Borrower2Occupation As System.Windows.Forms.TextBox
    Public Shared Borrower2Employer As System.Windows.Forms.TextBox
    Public Shared Borrower2EmployerAddress As System.Windows.Forms.TextBox
    Public Shared Borrower2EmployerCity As System.Windows.Forms.TextBox
    Public Shared Borrower2EmployerState As System.Windows.Forms.TextBox
    Public Shared Borrower2EmployerZip As System.Windows.Forms.TextBox
    Public Shared Borrower2ContactInfo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Set only by the record-entry buttons, to "Co-Debtor 1" or "Co-Debtor 2". Both buttons fill
    ''' the same Borrower1 slots, so this text is the only shared value that tells a dialog which
    ''' co-debtor it received.
    ''' </summary>
    Public Shared DialogTitle As String

    ''' <summary>
    ''' Only runs the designer setup. The data is loaded later, in the Load handler, because the
    ''' query depends on MainForm.StatusText at the time the form is shown.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Refills the shared MainForm.DataTable7 with the accounts rows for the current case number,
    ''' for other forms that read that table. Errors are reported in a message box and not rethrown,
    ''' so a failed load leaves DataTable7 empty because it was cleared first.
    ''' </summary>
    Private Sub LoadAccounts()
        Dim SQLConnection1 As New MySql.Data.MySqlClient.MySqlConnection
        Dim SQLCommand1 As New MySql.Data.MySqlClient.MySqlCommand
        Dim SQLDataAdapter1 As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' The table is cleared before Fill because Fill adds rows to an existing table. Without
        ' this, each reload would stack another copy of the case rows on top of the previous ones.
        Dialer.MainForm.DataTable7.Clear()
        Dim caseNo As String = Dialer.MainForm.StatusText
        Dim Command As String
        Command = "SELECT * FROM Accounts  where Case_No = @CaseNo"
        ' The password is wrapped in double quotes and any quote inside it is doubled, so a
        ' password with a semicolon or quote stays one value. For example, a"b is written as
        ' password="a""b".
        SQLConnection1.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
            & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
            & "database=" & mdbname
        Try
            SQLConnection1.Open()

            ' The inner Try catches query errors and the outer one catches connection errors, so
            ' the two failures get different messages.
            Try
                SQLCommand1.Connection = SQLConnection1
                SQLCommand1.CommandText = Command
                ' The case number is sent as a parameter instead of being pasted into the SQL
                ' text, so quotes or other characters in StatusText cannot change the query.
                SQLCommand1.Parameters.AddWithValue("@CaseNo", caseNo)

                SQLDataAdapter1.SelectCommand = SQLCommand1
                SQLDataAdapter1.Fill(Dialer.MainForm.DataTable7)

            Catch due As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error " & due.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
        Finally
            ' Runs on success and on both caught errors. A connection that never opened is skipped
            ' by the state check.
            If SQLConnection1.State <> ConnectionState.Closed Then
                SQLConnection1.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Loads the current case into a local table and binds the co-debtor text boxes to it. Each
    ''' binding shows the table's current row, which is the first row after the fill. If several
    ''' accounts share one Case_No, only that first row appears here.
    ''' </summary>
    Private Sub CoBorrowerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SQLConnection1 As New MySql.Data.MySqlClient.MySqlConnection
        Dim SQLCommand1 As New MySql.Data.MySqlClient.MySqlCommand
        Dim SQLDataAdapter1 As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim DataTable1 As New DataTable
        Dim sql As String
        ' The same query as LoadAccounts, but it fills a new local table, so the bindings below
        ' never share rows with MainForm.DataTable7.
        sql = "SELECT * FROM accounts where Case_No = @CaseNo"
        SQLConnection1.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
            & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
            & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
            & "database=" & mdbname
        Try
            SQLConnection1.Open()

            Try
                SQLCommand1.Connection = SQLConnection1
                SQLCommand1.CommandText = sql
                ' StatusText is read again at load time, so the form shows whichever case MainForm
                ' held when it opened.
                SQLCommand1.Parameters.AddWithValue("@CaseNo", Dialer.MainForm.StatusText.ToString())

                SQLDataAdapter1.SelectCommand = SQLCommand1
                ' On a query error the message is shown and the bindings below are skipped.
                SQLDataAdapter1.Fill(DataTable1)

            Catch due As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error " & due.Message)
                ' This Return and the one for connection errors still run the Finally block, so
                ' the connection is closed before the handler exits without any bindings.
                Return
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
            Return
        Finally
            If SQLConnection1.State <> ConnectionState.Closed Then
                SQLConnection1.Close()
            End If
        End Try

        ' A binding added to a control that already has one for the same property throws. Because
        ' of that, these Add calls must run only once for each form instance, which is why they
        ' sit in the Load handler.
        CoBorrower1FirstName.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1FIRSTNAME"))
        CoBorrower1MiddleName.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1MIDDLENAME"))
        CoBorrower1LastName.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1LASTNAME"))
        CoBorrower1Address.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1ADDRESS"))
        CoBorrower1Address2.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1ADDRESS2"))
        CoBorrower1City.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1CITY"))
        CoBorrower1State.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1STATE"))
        CoBorrower1Zip.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1ZIP"))
        CoBorrower1PrimaryPhone.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1PRIMARYPHONE"))
        CoBorrower1SecondaryPhone.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1SECONDARYPHONE"))
        CoBorrower1Social.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1SOCIAL"))
        CoBorrower1Occupation.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1OCCUPATION"))
        CoBorrower1Employer.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1EMPLOYER"))
        CoBorrower1EmployerAddress.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1EMPLOYERADDRESS"))
        CoBorrower1EmployerCity.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1EMPLOYERCITY"))
        CoBorrower1EmployerState.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1EMPLOYERSTATE"))
        CoBorrower1EmployerZip.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1EMPLOYERZIP"))
        CoBorrower1ContactInfo.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR1CONTACTINFO"))
        CoBorrower2FirstName.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2FIRSTNAME"))
        CoBorrower2MiddleName.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2MIDDLENAME"))
        CoBorrower2LastName.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2LASTNAME"))
        CoBorrower2Address.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2ADDRESS"))
        CoBorrower2Address2.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2ADDRESS2"))
        CoBorrower2City.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2CITY"))
        CoBorrower2State.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2STATE"))
        CoBorrower2Zip.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2ZIP"))
        CoBorrower2PrimaryPhone.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2PRIMARYPHONE"))
        CoBorrower2SecondaryPhone.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2SECONDARYPHONE"))
        CoBorrower2Social.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2SOCIAL"))
        CoBorrower2Occupation.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2OCCUPATION"))
        CoBorrower2Employer.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2EMPLOYER"))
        CoBorrower2EmployerAddress.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2EMPLOYERADDRESS"))
        CoBorrower2EmployerCity.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2EMPLOYERCITY"))
        CoBorrower2EmployerState.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2EMPLOYERSTATE"))
        CoBorrower2EmployerZip.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2EMPLOYERZIP"))
        CoBorrower2ContactInfo.DataBindings.Add(New Binding("Text", DataTable1, "CODEBTOR2CONTACTINFO"))
    End Sub

    ''' <summary>
    ''' Points the co-debtor 1 slots at this form's boxes and opens CodebtorForm modally. Disposing
    ''' it after ShowDialog returns releases the dialog but leaves the shared fields pointing at
    ''' this form's boxes.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Borrower1FirstName = CoBorrower1FirstName
        Borrower1MiddleName = CoBorrower1MiddleName
        Borrower1LastName = CoBorrower1LastName
        Borrower1Address = CoBorrower1Address
        Borrower1Address2 = CoBorrower1Address2
        Borrower1City = CoBorrower1City
        Borrower1State = CoBorrower1State
        Borrower1Zip = CoBorrower1Zip
        Borrower1PrimaryPhone = CoBorrower1PrimaryPhone
        Borrower1SecondaryPhone = CoBorrower1SecondaryPhone
        Borrower1Social = CoBorrower1Social
        Borrower1Occupation = CoBorrower1Occupation
        Borrower1Employer = CoBorrower1Employer
        Borrower1EmployerAddress = CoBorrower1EmployerAddress
        Borrower1EmployerCity = CoBorrower1EmployerCity
        Borrower1EmployerState = CoBorrower1EmployerState
        Borrower1EmployerZip = CoBorrower1EmployerZip
        Borrower1ContactInfo = CoBorrower1ContactInfo
        Dim editForm As New CodebtorForm
        editForm.ShowInTaskbar = False
        editForm.ShowDialog()
        editForm.Dispose()
    End Sub

    ''' <summary>
    ''' Does the same as Button5 for co-debtor 2, using the Borrower2 slots and Borrower2Dialog.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Borrower2FirstName = CoBorrower2FirstName
        Borrower2MiddleName = CoBorrower2MiddleName
        Borrower2LastName = CoBorrower2LastName
        Borrower2Address = CoBorrower2Address
        Borrower2Address2 = CoBorrower2Address2
        Borrower2City = CoBorrower2City
        Borrower2State = CoBorrower2State
        Borrower2Zip = CoBorrower2Zip
        Borrower2PrimaryPhone = CoBorrower2PrimaryPhone
        Borrower2SecondaryPhone = CoBorrower2SecondaryPhone
        Borrower2Social = CoBorrower2Social
        Borrower2Occupation = CoBorrower2Occupation
        Borrower2Employer = CoBorrower2Employer
        Borrower2EmployerAddress = CoBorrower2EmployerAddress
        Borrower2EmployerCity = CoBorrower2EmployerCity
        Borrower2EmployerState = CoBorrower2EmployerState
        Borrower2EmployerZip = CoBorrower2EmployerZip
        Borrower2ContactInfo = CoBorrower2ContactInfo
        Dim editForm As New Borrower2Dialog
        editForm.ShowInTaskbar = False
        editForm.ShowDialog()
        editForm.Dispose()
    End Sub

    ''' <summary>
    ''' Calls co-debtor 1's primary number. The checks run in order, and each returns early with its
    ''' own message: calling disabled in MainForm.Mode, blank number, Skype API not attachable,
    ''' Skype client not running. Only after all four pass is a call placed.
    ''' </summary>
    Private Sub codebtor1callprim_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If Dialer.MainForm.Mode = "Call Disabled" Then
            MessageBox.Show("Calling is diseabled due to either not using 3CX or current extension held by another agent.", "Calling Disabled.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' Trim means a box holding only spaces counts as empty. The number sent to Skype is built
        ' from the untrimmed text.
        If CoBorrower1PrimaryPhone.Text.Trim = "" Then
            MessageBox.Show("You must input a number to call.", "Input Number.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        ' A new Skype COM object is created on every click. It is viewed through ISkype only to
        ' read AttachmentStatus.
        Dim Skype1 As SKYPE4COMLib.Skype = New SkypeClass 'Set up Skype.
        Dim Skype As ISkype = Skype1

        If Skype.AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype is running in headless v nonheadless mode. Please close skype and use 3cx softphone or restart skype normally.")
            Return
        End If

        If Skype1.Client.IsRunning = False Then
            MessageBox.Show("Please start Skype before trying to place a call.")
            Return
        End If

        Skype1.SilentMode = True 'Dont show skype window when calling. 
        ' Only dashes are removed before "011" is put in front. For example, 555-123-4567 becomes
        ' 0115551234567, while spaces or brackets stay in the string.
        Dim cNum = CoBorrower1PrimaryPhone.Text.Replace("-", "")
        cNum = "011" & cNum
        Try
            Dim Call1 As SKYPE4COMLib.Call = Skype1.PlaceCall(cNum, "", "", "") ' Call the requested contact.
            ' MainForm keeps both the id and the call object of the last placed call, so a new
            ' call from any of these buttons replaces the earlier one there.
            Dialer.MainForm.CallId = Call1.Id
            Dialer.MainForm.ActiveCall = Call1
        Catch err As Exception
            ' Any exception from PlaceCall is caught, including COM errors. In that case
            ' MainForm's call fields keep their previous values.
            MessageBox.Show("Unable to make call due to an error. " & err.Message & vbCrLf & err.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as the primary-number handler above, but dials co-debtor 1's
    ''' secondary number.
    ''' </summary>
    Private Sub codebtor1callsec_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Dialer.MainForm.Mode = "Call Disabled" Then
            MessageBox.Show("Calling is diseabled due to either not using 3CX or current extension held by another agent.", "Calling Disabled.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        If CoBorrower1SecondaryPhone.Text.Trim = "" Then
            MessageBox.Show("You must input a number to call.", "Input Number.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim Skype1 As SKYPE4COMLib.Skype = New SkypeClass 'Set up Skype.
        Dim Skype As ISkype = Skype1

        If Skype.AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype is running in headless v nonheadless mode. Please close skype and use 3cx softphone or restart skype normally.")
            Return
        End If

        If Skype1.Client.IsRunning = False Then
            MessageBox.Show("Please start Skype before trying to place a call.")
            Return
        End If

        Skype1.SilentMode = True 'Dont show skype window when calling. 
        Dim cNum = CoBorrower1SecondaryPhone.Text.Replace("-", "")
        cNum = "011" & cNum
        Try
            Dim Call1 As SKYPE4COMLib.Call = Skype1.PlaceCall(cNum, "", "", "") ' Call the requested contact.
            Dialer.MainForm.CallId = Call1.Id
            Dialer.MainForm.ActiveCall = Call1
        Catch err As Exception
            MessageBox.Show("Unable to make call due to an error. " & err.Message & vbCrLf & err.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as co-debtor 1's handlers, but dials co-debtor 2's primary number.
    ''' </summary>
    Private Sub codebtor2callprim_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Dialer.MainForm.Mode = "Call Disabled" Then
            MessageBox.Show("Calling is diseabled due to either not using 3CX or current extension held by another agent.", "Calling Disabled.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        If CoBorrower2PrimaryPhone.Text.Trim = "" Then
            MessageBox.Show("You must input a number to call.", "Input Number.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim Skype1 As SKYPE4COMLib.Skype = New SkypeClass 'Set up Skype.
        Dim Skype As ISkype = Skype1

        If Skype.AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype is running in headless v nonheadless mode. Please close skype and use 3cx softphone or restart skype normally.")
            Return
        End If

        If Skype1.Client.IsRunning = False Then
            MessageBox.Show("Please start Skype before trying to place a call.")
            Return
        End If

        Skype1.SilentMode = True 'Dont show skype window when calling. 
        Dim cNum = CoBorrower2PrimaryPhone.Text.Replace("-", "")
        cNum = "011" & cNum
        Try
            Dim Call1 As SKYPE4COMLib.Call = Skype1.PlaceCall(cNum, "", "", "") ' Call the requested contact.
            Dialer.MainForm.CallId = Call1.Id
            Dialer.MainForm.ActiveCall = Call1
        Catch err As Exception
            MessageBox.Show("Unable to make call due to an error. " & err.Message & vbCrLf & err.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as the other call handlers, but dials co-debtor 2's secondary number.
    ''' </summary>
    Private Sub codebtor2callsec_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Dialer.MainForm.Mode = "Call Disabled" Then
            MessageBox.Show("Calling is diseabled due to either not using 3CX or current extension held by another agent.", "Calling Disabled.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        If CoBorrower2SecondaryPhone.Text.Trim = "" Then
            MessageBox.Show("You must input a number to call.", "Input Number.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim Skype1 As SKYPE4COMLib.Skype = New SkypeClass 'Set up Skype.
        Dim Skype As ISkype = Skype1

        If Skype.AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype is running in headless v nonheadless mode. Please close skype and use 3cx softphone or restart skype normally.")
            Return
        End If

        If Skype1.Client.IsRunning = False Then
            MessageBox.Show("Please start Skype before trying to place a call.")
            Return
        End If

        Skype1.SilentMode = True 'Dont show skype window when calling. 
        Dim cNum = CoBorrower2SecondaryPhone.Text.Replace("-", "")
        cNum = "011" & cNum
        Try
            Dim Call1 As SKYPE4COMLib.Call = Skype1.PlaceCall(cNum, "", "", "") ' Call the requested contact.
            Dialer.MainForm.CallId = Call1.Id
            Dialer.MainForm.ActiveCall = Call1
        Catch err As Exception
            MessageBox.Show("Unable to make call due to an error. " & err.Message & vbCrLf & err.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Opens Payments.RecordEntryForm for co-debtor 1, but only after the required fields pass the
    ''' check. Those fields are first name, last name, address, city, state and zip. Middle name,
    ''' second address line, phones, social and employer fields may be blank.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Or evaluates every test even after one fails, which is harmless here because each test
        ' only reads Text. For example, a blank city alone is enough to show the message and
        ' return before any shared field is set.
        If CoBorrower1FirstName.Text.Trim = "" Or CoBorrower1LastName.Text.Trim = "" Or CoBorrower1Address.Text.Trim = "" Or CoBorrower1City.Text.Trim = "" Or CoBorrower1State.Text.Trim = "" Or CoBorrower1Zip.Text.Trim = "" Then
            MessageBox.Show("Name, address, city, state and zip are required.", "Missing Information.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Borrower1FirstName = CoBorrower1FirstName
        Borrower1MiddleName = CoBorrower1MiddleName
        Borrower1LastName = CoBorrower1LastName
        Borrower1Address = CoBorrower1Address
        Borrower1Address2 = CoBorrower1Address2
        Borrower1City = CoBorrower1City
        Borrower1State = CoBorrower1State
        Borrower1Zip = CoBorrower1Zip
        Borrower1PrimaryPhone = CoBorrower1PrimaryPhone
        Borrower1SecondaryPhone = CoBorrower1SecondaryPhone
        Borrower1Social = CoBorrower1Social
        Borrower1Occupation = CoBorrower1Occupation
        Borrower1Employer = CoBorrower1Employer
        Borrower1EmployerAddress = CoBorrower1EmployerAddress
        Borrower1EmployerCity = CoBorrower1EmployerCity
        Borrower1EmployerState = CoBorrower1EmployerState
        Borrower1EmployerZip = CoBorrower1EmployerZip
        Borrower1ContactInfo = CoBorrower1ContactInfo
        ' The title is set after the slots, and both are in place before ShowDialog, which is the
        ' point where the entry form can first read them.
        DialogTitle = "Co-Debtor 1"
        Dim entryForm As New Payments.RecordEntryForm
        entryForm.ShowInTaskbar = False
        entryForm.ShowDialog()
        entryForm.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the same check as Button7, but on co-debtor 2's boxes.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If CoBorrower2FirstName.Text.Trim = "" Or CoBorrower2LastName.Text.Trim = "" Or CoBorrower2Address.Text.Trim = "" Or CoBorrower2City.Text.Trim = "" Or CoBorrower2State.Text.Trim = "" Or CoBorrower2Zip.Text.Trim = "" Then
            MessageBox.Show("Name, address, city, state and zip are required.", "Missing Information.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' Co-debtor 2's boxes are placed in the Borrower1 slots, the same slots Button7 fills, so
        ' RecordEntryForm always reads from one set of fields. The Borrower2 slots are left
        ' unchanged by this handler.
        Borrower1FirstName = CoBorrower2FirstName
        Borrower1MiddleName = CoBorrower2MiddleName
        Borrower1LastName = CoBorrower2LastName
        Borrower1Address = CoBorrower2Address
        Borrower1Address2 = CoBorrower2Address2
        Borrower1City = CoBorrower2City
        Borrower1State = CoBorrower2State
        Borrower1Zip = CoBorrower2Zip
        Borrower1PrimaryPhone = CoBorrower2PrimaryPhone
        Borrower1SecondaryPhone = CoBorrower2SecondaryPhone
        Borrower1Social = CoBorrower2Social
        Borrower1Occupation = CoBorrower2Occupation
        Borrower1Employer = CoBorrower2Employer
        Borrower1EmployerAddress = CoBorrower2EmployerAddress
        Borrower1EmployerCity = CoBorrower2EmployerCity
        Borrower1EmployerState = CoBorrower2EmployerState
        Borrower1EmployerZip = CoBorrower2EmployerZip
        Borrower1ContactInfo = CoBorrower2ContactInfo
        DialogTitle = "Co-Debtor 2"
        Dim entryForm As New Payments.RecordEntryForm
        entryForm.ShowInTaskbar = False
        entryForm.ShowDialog()
        entryForm.Dispose()
    End Sub

    ''' <summary>
    ''' Hides the form instead of closing it, so its controls and bindings stay alive, then refills
    ''' MainForm.DataTable7 from the database. The status text is set even when LoadAccounts has
    ''' shown an error.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Me.Hide()
        LoadAccounts()
        Dialer.MainForm.ContextBox.Text = "Credit Bureau Information reset."
    End Sub

End Class
End Namespace
