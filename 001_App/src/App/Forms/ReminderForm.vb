' Edits and saves a single row of reminder and backup preferences. On load, the form copies stored
' choices from SettingsForm's text boxes into its check boxes, radio buttons and path boxes. The
' CheckedChanged handlers then enable, disable or clear the dependent inputs. Two browse buttons
' publish their target box through shared fields before opening a modal picker, and a folder
' dialog fills the backup path. Saving validates the ticked options, turns each control's state
' into one of fourteen strings (with "...." for unused slots), writes them in one REPLACE
' statement, updates a SettingsForm label and hides the form.
Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Forms
Public NotInheritable Class ReminderForm
    ''' <summary>
    ''' These are shared, so they can be read from any class without a reference to this form. Each
    ''' is assigned just before its picker's ShowDialog, so it already holds this form's box while
    ''' that dialog runs.
    ''' </summary>
    Public Shared ActiveLetterBox As System.Windows.Forms.TextBox
    Public Shared ActiveLetterName As String
    Public Shared ActiveReminderBox As System.Windows.Forms.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' Hides rather than closes, so the instance and its entered values stay alive; nothing is
        ' written to the database.
        Me.Hide()
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            CALLBACKSDAYSBOX.Enabled = True
        Else
            CALLBACKSDAYSBOX.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Restores the form from SettingsForm's boxes. Each matching label ticks a check box or radio
    ''' button, which fires its CheckedChanged handler to enable the related inputs, and then the
    ''' stored value is copied in. A label that matches nothing leaves that option in its default
    ''' state, except the schedule, which falls back to RadioButton4.
    ''' </summary>
    Sub Preference2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SettingsForm.InputBox04.Text = "لوحة المفاتيح" Then
            CheckBox14.Checked = True
            ' The tick above enables the box before it is filled. Assigning Text also runs the
            ' numeric check in CALLBACKSDAYSBOX_TextChanged.
            CALLBACKSDAYSBOX.Text = SettingsForm.InputBox05.Text
        End If

        If SettingsForm.InputBox06.Text = "لوحة المفاتيح" Then
            CheckBox10.Checked = True
        End If

        If SettingsForm.InputBox07.Text = "الكتب المخصصة" Then
            CheckBox9.Checked = True
            BROKENPROMISELETTERBOX.Text = SettingsForm.InputBox08.Text
        End If
        If SettingsForm.InputBox09.Text = "الكتب المخصصة" Then
            CheckBox7.Checked = True
            PAYMENTREMINDERLETTERBOX.Text = SettingsForm.InputBox11.Text
            REMINDERBOX.Text = SettingsForm.InputBox10.Text
        End If

        ' Exactly one branch runs, and any combo the chosen radio does not use is reset to its
        ' first entry. For example, the second label ticks RadioButton2, resets ComboBox5 to index
        ' 0, and places InputBox13's text into ComboBox4 through SelectedText.
        If SettingsForm.InputBox12.Text = "يوميا" Then
            RadioButton1.Checked = True
            ComboBox4.SelectedIndex = 0
            ComboBox5.SelectedIndex = 0
        ElseIf SettingsForm.InputBox12.Text = "اسبوعيا" Then
            RadioButton2.Checked = True
            ComboBox5.SelectedIndex = 0
            ComboBox4.SelectedText = SettingsForm.InputBox13.Text
        ElseIf SettingsForm.InputBox12.Text = "شهريا" Then
            RadioButton3.Checked = True
            ComboBox4.SelectedIndex = 0
            ComboBox5.SelectedText = SettingsForm.InputBox14.Text
        Else
            RadioButton4.Checked = True
            ComboBox4.SelectedIndex = 0
            ComboBox5.SelectedIndex = 0
        End If

        If SettingsForm.InputBox15.Text = "نسخ احتياطي" Then
            CheckBox15.Checked = True
            BACKUPBOX.Text = SettingsForm.InputBox16.Text
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Points the shared field at this box before the modal browse opens; ShowDialog blocks
        ' until that dialog closes.
        ActiveLetterBox = BROKENPROMISELETTERBOX
        Dim LetterBrowse As New DatabaseSelectForm
        LetterBrowse.ShowInTaskbar = False
        LetterBrowse.ShowDialog()
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            BACKUPBOX.Enabled = True
            Button13.Enabled = True
        Else
            BACKUPBOX.Enabled = False
            Button13.Enabled = False
            ' Unticking also empties the path, so re-ticking starts with an empty box that must be
            ' chosen again before saving will pass.
            BACKUPBOX.Clear()

        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Publishes a fixed label and REMINDERBOX as the target before the lookup dialog opens
        ' modally.
        ActiveLetterName = "النسخ الاحتياطي"
        ActiveReminderBox = REMINDERBOX
        Dim BackupBrowse As New LookupForm
        BackupBrowse.ShowInTaskbar = False
        BackupBrowse.ShowDialog()
    End Sub


    ''' <summary>
    ''' Radio buttons in one group uncheck each other, so this handler also runs when another option
    ''' is picked and disables the combo again.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            ComboBox5.Enabled = True
        Else
            ComboBox5.Enabled = False
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            ComboBox4.Enabled = True
        Else
            ComboBox4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The dialog result is not examined. Any SelectedPath other than the placeholder or empty (a
    ''' cancelled dialog) is written to BACKUPBOX.
    ''' </summary>
    Private Sub button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim fbd As FolderBrowserDialog
        fbd = New FolderBrowserDialog
        fbd.ShowDialog()
        If fbd.SelectedPath.Trim = "...." Or fbd.SelectedPath.Trim = "" Then
            Exit Sub
        End If
        BACKUPBOX.Text = fbd.SelectedPath.ToString

    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            Button12.Enabled = True
        Else
            Button12.Enabled = False
            ' Clearing on untick means a later re-tick fails the save check until a file is picked
            ' again.
            BROKENPROMISELETTERBOX.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Checks run in order, and the first one that fails shows its message, focuses the box and
    ''' returns before anything is written. A box fails while it is empty (the day boxes are
    ''' cleared after a bad entry, the path boxes when their option is unticked) or still holds
    ''' the placeholder "....".
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        If CheckBox14.Checked = True And (CALLBACKSDAYSBOX.Text.Trim = "...." Or CALLBACKSDAYSBOX.Text.Trim = "") Then

            MessageBox.Show("يرجى إدخال عدد ايام الدفع", "rrrr", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CALLBACKSDAYSBOX.Focus()
            Exit Sub
        End If
        If CheckBox9.Checked = True And (BROKENPROMISELETTERBOX.Text.Trim = "...." Or BROKENPROMISELETTERBOX.Text.Trim = "") Then

            MessageBox.Show("يرجى اختيار ملف الكتاب المخصص", "اشعار", MessageBoxButtons.OK, MessageBoxIcon.Error)

            BROKENPROMISELETTERBOX.Focus()
            Exit Sub
        End If
        If CheckBox7.Checked = True And (PAYMENTREMINDERLETTERBOX.Text.Trim = "...." Or PAYMENTREMINDERLETTERBOX.Text.Trim = "") Then

            MessageBox.Show("يرجى اختيار ملف الكتاب المخصص", "اشعار", MessageBoxButtons.OK, MessageBoxIcon.Error)

            PAYMENTREMINDERLETTERBOX.Focus()
            Exit Sub
        End If
        If CheckBox7.Checked = True And (REMINDERBOX.Text.Trim = "...." Or REMINDERBOX.Text.Trim = "") Then

            MessageBox.Show("يرجى اختيار مسار الاشعار المخصص", "اشعار", MessageBoxButtons.OK, MessageBoxIcon.Error)
            REMINDERBOX.Focus()
            Exit Sub
        End If
        If CheckBox15.Checked = True And (BACKUPBOX.Text.Trim = "...." Or BACKUPBOX.Text.Trim = "") Then

            MessageBox.Show("يرجى اختيار مسار النسخ الإحتياطي", "اشعار", MessageBoxButtons.OK, MessageBoxIcon.Error)
            BACKUPBOX.Focus()
            Exit Sub
        End If

        ' From here on, each ticked option contributes its box text, and each unticked one
        ' contributes a fixed label plus "...." placeholders. For example, with CheckBox14 ticked
        ' and "5" entered, REMINDDATE is "5"; with it unticked, REMINDDATE is the fixed "3".
        Dim HOWOFTEN As String = "بعد"
        Dim REMINDDATE As String = "...."

        If CheckBox14.Checked = True Then

            HOWOFTEN = "قبل معاد الدفع"
            REMINDDATE = CALLBACKSDAYSBOX.Text
        Else
            HOWOFTEN = "الاشعار رقم 3"
            REMINDDATE = "3"

        End If

        Dim BACKUPBOX1 As String

        ' CheckBox10 alone decides this value. It is independent of CheckBox15, which drives
        ' SETTIME1 and STARTINGTIME1 below.
        If CheckBox10.Checked = True Then
            BACKUPBOX1 = "بدون نسخ احتياطي"
        Else
            BACKUPBOX1 = "...."
        End If


        Dim CALLBACKMESSAGE As String
        Dim CALLBACKMESSAGETYPE As String
        If CheckBox9.Checked = True Then
            CALLBACKMESSAGETYPE = "كتاب  جديد"
            CALLBACKMESSAGE = BROKENPROMISELETTERBOX.Text
        Else
            CALLBACKMESSAGETYPE = "اختر نوع الاشعار"
            CALLBACKMESSAGE = "...."
        End If
        Dim LETTERTYPE As String, INTERVALNUMBER As String, LETTERTEXT As String
        If CheckBox7.Checked = True Then
            LETTERTYPE = "قرار الخدمة"
            INTERVALNUMBER = PAYMENTREMINDERLETTERBOX.Text
            LETTERTEXT = REMINDERBOX.Text
        Else
            LETTERTYPE = "...."
            INTERVALNUMBER = "...."
            LETTERTEXT = "...."

        End If

        Dim SETTIME As String, STARTINGTIME As String, NUMBER As String
        ' These are separate Ifs over one radio group, so only the checked button's block assigns
        ' the three values. RadioButton2 copies ComboBox4's text into STARTINGTIME, RadioButton3
        ' copies ComboBox5's text into NUMBER, and every other slot stays "....".
        If RadioButton1.Checked = True Then

            SETTIME = "خلال اليوم"
            STARTINGTIME = "...."
            NUMBER = "...."
        End If
        If RadioButton2.Checked = True Then

            SETTIME = "كل عدد ايام"
            STARTINGTIME = ComboBox4.Text
            NUMBER = "...."
        End If
        If RadioButton3.Checked = True Then

            SETTIME = "اسبوعيا في يوم معين"
            STARTINGTIME = "...."
            NUMBER = ComboBox5.Text
        End If
        If RadioButton4.Checked = True Then

            SETTIME = "شهريا في يوم معين"
            STARTINGTIME = "...."
            NUMBER = "...."
        End If

        Dim SETTIME1 As String, STARTINGTIME1 As String
        If CheckBox15.Checked = True Then
            SETTIME1 = "نسخ احتياطي"
            STARTINGTIME1 = BACKUPBOX.Text
        Else
            SETTIME1 = "بدون نسخ احتياطي"
            STARTINGTIME1 = "...."
        End If

        Dim MyConnection As New MySqlConnection
        Dim MyCommand As New MySqlCommand
        Dim MyAdapter As New MySqlDataAdapter
        ' Credentials are read from LoginForm's shared boxes at the moment of saving; the database
        ' name is fixed.
        MyConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                        ";userid=" & App.Controls.LoginForm._lastUserBox.Text & _
                                        ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                        ";database=collectors"
        MyCommand.Connection = MyConnection

        Try
            MyConnection.Open()
            ' REPLACE names no columns, so the fourteen values fill the table's columns in
            ' declared order, and the Add calls below must keep that order. An existing row with
            ' the same primary or unique key is deleted and the new row inserted in its place.
            MyCommand.CommandText = "REPLACE INTO preference6 VALUES(?,?,?,?,?,?,?,?,?,?,?,?,?,?)"

            ' The first value comes from SettingsForm.CapturedText00 rather than from any control
            ' on this form.
            MyCommand.Parameters.Add("@nameofagent", SettingsForm.CapturedText00)
            MyCommand.Parameters.Add("@name1", HOWOFTEN)
            MyCommand.Parameters.Add("@name2", REMINDDATE)
            MyCommand.Parameters.Add("@name3", BACKUPBOX1)
            MyCommand.Parameters.Add("@name4", CALLBACKMESSAGETYPE)
            MyCommand.Parameters.Add("@name5", CALLBACKMESSAGE)
            MyCommand.Parameters.Add("@name6", LETTERTYPE)
            MyCommand.Parameters.Add("@name7", INTERVALNUMBER)
            MyCommand.Parameters.Add("@name8", LETTERTEXT)
            MyCommand.Parameters.Add("@name9", SETTIME)
            MyCommand.Parameters.Add("@name10", STARTINGTIME)
            MyCommand.Parameters.Add("@name11", NUMBER)
            MyCommand.Parameters.Add("@name12", SETTIME1)
            MyCommand.Parameters.Add("@name13", STARTINGTIME1)
            MyCommand.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error Connecting to Database: " & myerror.Message)
        Finally
            ' Runs on success and failure alike, and closes only a connection that actually
            ' reached an open state.
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try

        ' This line is also reached after a caught database error, so the SettingsForm label
        ' changes even when no row was written.
        SettingsForm.InputBox01.Text = "نسخ احتياطي"


        Me.Hide()

    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        ' Ticking enables both boxes and the browse button. Unticking clears only REMINDERBOX, so
        ' PAYMENTREMINDERLETTERBOX keeps its number while disabled.
        If CheckBox7.Checked = True Then
            PAYMENTREMINDERLETTERBOX.Enabled = True
            REMINDERBOX.Enabled = True
            Button11.Enabled = True
        Else
            PAYMENTREMINDERLETTERBOX.Enabled = False
            REMINDERBOX.Enabled = False
            Button11.Enabled = False
            REMINDERBOX.Clear()
        End If

    End Sub

    Private Sub CALLBACKSDAYSBOX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CALLBACKSDAYSBOX.TextChanged
        ' Every edit is checked. Text that IsNumeric rejects, such as "5a", shows the message,
        ' clears the box and returns focus to it, so a non-numeric entry does not stay in the box.
        If IsNumeric(CALLBACKSDAYSBOX.Text) Then
        Else
            MessageBox.Show("يرجى إدخال عدد من الايام", "اشعار", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CALLBACKSDAYSBOX.Clear()
            CALLBACKSDAYSBOX.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Applies the same rule as CALLBACKSDAYSBOX; the value entered here is saved as
    ''' INTERVALNUMBER.
    ''' </summary>
    Private Sub PAYMENTREMINDERLETTERBOX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAYMENTREMINDERLETTERBOX.TextChanged
        If IsNumeric(PAYMENTREMINDERLETTERBOX.Text) Then
        Else
            MessageBox.Show("يرجى إدخال عدد من الايام", "اشعار", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PAYMENTREMINDERLETTERBOX.Clear()
            PAYMENTREMINDERLETTERBOX.Focus()
        End If
    End Sub
End Class
End Namespace
