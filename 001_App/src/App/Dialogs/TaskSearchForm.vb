Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Dialogs
Partial Public NotInheritable Class TaskSearchForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the designer controls that the Load handler and both click handlers read; the handler
    ''' on ImageButton2 only hides the form, so an instance can be shown again with its loaded data
    ''' and bindings intact.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Hides instead of closing, so the form, its grid contents and the ASSIGNEDTOBOX binding stay
    ''' alive for the next Show.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Loads USERNAME and ACTIVE from ADMINLOGINS into a local DataTable, then binds both the grid
    ''' and ASSIGNEDTOBOX to that same table, so they share one position through the form's
    ''' BindingContext and the row picked in the grid supplies the box's text that
    ''' ImageButton1_Click later sends as the search value.
    ''' </summary>
    Private Sub TaskSearchForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conConnection As New MySqlConnection
        Dim cmdSelect As New MySqlCommand
        Dim datAdapter As New MySqlDataAdapter
        Dim dstData As New DataTable
        '//////////////////////////////////////////////////////////////////
        Dim ts As New DataGridTableStyle
        '//////////////////////////////////////////////////////////////////
        ts.AlternatingBackColor = Color.GhostWhite
        ts.SelectionBackColor = Color.LightSteelBlue
        '/////////////////////////////////////////////////////////////////
        Dim cs1 As New DataGridTextBoxColumn
        Dim cs3 As New DataGridTextBoxColumn
        Dim cs4 As New DataGridTextBoxColumn
        '/////////////////////////////////////////////////////////////////

        cs1.MappingName = "USERNAME"
        cs1.HeaderText = "USERNAME"
        cs1.Width = 100
        cs1.NullText = ""
        cs1.Alignment = HorizontalAlignment.Left
        cs1.ReadOnly = False
        ts.GridColumnStyles.Add(cs1)
        '/////////////////////////////////////////////////////////////////
        cs4.MappingName = "PASSWORD"
        cs4.HeaderText = "PASSWORD"
        cs4.Width = 130
        cs4.NullText = ""
        cs4.Alignment = HorizontalAlignment.Left
        cs4.ReadOnly = False
        ts.GridColumnStyles.Add(cs4)
        '/////////////////////////////////////////////////////////////////

        cs3.MappingName = "ACTIVE"
        cs3.HeaderText = "ACTIVE"
        cs3.Width = 90
        cs3.NullText = ""
        cs3.Alignment = HorizontalAlignment.Left

        cs3.ReadOnly = False
        ts.GridColumnStyles.Add(cs3)
        '/////////////////////////////////////////////////////////////////
        Me.DataGrid1.TableStyles.Add(ts)
        '//////////////////////////////////////////////////////////////////
        Dim strSQLCommand As String = "SELECT USERNAME, ACTIVE FROM ADMINLOGINS"
        '///////////////////////////////////////////////////////////////////////        
        conConnection.ConnectionString = "SERVER=" & LoginForm._lastServerBox.Text & ";UID=" & LoginForm._lastUserBox.Text & ";PWD=" & LoginForm._lastPasswordBox.Text & ";DATABASE=" & App.Controls.LoginForm._lastUserBox.Text & ";"
        '////////////////////////////////////////////////////////////////////////
        Try
            ' An error from Open lands in the outer Catch and one from Fill in the inner Catch;
            ' either Return still runs the Finally, and skips the binding and DataSource lines
            ' below, leaving the grid empty.
            conConnection.Open()
            Try
                cmdSelect.Connection = conConnection
                cmdSelect.CommandText = strSQLCommand
                datAdapter.SelectCommand = cmdSelect
                datAdapter.Fill(dstData)
            Catch exMySQL As MySqlException
                MsgBox("Error retrieving data." & exMySQL.Message)
                Return
            End Try
        Catch exMySQL As MySqlException
            MessageBox.Show("Error connecting to the server: " & exMySQL.Message)
            Return
        Finally
            If conConnection.State <> ConnectionState.Closed _
            Then conConnection.Close()
        End Try
        '////////////////////////////////////////////////////////////////////////
        Me.ASSIGNEDTOBOX.DataBindings.Add(New Binding("Text", dstData, "USERNAME"))
        DataGrid1.DataSource = dstData
    End Sub

    ''' <summary>
    ''' Appends a clause to the WHERE text for each checked radio button; for example, with only
    ''' RadioButton2 checked and its Text "X", the command becomes "SELECT * FROM ADMINLOGINS WHERE
    ''' ?assignedto X;". If none is checked the text ends at "WHERE ".
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim conConnection As New MySqlConnection
        Dim cmdSelect As New MySqlCommand
        Dim datAdapter As New MySqlDataAdapter
        Dim spliter1 As String = " "

        Dim strSQLCommand As String = "SELECT * FROM ADMINLOGINS WHERE "
        '///////////////////////////////////////////////////////////////////////////////        
        If RadioButton1.Checked Then
            strSQLCommand = strSQLCommand & "?assignedto" & spliter1 & RadioButton1.Text & ";"
        End If
        If RadioButton2.Checked Then
            strSQLCommand = strSQLCommand & "?assignedto" & spliter1 & RadioButton2.Text & ";"
        End If
        If RadioButton3.Checked Then
            strSQLCommand = strSQLCommand & "?assignedto" & spliter1 & RadioButton3.Text & ";"
        End If
        If RadioButton4.Checked Then
            strSQLCommand = strSQLCommand & "?assignedto" & spliter1 & RadioButton4.Text & ";"
        End If

        If RadioButton5.Checked Then
            strSQLCommand = strSQLCommand & "?assignedto" & spliter1 & RadioButton5.Text & ";"
        End If


        '///////////////////////////////////////////////////////////////////////////////

        conConnection.ConnectionString = "SERVER=" & LoginForm._lastServerBox.Text & ";UID=" & LoginForm._lastUserBox.Text & ";PWD=" & LoginForm._lastPasswordBox.Text & ";DATABASE=" & App.Controls.LoginForm._lastUserBox.Text & ";"
        '////////////////////////////////////////////////////////////////////////
        Try
            conConnection.Open()
            Try
                cmdSelect.Connection = conConnection
                cmdSelect.CommandText = strSQLCommand
                ' The value of ?assignedto comes from ASSIGNEDTOBOX, which Load bound to the
                ' USERNAME of the grid's current row; the provider sends it as a parameter value
                ' rather than pasting it into the text.
                cmdSelect.Parameters.Add("?assignedto", Me.ASSIGNEDTOBOX.Text)
                datAdapter.SelectCommand = cmdSelect
                ' Fill adds rows to the shared MainForm.ResultTable without clearing it, so rows
                ' from earlier searches stay unless the table has a primary key that lets matching
                ' rows be updated instead.
                datAdapter.Fill(MainForm.ResultTable)
            Catch exMySQL As MySqlException
                MsgBox("Error retrieving data." & exMySQL.Message)
            End Try
        Catch exMySQL As MySqlException
            MessageBox.Show("Error connecting to the server: " & exMySQL.Message)
        Finally
            If conConnection.State <> ConnectionState.Closed _
            Then conConnection.Close()
        End Try
        '///////////////////////////////////////////////////
        MainForm.ResultLabel.Text = Me.BindingContext(MainForm.ResultTable).Count.ToString & " Record(s)"

        ' The form hides after every search, whatever the outcome, leaving MainForm to show the
        ' results.
        Me.Hide()
    End Sub

End Class
End Namespace
