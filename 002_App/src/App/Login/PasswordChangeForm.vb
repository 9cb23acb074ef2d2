' Reassigns the current account to the value typed in InputTextBox. The CancelButton click handler
' updates accts_assignedto for the account in MainForm.StatusText, adds a note row to
' notes_mail_message, reloads MainForm.DataTable7, then copies the new value into
' MainForm.PhoneBox and hides the form. Each database step opens its own connection from the saved
' server, user and password boxes on Dialer.LoginForm, so those must be filled first.
' ConfirmButton only hides the form.
Imports MySql.Data.MySqlClient
Imports Dialer

Namespace App.Login
Friend NotInheritable Class PasswordChangeForm
Public Sub New()
MyBase.New()

'This call is required by the Windows Form Designer.
InitializeComponent()

End Sub

Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
' Shows the PhoneBox value as it was before updateUser overwrites it with the new entry.
UserNameLabel.Text = MainForm.PhoneBox.Text
End Sub

Private Sub insert()
Dim objConnection As New MySqlConnection
Dim objCommand As New MySqlCommand
Dim objDataAdapter As New MySqlDataAdapter
Dim myTime As String = DateTime.Now.ToShortTimeString
Dim myDate As String = DateTime.Now.ToShortDateString
Dim concatinate As String = "      "
Dim title As String
' Doubles any quote inside the password and wraps it in quotes, so characters such as semicolons
' stay part of the password; the database name is the user id.
objConnection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";Convert Zero Datetime=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
objCommand.Connection = objConnection
' When PhoneBox holds USA the title leaves out the old value. Otherwise it includes it: old value
' Smith and new value Jones give To: Smith - Jones.
If MainForm.PhoneBox.Text = "USA" Then
title = "To: " & InputTextBox.Text
Else
title = "To: " & MainForm.PhoneBox.Text & " - " & InputTextBox.Text
End If
Try
objConnection.Open()
objCommand.CommandText = "INSERT INTO notes_mail_message (account_no, note_mall_from, note_mall_time_msg, note_mall_date_msg, note_mall_subject, note_mall_body) VALUES (?sAccountNumber, ?Userid, ?Timemsg, ?Datemsg, ?title, ?Body)"
objCommand.Prepare()
objCommand.Parameters.Add("?sAccountNumber", MainForm.StatusText.ToString)
objCommand.Parameters.Add("?Userid", Dialer.LoginForm.SavedUsernameBox.Text)
objCommand.Parameters.Add("?Timemsg", DateTime.Now.ToShortTimeString)
objCommand.Parameters.Add("?Datemsg", myDate & concatinate & myTime)
objCommand.Parameters.Add("?Body", myDate.ToString)
objCommand.Parameters.Add("?title", title)
objCommand.ExecuteNonQuery()
Catch myerror As MySqlException
' The error is shown and swallowed, so updateUser still goes on to the reload and the form
' changes.
MsgBox("Error." & myerror.Message)
Finally
If objConnection.State <> ConnectionState.Closed Then
objConnection.Close()
End If
End Try
End Sub

Private Sub filterort1()
Dim objConnection As New MySqlConnection
Dim command As New MySqlCommand
Dim adp As New MySqlDataAdapter
Dim sql As String

' Clearing the table first keeps Fill from adding this account's rows on top of rows already
' loaded.
MainForm.DataTable7.Clear()
Dim accountNo As String = MainForm.StatusText
sql = "SELECT accts_assignedto.assigned_to_txt FROM accts_assignedto where account_no = ?account_no"

objConnection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";Convert Zero Datetime=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

Try
objConnection.Open()
Try
command.Connection = objConnection
command.CommandText = sql
command.Parameters.Add("?account_no", accountNo)
adp.SelectCommand = command
adp.Fill(MainForm.DataTable7)
Catch myerror As MySqlException
MsgBox("Error." & myerror.Message)
End Try

Catch myerror As MySqlException
MessageBox.Show("Error " & myerror.Message)
Finally
If objConnection.State <> ConnectionState.Closed Then
objConnection.Close()
End If
End Try


End Sub


Private Sub updateUser() Handles CancelButton.Click
Dim objConnection As New MySqlConnection
Dim objCommand As New MySqlCommand
Dim objDataAdapter As New MySqlDataAdapter

objConnection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";Convert Zero Datetime=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
objCommand.Connection = objConnection
objCommand.CommandText = "UPDATE accts_assignedto SET assigned_to_txt=?assigned_to_txt WHERE account_no = ?account_no"
objCommand.Parameters.Add("?account_no", MainForm.StatusText.ToString)
objCommand.Parameters.Add("?assigned_to_txt", InputTextBox.Text)
Try
objConnection.Open()
objCommand.ExecuteNonQuery()
Catch myerror As MySqlException
MsgBox("Error." & myerror.Message)
Finally
If objConnection.State <> ConnectionState.Closed Then
objConnection.Close()
End If
End Try
' Both calls run after the update's connection is closed, and each opens its own. They run even if
' the update failed.
Call insert()
Call filterort1()
MainForm.PhoneBox.Text = InputTextBox.Text
' ContextBox is set to 1 after every reassignment attempt, whatever the outcome.
MainForm.ContextBox.Text = "1"
Me.Hide()
End Sub

Private Sub canceluser() Handles ConfirmButton.Click
Me.Hide()
End Sub

End Class
End Namespace
