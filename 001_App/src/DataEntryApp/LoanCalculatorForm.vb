' Builds a screen for setting one login's access profile in a MySQL database, using the server,
' user and password last typed into LoginForm. On load it fills the lookup combo boxes from the
' users, groups and creditor tables. Checkboxes switch their paired inputs on and off. Choosing a
' group in ComboBox3 starts Timer1, and its tick reloads ComboBox4 with that group's creditors.
' ImageButton1 gathers each option, sending a fixed literal when an option is unchecked, calls
' UserAccessProfileSP, then refills SourceControls.DataSet1 and hides the form.
#Region " Imports "

Imports System.Data.OleDb
Imports System.Data.Sql
Imports App.Controls

#End Region

Namespace DataEntryApp
''' <summary>
''' Each database method opens its own connection and closes it in a Finally block, so no connection
''' is held open between events.
''' </summary>
Public NotInheritable Class LoanCalculatorForm

    ''' <summary>
    ''' InitializeComponent must run before any handler, because every handler reads or changes the
    ''' designer-created controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Windows Controls "

    ''' <summary>
    ''' Hide keeps the form object and its bound lists alive, so showing it again reuses the loaded
    ''' data without running another query.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Fills every lookup table first and only then binds the combo boxes, so a failed query leaves
    ''' the lists unbound rather than half-bound.
    ''' </summary>
    Private Sub LoanCalculatorForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dt As New DataTable
        Dim dtgt As New DataTable
        Dim dti As New DataTable
        Dim dtc As New DataTable
        Dim dtcr As New DataTable

        Dim dtidsql As String
        Dim dtgtsql As String
        Dim dtisql As String
        Dim dtcsql As String

        ' LoginForm must already have been filled in before this form loads, because the server,
        ' user and password are read from its last-used boxes each time a connection is built.
        cn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
        & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
        & "database=collectionsmax;"
        dtidsql = "SELECT * FROM users ORDER BY Login"
        dtgtsql = "SELECT * FROM groups ORDER BY groupID"
        dtisql = "SELECT * FROM icurejurisdictions ORDER BY icrid"
        dtcsql = "SELECT * FROM creditorlist ORDER BY creditorid"
        ' The outer Try handles a failed Open and the inner Try handles failed queries, so each
        ' shows its own message and the connection is still closed in Finally.
        Try

            cn.Open()

            Try

                ' One command and one adapter are reused: each block swaps CommandText and fills a
                ' new DataTable, so every table holds only its own result set.
                cmd.Connection = cn
                cmd.CommandText = dtidsql
                da.SelectCommand = cmd
                da.Fill(dt)

                cmd.Connection = cn
                cmd.CommandText = dtgtsql
                da.SelectCommand = cmd
                da.Fill(dtgt)

                cmd.Connection = cn
                cmd.CommandText = dtgtsql
                da.SelectCommand = cmd
                da.Fill(dti)

                cmd.Connection = cn
                cmd.CommandText = dtcsql
                da.SelectCommand = cmd
                da.Fill(dtc)

                cmd.Connection = cn
                cmd.CommandText = dtcsql
                da.SelectCommand = cmd
                da.Fill(dtcr)

                ' SelectedValue returns the LogRecID column of the chosen row, and ImageButton1
                ' sends that value to the stored procedure as @LoginID.
                Me.ComboBox1.DataSource = dt
                Me.ComboBox1.DisplayMember = "Login"
                Me.ComboBox1.ValueMember = "LogRecID"

                Me.ComboBox2.DataSource = dti
                Me.ComboBox2.DisplayMember = "GroupName"
                Me.ComboBox2.ValueMember = "GroupID"

                Me.ComboBox3.DataSource = dti
                Me.ComboBox3.DisplayMember = "GroupName"
                Me.ComboBox3.ValueMember = "GroupID"

                Me.ComboBox5.DataSource = dtgt
                Me.ComboBox5.DisplayMember = "GroupName"
                Me.ComboBox5.ValueMember = "LogRecID"

                ' Separate DataTables give ComboBox6 and ComboBox7 their own binding positions, so
                ' choosing a creditor in one does not move the other.
                Me.ComboBox6.DataSource = dtc
                Me.ComboBox6.DisplayMember = "CreditorName"
                Me.ComboBox6.ValueMember = "CreditorID"

                Me.ComboBox7.DataSource = dtcr
                Me.ComboBox7.DisplayMember = "CreditorName"
                Me.ComboBox7.ValueMember = "CreditorID"

            Catch ex As MySql.Data.MySqlClient.MySqlException

                ' After this message, control still reaches Finally and the ComboBox8 line below.
                MsgBox("Error: " & ex.Message)

            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error: " & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try
        ' ComboBox8 must already hold at least one item, otherwise setting index 0 throws.
        ' Selecting it here means ImageButton1 always finds text in it.
        ComboBox8.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' CheckBox4 and CheckBox5 are kept exclusive. Checking one unchecks the other, and that box's
    ''' own handler then disables its combo boxes.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            ComboBox2.Enabled = True
            CheckBox5.Checked = False
        Else
            ComboBox2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ComboBox3 and ComboBox4 are switched on and off together, because ComboBox4's list depends
    ''' on the group chosen in ComboBox3.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            ComboBox3.Enabled = True
            ComboBox4.Enabled = True
            CheckBox4.Checked = False
        Else
            ComboBox3.Enabled = False
            ComboBox4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The query is not run here. Starting Timer1 defers it until the selection change has finished
    ''' and the timer ticks.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first makes the timer fire once per Start. Without it, comboPB would re-query
        ' on every interval.
        Timer1.Stop()
        comboPB()
    End Sub

    ''' <summary>
    ''' Loads creditors for the chosen group. For example, if ComboBox3's SelectedValue is 5, only
    ''' creditorlist rows with group_CreditorID 5 are fetched, ordered by creditorid, and ComboBox4
    ''' lists their CreditorName. If no row matches, ComboBox4 is bound to an empty table.
    ''' </summary>
    Private Sub comboPB()
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dt1 As New DataTable

        Dim orderSql As String = " ORDER BY creditorid"
        Dim pbnsql As String = "SELECT * FROM creditorlist WHERE group_CreditorID = @groupCreditorID"
        pbnsql = pbnsql & orderSql
        cn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
                & "database=collectionsmax;"
        Try

            cn.Open()

            Try

                ' A new command is created on every call, so Parameters holds exactly one
                ' @groupCreditorID. A reused command would keep gathering duplicates.
                cmd.Connection = cn
                cmd.CommandText = pbnsql
                cmd.Parameters.Add("@groupCreditorID", ComboBox3.SelectedValue)
                da.SelectCommand = cmd
                da.Fill(dt1)

                Me.ComboBox4.DataSource = dt1
                Me.ComboBox4.DisplayMember = "CreditorName"
                Me.ComboBox4.ValueMember = "CreditorID"

            Catch ex As MySql.Data.MySqlClient.MySqlException

                MsgBox("Error: " & ex.Message)

            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error: " & myerror.Message)
            ' Exit Sub inside Catch still runs the Finally block, so the connection is closed on
            ' this path too.
            Exit Sub
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' CheckBox1, CheckBox2, CheckBox3, CheckBox6 and CheckBox7 each enable one input. ImageButton1
    ''' reads that input only while its box is checked and otherwise sends a fixed literal.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ComboBox5.Enabled = True
        Else
            ComboBox5.Enabled = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            ComboBox6.Enabled = True
        Else
            ComboBox6.Enabled = False
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            ComboBox7.Enabled = True
        Else
            ComboBox7.Enabled = False
        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            APRBOX.Enabled = True
        Else
            APRBOX.Enabled = False
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            RATEBOX.Enabled = True
        Else
            RATEBOX.Enabled = False
        End If
    End Sub
    '-------------------------------------------------------------------------------------

    Private Sub APRBOX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles APRBOX.KeyPress
        ' And binds tighter than Or, so a key passes if it is a digit '0' to '9' (codes 48 to 57),
        ' a backspace (8) or a period (46). For example, typing "a" sets Handled, so the character
        ' is dropped and the message appears. A second period is also accepted, so "1.2.3" can be
        ' typed in.
        If (e.KeyChar > ChrW(47)) And (e.KeyChar < ChrW(58)) Or e.KeyChar = ChrW(8) Or e.KeyChar = ChrW(46) Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("Please enter a numeric value", "Invalid Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    '-------------------------------------------------------------------------------------

    Private Sub RATEBOX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RATEBOX.KeyPress
        ' Uses the same digit, backspace and period filter as APRBOX_KeyPress.
        If (e.KeyChar > ChrW(47)) And (e.KeyChar < ChrW(58)) Or e.KeyChar = ChrW(8) Or e.KeyChar = ChrW(46) Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("Please enter a numeric value", "Invalid Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    '-------------------------------------------------------------------------------------

    Private Sub CheckBox8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        ' FEEBOX and ComboBox8 share this one checkbox because ImageButton1 reads both of them
        ' under CheckBox8.
        If CheckBox8.Checked = True Then
            FEEBOX.Enabled = True
            ComboBox8.Enabled = True
        Else
            FEEBOX.Enabled = False
            ComboBox8.Enabled = False
        End If
    End Sub
    '-------------------------------------------------------------------------------------

    Private Sub FEEBOX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FEEBOX.KeyPress
        ' Uses the same key filter as APRBOX_KeyPress.
        If (e.KeyChar > ChrW(47)) And (e.KeyChar < ChrW(58)) Or e.KeyChar = ChrW(8) Or e.KeyChar = ChrW(46) Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("Please enter a numeric value", "Invalid Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    '-------------------------------------------------------------------------------------

#End Region

#Region " Main Code "

    ''' <summary>
    ''' Saves the profile. Validation runs first, then the parameter values are built, the procedure
    ''' is called, and the data is refreshed before the form hides.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' The text is trimmed before the comparison, so the literal with spaces around it is
        ' rejected too, and focus returns to that box.
        If CheckBox6.Checked And APRBOX.Text.Trim = ("010") Then
            MessageBox.Show("Please type a valid ID NUMBER", "User ID Errors", MessageBoxButtons.OK, MessageBoxIcon.Error)
            APRBOX.Focus()
            Exit Sub
        End If
        If CheckBox7.Checked And RATEBOX.Text.Trim = ("013") Then
            MessageBox.Show("Please type a valid Creditor ID", "Requestor Report Access", MessageBoxButtons.OK, MessageBoxIcon.Error)
            RATEBOX.Focus()
            Exit Sub
        End If
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim SQL As String
        cn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
                & "database=collectionsmax;"
        ' Each variable starts as a fixed literal and is replaced only when its checkbox is
        ' checked. For example, with CheckBox4 checked and CheckBox5 clear, SQL becomes "002",
        ' stuid becomes ComboBox2's value and dt1 stays "001". The CheckBox5 lines run last, so
        ' they would win if both boxes were checked.
        SQL = "013"
        If CheckBox4.Checked = True Then SQL = "002"
        If CheckBox5.Checked = True Then SQL = "001"
        Dim stuid As String = "010"
        ' SelectedValue is an Object that is converted to String by implicit conversion. If
        ' nothing is selected, stuid becomes Nothing.
        If CheckBox4.Checked = True Then stuid = ComboBox2.SelectedValue
        If CheckBox5.Checked = True Then stuid = ComboBox3.SelectedValue

        Dim dt1 As String = "001"
        If CheckBox5.Checked = True Then dt1 = ComboBox4.SelectedValue

        Dim dt2 As String = "013"
        If CheckBox1.Checked = True Then dt2 = ComboBox5.SelectedValue

        Dim dt3 As String = "013"
        If CheckBox2.Checked = True Then dt3 = ComboBox6.SelectedValue

        Dim dt4 As String = "013"
        If CheckBox3.Checked = True Then dt4 = ComboBox7.SelectedValue

        Dim dt5 As String = "013"
        If CheckBox6.Checked = True Then dt5 = APRBOX.Text

        Dim newgt As String = "001"
        If CheckBox7.Checked = True Then newgt = RATEBOX.Text

        Dim inttgt As String = "010"
        Dim iptn As String = "013"
        If CheckBox8.Checked = True Then
            inttgt = FEEBOX.Text
            ' iptn takes ComboBox8's displayed text rather than a bound value.
            iptn = ComboBox8.Text
        End If

        Dim hyu As String = "013"
        If CheckBox10.Checked = True Then hyu = "001"

        Dim no As String = "013"
        If CheckBox11.Checked = True Then no = "001"
        cmd.Connection = cn
        Try

            cn.Open()

            ' The names in the CALL text must match the parameter names added below. Argument
            ' positions follow the CALL text, not the order of the Add calls.
            cmd.CommandText = "CALL UserAccessProfileSP(@LoginID, @AccessLevel, @Attorney, @logrecid, @groupid, @creditorid, @ReportGroupID, @ReportID, @asreport, @asgroup, @asgroup1, @asgroup2, @asgroup3, @expired)"

            cmd.Prepare()
            cmd.Parameters.Add("@LoginID", Me.ComboBox1.SelectedValue)
            ' The NumericUpDown's displayed text is sent as a string, not as its Value.
            cmd.Parameters.Add("@AccessLevel", NumericUpDown1.Text)
            cmd.Parameters.Add("@Attorney", SQL)
            cmd.Parameters.Add("@logrecid", stuid)
            cmd.Parameters.Add("@groupid", dt1)
            cmd.Parameters.Add("@creditorid", dt2)
            cmd.Parameters.Add("@ReportGroupID", dt3)
            cmd.Parameters.Add("@ReportID", dt4)
            cmd.Parameters.Add("@asreport", dt5)
            cmd.Parameters.Add("@asgroup", newgt)
            cmd.Parameters.Add("@asgroup1", inttgt)
            cmd.Parameters.Add("@asgroup2", iptn)
            cmd.Parameters.Add("@asgroup3", hyu)
            cmd.Parameters.Add("@expired", no)

            cmd.ExecuteNonQuery()

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            ' A failed call shows a message, but execution goes on through Finally to the refresh
            ' and Hide below.
            MsgBox("An Error has occured while saving: " & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        ' The refresh runs whether or not the save succeeded, so DataSet1 always shows the table
        ' as it stands afterwards.
        UserAccessProfileBinding()
        Me.Hide()
    End Sub
    '-------------------------------------------------------------------------------------

    Private Sub UserAccessProfileBinding()
        ' Reloads the full UserAccessProfile table into the shared SourceControls.DataSet1.
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter

        ' Clearing before filling stops a reload from adding the same rows twice. Because this
        ' happens before connecting, a failed connection leaves DataSet1 empty.
        SourceControls.DataSet1.Clear()
        Dim SQLq1 As String

        SQLq1 = "SELECT * FROM UserAccessProfile ORDER BY logrecid"

        cn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
                & "database=collectionsmax;"
        Try

            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = SQLq1
                da.SelectCommand = cmd
                ' Fill without a table name puts the rows into the DataSet's default "Table"
                ' table.
                da.Fill(SourceControls.DataSet1)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error. " & myerror.Message)
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error. " & myerror.Message)
            Exit Sub
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try
    End Sub
#End Region

End Class
End Namespace
