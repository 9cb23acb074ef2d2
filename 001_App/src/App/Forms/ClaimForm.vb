' Fills a grid with every row of the claimsmaxx1 table when the form loads, and binds labels and
' text boxes to the same DataTable so that they follow the grid's current row. Each database step
' builds its own connection from the server, user and password text kept on LoginForm. It opens
' the connection, runs one command and closes it in a Finally block. Saving updates the task
' columns of the rows keyed by MainForm's CodeBox text, then SaveTYPE writes a Log row and hides
' the form.
Imports MySql.Data.MySqlClient

Namespace App.Forms
Public Class ClaimForm

    Private Sub ClaimForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myconnect As New MySqlConnection
        Dim mycommand As New MySqlCommand

        Dim myadapter As New MySqlDataAdapter
        Dim mydata As New DataTable


        ' Alternating rows and selected rows get their own colours. In the grid, a null cell shows
        ' "0".
        Dim DataGridTableStyle1 As New DataGridTableStyle
        DataGridTableStyle1.AlternatingBackColor = Color.GhostWhite
        DataGridTableStyle1.SelectionBackColor = Color.LightSteelBlue

        Dim dummy1 As New DataGridTextBoxColumn
        dummy1.MappingName = ("TASKTYPEID")
        dummy1.HeaderText = ("STATUS")
        dummy1.Width = 175
        dummy1.NullText = ("0")
        dummy1.Alignment = HorizontalAlignment.Left
        dummy1.ReadOnly = True
        DataGridTableStyle1.GridColumnStyles.Add(dummy1)
        ' The grid holds this style object itself, so dummy2, which is added to it afterwards,
        ' still becomes one of its columns.
        ResultGrid.TableStyles.Add(DataGridTableStyle1)

        Dim dummy2 As New DataGridTextBoxColumn
        dummy2.MappingName = ("TASKTYPENAME")
        dummy2.HeaderText = ("COLOR")
        dummy2.Width = 240
        dummy2.NullText = ("0")
        dummy2.Alignment = HorizontalAlignment.Left
        dummy2.ReadOnly = True
        DataGridTableStyle1.GridColumnStyles.Add(dummy2)


        Dim mysql As String
        mysql = ("SELECT * FROM  claimsmaxx1")
        ' The same connection string is built again in SaveTYPE and SaveButton_Click, so any
        ' change to it has to be made in all three places.
        myconnect.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
        & "userid=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
        & "database=teltavan"

        ' The outer Catch handles a failed Open and the inner one handles a failed Fill. Both
        ' leave the Sub, so the bindings below are skipped, but the Finally block still closes the
        ' connection.
        Try
            myconnect.Open()
            Try

                mycommand.Connection = myconnect
                mycommand.CommandText = mysql
                myadapter.SelectCommand = mycommand
                myadapter.Fill(mydata)
                ResultGrid.DataSource = mydata


            Catch myerror As MySqlException

                MsgBox("HAS THE FOLLOWING ERROR!" & myerror.Message)
                Exit Sub

            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Has the following error: " & myerror.Message)
            Exit Sub
        Finally

            If myconnect.State <> ConnectionState.Closed Then
                myconnect.Close()
            End If
        End Try

        ' These controls bind to the same mydata object that the grid shows, so they display the
        ' grid's current row as the user moves through it.
        TitleLabel.DataBindings.Add(New Binding("text", mydata, "TASKTYPENAME"))
        StatusTypeBox.DataBindings.Add(New Binding("Text", mydata, "TASKTYPEID"))
        StatusColorBox.DataBindings.Add(New Binding("Text", mydata, "TASKTYPECOLOR"))
        ' This is bound to TASKTYPEID, the same column as StatusTypeBox. SaveButton_Click reads
        ' its text to choose the TASKDONE value.
        ClaimStatusBox.DataBindings.Add(New Binding("Text", mydata, "TASKTYPEID"))

        DescriptionLabel.Text = Billing.MainForm.StatusLabel.Text

    End Sub

    Private Sub PrefixLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrefixLabel.Click

    End Sub
    ''' <summary>
    ''' Builds an UPDATE statement as text and stores it as the description of a new Log row, filled
    ''' in with MainForm's CodeBox text and the current date and time.
    ''' </summary>
    Private Sub SaveTYPE()

        Dim myconnect As New MySqlConnection
        Dim mycommand As New MySqlCommand
        Dim myadapter As New MySqlDataAdapter

        Dim TimeString As String = DateTime.Now.ToShortTimeString
        Dim DateString As String = DateTime.Now.ToShortDateString
        Dim TypeString As String = "TASKS"


        myconnect.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
        & "userid=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
        & "database=teltavan"

        mycommand.Connection = myconnect


        ' For example, a StatusLabel of "Open" and a TitleLabel of "X" yield the text SET
        ' TASKTYPENAME ='Open' WHERE TASKTYPEID = 'X'.
        Dim SQL As String = ("UPDATE claimsmaxx1 SET TASKTYPENAME ='" & Billing.MainForm.StatusLabel.Text & "' WHERE TASKTYPEID = '" & TitleLabel.Text & "'")
        Dim UserPrivileges As String = ("NORMAL")
        Try

            myconnect.Open()
            mycommand.CommandText = "INSERT INTO Log(ID,Password,Privileges,entrydate,entrytime,entrystring,entrytype,description) VALUES(@User,@Pass,@privilege,@date,@time,@string,@entrytype,@description)"
            mycommand.Prepare()
            mycommand.Parameters.Add("@user", Billing.MainForm.CodeBox.Text)
            mycommand.Parameters.Add("@Pass", UserPrivileges)
            mycommand.Parameters.Add("@privilege", UserPrivileges)
            mycommand.Parameters.Add("@entrytype", TypeString)
            mycommand.Parameters.Add("@time", DateTime.Now().ToShortTimeString)
            ' The date, "TASKS" and the time are joined with no separators between them.
            mycommand.Parameters.Add("@string", DateString + TypeString + TimeString)
            mycommand.Parameters.Add("@date", DateString.ToString)
            mycommand.Parameters.Add("@description", SQL)
            mycommand.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Has the following error: " & myerror.Message)
        Finally
            If myconnect.State <> ConnectionState.Closed Then
                myconnect.Close()
            End If
        End Try

        ' The form is hidden whether or not the insert succeeded.
        Me.Hide()
    End Sub
    Private Sub CloseButton_Click() Handles CloseButton.Click
        ' Hide keeps the form instance, so its grid and bindings stay in place.
        Me.Hide()
    End Sub
    Private Sub SaveButton_Click() Handles SaveButton.Click
        Dim ABOUT As New MySqlConnection
        Dim EXECUTE As New MySqlCommand
        Dim SQL As New MySqlDataAdapter

        Dim DATERECEIVED As Object = ""
        Dim TODAY As String = DateTime.Now.ToShortDateString
        Dim TASKDONE As String

        ' A status text of exactly "0" stamps today's short date into TASKDONE. Any other text,
        ' including an empty one, writes the string "0".
        If ClaimStatusBox.Text = ("0") Then
            TASKDONE = TODAY
        Else
            TASKDONE = "0"
        End If

        ABOUT.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
        & "userid=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
        & "database=teltavan"

        EXECUTE.Connection = (ABOUT)

        ' TASKNAME is set to the same value it is matched on, so the matched rows keep their key.
        ' TASKDONEBY takes StatusTypeBox's TASKTYPEID text, TASKDONEDATE takes StatusColorBox's
        ' TASKTYPECOLOR text, and TASKSTATUS is set to an empty string.
        EXECUTE.CommandText = ("UPDATE  claimsmaxx1 SET TASKNAME =@taskname, TASKTYPE =@tasktype,TASKDONEBY =@taskby, TASKDONEDATE =@taskdate,TASKSTATUS =@taskstatus,TASKDONE =@taskdone WHERE TASKNAME=@taskname")
        EXECUTE.Parameters.Add("@taskname", Billing.MainForm.CodeBox.Text)
        EXECUTE.Parameters.Add("@tasktype", TitleLabel.Text)
        EXECUTE.Parameters.Add("@taskby", StatusTypeBox.Text)
        EXECUTE.Parameters.Add("@taskdate", StatusColorBox.Text)
        EXECUTE.Parameters.Add("@taskstatus", DATERECEIVED)
        EXECUTE.Parameters.Add("@taskstate", ClaimStatusBox.Text)
        EXECUTE.Parameters.Add("@taskdone", TASKDONE)

        Try
            ABOUT.Open()
            EXECUTE.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Has the following error: " & ex.Message)
        Finally

            If ABOUT.State <> ConnectionState.Closed Then
                ABOUT.Close()
            End If
        End Try
        ' The Catch above does not leave the Sub, so the log entry is written even when the update
        ' failed.
        SaveTYPE()
    End Sub

    Private Sub ResultGrid_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles ResultGrid.Navigate

    End Sub

    Private Sub DetailsPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DetailsPanel.Paint

    End Sub

    Private Sub TitleLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleLabel.Click

    End Sub

    Private Sub CaptionLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaptionLabel.Click

    End Sub

    Private Sub DescriptionLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescriptionLabel.Click

    End Sub

End Class
End Namespace
