' Edits one client's letter settings, which fall into three option groups: a rate pair, a posted
' letter and a reversed letter. On load it copies the current values from controls on
' SettingsForm, and each group's checkbox enables or disables that group's inputs. Before opening
' LookupForm as a modal dialog, each lookup button records a destination box and a tag in shared
' fields. Send validates the checked groups and writes all ten columns to the lettersetting row
' whose CLID is SettingsForm.CapturedText00. Unchecked groups are saved as empty strings, not left
' unchanged.
Imports MySql.Data.MySqlClient
Imports App.Controls
Namespace App.Forms
Public Class LetterRateForm
    ''' <summary>
    ''' These are shared and public, so other code can read the box and tag chosen by the last
    ''' lookup button. Both stay set after the dialog closes.
    ''' </summary>
    Public Shared SelectedBox As TextBox
    Public Shared SelectedTarget As String

    ''' <summary>
    ''' The form is hidden rather than closed, so nothing is saved and the instance survives for the
    ''' next showing.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles CancelButton.Click

        Me.Hide()

    End Sub

    Private Sub LetterRateForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the exact text "1" turns the rate option on. Unlike the two checks below, this text
        ' is not trimmed, so " 1" leaves the option off.
        If SettingsForm.SearchTextBox.Text = "1" Then

            Me.RateCheckBox.Checked = True

        Else

            Me.RateCheckBox.Checked = False

        End If

        ' Both rates are copied even when the option is off.
        Me.FirstRateBox.Text = SettingsForm.FilterTextBox.Text
        Me.SecondRateBox.Text = SettingsForm.CodeTextBox.Text

        ' The comparison is trimmed, so "1 " also checks the box. Checking a box that was
        ' unchecked raises CheckedChanged, which enables the matching lookup button and letter
        ' box.
        If SettingsForm.FirstValueBox.Text.Trim = "1" Then
            Me.PostedCheckBox.Checked = True
        End If

        If SettingsForm.SecondValueBox.Text.Trim = "1" Then
            Me.ReversedCheckBox.Checked = True
        End If

        Me.PostedLetterBox.Text = SettingsForm.StatusLabel5.Text
        Me.ReversedLetterBox.Text = SettingsForm.NoteLabel.Text

    End Sub

    ''' <summary>
    ''' Disabled boxes keep their text, but Send ignores that text while the option is unchecked.
    ''' </summary>
    Private Sub RateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RateCheckBox.CheckedChanged

        If RateCheckBox.Checked Then
            FirstRateBox.Enabled = True
            SecondRateBox.Enabled = True
        Else
            FirstRateBox.Enabled = False
            SecondRateBox.Enabled = False
        End If

    End Sub

    Private Sub PostedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostedCheckBox.CheckedChanged

        If PostedCheckBox.Checked Then
            PostedLookupButton.Enabled = True
            PostedLetterBox.Enabled = True
        Else
            PostedLookupButton.Enabled = False
            PostedLetterBox.Enabled = False
        End If

    End Sub

    Private Sub ReversedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReversedCheckBox.CheckedChanged

        If ReversedCheckBox.Checked Then
            ReversedLookupButton.Enabled = True
            ReversedLetterBox.Enabled = True
        Else
            ReversedLookupButton.Enabled = False
            ReversedLetterBox.Enabled = False
        End If

    End Sub

    Private Sub PostedLookupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostedLookupButton.Click

        ' The destination and the "POSTED" tag are set before ShowDialog, which blocks until
        ' LookupForm closes.
        SelectedBox = PostedLetterBox
        SelectedTarget = "POSTED"
        Dim LOOKUP As New LookupForm
        LOOKUP.ShowInTaskbar = False
        LOOKUP.ShowDialog()

    End Sub

    Private Sub ReversedLookupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReversedLookupButton.Click

        SelectedBox = ReversedLetterBox
        SelectedTarget = "REVERSED"
        Dim LOOKUP As New LookupForm
        LOOKUP.ShowInTaskbar = False
        LOOKUP.ShowDialog()

    End Sub

    ''' <summary>
    ''' The checks run in this order: first rate, second rate, posted letter, reversed letter. The
    ''' first failure shows an error, focuses its control and returns before any database work.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles SendButton.Click

        'CHECK DATA FOR ERRORS
        If RateCheckBox.Checked And Len(FirstRateBox.Text.Trim) = 0 Then
            MessageBox.Show("ENTER THE FIRST RATE", "SETUP ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FirstRateBox.Focus()
            Exit Sub
        End If

        If RateCheckBox.Checked And Len(SecondRateBox.Text.Trim) = 0 Then
            MessageBox.Show("ENTER THE SECOND RATE", "SETUP ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            SecondRateBox.Focus()
            Exit Sub
        End If

        If PostedCheckBox.Checked And Len(PostedLetterBox.Text.Trim) = 0 Then
            MessageBox.Show("SELECT A POSTED PAYMENT LETTER", "SETUP ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PostedLookupButton.Focus()
            Exit Sub
        End If

        If ReversedCheckBox.Checked And Len(ReversedLetterBox.Text.Trim) = 0 Then
            MessageBox.Show("SELECT A REVERSED PAYMENT LETTER", "SETUP ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ReversedLookupButton.Focus()
            Exit Sub
        End If

        ' A fresh connection is built on every save. It uses the server, user and password text
        ' from LoginForm and always targets database collect.
        Dim CONN As New MySqlConnection
        Dim CMD As New MySqlCommand
        Dim MYADAP As New MySqlDataAdapter

        CONN.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";userid=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collect"
        CMD.Connection = CONN

        Dim USERATE As String
        Dim RATEOPTION1 As String
        Dim RATEOPTION2 As String
        Dim RATEOPTION3 As String
        Dim FIRSTRATE As String
        Dim SECONDRATE As String

        ' When checked, USERATE and all three RATEOPTION columns get "1", and the rate columns get
        ' the box texts. For example, rates 5 and 10 store FIRSTRATE=5 and SECONDRATE=10. When
        ' unchecked, all six values are empty strings.
        If RateCheckBox.Checked Then
            USERATE = "1"
            RATEOPTION1 = "1"
            RATEOPTION2 = "1"
            RATEOPTION3 = "1"
            FIRSTRATE = FirstRateBox.Text
            SECONDRATE = SecondRateBox.Text
        Else
            USERATE = ""
            RATEOPTION1 = ""
            RATEOPTION2 = ""
            RATEOPTION3 = ""
            FIRSTRATE = ""
            SECONDRATE = ""
        End If

        Dim USEPOSTED As String
        Dim POSTEDLETTER As String

        ' The posted and reversed groups follow the same pattern: "1" plus the letter text, or two
        ' empty strings.
        If PostedCheckBox.Checked Then
            USEPOSTED = "1"
            POSTEDLETTER = PostedLetterBox.Text
        Else
            USEPOSTED = ""
            POSTEDLETTER = ""
        End If

        Dim USEREVERSED As String
        Dim REVERSEDLETTER As String

        If ReversedCheckBox.Checked Then
            USEREVERSED = "1"
            REVERSEDLETTER = ReversedLetterBox.Text
        Else
            USEREVERSED = ""
            REVERSEDLETTER = ""
        End If

        Try
            CONN.Open()
            ' If no row has a matching CLID, the update changes nothing and raises no error, so
            ' the form still hides.
            CMD.CommandText = "UPDATE lettersetting SET USERATE=?USERATE,RATEOPTION1=?RATEOPTION1,RATEOPTION2=?RATEOPTION2,RATEOPTION3=?RATEOPTION3,FIRSTRATE=?FIRSTRATE,SECONDRATE=?SECONDRATE,USEPOSTED=?USEPOSTED,USEREVERSED=?USEREVERSED,POSTEDLETTER=?POSTEDLETTER,REVERSEDLETTER=?REVERSEDLETTER WHERE CLID=?CLID"

            ' Each ?name placeholder is matched by name, so the order in which parameters are
            ' added does not matter.
            CMD.Parameters.Add("?CLID", SettingsForm.CapturedText00)
            CMD.Parameters.Add("?USERATE", USERATE)
            CMD.Parameters.Add("?RATEOPTION1", RATEOPTION1)
            CMD.Parameters.Add("?RATEOPTION2", RATEOPTION2)
            CMD.Parameters.Add("?RATEOPTION3", RATEOPTION3)
            CMD.Parameters.Add("?FIRSTRATE", FIRSTRATE)
            CMD.Parameters.Add("?SECONDRATE", SECONDRATE)
            CMD.Parameters.Add("?USEPOSTED", USEPOSTED)
            CMD.Parameters.Add("?USEREVERSED", USEREVERSED)
            CMD.Parameters.Add("?POSTEDLETTER", POSTEDLETTER)
            CMD.Parameters.Add("?REVERSEDLETTER", REVERSEDLETTER)

            CMD.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("" & myerror.Message)
            Exit Sub

        Finally

            ' The connection is closed only if it is in a state other than Closed, for example
            ' when it opened but the command failed.
            If CONN.State = ConnectionState.Closed Then
            Else
                CONN.Close()
            End If

        End Try

        ' This line is reached only after a successful update.
        SettingsForm.InputBox01.Text = "EDIT"

        Me.Hide()


    End Sub

End Class
End Namespace
