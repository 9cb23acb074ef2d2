Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.LinkEditor
Public Class StatusForm

    ''' <summary>
    ''' Load runs once per form instance, before it is first shown. The Hide calls keep the instance
    ''' alive, so these texts are not restored when the form is shown again.
    ''' </summary>
    Private Sub StatusForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StatusColorBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status"
        StatusTypeBox.Text = "And here you can change the INDIVIDUAL STATUS DESCRIPTION."
        ' If neither radio button on SecondMenuDialog is checked, Label5 keeps its empty designer
        ' text.
        If SecondMenuDialog.RadioButton9.Checked = True Then
            Label5.Text = "If SELECT IndividualStatus then you can change status description here ONLY." & _
            "There will no effect on any rescheduled appointments or voidmarks and clear status."
        End If
        If SecondMenuDialog.RadioButton10.Checked = True Then
            Label5.Text = "If SELECT Status Names on calendar , then you can change status name here ." & _
            "There will no effect on any rescheduled appointments or voidmarks and clear status."
        End If
    End Sub

    ''' <summary>
    ''' StatusColorBox is read-only, so the hint each option handler writes into it is the text
    ''' later sent to the database. Each handler acts only for the button that became checked. The
    ''' CheckedChanged event for the button being unchecked falls through the If.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Panel1.BackColor = Color.Transparent
            StatusColorBox.Text = "Enter NEW DESCRIPTION for STATUS"
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            Panel1.BackColor = Color.Red
            StatusColorBox.Text = "Enter NEW NAME for STATUS"
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            Panel1.BackColor = Color.LightGreen
            StatusColorBox.Text = "you can change colors of the STATUS you want."
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            Panel1.BackColor = Color.WhiteSmoke
            StatusColorBox.Text = "Not Only STATUS NAME OF VOIDMARK , Also DESCRIPTION are chnaged"
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            Panel1.BackColor = Color.LightSteelBlue
            StatusColorBox.Text = "you can change colors of the STATUS you want."
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            Panel1.BackColor = Color.LightGray
            StatusColorBox.Text = "you can change colors of all the STATUSES"
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            Panel1.BackColor = Color.Yellow
            StatusColorBox.Text = "my"
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            Panel1.BackColor = Color.Orange
            StatusColorBox.Text = "This option apply for the status of future Voidmark added in Action Palan."
        End If
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            StatusTypeBox.Text = "Applicable when selecting [Status Name] only."
        End If
    End Sub

    Private Sub UPDATE_STATUS_DESCRIPTION_BOX_ALL()
        Dim MySqlConnection_status_mysqlconnection As New MySqlConnection
        Dim MySqlCommand_status_mysqlcommand As New MySqlCommand
        Dim MySqlDataAdapter_status_mysqlDataAdapter As New MySqlDataAdapter
        Dim final As String
        ' RadioButton11 and RadioButton12 share GroupBox3, and RadioButton11 starts checked, so
        ' exactly one of them is set. That means final is "HE" for reschedule and "I" for clear.
        If RadioButton11.Checked = True Then
            final = "HE"
        End If
        If RadioButton12.Checked = True Then
            final = "I"
        End If
        ' The server and credentials are read from LoginForm's text boxes at call time. Convert
        ' Zero Datetime=True makes zero dates read as DateTime.MinValue instead of raising an
        ' error.
        MySqlConnection_status_mysqlconnection.ConnectionString = _
         "server=" & App.Controls.LoginForm._lastServerBox.Text & _
         ";userid=" & App.Controls.LoginForm._lastUserBox.Text & _
         ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; Convert Zero Datetime=True" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        MySqlCommand_status_mysqlcommand.Connection = MySqlConnection_status_mysqlconnection
        MySqlCommand_status_mysqlcommand.CommandText = "update status set STATUSNAME = @STATUSNAME, STATUSCOLOR = @STATUSCOLOR, STATUSTYPE = @STATUSTYPE" & _
         " where STATUSNAME = @OLDSTATUSNAME"
        MySqlCommand_status_mysqlcommand.Parameters.Add("@STATUSNAME", StatusNameBox.Text)
        MySqlCommand_status_mysqlcommand.Parameters.Add("OLDSTATUSNAME", StatusTypeBox.Text)
        MySqlCommand_status_mysqlcommand.Parameters.Add("@STATUSCOLOR", StatusColorBox.Text)
        MySqlCommand_status_mysqlcommand.Parameters.Add("@STATUSTYPE", final)
        Try
            MySqlConnection_status_mysqlconnection.Open()
            MySqlCommand_status_mysqlcommand.ExecuteNonQuery()
        Catch MySqlException_min As MySqlException
            MsgBox("Warning: " & MySqlException_min.Message)
        Finally
            ' This runs on every exit from the Try, including a failed Open, so no path out of
            ' this method leaves the connection open.
            If MySqlConnection_status_mysqlconnection.State <> ConnectionState.Closed Then
                MySqlConnection_status_mysqlconnection.Close()
            End If
        End Try
    End Sub
    Private Sub reset_status_all()
        Dim final As String
        ' Each box is compared with the exact sentence that Load and RadioButton10_CheckedChanged
        ' write. A box still holding that sentence counts as unfilled. The first such box gets the
        ' message and the focus, and nothing is written. If the sentence is edited in one of these
        ' places but not the others, this check stops matching.
        If StatusNameBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status" Then
            MessageBox.Show("Required Voidmark Description. Please Select the Status for Voidmark  you will changing description.", "Collections", MessageBoxButtons.OK, MessageBoxIcon.Error)
            StatusNameBox.Focus()
        ElseIf StatusColorBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status" Then
            MessageBox.Show("Required Voidmark Name. Please Enter the Voidmark you will add here.", "Collections", MessageBoxButtons.OK, MessageBoxIcon.Error)
            StatusColorBox.Focus()
        ElseIf StatusTypeBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status" Then
            MessageBox.Show("Required Choice of Change. Select apply change on which Status.", "Collections", MessageBoxButtons.OK, MessageBoxIcon.Error)
            StatusTypeBox.Focus()
        ElseIf StatusDescriptionBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status" Then
            MessageBox.Show("Required Description. Please Provide a meaningful description of Voidmark.", "Collections", MessageBoxButtons.OK, MessageBoxIcon.Error)
            StatusDescriptionBox.Focus()
        Else
            ' With the GroupBox3 pair, final here is "I" for reschedule and "All" for clear.
            If RadioButton11.Checked = True Then
                final = "I"
            End If
            If RadioButton12.Checked = True Then
                final = "All"
            End If
            Dim MySqlConnection_statusdescription As New MySqlConnection
            Dim MySqlCommand_statusdescription As New MySqlCommand
            Dim MySqlDataAdapter_statusdescription As New MySqlDataAdapter
            MySqlConnection_statusdescription.ConnectionString = _
             "server=" & App.Controls.LoginForm._lastServerBox.Text & _
             ";userid=" & App.Controls.LoginForm._lastUserBox.Text & _
             ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; Convert Zero Datetime=True" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
            MySqlCommand_statusdescription.Connection = MySqlConnection_statusdescription
            Try
                MySqlConnection_statusdescription.Open()
                MySqlCommand_statusdescription.CommandText = "update voidmark set statusname = @STATUSDESCRIPTION,statusdescription = @STATUSNAME" & _
                                                                            ",statuscolor = @STATUSCOLOR where statusdescription = @OLDSTATUSNAME"
                MySqlCommand_statusdescription.Prepare()
                ' The row is matched where statusdescription equals the StatusNameBox text. The
                ' statusname column gets the StatusTypeBox text, statusdescription gets
                ' StatusColorBox, and statuscolor gets StatusDescriptionBox.
                MySqlCommand_statusdescription.Parameters.Add("@OLDSTATUSNAME", StatusNameBox.Text)
                MySqlCommand_statusdescription.Parameters.Add("@STATUSNAME", StatusColorBox.Text)
                MySqlCommand_statusdescription.Parameters.Add("@STATUSDESCRIPTION", StatusTypeBox.Text)
                MySqlCommand_statusdescription.Parameters.Add("@STATUSCOLOR", StatusDescriptionBox.Text)
                MySqlCommand_statusdescription.Parameters.Add("@STATUSTYPE", final)
                MySqlCommand_statusdescription.ExecuteNonQuery()
            Catch MySqlException_min As MySqlException
                MsgBox("Error : " & MySqlException_min.Message)
            Finally
                If MySqlConnection_statusdescription.State <> ConnectionState.Closed Then
                    MySqlConnection_statusdescription.Close()
                End If
            End Try
            ' This line is also reached after a caught MySqlException, so the form hides whether
            ' or not the update succeeded. Any other exception type is not caught and skips the
            ' Hide.
            Me.Hide()
        End If
    End Sub
    Private Sub FILL_STATUS_GRIDALL()
        Dim MySqlConnection_FILL_STATUS_GRID As New MySqlConnection
        Dim MySqlCommand_FILL_STATUS_GRID As New MySqlCommand
        Dim MySqlDataAdapter_FILL_STATUS_GRID As New MySqlDataAdapter
        ' The shared table is emptied before the query runs. A failed query therefore leaves
        ' SecondMenuDialog with an empty status list, not the previous one.
        SecondMenuDialog.MySqlDataAdapter_STATUS_ALL.Clear()
        Dim commandText_FILL_STATUS_GRID As String = _
            "select distinct statusname as ""STATUS"""
        commandText_FILL_STATUS_GRID = commandText_FILL_STATUS_GRID
        MySqlConnection_FILL_STATUS_GRID.ConnectionString = _
            "server=" & App.Controls.LoginForm._lastServerBox.Text & _
            ";userid=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; Convert Zero Datetime=True" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Try
            MySqlConnection_FILL_STATUS_GRID.Open()
            ' The inner Catch handles errors from the query and the Fill. The outer Catch only
            ' sees a failure to Open.
            Try
                MySqlCommand_FILL_STATUS_GRID.Connection = MySqlConnection_FILL_STATUS_GRID
                MySqlCommand_FILL_STATUS_GRID.CommandText = commandText_FILL_STATUS_GRID
                MySqlDataAdapter_FILL_STATUS_GRID.SelectCommand = MySqlCommand_FILL_STATUS_GRID
                MySqlDataAdapter_FILL_STATUS_GRID.Fill(SecondMenuDialog.MySqlDataAdapter_STATUS_ALL)
            Catch MySqlException_FILL_STATUS_GRID As MySqlException
                MsgBox("Error : " & MySqlException_FILL_STATUS_GRID.Message)
            End Try
        Catch MySqlException_FILL_STATUS_GRID As MySqlException
            MessageBox.Show("Error Checking for Duplicate Appointment: " & MySqlException_FILL_STATUS_GRID.Message)
        Finally
            If MySqlConnection_FILL_STATUS_GRID.State <> ConnectionState.Closed Then
                MySqlConnection_FILL_STATUS_GRID.Close()
            End If
        End Try
    End Sub
    Private Sub UPDATE_STATUS_DESCRIPTION_BOX_CALENDAR()
        ' These are the same checks against the same sentence as in reset_status_all. On any
        ' match, both the update and the Hide are skipped, so the form stays open.
        If StatusNameBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status" Then
            MessageBox.Show("Required Voidmark Description. Please Select the Status for Voidmark  you will changing description.", "Collections", MessageBoxButtons.OK, MessageBoxIcon.Error)
            StatusNameBox.Focus()
        ElseIf StatusColorBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status" Then
            MessageBox.Show("Required Voidmark Name. Please Enter the Voidmark you will add here.", "Collections", MessageBoxButtons.OK, MessageBoxIcon.Error)
            StatusColorBox.Focus()
        ElseIf StatusTypeBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status" Then
            MessageBox.Show("Required Choice of Change. Select apply change on which Status.", "Collections", MessageBoxButtons.OK, MessageBoxIcon.Error)
            StatusTypeBox.Focus()
        ElseIf StatusDescriptionBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status" Then
            MessageBox.Show("Required Description. Please Provide a meaningful description of Voidmark.", "Collections", MessageBoxButtons.OK, MessageBoxIcon.Error)
            StatusDescriptionBox.Focus()
        Else
            Dim final As String
            ' With the GroupBox3 pair, final here is "HE" for reschedule and "TEAM" for clear.
            If RadioButton11.Checked = True Then
                final = "HE"
            End If
            If RadioButton12.Checked = True Then
                final = "TEAM"
            End If
            Dim MySqlConnection_status_mysqlconnection As New MySqlConnection
            Dim MySqlCommand_status_mysqlcommand As New MySqlCommand
            Dim MySqlDataAdapter_status_mysqlDataAdapter As New MySqlDataAdapter
            MySqlConnection_status_mysqlconnection.ConnectionString = _
             "server=" & App.Controls.LoginForm._lastServerBox.Text & _
             ";userid=" & App.Controls.LoginForm._lastUserBox.Text & _
             ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; Convert Zero Datetime=True" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
            MySqlCommand_status_mysqlcommand.Connection = MySqlConnection_status_mysqlconnection
            Try
                MySqlConnection_status_mysqlconnection.Open()
                MySqlCommand_status_mysqlcommand.CommandText = "update voidmark set statusname = @STATUSDESCRIPTION,statusdescription = @STATUSNAME" & _
                                                                        ",statuscolor = @STATUSCOLOR where statusdescription = @OLDSTATUSNAME"
                MySqlCommand_status_mysqlcommand.Prepare()
                ' The row is matched where statusdescription equals the StatusNameBox text. The
                ' statusname column gets the StatusTypeBox text, statusdescription gets
                ' StatusColorBox, and statuscolor gets StatusDescriptionBox.
                MySqlCommand_status_mysqlcommand.Parameters.Add("@OLDSTATUSNAME", StatusNameBox.Text)
                MySqlCommand_status_mysqlcommand.Parameters.Add("@STATUSNAME", StatusColorBox.Text)
                MySqlCommand_status_mysqlcommand.Parameters.Add("@STATUSDESCRIPTION", StatusTypeBox.Text)
                MySqlCommand_status_mysqlcommand.Parameters.Add("@STATUSCOLOR", StatusDescriptionBox.Text)
                MySqlCommand_status_mysqlcommand.Parameters.Add("@STATUSTYPE", final)
                MySqlCommand_status_mysqlcommand.ExecuteNonQuery()
            Catch MySqlException_min As MySqlException
                MsgBox("Error: " & MySqlException_min.Message)
            Finally
                If MySqlConnection_status_mysqlconnection.State <> ConnectionState.Closed Then
                    MySqlConnection_status_mysqlconnection.Close()
                End If
            End Try
            ' This line is also reached after a caught MySqlException, so the form hides whether
            ' or not the update succeeded. Any other exception type is not caught and skips the
            ' Hide.
            Me.Hide()
        End If
    End Sub

    Private Sub FILL_STATUS_GRID()
        Dim MySqlConnection_FILL_STATUS_GRID As New MySqlConnection
        Dim MySqlCommand_FILL_STATUS_GRID As New MySqlCommand
        Dim MySqlDataAdapter_FILL_STATUS_GRID As New MySqlDataAdapter
        ' The shared table is emptied before the query runs. A failed query therefore leaves
        ' SecondMenuDialog with an empty status list, not the previous one.
        SecondMenuDialog.MySqlDataAdapter_STATUS_VOIDMARK.Clear()
        Dim commandText_FILL_STATUS_GRID As String = _
            "select distinct statusname as ""STATUS"""
        commandText_FILL_STATUS_GRID = commandText_FILL_STATUS_GRID
        MySqlConnection_FILL_STATUS_GRID.ConnectionString = _
            "server=" & App.Controls.LoginForm._lastServerBox.Text & _
            ";userid=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; Convert Zero Datetime=True" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Try
            MySqlConnection_FILL_STATUS_GRID.Open()
            ' The inner Catch handles errors from the query and the Fill. The outer Catch only
            ' sees a failure to Open.
            Try
                MySqlCommand_FILL_STATUS_GRID.Connection = MySqlConnection_FILL_STATUS_GRID
                MySqlCommand_FILL_STATUS_GRID.CommandText = commandText_FILL_STATUS_GRID
                MySqlDataAdapter_FILL_STATUS_GRID.SelectCommand = MySqlCommand_FILL_STATUS_GRID
                MySqlDataAdapter_FILL_STATUS_GRID.Fill(SecondMenuDialog.MySqlDataAdapter_STATUS_VOIDMARK)
            Catch MySqlException_FILL_STATUS_GRID As MySqlException
                MsgBox("Error : " & MySqlException_FILL_STATUS_GRID.Message)
            End Try
        Catch MySqlException_FILL_STATUS_GRID As MySqlException
            MessageBox.Show("Error Checking for Duplicate Appointment: " & MySqlException_FILL_STATUS_GRID.Message)
        Finally
            If MySqlConnection_FILL_STATUS_GRID.State <> ConnectionState.Closed Then
                MySqlConnection_FILL_STATUS_GRID.Close()
            End If
        End Try
    End Sub
    Private Sub BlendPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlendPanel1.Click

    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            CheckBox1.Enabled = True
            CheckBox2.Enabled = True
            CheckBox3.Enabled = True
            StatusTypeBox.Text = "Aply different status individually"
        Else
            CheckBox1.Enabled = False
            CheckBox2.Enabled = False
            CheckBox3.Enabled = False
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            StatusTypeBox.Text = "There will no effect on any rescheduled appointments or voidmarks and clear status"
        End If
    End Sub
    ''' <summary>
    ''' Each later If overwrites the earlier text, so the most specific combination wins. For
    ''' example, CheckBox1 with CheckBox3 first gives "Enter New Staff Assigned Status", and then
    ''' the pair test replaces it with the calendar text. All three ticked ends on "Enter New
    ''' Voidmark", so that test must stay last.
    ''' </summary>
    Private Sub GroupBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.MouseLeave
        ' While RadioButton9 is checked, the text set by its own handler is kept.
        If RadioButton9.Checked = True Then
            Return
        ElseIf CheckBox1.Checked = True Then
            StatusTypeBox.Text = "Enter New Staff Assigned Status"
        ElseIf CheckBox2.Checked = True Then
            StatusTypeBox.Text = "Enter New Collection Status"
        ElseIf CheckBox3.Checked = True Then
            StatusTypeBox.Text = "Enter New Status on Calendar"
        Else
            StatusTypeBox.Text = "Enter New Individual Status"
        End If
        If CheckBox1.Checked = True And CheckBox2.Checked = True Then
            StatusTypeBox.Text = "Enter New Staff Assigned Collection Status"
        End If
        If CheckBox1.Checked = True And CheckBox3.Checked = True Then
            StatusTypeBox.Text = "Enter New Staff Assigned Status on Calendar"
        End If
        If CheckBox2.Checked = True And CheckBox3.Checked = True Then
            StatusTypeBox.Text = "Enter New Collection Status on Calendar"
        End If
        If CheckBox1.Checked = True And CheckBox2.Checked = True And CheckBox3.Checked = True Then
            StatusTypeBox.Text = "Enter New Voidmark"
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' Individual Status needs at least one of the three boxes ticked. Without one, the click
        ' stops here before any database work.
        If RadioButton10.Checked = True And CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False Then
            MessageBox.Show("Please Select anyone of the three Choices", "Not Selcted", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        ' The branch depends on SecondMenuDialog's radio buttons, not on this form's RadioButton9
        ' and RadioButton10. If neither is checked, the click does nothing after the guard. The
        ' three calls in each branch always run one after another, because none of them returns a
        ' result the next could test.
        If SecondMenuDialog.RadioButton9.Checked = True Then
            UPDATE_STATUS_DESCRIPTION_BOX_CALENDAR()
            FILL_STATUS_GRID()
            UPDATE_STATUS_DESCRIPTION_BOX_ALL()
        ElseIf SecondMenuDialog.RadioButton10.Checked = True Then
            reset_status_all()
            FILL_STATUS_GRIDALL()
            UPDATE_STATUS_DESCRIPTION_BOX_ALL()
        End If
    End Sub
    ''' <summary>
    ''' This hides the form instead of closing it, so entered text and choices are still there the
    ''' next time it is shown.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub
End Class
End Namespace
