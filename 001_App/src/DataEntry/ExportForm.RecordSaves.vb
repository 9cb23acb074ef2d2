' Writes the current export-form entry to a MySQL database through a set of private save routines,
' plus one routine that moves the form to its next bound record. Every save routine takes the same
' path. It builds a connection string from the server, user and password text boxes held on
' LoginForm, and gives it to a new MySqlCommand. It binds values from this form's debtor and
' mail-to text boxes, and in some routines the current date and time. It then opens the
' connection, runs one non-query and closes the connection in Finally. Only MySqlException is
' caught and shown in a message box, so any other exception reaches the caller.
Option Strict On
Option Explicit On
Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace DataEntry
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form

#Region "Sub/Functions"

#Region "Subs"
    ''' <summary>
    ''' Binds six values in order: the debtor id, UpdatedOn, a fresh short time, the date and time
    ''' joined by Separator, the short date, and Details, which ends with the ZIP box text. Open,
    ''' CommandText and parameter binding all sit inside the Try, so a MySqlException raised while
    ''' opening is shown to the user and the command is never run.
    ''' </summary>
    Private Sub SaveTimestampedRecord()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim UpdatedOn As String = ""
        ' ProcessedTime and SystemDate are captured once, before the connection opens. Both use
        ' the current culture's short formats, so the stored text differs between machines with
        ' different regional settings.
        Dim ProcessedTime As String = Date.Now.ToShortTimeString
        Dim SystemDate As String = Date.Now.ToShortDateString
        Dim Separator As String = ""
        Dim Details As String = "" & MAILTOZIPBOX.Text

        ' LoginForm's shared _lastServerBox, _lastUserBox and _lastPasswordBox are read when this
        ' routine runs. The login form must have filled them before any save, and the connection
        ' uses whatever text they hold at that moment.
        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            DBCommand.CommandText = ""
            DBCommand.Prepare()
            DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
            DBCommand.Parameters.Add("", UpdatedOn)
            ' Date.Now is read again here instead of reusing ProcessedTime, so the two can differ.
            ' If ProcessedTime was captured at 10:59:59.9 and this line runs at 11:00:00.0, this
            ' value is 11:00 while the joined value on the next line still shows 10:59.
            DBCommand.Parameters.Add("", Date.Now.ToShortTimeString)
            DBCommand.Parameters.Add("", SystemDate + Separator + ProcessedTime)
            DBCommand.Parameters.Add("", SystemDate.ToString)
            DBCommand.Parameters.Add("", Details)
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            ' After the message the routine returns normally, with no value or exception passed
            ' back to the caller.
            MsgBox("" & ex.Message)
        Finally
            ' The State check lets Finally handle a failed Open, where the connection never left
            ' Closed, as well as a finished or failed execution.
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Has the same six-value shape and order as SaveTimestampedRecord, but Details takes no
    ''' text-box value here, so the debtor id is the only value read from the form.
    ''' </summary>
    Private Sub SaveDatedRecord()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim UpdatedOn As String = ""
        Dim ProcessedTime As String = Date.Now.ToShortTimeString
        Dim SystemDate As String = Date.Now.ToShortDateString
        Dim Separator As String = ""
        Dim Details As String = ""

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            DBCommand.CommandText = ""
            DBCommand.Prepare()
            DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
            DBCommand.Parameters.Add("", UpdatedOn)
            DBCommand.Parameters.Add("", Date.Now.ToShortTimeString)
            DBCommand.Parameters.Add("", SystemDate + Separator + ProcessedTime)
            DBCommand.Parameters.Add("", SystemDate.ToString)
            DBCommand.Parameters.Add("", Details)
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Binds the debtor id, StatusValue and then FieldValue four times; the same local fills all
    ''' four slots, so those four values are always equal. CommandText and parameters are set before
    ''' the Try, so only Open and ExecuteNonQuery are covered by the MySqlException handler.
    ''' </summary>
    Private Sub SaveRecordWithValue()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim FieldValue As String = ""
        Dim StatusValue As String = ""

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        DBCommand.CommandText = ""
        DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
        DBCommand.Parameters.Add("", StatusValue)
        DBCommand.Parameters.Add("", FieldValue)
        DBCommand.Parameters.Add("", FieldValue)
        DBCommand.Parameters.Add("", FieldValue)
        DBCommand.Parameters.Add("", FieldValue)
        Try
            DBConnection.Open()
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Writes the debtor id, then the city box, then the state box. The text is passed exactly as
    ''' the boxes hold it, with no trimming or checks.
    ''' </summary>
    Private Sub SaveThreeFieldRecord()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        DBCommand.CommandText = ""
        DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
        DBCommand.Parameters.Add("", MAILTOCITYBOX.Text)
        DBCommand.Parameters.Add("", MAILTOSTATEBOX.Text)
        Try
            DBConnection.Open()
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Sends the debtor id with the first and second address-line boxes. It has the same structure
    ''' as SaveThreeFieldRecord and differs only in which boxes are bound.
    ''' </summary>
    Private Sub SaveNamedRecord()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        DBCommand.CommandText = ""
        DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
        DBCommand.Parameters.Add("", MAILTO1ADDRESSBOX.Text)
        DBCommand.Parameters.Add("", MAILTO2ADDRESSBOX.Text)
        Try
            DBConnection.Open()
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Sends only the debtor id and the ZIP box, the smallest parameter set among these routines.
    ''' </summary>
    Private Sub SaveTwoFieldRecord()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        DBCommand.CommandText = ""
        DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
        DBCommand.Parameters.Add("", MAILTOZIPBOX.Text)
        Try
            DBConnection.Open()
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Binds the same six values in the same order as SaveRecordWithValue, with StatusValue second
    ''' and FieldValue repeated four times. The two bodies are separate copies, so changing the
    ''' binding order in one leaves the other as it was.
    ''' </summary>
    Private Sub SaveStatusRecord()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim FieldValue As String = ""
        Dim StatusValue As String = ""

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        DBCommand.CommandText = ""
        DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
        DBCommand.Parameters.Add("", StatusValue)
        DBCommand.Parameters.Add("", FieldValue)
        DBCommand.Parameters.Add("", FieldValue)
        DBCommand.Parameters.Add("", FieldValue)
        DBCommand.Parameters.Add("", FieldValue)
        Try
            DBConnection.Open()
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Matches SaveDatedRecord step for step: six values with the same time capture and separator
    ''' join, and a Details value taken from no control.
    ''' </summary>
    Private Sub SaveTimestampedEntry()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim UpdatedOn As String = ""
        Dim ProcessedTime As String = Date.Now.ToShortTimeString
        Dim SystemDate As String = Date.Now.ToShortDateString
        Dim Separator As String = ""
        Dim Details As String = ""

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            DBCommand.CommandText = ""
            DBCommand.Prepare()
            DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
            DBCommand.Parameters.Add("", UpdatedOn)
            DBCommand.Parameters.Add("", Date.Now.ToShortTimeString)
            DBCommand.Parameters.Add("", SystemDate + Separator + ProcessedTime)
            DBCommand.Parameters.Add("", SystemDate.ToString)
            DBCommand.Parameters.Add("", Details)
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Follows the timestamped six-value shape, but puts one combined address in the last slot
    ''' where the other routines put Details.
    ''' </summary>
    Private Sub SaveConcatenatedRecord()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim UpdatedOn As String = ""
        Dim ProcessedTime As String = Date.Now.ToShortTimeString
        Dim SystemDate As String = Date.Now.ToShortDateString
        Dim Separator As String = ""
        Dim Address As String = "" & MAILTO1ADDRESSBOX.Text & "" & MAILTO2ADDRESSBOX.Text & "" & MAILTOCITYBOX.Text & "" & MAILTOSTATEBOX.Text & "" & MAILTOZIPBOX.Text

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            DBCommand.CommandText = ""
            DBCommand.Prepare()
            DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
            DBCommand.Parameters.Add("", UpdatedOn)
            DBCommand.Parameters.Add("", Date.Now.ToShortTimeString)
            DBCommand.Parameters.Add("", SystemDate + Separator + ProcessedTime)
            DBCommand.Parameters.Add("", SystemDate.ToString)
            DBCommand.Parameters.Add("", Address)
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Writes the widest record in this file: ten values, namely the debtor id, the five mail-to
    ''' fields, DateKey, the short date, FirstValue and SecondValue, in that order.
    ''' </summary>
    Private Sub SaveRecordWithDateKey()
        Dim FirstValue As String = ""
        Dim SecondValue As String = ""
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim ProcessedTime As String = Date.Now.ToShortTimeString
        ' Each date part reads Date.Now separately, so a call that crosses a day, month or year
        ' boundary can build DateKey from two different instants.
        Dim DatePart1 As String = Date.Now.ToString("")
        Dim DatePart2 As String = Date.Now.ToString("")
        Dim DatePart3 As String = Date.Now.ToString("")
        Dim SystemDate As String = Date.Now.ToShortDateString
        Dim Separator As String = ""
        ' DateKey puts DatePart3 first, then DatePart1, then DatePart2, joined by Separator. It is
        ' declared as Object but holds a String at run time.
        Dim DateKey As Object = DatePart3 & Separator & DatePart1 & Separator & DatePart2
        Dim UnusedValue As String = ""

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        Try
            DBConnection.Open()
            DBCommand.CommandText = ""
            DBCommand.Prepare()
            DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
            DBCommand.Parameters.Add("", MAILTO1ADDRESSBOX.Text)
            DBCommand.Parameters.Add("", MAILTO2ADDRESSBOX.Text)
            DBCommand.Parameters.Add("", MAILTOCITYBOX.Text)
            DBCommand.Parameters.Add("", MAILTOSTATEBOX.Text)
            DBCommand.Parameters.Add("", MAILTOZIPBOX.Text)
            DBCommand.Parameters.Add("", DateKey)
            DBCommand.Parameters.Add("", SystemDate)
            DBCommand.Parameters.Add("", FirstValue)
            DBCommand.Parameters.Add("", SecondValue)
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Sends the debtor id and the five mail-to fields as separate values in form order.
    ''' SaveRecordWithDateKey binds these same first six values and then adds four more.
    ''' </summary>
    Private Sub SaveRecordWithFields()
        Dim DBConnection As New MySqlConnection
        Dim DBCommand As MySqlCommand = New MySqlCommand
        Dim DBAdapter As MySqlDataAdapter = New MySqlDataAdapter

        DBConnection.ConnectionString =
        "" & App.Controls.LoginForm._lastServerBox.Text &
        "" & App.Controls.LoginForm._lastUserBox.Text &
        "" & App.Controls.LoginForm._lastPasswordBox.Text &
        ""

        DBCommand.Connection = DBConnection
        DBCommand.CommandText = ""
        DBCommand.Parameters.Add("", DEBTORIDBOX.Text)
        DBCommand.Parameters.Add("", MAILTO1ADDRESSBOX.Text)
        DBCommand.Parameters.Add("", MAILTO2ADDRESSBOX.Text)
        DBCommand.Parameters.Add("", MAILTOCITYBOX.Text)
        DBCommand.Parameters.Add("", MAILTOSTATEBOX.Text)
        DBCommand.Parameters.Add("", MAILTOZIPBOX.Text)
        Try
            DBConnection.Open()
            DBCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("" & ex.Message)
        Finally
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Moves the ImportedData binding position forward by one. BindingContext returns the same
    ''' manager for the same data source, so the read and the write refer to one position. The
    ''' currency manager keeps the position inside the list, so on the last row it stays there.
    ''' Otherwise, controls bound to ImportedData move to the next row.
    ''' </summary>
    Private Sub MoveToNextRecord()
        Me.BindingContext(ImportedData).Position = Me.BindingContext(ImportedData).Position + 1
    End Sub

#End Region
#End Region

End Class
End Namespace
