Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.IO
Namespace App.Ui
Public NotInheritable Class ClaimStatusForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These are shared, so every instance of the form sees the same claim, operator, table and
    ''' last status.
    ''' </summary>
    Public Shared ClaimId As String
    Public Shared OperatorName As String
    Public Shared ClaimsTable As DataTable
    Public Shared LastStatus As String

    Public Shared SelectedTextBox As TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ClaimStatusForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim expectedText As String
        Dim expectedAmount As Double
        Dim feeText As String

        Dim feeAmount As Double

        ' The box holds either this exact sentinel text or a number; anything else fails the
        ' implicit conversion to Double on the next line and throws.
        If Billing.MainForm.ContactBox2.Text.Trim = "Claim has no expected amount" Then
            expectedText = "N/A"
        Else : expectedAmount = Billing.MainForm.ContactBox2.Text
            expectedText = Format(expectedAmount, "Currency")
        End If

        ' As with the expected amount, only the exact text "No Fee Set" avoids a numeric
        ' conversion of the fee box.
        If Billing.MainForm.EntryTextBox78.Text.Trim = "No Fee Set" Then
            feeText = "N/A"
        Else : feeAmount = Billing.MainForm.EntryTextBox78.Text
            feeText = Format(feeAmount, "Currency")
        End If

        Me.Label7.Text = feeText 'fee
        Me.Label9.Text = expectedText 'expected
        Me.Label3.Text = Billing.MainForm.EntryLabel01.Text   'province
        Me.Label5.Text = Billing.MainForm.EntryLabel02.Text   'reason
        Me.Label10.Text = Billing.MainForm.EntryLabel03.Text   'type
        'create MySqlConnection object 
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim firstTable As New DataTable
        Dim secondTable As New DataTable
        Dim subStatusTable As New DataTable
        Dim statusTable As New DataTable
        Dim fifthTable As New DataTable

        conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ""

        Dim stateQuery As String = "SELECT stateID,name FROM states"
        ' Both queries filter on master = 'sub': the id/name pair feeds the combo box, and the
        ' full rows feed the bound colour, type and name boxes.
        Dim subStatusQuery As String = "SELECT statusID,name  FROM status_type_master WHERE master = 'sub'"
        Dim statusQuery As String = "SELECT * FROM  status_type_master WHERE master = 'sub'"

        'create MySqlConnection object 
        conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ""

        ' The inner Try reports query failures, the outer one reports failures to connect, and
        ' Finally closes the connection in either case.
        Try
            'Open the database 
            conn.Open()
            Try

                'set command text
                cmd.Connection = conn
                cmd.CommandText = subStatusQuery

                'set data adapter command and fill DataTable
                adapter.SelectCommand = cmd
                adapter.Fill(subStatusTable)
                'set command text
                cmd.Connection = conn
                cmd.CommandText = statusQuery

                'set data adapter command and fill DataTable
                adapter.SelectCommand = cmd
                adapter.Fill(statusTable)

                'bind data
                Me.ComboBox1.DataSource = subStatusTable
                Me.ComboBox1.DisplayMember = "name"
                Me.ComboBox1.ValueMember = "statusID"

            Catch myerror As MySqlException
                'show messagebox if connecting fails
                MsgBox("Failed to substatus: " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            'show messagebox if connecting fails
            MessageBox.Show("There was a problem connecting to the database: " & myerror.Message)

        Finally
            'close the connection is necessary
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        ' These boxes bind to statusTable's current row, and ClaimsTable is set to the same
        ' instance, so each refill in Query changes what they show and what UpdateSubStatus
        ' writes.
        Me.STATUSCOLORBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", statusTable, "color"))
        Me.STATUSTYPEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", statusTable, "type"))
        Me.CLAIMSTATUSBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", statusTable, "name"))
        ' Query clears and refills this same object instead of replacing it; assigning a new table
        ' here would leave the bindings on the old one.
        ClaimsTable = statusTable
        ' Example: expected 120.50 plus fee 30.00 shows 150.50 in currency format.
        ShowCollectionBefore()

        If (Activation.MainForm.LastStatus = "auto") Then
            Me.Label1.Visible = True
        End If

        ' In hold mode the buttons are hidden and Timer3 runs SaveAndClose after about one second,
        ' using the choices saved to data.txt.
        If (Billing.MainForm.CurrentStatus = "hold") Then

            Timer3.Start()
            Me.LoadHoldSettings()
            Me.ImageButton1.Visible = False
            Me.ImageButton2.Visible = False
        Else

            Dim dataPath As String = Application.StartupPath & "\data.txt"
            Dim fileFound As Boolean

            fileFound = System.IO.File.Exists(dataPath)

            'file exists, open it.
            If (fileFound = True) Then

                Dim lines(4) As String 'string array declaration
                Dim reader As New IO.StreamReader(dataPath)
                Dim lineIndex As Integer = 0
                ' Reads the first four lines; ReadLine returns Nothing past the end of the file,
                ' so a shorter file makes the ToUpper calls below throw.
                While lineIndex <= 3

                    lines(lineIndex) = reader.ReadLine
                    lineIndex += 1

                End While

                Dim substatusFlag As String = lines(0)
                Dim substatusText As String = lines(1)
                Dim noteFlag As String = lines(2)
                Dim reportFlag As String = lines(3)

                reader.Close()
                If substatusFlag.ToUpper = "CHECKED" Then
                    Me.ComboBox1.Text = substatusText
                    Me.CheckBox1.Checked = True

                End If

                If noteFlag.ToUpper = "TRUE" Then
                    Me.CheckBox2.Checked = True
                Else
                    Me.CheckBox2.Checked = False

                End If

                If reportFlag.ToUpper = "PERCENT" Then
                    Me.CheckBox3.Checked = True
                Else
                    Me.CheckBox3.Checked = False

                End If

            End If
        End If

    End Sub


    ''' <summary>
    ''' Adds a note_log row holding the operator's note text; nothing is written when the fee box
    ''' shows "No Fee Set".
    ''' </summary>
    Private Sub InsertNoteLog()

        'create MySqlConnection object 
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        Dim stamp As DateTime = DateTime.Now
        Dim timeText As String = stamp.ToShortTimeString
        stamp = DateTime.Now
        Dim dateText As String = stamp.ToShortDateString

        Dim separator As String = " :"
        Dim loopId As String = "Deposite"


        If (Billing.MainForm.EntryTextBox78.Text = "No Fee Set") Then

            MessageBox.Show("No Fee Set", "No Fee Set", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else


            Dim feeAmount As Double = Billing.MainForm.EntryTextBox78.Text
            Dim feeText As String = Format(feeAmount, "Currency")

            Dim noteText As String = Me.LOGBOX.Text

            'create MySqlConnection object 
            conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ";convert zero datetime=True"

            'set command connection
            cmd.Connection = conn

            Try
                conn.Open()

                cmd.CommandText = "INSERT INTO note_log (claimID,loopID,content,time,date,type,user)  VALUES (@claimID,@loopID,@content,@time,@date,@type,@user) "
                cmd.Prepare()
                cmd.Parameters.Add("@claimID", Billing.MainForm.CodeBox.Text)
                cmd.Parameters.Add("@loopID", loopId)
                cmd.Parameters.Add("@time", DateTime.Now.ToShortTimeString)
                ' content is the date text, then " :", then the time text.
                cmd.Parameters.Add("@content", dateText + separator + timeText)
                cmd.Parameters.Add("@date", dateText.ToString)
                cmd.Parameters.Add("@type", noteText)

                cmd.ExecuteNonQuery()

            Catch myerror As MySqlException
                MsgBox("Failed to insert note_log data: " & myerror.Message)
            Finally
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Sets the claim's status to a single space, not to an empty string or NULL.
    ''' </summary>
    Private Sub ClearStatus()

        Dim blankValue As String = " "
        'create MySqlConnection object 
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ";convert zero datetime=True"

        'create command with bind parameters
        cmd.Connection = conn
        cmd.CommandText = "update data_master set status=@status   where  claimID=@claimID"
        cmd.Parameters.Add("@claimID", Billing.MainForm.CodeBox.Text)
        cmd.Parameters.Add("@status", blankValue)

        Try
            'open the database connection
            conn.Open()

            'execute query
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Failed to insert main data: " & myerror.Message)
        Finally
            'close the connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sets the claim's location to a single space, keyed by CodeBox like ClearStatus.
    ''' </summary>
    Private Sub ClearLocation()

        Dim blankValue As String = " "
        'create MySqlConnection object 
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ";convert zero datetime=True"

        'create command with bind parameters
        cmd.Connection = conn
        cmd.CommandText = "update data_master set location=@location   where  claimID=@claimID"
        cmd.Parameters.Add("@claimID", Billing.MainForm.CodeBox.Text)
        cmd.Parameters.Add("@location", blankValue)

        Try
            'open the database connection
            conn.Open()

            'execute query
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Failed to insert main data: " & myerror.Message)
        Finally
            'close the connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sets the claim's field column to a single space.
    ''' </summary>
    Private Sub ClearField()

        'create MySqlConnection object 
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim blankValue As String = " "


        conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ";convert zero datetime=True"

        'create command with bind parameters
        cmd.Connection = conn
        cmd.CommandText = "update data_master set field=@field   where  claimID=@claimID"
        cmd.Parameters.Add("@claimID", Billing.MainForm.EntryTextBox30.Text.ToString)
        cmd.Parameters.Add("@field", blankValue)

        Try
            'open the database connection
            conn.Open()

            'execute query
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Failed to insert field data: " & myerror.Message)
        Finally
            'close the connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Adds a note_log row recording the formatted fee amount.
    ''' </summary>
    Private Sub InsertFeeNote()

        'create MySqlConnection object 
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        Dim stamp As DateTime = DateTime.Now
        Dim timeText As String = stamp.ToShortTimeString
        stamp = DateTime.Now
        Dim dateText As String = stamp.ToShortDateString

        Dim separator As String = " :"
        Dim loopId As String = " "


        ' Only an empty fee box stops here; any other text must convert to Double on the next line
        ' or it throws.
        If (Billing.MainForm.EntryTextBox78.Text = "") Then

            MessageBox.Show("No Fee Set", "No Fee Set", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            Dim feeAmount As Double = Billing.MainForm.EntryTextBox78.Text
            Dim feeText As String = Format(feeAmount, "Currency")
            Dim noteText As String = "WithwithWithwithWithwithWithwithWithwith" & feeText & "                                       "
            'create MySqlConnection object 
            conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ";convert zero datetime=True"

            'set command connection
            cmd.Connection = conn

            Try
                conn.Open()

                cmd.CommandText = "INSERT INTO note_log (claimID,loopID,content,time,date,type,user)  VALUES (@claimID,@loopID,@content,@time,@date,@type,@user) "
                cmd.Prepare()
                cmd.Parameters.Add("@claimID", Billing.MainForm.CodeBox.Text)
                cmd.Parameters.Add("@loopID", loopId)
                cmd.Parameters.Add("@time", DateTime.Now.ToShortTimeString)
                cmd.Parameters.Add("@content", dateText + separator + timeText)
                cmd.Parameters.Add("@date", dateText.ToString)
                cmd.Parameters.Add("@type", noteText)
                cmd.ExecuteNonQuery()

            Catch myerror As MySqlException
                MsgBox("Failed to insert task data: " & myerror.Message)
            Finally
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Writes the selected sub-status and the bound type, colour and name to the claim, with
    ''' "admin" as the user.
    ''' </summary>
    Private Sub UpdateSubStatus()

        'create MySqlConnection object 
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        Dim changedBy As String = "admin"
        Dim stamp As DateTime = DateTime.Now
        Dim dateText As String = stamp.ToShortDateString
        Dim closeDate As String

        ' The close date is set only when the sub-status name is exactly "Closed"; every other
        ' name stores an empty string.
        If (Me.CLAIMSTATUSBOX.Text = "Closed") Then
            closeDate = dateText
        Else
            closeDate = ""
        End If

        conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ""

        'create command with bind parameters
        cmd.Connection = conn
        cmd.CommandText = "update data_master set substatus=@substatus, statustype=@statustype, statuscolor=@statuscolor, user=@user, substatusname=@substatusname, closedate=@closedate   where  claimID=@claimID"
        cmd.Parameters.Add("@claimID", Billing.MainForm.CodeBox.Text)
        ' SelectedValue is the statusID because ValueMember is set to "statusID" in the load
        ' routine.
        cmd.Parameters.Add("@substatus", Me.ComboBox1.SelectedValue)
        cmd.Parameters.Add("@statustype", Me.STATUSTYPEBOX.Text)
        cmd.Parameters.Add("@statuscolor", Me.STATUSCOLORBOX.Text)
        cmd.Parameters.Add("@user", changedBy)
        cmd.Parameters.Add("@substatusname", Me.CLAIMSTATUSBOX.Text)
        cmd.Parameters.Add("@closedate", closeDate)

        Try
            'open the database connection
            conn.Open()

            'execute query
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Failed to insert main data: " & myerror.Message)
        Finally
            'close the connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        ' Unchecking here runs after the update, so a later SaveSettings call would record the
        ' sub-status as unset.
        Me.CheckBox1.Checked = False
    End Sub

    ''' <summary>
    ''' Example: fee 30, expected 120, balance 500 gives collectionbefore -30, collectionfee 150 and
    ''' expected 470, with deposite reset to 0.
    ''' </summary>
    Private Sub UpdateExpected()
        'create MySqlConnection object 
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        Dim feeAmount As Double = Billing.MainForm.EntryTextBox78.Text
        Dim expectedAmount As Double = Billing.MainForm.ContactBox2.Text
        Dim collectionBefore As Double = Billing.MainForm.EntryTextBox78.Text * -1
        Dim total As Double = feeAmount + expectedAmount
        Dim collectionFee As Double = total
        Dim balance As Double = Billing.MainForm.EntryTextBox28.Text
        Dim newExpected As Double = balance - feeAmount

        conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ""

        'set command connection
        cmd.Connection = conn

        cmd.CommandText = "UPDATE  data_master set expected=@expected, deposite=0 ,collectionfee=@collectionfee ,collectionbefore=@collectionbefore where claimID=@claimID"
        cmd.Parameters.Add("@claimID", Billing.MainForm.CodeBox.Text)
        ' The values go in as text from Double.ToString, which formats them with the current
        ' culture.
        cmd.Parameters.Add("@expected", newExpected.ToString)
        cmd.Parameters.Add("@collectionfee", collectionFee.ToString)
        cmd.Parameters.Add("@collectionbefore", collectionBefore.ToString)


        Try
            'open the database connection
            conn.Open()

            'execute query
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Failed to update expect related data: " & myerror.Message)
        Finally
            'close the connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Shows expected plus fee; both boxes must hold numbers here, as no sentinel text is checked.
    ''' </summary>
    Private Sub ShowCollectionBefore()
        Dim expectedAmount As Decimal = Billing.MainForm.ContactBox2.Text
        Dim feeAmount As Decimal = Billing.MainForm.EntryTextBox78.Text
        Dim total As Decimal = expectedAmount + feeAmount
        Dim collectionBefore As Decimal = total

        Dim collectionText As String = Format(collectionBefore, "Currency")

        Me.Label13.Text = collectionText
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

        Select Case Me.CheckBox2.Checked
            Case True
                Me.LOGBOX.Enabled = True
                Me.LOGBOX.Focus()
                Exit Select
            Case False
                Me.LOGBOX.Enabled = False


        End Select
    End Sub

    ''' <summary>
    ''' Query runs from Timer1, 300 ms later, rather than inside the selection event.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first makes each Start produce a single Query call.
        Timer1.Stop()
        Query()
    End Sub

    Private Sub Query()
        'create MySqlConnection object 
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        ' Clearing keeps the bound table instance; Fill then adds only the row for the selected
        ' statusID.
        ClaimsTable.Clear()
        conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ""

        Dim closingText As String = ")"
        Dim sql As String = "SELECT * FROM  status_type_master  WHERE (status_type_master.master='sub' AND status_type_master.statusID="

        sql = sql & "@statusID" & closingText
        sql = sql & ""
        ' The statusID goes in as a parameter, not as text joined into the SQL.
        cmd.Parameters.AddWithValue("@statusID", Me.ComboBox1.SelectedValue)

        'create MySqlConnection object 
        conn.ConnectionString = "Server=" + App.Controls.LoginForm._lastServerBox.Text + ";User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";Password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";Database=" + App.Controls.LoginForm._lastUserBox.Text + ";convert zero datetime=True"

        Try
            'Open the database 
            conn.Open()


            Try

                'set command connection
                cmd.Connection = conn
                'set command text
                cmd.CommandText = sql

                'execute query
                adapter.SelectCommand = cmd
                adapter.Fill(ClaimsTable)

            Catch myerror As MySqlException
                'show messagebox if connecting fails
                MsgBox("Failed to populate CLM: " & myerror.Message)

            End Try

        Catch myerror As MySqlException
            'show messagebox if connecting fails
            MessageBox.Show("There was a problem connecting to the database: " & myerror.Message)

        Finally
            'close sql connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Cancelling writes nothing to the database; in auto mode the main form's box is also set to
    ''' "cancel".
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
        LastStatus = "cancel"
        If (Activation.MainForm.LastStatus = "auto") Then
            Billing.MainForm.EntryTextBox81.Text = "cancel"
        End If
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        ' A checked note box requires note text before anything is written.
        If Me.CheckBox2.Checked And Me.LOGBOX.Text = "" Then
            MessageBox.Show("Need Insert text note", "Note", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.LOGBOX.Focus()
            Exit Sub
        End If

        ' In auto mode the choices are saved before any update runs, so a later hold-mode load can
        ' replay them; this has to come before UpdateSubStatus, which unchecks CheckBox1.
        If (Activation.MainForm.LastStatus = "auto") Then
            Billing.MainForm.CurrentStatus = "hold"
            Me.SaveSettings()
        End If

        ClaimId = Billing.MainForm.EntryTextBox30.Text
        OperatorName = Billing.MainForm.CodeBox.Text
        ' Order: clear field, fee note, amounts, then status or location, sub-status and note,
        ' each in its own connection; a failure in one shows a message and the rest still run.
        ClearField()
        InsertFeeNote()
        UpdateExpected()

        ' EntryTextBox77 selects which of status or location is cleared; any other value clears
        ' neither.
        If (Billing.MainForm.EntryTextBox77.Text = "status") Then
            ClearStatus()
        End If

        If (Billing.MainForm.EntryTextBox77.Text = "location") Then
            ClearLocation()
        End If

        If Me.CheckBox1.Checked Then
            UpdateSubStatus()
        End If

        If Me.CheckBox2.Checked Then
            InsertNoteLog()
        End If

        ' Only this button path marks the main form's box "done"; SaveAndClose does not.
        Billing.MainForm.EntryTextBox31.Text = "done"
        Me.Hide()
        ' The fees form is shown modally after this form is hidden; the payment form follows only
        ' when CheckBox3 is checked.
        Dim feesForm As New LoanFeesForm
        feesForm.ShowInTaskbar = False
        feesForm.ShowDialog()

        If Me.CheckBox3.Checked Then
            Dim paymentWindow As New Activation.PaymentForm
            paymentWindow.ShowInTaskbar = False
            paymentWindow.ShowDialog()
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SelectedTextBox is shared, so pointing it at FIREBOX before showing the launcher lets
        ' text written through it reach FIREBOX_TextChanged.
        SelectedTextBox = Me.FIREBOX
        Dim f As New LauncherForm
        f.ShowInTaskbar = False
        f.ShowDialog()
    End Sub

    Private Sub FIREBOX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FIREBOX.TextChanged
        Select Case Me.FIREBOX.Text
            ' Only the exact text "FIRE" reloads the settings; any other text is dropped.
            Case "FIRE"
                Me.LoadSettings()
        End Select

        ' Clearing raises TextChanged again, which falls through the Select with no effect.
        Me.FIREBOX.Text = ""

    End Sub


    Private Sub LoadSettings()

        Dim dataPath As String = Application.StartupPath & "\data.txt"
        Dim fileFound As Boolean


        fileFound = System.IO.File.Exists(dataPath)

        'file exists, open it.
        If (fileFound = True) Then

            Dim lines(4) As String 'string array declaration
            Dim reader As New IO.StreamReader(dataPath)
            Dim lineIndex As Integer = 0
            While lineIndex <= 3

                lines(lineIndex) = reader.ReadLine
                lineIndex += 1

            End While

            Dim substatusFlag As String = lines(0)
            Dim substatusText As String = lines(1)
            Dim noteFlag As String = lines(2)
            Dim reportFlag As String = lines(3)

            reader.Close()
            If substatusFlag.ToUpper = "TRUE" Then
                Me.ComboBox1.Text = substatusText
                Me.CheckBox1.Checked = True
            Else
                Me.CheckBox1.Checked = False
                Me.ComboBox1.SelectedIndex = 0
            End If

            If noteFlag.ToUpper = "FALSE" Then
                Me.CheckBox2.Checked = True
            Else
                Me.CheckBox2.Checked = False

            End If

            If reportFlag.ToUpper = "FALSE" Then
                Me.CheckBox3.Checked = True
            Else
                Me.CheckBox3.Checked = False

            End If
        Else
            Me.CheckBox1.Checked = False
            Me.ComboBox1.SelectedIndex = 0
            Me.CheckBox2.Checked = False
            Me.CheckBox3.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Runs the same sequence as the OK button, without the auto-mode save or the "done" mark; it
    ''' is called from Timer3 in hold mode.
    ''' </summary>
    Private Sub SaveAndClose()

        If Me.CheckBox2.Checked And Me.LOGBOX.Text = "" Then
            MessageBox.Show("Need Insert text note", "Note", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.LOGBOX.Focus()
            Exit Sub
        End If

        ClaimId = Billing.MainForm.EntryTextBox30.Text
        OperatorName = Billing.MainForm.CodeBox.Text
        ClearField()
        InsertFeeNote()
        UpdateExpected()

        If (Billing.MainForm.EntryTextBox77.Text = "status") Then
            ClearStatus()
        End If

        If (Billing.MainForm.EntryTextBox77.Text = "location") Then
            ClearLocation()
        End If

        If Me.CheckBox1.Checked Then
            UpdateSubStatus()
        End If

        If Me.CheckBox2.Checked Then
            InsertNoteLog()
        End If

        Me.Hide()
        Dim feesForm As New LoanFeesForm
        feesForm.ShowInTaskbar = False
        feesForm.ShowDialog()

        If Me.CheckBox3.Checked Then
            Dim paymentWindow As New Activation.PaymentForm
            paymentWindow.ShowInTaskbar = False
            paymentWindow.ShowDialog()
        End If

    End Sub

    Private Sub SaveSettings()


        Dim dataPath As String = Application.StartupPath & "\data.txt"
        Dim fileFound As Boolean


        fileFound = System.IO.File.Exists(dataPath)

        ' The file is replaced on every save, never appended to.
        If (fileFound = True) Then
            'delete
            Kill(dataPath)
        End If

        'create
        Dim writer As New IO.StreamWriter(Application.StartupPath & "\data.txt")
        Dim substatusFlag As String
        Dim substatusValue As String
        Dim noteFlag As String
        Dim noteText As String
        Dim reportFlag As String
        'write to file
        If (Me.CheckBox1.Checked = True) Then
            substatusFlag = "substatusset"
            substatusValue = Me.ComboBox1.SelectedValue
        Else
            substatusFlag = "substatusset"
            substatusValue = "false"
        End If


        If (Me.CheckBox2.Checked = True) Then
            noteFlag = "true"
            noteText = Me.LOGBOX.Text
        Else
            noteFlag = "false"
            noteText = ""
        End If


        If (Me.CheckBox3.Checked = True) Then

            reportFlag = "true"
        Else
            reportFlag = "false"
        End If
        ' Layout is five lines in this order: sub-status flag, sub-status value, note flag, note
        ' text, report flag; LoadHoldSettings reads them in the same order.
        writer.WriteLine(substatusFlag)
        writer.WriteLine(substatusValue)
        writer.WriteLine(noteFlag)
        writer.WriteLine(noteText)
        writer.WriteLine(reportFlag)

        writer.Close()

    End Sub

    Private Sub LoadHoldSettings()

        Dim dataPath As String = Application.StartupPath & "\data.txt"
        Dim fileFound As Boolean

        fileFound = System.IO.File.Exists(dataPath)

        'file exists, open it.
        If (fileFound = True) Then

            ' Reads all five lines written by SaveSettings, including the note text that is put
            ' back into LOGBOX.
            Dim lines(5) As String 'string array declaration
            Dim reader As New IO.StreamReader(dataPath)
            Dim lineIndex As Integer = 0
            While lineIndex <= 4

                lines(lineIndex) = reader.ReadLine
                lineIndex += 1

            End While

            Dim substatusFlag As String = lines(0)
            Dim substatusText As String = lines(1)
            Dim noteFlag As String = lines(2)
            Dim noteText As String = lines(3)
            Dim reportFlag As String = lines(4)

            reader.Close()
            If substatusFlag.ToUpper = "CHECKED" Then
                Me.ComboBox1.Text = substatusText
                Me.CheckBox1.Checked = True
            End If

            If noteFlag.ToUpper = "TRUE" Then
                Me.CheckBox2.Checked = True
                Me.LOGBOX.Text = noteText
            Else
                Me.CheckBox2.Checked = False
                Me.LOGBOX.Text = ""
            End If

            If reportFlag.ToUpper = "TRUE" Then
                Me.CheckBox3.Checked = True
            Else
                Me.CheckBox3.Checked = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Timer3 is one-shot: it stops before SaveAndClose so the save runs once per load.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        Me.SaveAndClose()
    End Sub
End Class
End Namespace
