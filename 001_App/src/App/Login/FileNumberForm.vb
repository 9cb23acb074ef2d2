' Collects a file number as an optional alphabetic prefix and a numeric part, and checks it
' against the database before the imported rows are numbered. The check covers the range that the
' imported rows would take. The count comes from CsvImportForm.LoadedTable through the form's
' BindingContext, and several offsets from the entered number are each checked with a scalar
' query. If any query returns a count above zero, the conflicting file number is shown and the
' handler stops. If all pass, the form hides itself and opens ExcelExportForm modally. A separate
' button fills the number box with one more than a database maximum.
Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Login
Public NotInheritable Class FileNumberForm

    ''' <summary>
    ''' Shared, so these values outlive this form instance. Button1_Click sets them before any
    ''' duplicate check runs, so they keep the entered values even when a check rejects them.
    ''' </summary>
    Public Shared CurrentPrefix As String
    Public Shared CurrentNumber As Integer


    ''' <summary>
    ''' Hides instead of closing, so the instance and its text boxes keep their contents if the form
    ''' is shown again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Focus is not set here. The timer moves it to the alpha box on its first tick, after the form
    ''' is displayed.
    ''' </summary>
    Private Sub FileNumberForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first makes the timer one-shot, so focus is not pulled back to the alpha box on
        ' later ticks.
        Timer1.Stop()
        FILENUMBERBOXALPHA.Focus()

    End Sub

    ''' <summary>
    ''' Validates the number box, opens a connection and runs one scalar count per candidate file
    ''' number. It advances the progress bar after each check that passes and closes the connection
    ''' on every early exit inside the checks.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If FILENUMBERBOXNUMBER.Text.Trim = "" Then
            MessageBox.Show("Please Provide File Number", "CANNOT REFERENCE TO FILE NUMBER", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            FILENUMBERBOXNUMBER.Focus()
            Exit Sub
        End If

        Label4.Text = "Date Validation Check Is On-Going..."

        Dim MYCONN2 As New MySqlConnection
        Dim MYCOMMAND2 As New MySqlCommand
        Dim MyDataAdapter As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim _andthis As String = ""
        Dim sql2 As String = "SELECT FIRSTDOB FROM maymaster WHERE MASTERID = ''"
        sql2 = sql2

        'COMMAND CONNECTION OPEN STARTS HERE-----------------
        MYCONN2.ConnectionString = "" & App.Controls.LoginForm._lastServerBox.Text & "" & App.Controls.LoginForm._lastUserBox.Text & "" & App.Controls.LoginForm._lastPasswordBox.Text & ""
        ' Errors from this first round trip are only shown; execution continues to the reopen
        ' below either way.
        Try
            MYCONN2.Open()
            Try
                MYCOMMAND2.Connection = MYCONN2
                MYCOMMAND2.CommandText = sql2
                MyDataAdapter.SelectCommand = MYCOMMAND2
                MyDataAdapter.Fill(dt)
            Catch ex As MySqlException
                MsgBox("Unable to select category query for reason>>>>> " & ex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error Connecting to database: " & myerror.Message)
        Finally
            ' Leaves the connection closed, so the Open below starts from a known state.
            If MYCONN2.State <> ConnectionState.Closed Then
                MYCONN2.Close()
            End If
        End Try

        '------END COMMAND CONNECTION OPEN 

        ProgressBar1.Maximum = 100

        ' Reopened in its own Try, so a connection failure here is shown and ends the click
        ' handler.
        Try
            MYCONN2.Open()
        Catch myerror As MySqlException
            MessageBox.Show("Error Connecting to database: " & myerror.Message)
            Exit Sub
        End Try

        '--------------------------------------------------------------------------------------------
        '                            CONTROL POINT 50% [FILEID]
        '--------------------------------------------------------------------------------------------

        CurrentPrefix = FILENUMBERBOXALPHA.Text
        ' Assigned through implicit conversion from the text. The TextChanged handler only lets
        ' numeric text stay in the box, and IsNumeric also accepts decimals, so "12.5" is rounded
        ' on conversion.
        CurrentNumber = FILENUMBERBOXNUMBER.Text
        Dim sqlstate As String
        ' Stays 0 unless an alpha prefix is present; it is reassigned in every branch that uses
        ' it.
        Dim numberpart As Integer
        ' With no alpha, numberpart stays 0 and later steps do their arithmetic on the number box
        ' through CDbl. Example: "0050" becomes "149" after +99, so leading zeros are lost.
        If FILENUMBERBOXALPHA.Text.Trim = "" Then
            sqlstate = FILENUMBERBOXNUMBER.Text
        Else
            sqlstate = FILENUMBERBOXALPHA.Text & FILENUMBERBOXNUMBER.Text
            ' Same conversion as CurrentNumber, so "1.5" becomes 2 here.
            numberpart = CInt(FILENUMBERBOXNUMBER.Text)
        End If
        '------------------------------------------------------------

        Dim sqlcheck As String = ""
        ' The candidate file number is escaped with MySqlHelper before being joined into the query
        ' text.
        sqlcheck = sqlcheck & MySqlHelper.EscapeString(sqlstate) & _andthis
        MYCOMMAND2.Connection = MYCONN2
        MYCOMMAND2.CommandText = sqlcheck
        MyDataAdapter.SelectCommand = MYCOMMAND2
        ' CInt of a missing scalar (Nothing) gives 0, so a query that returns no row counts as
        ' "not taken".
        Dim recordcount As Integer = CInt(MYCOMMAND2.ExecuteScalar())
        ' A count above zero means the starting number is already in use. The number is shown,
        ' progress and status are reset, and the export form is never opened.
        If recordcount > 0 Then
            MessageBox.Show("" & sqlstate & "")
            ProgressBar1.Value = 0
            Label4.Text = ""
            MYCONN2.Close()
            Exit Sub
        End If
        ProgressBar1.Value = 50
        recordcount = 0

        ' The currency manager's Count is the number of rows bound from the loaded import table.
        Dim rowcount As Integer = Me.BindingContext(CsvImportForm.LoadedTable).Count
        ' Converting to string and back yields the same integer.
        Dim totalrows As Integer = CInt(rowcount.ToString())

        ' Each threshold block runs only when the import is larger than it, so a small import goes
        ' straight from 50 to the final check at 100. Each block's offset is added to the entered
        ' number, not to the value checked by the previous block.
        If totalrows > 99 Then
            ' Example with prefix "AB", number 100 and 500 rows: AB100 is checked first, then
            ' AB199 here (500 > 99), then AB499 in the next block. The 999 block is skipped, and
            ' the final check tests AB600.
            If FILENUMBERBOXALPHA.Text.Trim = "" Then
                sqlstate = CStr(CDbl(FILENUMBERBOXNUMBER.Text) + 99)
            Else
                numberpart = CInt(FILENUMBERBOXNUMBER.Text) + 99
                sqlstate = FILENUMBERBOXALPHA.Text & numberpart.ToString()
            End If
            sqlcheck = ""
            sqlcheck = sqlcheck & MySqlHelper.EscapeString(sqlstate) & _andthis
            MYCOMMAND2.Connection = MYCONN2
            MYCOMMAND2.CommandText = sqlcheck
            MyDataAdapter.SelectCommand = MYCOMMAND2
            recordcount = CInt(MYCOMMAND2.ExecuteScalar())
            If recordcount > 0 Then
                MessageBox.Show("" & sqlstate & "")
                ProgressBar1.Value = 0
                Label4.Text = ""
                MYCONN2.Close()
                Exit Sub
            End If
            ' Progress steps run 60, 70, 75, 85, 95 and 99 for the six threshold blocks. Only
            ' those whose threshold is below the row count are reached.
            ProgressBar1.Value = 60
            recordcount = 0
        End If

        ' Runs only for more than 399 rows; the offset 399 is added to the entered number again,
        ' not to the 99 result.
        If totalrows > 399 Then
            If FILENUMBERBOXALPHA.Text.Trim = "" Then
                sqlstate = CStr(CDbl(FILENUMBERBOXNUMBER.Text) + 399)
            Else
                numberpart = CInt(FILENUMBERBOXNUMBER.Text) + 399
                sqlstate = FILENUMBERBOXALPHA.Text & numberpart.ToString()
            End If
            sqlcheck = ""
            sqlcheck = sqlcheck & MySqlHelper.EscapeString(sqlstate) & _andthis
            MYCOMMAND2.Connection = MYCONN2
            MYCOMMAND2.CommandText = sqlcheck
            MyDataAdapter.SelectCommand = MYCOMMAND2
            recordcount = CInt(MYCOMMAND2.ExecuteScalar())
            If recordcount > 0 Then
                MessageBox.Show("" & sqlstate & "")
                ProgressBar1.Value = 0
                Label4.Text = ""
                MYCONN2.Close()
                Exit Sub
            End If
            ProgressBar1.Value = 70
            recordcount = 0
        End If

        ' Same pattern with offset 999; skipped entirely for imports of 999 rows or fewer.
        If totalrows > 999 Then
            If FILENUMBERBOXALPHA.Text.Trim = "" Then
                sqlstate = CStr(CDbl(FILENUMBERBOXNUMBER.Text) + 999)
            Else
                numberpart = CInt(FILENUMBERBOXNUMBER.Text) + 999
                sqlstate = FILENUMBERBOXALPHA.Text & numberpart.ToString()
            End If
            sqlcheck = ""
            sqlcheck = sqlcheck & MySqlHelper.EscapeString(sqlstate) & _andthis
            MYCOMMAND2.Connection = MYCONN2
            MYCOMMAND2.CommandText = sqlcheck
            MyDataAdapter.SelectCommand = MYCOMMAND2
            recordcount = CInt(MYCOMMAND2.ExecuteScalar())
            If recordcount > 0 Then
                MessageBox.Show("" & sqlstate & "")
                ProgressBar1.Value = 0
                Label4.Text = ""
                MYCONN2.Close()
                Exit Sub
            End If
            ProgressBar1.Value = 75
            recordcount = 0
        End If

        ' Same pattern with offset 2999, for imports above 2999 rows.
        If totalrows > 2999 Then
            If FILENUMBERBOXALPHA.Text.Trim = "" Then
                sqlstate = CStr(CDbl(FILENUMBERBOXNUMBER.Text) + 2999)
            Else
                numberpart = CInt(FILENUMBERBOXNUMBER.Text) + 2999
                sqlstate = FILENUMBERBOXALPHA.Text & numberpart.ToString()
            End If
            sqlcheck = ""
            sqlcheck = sqlcheck & MySqlHelper.EscapeString(sqlstate) & _andthis
            MYCOMMAND2.Connection = MYCONN2
            MYCOMMAND2.CommandText = sqlcheck
            MyDataAdapter.SelectCommand = MYCOMMAND2
            recordcount = CInt(MYCOMMAND2.ExecuteScalar())
            If recordcount > 0 Then
                MessageBox.Show("" & sqlstate & "")
                ProgressBar1.Value = 0
                Label4.Text = ""
                MYCONN2.Close()
                Exit Sub
            End If
            ProgressBar1.Value = 85
            recordcount = 0
        End If

        ' Same pattern with offset 9999, for imports above 9999 rows.
        If totalrows > 9999 Then
            If FILENUMBERBOXALPHA.Text.Trim = "" Then
                sqlstate = CStr(CDbl(FILENUMBERBOXNUMBER.Text) + 9999)
            Else
                numberpart = CInt(FILENUMBERBOXNUMBER.Text) + 9999
                sqlstate = FILENUMBERBOXALPHA.Text & numberpart.ToString()
            End If
            sqlcheck = ""
            sqlcheck = sqlcheck & MySqlHelper.EscapeString(sqlstate) & _andthis
            MYCOMMAND2.Connection = MYCONN2
            MYCOMMAND2.CommandText = sqlcheck
            MyDataAdapter.SelectCommand = MYCOMMAND2
            recordcount = CInt(MYCOMMAND2.ExecuteScalar())
            If recordcount > 0 Then
                MessageBox.Show("" & sqlstate & "")
                ProgressBar1.Value = 0
                Label4.Text = ""
                MYCONN2.Close()
                Exit Sub
            End If
            ProgressBar1.Value = 95
            recordcount = 0
        End If

        ' The largest fixed offset; above 12000 rows, nothing between 12000 and the row count is
        ' checked apart from the final check.
        If totalrows > 12000 Then
            If FILENUMBERBOXALPHA.Text.Trim = "" Then
                sqlstate = CStr(CDbl(FILENUMBERBOXNUMBER.Text) + 12000)
            Else
                numberpart = CInt(FILENUMBERBOXNUMBER.Text) + 12000
                sqlstate = FILENUMBERBOXALPHA.Text & numberpart.ToString()
            End If
            sqlcheck = ""
            sqlcheck = sqlcheck & MySqlHelper.EscapeString(sqlstate) & _andthis
            MYCOMMAND2.Connection = MYCONN2
            MYCOMMAND2.CommandText = sqlcheck
            MyDataAdapter.SelectCommand = MYCOMMAND2
            recordcount = CInt(MYCOMMAND2.ExecuteScalar())
            If recordcount > 0 Then
                MessageBox.Show("" & sqlstate & "")
                ProgressBar1.Value = 0
                Label4.Text = ""
                MYCONN2.Close()
                Exit Sub
            End If
            ProgressBar1.Value = 99
            recordcount = 0
        End If

        ' The final check adds the full row count to the entered number.
        If FILENUMBERBOXALPHA.Text.Trim = "" Then
            ' Without a prefix the sum goes through CDbl. Example: number "0050" with 200 rows
            ' gives "250".
            sqlstate = CStr(CDbl(FILENUMBERBOXNUMBER.Text) + totalrows)
        Else
            numberpart = CInt(FILENUMBERBOXNUMBER.Text) + totalrows
            sqlstate = FILENUMBERBOXALPHA.Text & numberpart.ToString()
        End If
        sqlcheck = ""
        sqlcheck = sqlcheck & MySqlHelper.EscapeString(sqlstate) & _andthis
        MYCOMMAND2.Connection = MYCONN2
        MYCOMMAND2.CommandText = sqlcheck
        MyDataAdapter.SelectCommand = MYCOMMAND2
        recordcount = CInt(MYCOMMAND2.ExecuteScalar())
        ' Same early exit as the other checks; passing it is the only path to 100 percent and the
        ' export form.
        If recordcount > 0 Then
            MessageBox.Show("" & sqlstate & "")
            ProgressBar1.Value = 0
            Label4.Text = ""
            MYCONN2.Close()
            Exit Sub
        End If
        ProgressBar1.Value = 100
        recordcount = 0

        ' Closed before the next form opens, so the connection is not held during the modal
        ' dialog.
        If MYCONN2.State <> ConnectionState.Closed Then
            MYCONN2.Close()
        End If
        ' ShowDialog blocks this handler until ExcelExportForm closes; this form stays hidden
        ' meanwhile.
        Me.Hide()
        Dim nextform As New ExcelExportForm
        nextform.ShowInTaskbar = False
        nextform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clearing the box raises TextChanged again with empty text. The empty-text test lets that
    ''' second call pass without another message.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FILENUMBERBOXNUMBER.TextChanged
        ' IsNumeric also accepts signs and decimals, so "-3" or "1.5" are kept.
        If FILENUMBERBOXNUMBER.Text <> "" And Not IsNumeric(FILENUMBERBOXNUMBER.Text) Then
            MessageBox.Show("You can only enter numbers into file number box", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FILENUMBERBOXNUMBER.Clear()
            FILENUMBERBOXNUMBER.Focus()
        End If
    End Sub

    Private Sub FILENUMBERBOXALPHA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FILENUMBERBOXALPHA.TextChanged
        ' Only text that is wholly numeric is rejected. "A1" is kept, and empty text is not
        ' numeric, so the Clear call's own event passes.
        If IsNumeric(FILENUMBERBOXALPHA.Text) Then
            MessageBox.Show("You can only enter alphabet into alpha box", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FILENUMBERBOXALPHA.Clear()
            FILENUMBERBOXALPHA.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Runs one scalar query and converts its result to UInteger. It writes one more than that
    ''' value into the number box, or clears the box when the result is zero or null.
    ''' </summary>
    Private Sub GetMaxNumber()
        Dim maxvalue As UInteger
        Dim MYCONN As New MySqlConnection
        Dim MYCOMMAND As New MySqlCommand
        Dim MyDataAdapter As New MySqlDataAdapter
        Dim sql As String = ""
        MYCONN.ConnectionString = "" & App.Controls.LoginForm._lastServerBox.Text & "" & App.Controls.LoginForm._lastUserBox.Text & "" & App.Controls.LoginForm._lastPasswordBox.Text & ""
        Try
            MYCONN.Open()
            Try
                MYCOMMAND.Connection = MYCONN
                MYCOMMAND.CommandText = sql
                MyDataAdapter.SelectCommand = MYCOMMAND
                ' A null maximum leaves maxvalue at 0; any numeric scalar type is converted.
                Dim scalar As Object = MYCOMMAND.ExecuteScalar()
                If scalar IsNot Nothing AndAlso Not IsDBNull(scalar) Then
                    maxvalue = Convert.ToUInt32(scalar)
                End If
            Catch ex As MySqlException
                MsgBox("" & ex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("" & myerror.Message)
        Finally
            If MYCONN.State <> ConnectionState.Closed Then
                MYCONN.Close()
            End If
        End Try

        ' Example: a maximum of 457 becomes 458 in the box.
        Dim maxnumber As Integer = Convert.ToInt32(maxvalue)
        ' Zero is treated like no result: the box is cleared instead of being set to 1.
        If maxnumber = 0 Then
            FILENUMBERBOXNUMBER.Text = ""
            Exit Sub
        End If
        maxnumber = maxnumber + 1
        FILENUMBERBOXNUMBER.Text = maxnumber.ToString()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The filled number box raises TextChanged, which accepts it because the text is numeric.
        GetMaxNumber()
    End Sub

End Class
End Namespace
