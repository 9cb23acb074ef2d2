Imports MySql.Data.MySqlClient
Imports App.Forms

Namespace Dialer
''' <summary>
''' Lists the COMMENTS rows whose ProductCode equals MainForm.CurrentUserId and lets staff void one.
''' The shared fields hold one value for all instances of this form.
''' </summary>
Friend NotInheritable Class MainForm3
    'GLOBALS-------------------------------------------------------
    Public Shared CurrentTable As DataTable
    Public Shared CurrentButton As System.Windows.Forms.Button

    Public Shared SessionUser As String
    '--------------------------------------------------------------

    Private Sub MainForm3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        Dim dt As New DataTable
        'create new grid table style
        Dim cts As New DataGridTableStyle

        'SET THY GRID PROPERTIES
        ' give it some color
        cts.AlternatingBackColor = System.Drawing.Color.GhostWhite
        cts.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        ' disable editing
        cts.ReadOnly = True
        ' don't allow sorting
        cts.AllowSorting = False

        ' Each MappingName must match a column name in the SELECT below exactly, or that column is
        ' not shown in the grid.
        Dim tbcs0 As New DataGridTextBoxColumn
        ' set MappingName to the column name in the DataTable
        tbcs0.MappingName = "ID"
        ' set HeaderText to the description for the text box in the grid
        tbcs0.HeaderText = "COMMENT ID"
        ' set width of the column
        tbcs0.Width = 140
        ' set NullText to an empty string
        tbcs0.NullText = ""
        ' set the Alignment property to control where the text
        ' in the column appears
        tbcs0.Alignment = HorizontalAlignment.Left
        tbcs0.ReadOnly = True
        ' add the textbox column style to the table
        cts.GridColumnStyles.Add(tbcs0)
        ' add the table style to the grid
        Me.Grid.TableStyles.Add(cts)

        Dim tbcs1 As New DataGridTextBoxColumn
        ' set MappingName to the column name in the DataTable
        tbcs1.MappingName = "ProductCode"
        ' set HeaderText to the description for the text box in the grid
        tbcs1.HeaderText = "PRODUCT CODE"
        ' set width of the column
        tbcs1.Width = 100
        ' set NullText to an empty string
        tbcs1.NullText = ""
        ' set the Alignment property to control where the text
        ' in the column appears
        tbcs1.Alignment = HorizontalAlignment.Left
        tbcs1.ReadOnly = True
        ' add the textbox column style to the table
        cts.GridColumnStyles.Add(tbcs1)

        'this controls the size of the COMMENT BOX on the grid
        Dim tbcs2 As New AutoHeightTextColumn
        ' set MappingName to the column name in the DataTable
        tbcs2.MappingName = "Comment"
        ' set HeaderText to the description for the text box in the grid
        tbcs2.HeaderText = "COMMENT"
        ' set width of the column
        tbcs2.Width = 675
        tbcs2.ReadOnly = True
        ' enable wordwrap on cell
        tbcs2.TextBox.WordWrap = True
        ' WordWrap only wraps text in a Multiline TextBox, so both must stay set for long comments
        ' to wrap in the cell editor.
        tbcs2.TextBox.Multiline = True
        ' set NullText to an empty string
        tbcs2.NullText = ""
        ' set the Alignment property to control where the text
        ' in the column appears
        tbcs2.Alignment = HorizontalAlignment.Left
        ' add the textbox column style to the table
        cts.GridColumnStyles.Add(tbcs2)

        '----------------------------
        Dim FILL As String = "SELECT ID, ProductCode, Comment FROM COMMENTS"

        'CLEAR DATASET
        dt.Clear()

        ' The product code goes in as a parameter, not spliced into the SQL text.
        Dim QUERYSEARCH As String = "SELECT ID, ProductCode, Comment FROM COMMENTS WHERE ProductCode = ?ProductCode"

        'THE CONNECTIONSTRING IS FROM LOGINSETTINGS

        myConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" & _
                "user id=" & LoginForm.SavedUsernameBox.Text & ";" & _
                "database=" & LoginForm.SavedUsernameBox.Text & ";" & _
                "password=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;"

        ' The inner Try reports query failures and the outer one failures to open; Finally closes
        ' the connection in both cases.
        Try

            myConnection.Open()

            'FILL THE QUERYSEARCH TO MYCOMMAND
            Try
                myCommand.Connection = myConnection
                myCommand.CommandText = QUERYSEARCH
                myCommand.Parameters.Add("?ProductCode", MainForm.CurrentUserId)

                myAdapter.SelectCommand = myCommand
                myAdapter.Fill(dt)

                Me.Grid.DataSource = dt

            Catch myerror As MySqlException
                MsgBox("Error getting Data " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error Connection to database: " & myerror.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try

        'BIND THE COMMENTID TO IDBOX
        IdBox.DataBindings.Add(New Binding("Text", dt, "ID"))

        ' REFRESHEDIT clears and refills this same DataTable, so the grid and the IdBox binding
        ' stay attached and pick up the new rows without rebinding.
        CurrentTable = dt
        CurrentButton = Me.DeleteButton
    End Sub

    ''' <summary>
    ''' Hide keeps this instance alive, and Load runs only once per instance, so showing the form
    ''' again does not requery the grid.
    ''' </summary>
    Private Sub ExitButton_Click() Handles ExitButton.Click
        MOVEBALL()
        MainForm.CountLabel2.Text = "DIRECT"
        Me.Hide()
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        ' Count is the number of rows in the bound table, not the selected position. An empty
        ' table stops here; any other count goes on to void the comment whose ID is
        ' in IdBox.
        Dim towclick As Integer = Me.BindingContext(CurrentTable).Count

        If towclick = 0 Then
            MessageBox.Show("Select a record to edit", "INDEX", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        Else
            'UPDATE WITH NEW DATA
            UPDATECOMMENT()
            Return
        End If

    End Sub

    ''' <summary>
    ''' Copies from COMMENTS into LESSERDAYS the rows whose ProductCode equals MainForm.CurrentUserId,
    ''' the same rows the grid queries show. The rows in COMMENTS are left in
    ''' place.
    ''' </summary>
    Private Sub MOVEBALL()
        '-----------------------------------------------------------
        Dim RECORDTIME As String = Date.Now.ToShortTimeString
        Dim RECORDDATE As String = Date.Now.ToShortDateString
        Dim VOID As String = "VOIDED BY AUTO SYSTEM"
        '-------------------------------------------------------------
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        'CLEAR DATASET
        MainForm.DataTable7.Clear()
        '-------------------------------------------------------------
        Dim GETCODE As String = MainForm.CurrentUserId
        'MOVE TO LESSERDAYS TABLE
        Dim MOVETOLESSER As String = "INSERT LOW_PRIORITY INTO LESSERDAYS SELECT * FROM COMMENTS WHERE ProductCode = ?ID"

        myConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" & _
                "user id=" & LoginForm.SavedUsernameBox.Text & ";" & _
                "database=" & LoginForm.SavedUsernameBox.Text & ";" & _
                "password=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;"

        Try
            myConnection.Open()

            Try
                myCommand.Connection = myConnection
                ' INSERT ... SELECT * needs LESSERDAYS to have the same columns in the same order
                ' as COMMENTS. With table-locking storage engines, LOW_PRIORITY makes MySQL wait
                ' until no other session is reading the table.
                myCommand.CommandText = MOVETOLESSER
                myCommand.Parameters.Add("?ID", GETCODE)

                myAdapter.SelectCommand = myCommand
                ' An INSERT returns no result set, so DataTable7, cleared above, gains no rows
                ' from this Fill.
                myAdapter.Fill(MainForm.DataTable7)

            Catch myerror As MySqlException
                MsgBox("Error getting Data " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error Connecting to database: " & myerror.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites the comment text rather than deleting the row, so the ID stays and the row still
    ''' shows in the grid after the refresh. The refresh at the end runs whether or not the update
    ''' succeeded.
    ''' </summary>
    Private Sub UPDATECOMMENT()
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter

        myConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" & _
            "user id=" & LoginForm.SavedUsernameBox.Text & ";" & _
            "database=" & LoginForm.SavedUsernameBox.Text & ";" & _
            "password=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;"

        myCommand.Connection = myConnection
        myCommand.CommandText = "UPDATE LOW_PRIORITY COMMENTS SET Comment = 'VOIDED BY AUTO SYSTEM' WHERE ID = ?ID"
        ' IdBox is bound to the same DataTable as the grid through the form's BindingContext, so
        ' its text follows the grid's current row.
        myCommand.Parameters.Add("?ID", IdBox.Text)

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error Updating " & myerror.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try
        'FOR REFRESH-------------------------------------------
        REFRESHEDIT()
        '----------------------------------------------------
    End Sub

    ''' <summary>
    ''' Refills CurrentTable in place with the rows for MainForm.CurrentUserId. The query must
    ''' return the same columns as in MainForm3_Load so the column styles still match.
    ''' </summary>
    Private Sub REFRESHEDIT()
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        'CLEAR THE DATASET
        CurrentTable.Clear()
        'NEW TABLE STYLE FOR THE GRID
        Dim cts As New DataGridTableStyle

        'SET THY GRID PROPERTIES
        ' give it some color
        cts.AlternatingBackColor = System.Drawing.Color.GhostWhite
        cts.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        ' disable editing
        cts.ReadOnly = True
        ' don't allow sorting
        cts.AllowSorting = False

        Dim tbcs0 As New DataGridTextBoxColumn
        ' set MappingName to the column name in the DataTable
        tbcs0.MappingName = "ID"
        ' set HeaderText to the description for the text box in the grid
        tbcs0.HeaderText = "COMMENT ID"
        ' set width of the column
        tbcs0.Width = 140
        ' set NullText to an empty string
        tbcs0.NullText = ""
        ' set the Alignment property to control where the text
        ' in the column appears
        tbcs0.Alignment = HorizontalAlignment.Left
        tbcs0.ReadOnly = True
        ' add the textbox column style to the table
        cts.GridColumnStyles.Add(tbcs0)
        ' add the table style to the grid
        Grid.TableStyles.Add(cts)

        Dim tbcs1 As New DataGridTextBoxColumn
        ' set MappingName to the column name in the DataTable
        tbcs1.MappingName = "ProductCode"
        ' set HeaderText to the description for the text box in the grid
        tbcs1.HeaderText = "PRODUCT CODE"
        ' set width of the column
        tbcs1.Width = 100
        ' set NullText to an empty string
        tbcs1.NullText = ""
        ' set the Alignment property to control where the text
        ' in the column appears
        tbcs1.Alignment = HorizontalAlignment.Left
        tbcs1.ReadOnly = True
        ' add the textbox column style to the table
        cts.GridColumnStyles.Add(tbcs1)

        'this controls the size of the COMMENT BOX on the grid
        Dim tbcs2 As New AutoHeightTextColumn
        ' set MappingName to the column name in the DataTable
        tbcs2.MappingName = "Comment"
        ' set HeaderText to the description for the text box in the grid
        tbcs2.HeaderText = "COMMENT"
        ' set width of the column
        tbcs2.Width = 675
        tbcs2.ReadOnly = True
        ' enable wordwrap on cell
        tbcs2.TextBox.WordWrap = True
        tbcs2.TextBox.Multiline = True
        ' set NullText to an empty string
        tbcs2.NullText = ""
        ' set the Alignment property to control where the text
        ' in the column appears
        tbcs2.Alignment = HorizontalAlignment.Left
        ' add the textbox column style to the table
        cts.GridColumnStyles.Add(tbcs2)

        '-----------------------------------------------------
        Dim FILL As String = "SELECT ID, ProductCode, Comment FROM COMMENTS"
        Dim QUERYSEARCH As String = "SELECT ID, ProductCode, Comment FROM COMMENTS WHERE ProductCode = ?ProductCode"
        '------------------------------------------------------
        myConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & ";" & _
                "user id=" & LoginForm.SavedUsernameBox.Text & ";" & _
                "database=" & LoginForm.SavedUsernameBox.Text & ";" & _
                "password=""" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;"

        Try
            myConnection.Open()
            Try
                myCommand.Connection = myConnection
                myCommand.CommandText = QUERYSEARCH
                myCommand.Parameters.Add("?ProductCode", MainForm.CurrentUserId)

                myAdapter.SelectCommand = myCommand
                myAdapter.Fill(CurrentTable)

            Catch myerror As MySqlException
                MsgBox("Error assigning Data " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error Connection to database: " & myerror.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try
    End Sub

    Private Sub LoginButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginButton.Click
        ' Set before the modal dialog opens; ShowDialog does not return until that dialog closes.
        SessionUser = "AMMNT"
        Dim COMMENTREPORTS As New App.Forms.LoginForm
        COMMENTREPORTS.ShowInTaskbar = False

        COMMENTREPORTS.ShowDialog()
        COMMENTREPORTS.Dispose()
    End Sub
End Class
End Namespace
