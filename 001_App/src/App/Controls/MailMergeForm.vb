' Shows each client's name, email address and days since last payment from a MySQL query in a
' grid, then runs a Word mail merge that either prints client statements or builds a new document
' of litigation statements. The load handler fills a DataTable and binds both the grid and
' COLLECTORPATHBOX to it, so the text box always holds the EMAIL value of the current row. Both
' merge methods use that text box value as the path of the main document. ImageButton1 starts
' Timer2, whose tick runs the merge picked by the radio buttons and then starts Timer1, whose tick
' restores the buttons and hides the form.
Imports MySql.Data.MySqlClient

Namespace App.Controls
Public NotInheritable Class MailMergeForm

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub BlendPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlendPanel1.Click

    End Sub

    ''' <summary>
    ''' Each grid column's MappingName must match a column alias in the query below (NAME, AGE,
    ''' EMAIL), so renaming an alias means changing the matching column style too.
    ''' </summary>
    Private Sub SendStatementReminder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim objConnection As New MySqlConnection
        Dim objCommand As New MySqlCommand
        Dim objDA As New MySqlDataAdapter
        Dim objDS As New DataTable
        Dim DataGridStyle As New DataGridTableStyle()
        DataGridStyle.AlternatingBackColor = Color.GhostWhite
        DataGridStyle.SelectionBackColor = Color.LightSteelBlue

        'NAME COLUMN
        Dim NameColumn As New System.Windows.Forms.DataGridTextBoxColumn()
        NameColumn.MappingName = "NAME"
        NameColumn.HeaderText = "NAME"
        NameColumn.Width = 187
        NameColumn.NullText = ""
        NameColumn.Alignment = HorizontalAlignment.Left

        NameColumn.ReadOnly = True

        DataGridStyle.GridColumnStyles.Add(NameColumn)

        'AGE COLUMN
        Dim AgeColumn As New System.Windows.Forms.DataGridTextBoxColumn()
        AgeColumn.MappingName = "AGE"
        AgeColumn.HeaderText = "AGE(Day)"
        AgeColumn.Width = 120
        ' AGE is null for a client with no joined payments, because MAX over no dates gives null,
        ' so the grid shows 0 for those rows.
        AgeColumn.NullText = "0"
        AgeColumn.Alignment = HorizontalAlignment.Left
        AgeColumn.ReadOnly = True
        DataGridStyle.GridColumnStyles.Add(AgeColumn)

        'EMAIL ADDRESS COLUMN
        Dim EmailColumn As New DataEntry.WrappedTextColumn()
        With EmailColumn
            .MappingName = "EMAIL"
            .HeaderText = "EMAIL ADDRESS"
            .Width = 220
            .ReadOnly = True
            .TextBox.WordWrap = True
            .TextBox.Multiline = True
            .NullText = ""
            .Alignment = HorizontalAlignment.Left
        End With
        DataGridStyle.GridColumnStyles.Add(EmailColumn)
        Me.DataGrid1.TableStyles.Add(DataGridStyle)
        ' The server, user and password come from LoginForm's shared fields at load time, so this
        ' form only connects after the login form has filled them in.
        objConnection.ConnectionString = "server= " & App.Controls.LoginForm._lastServerBox.Text & "; user id=" & App.Controls.LoginForm._lastUserBox.Text & _
        "; password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database="

        ' There is one row per client name, and AGE is today's day number minus the day number of
        ' the latest payment date. For example, a last payment 30 days ago gives an AGE of 30. The
        ' HAVING clause drops the row whose name is '.'.
        Dim SelectEmailInfoquery As String = "SELECT dbo.ClientAccounts.NAME AS NAME, dbo.ClientAccounts.EMAIL, 
DAYS(NOW()) - DAYS(MAX(dbo.Payments.PAYMENTDATE)) AS AGE FROM dbo.ClientAccounts LEFT OUTER JOIN dbo.Debts ON dbo.ClientAccounts.ID = 
dbo.Debts.CUSTNO LEFT OUTER JOIN dbo.Payments ON dbo.Debts.TRANSKEY = dbo.Payments.MASTERTRANS GROUP BY dbo.ClientAccounts.NAME
HAVING dbo.ClientAccounts.NAME <> '.'"

        ' The outer Catch handles a failure to open the connection and the inner Catch handles a
        ' failure to run the query, and Finally closes the connection in both cases. After either
        ' error, objDS is still bound below, just empty.
        Try
            objConnection.Open()
            Try

                'Pull data from the database with data adapter.
                objCommand.Connection = objConnection
                objCommand.CommandText = SelectEmailInfoquery
                objDA.SelectCommand = objCommand
                objDA.Fill(objDS)

            Catch en As MySqlException
                MsgBox("Oops, something went wrong: " & en.Message)
            End Try

        Catch eo As MySqlException
            MessageBox.Show("There has been an error, try again later: " & eo.Message)
        Finally

            If objConnection.State <> ConnectionState.Closed Then
                objConnection.Close()
            End If

        End Try


        ' The grid and the text box share objDS as their data source, so they share one position.
        ' Moving to another grid row changes COLLECTORPATHBOX.Text, which the merge methods then
        ' open as a file.
        Me.DataGrid1.DataSource = objDS
        Me.COLLECTORPATHBOX.DataBindings.Add( _
   New System.Windows.Forms.Binding("Text", objDS, "EMAIL"))

    End Sub


    ''' <summary>
    ''' Merges the document named in COLLECTORPATHBOX with ClientStatement.doc from the application
    ''' folder, as a data source read with a query on ClientAccounts, and sends the output straight
    ''' to the printer while Word stays hidden.
    ''' </summary>
    Private Sub SendStatementReminder_Client()

        Dim strDocAppPath As String
        strDocAppPath = Application.StartupPath + "\ClientStatement.doc"

        Dim tmplt As String = Me.COLLECTORPATHBOX.Text
        ' If the file is missing, the form is hidden and nothing else happens; the caller still
        ' starts Timer1, which later restores the buttons.
        If Not System.IO.File.Exists(tmplt) Then
            MessageBox.Show("File does not exist, Letter cannot be printed", "Error", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Me.Hide()
            Exit Sub
        End If

        Dim wordapp As New Microsoft.Office.Interop.Word.Application
        wordapp.Visible = False
        Dim worddocs As Microsoft.Office.Interop.Word.Documents
        worddocs = wordapp.Documents
        Dim worddoc As Microsoft.Office.Interop.Word.Document

        worddoc = worddocs.Open(Me.COLLECTORPATHBOX.Text)

        Dim oDocument As Microsoft.Office.Interop.Word.Document
        oDocument = worddoc

        oDocument.Select()

        With oDocument.MailMerge
            .OpenDataSource( _
                strDocAppPath, _
                Connection:="StatementData", _
                SQLStatement:="SELECT * FROM ClientAccounts", _
                SQLStatement1:="")

            'Set the destination
            oDocument.MailMerge.Destination = Microsoft.Office.Interop.Word.WdMailMergeDestination.wdSendToPrinter
        End With

        Dim act As Microsoft.Office.Interop.Word.Document
        Dim word As Microsoft.Office.Interop.Word.Application

        act = wordapp.ActiveDocument
        word = wordapp

        Dim SELECTION As Microsoft.Office.Interop.Word.Selection
        SELECTION = word.Selection

        With act.MailMerge
            Try
                act.MailMerge.Execute()
            Catch ex As Exception
                worddoc.Close(False)
                wordapp.Quit(False)
                Dim popup As New App.Export.ProcessKillerForm
                popup.ShowInTaskbar = False
                popup.ShowDialog()
                Exit Sub
            End Try

        End With

        ' Close(False) throws away changes to the main document, and Quit(False) ends the hidden
        ' Word instance without prompting to save.
        worddoc.Close(False)
        wordapp.Quit(False)

        act = Nothing
        word = Nothing
        SELECTION = Nothing

    End Sub

    ''' <summary>
    ''' Same steps as the client merge, but with litigationclientstatement.doc and
    ''' ClientLitigationAccounts, a visible Word window, and output to a new document. Word is left
    ''' open showing the merged result.
    ''' </summary>
    Private Sub SendStatementReminder_Litigation()

        Dim strDocAppPath As String
        strDocAppPath = Application.StartupPath + "\litigationclientstatement.doc"

        Dim tmplt As String = Me.COLLECTORPATHBOX.Text
        If Not System.IO.File.Exists(tmplt) Then
            MessageBox.Show("File does not exist, Letter cannot be printed", "Error", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Me.Hide()
            Exit Sub
        End If

        Dim wordapp As New Microsoft.Office.Interop.Word.Application
        wordapp.Visible = True
        Dim worddocs As Microsoft.Office.Interop.Word.Documents
        worddocs = wordapp.Documents
        Dim worddoc As Microsoft.Office.Interop.Word.Document

        worddoc = worddocs.Open(Me.COLLECTORPATHBOX.Text)

        Dim oDocument As Microsoft.Office.Interop.Word.Document
        oDocument = worddoc

        oDocument.Select()
        With oDocument.MailMerge
            .OpenDataSource( _
                strDocAppPath, _
                Connection:="StatementData", _
                SQLStatement:="SELECT * FROM ClientLitigationAccounts", _
                SQLStatement1:="")

            'Set the destination
            oDocument.MailMerge.Destination = Microsoft.Office.Interop.Word.WdMailMergeDestination.wdSendToNewDocument
        End With

        Dim act As Microsoft.Office.Interop.Word.Document
        Dim word As Microsoft.Office.Interop.Word.Application

        act = wordapp.ActiveDocument
        word = wordapp

        Dim SELECTION As Microsoft.Office.Interop.Word.Selection
        SELECTION = word.Selection

        With act.MailMerge
            Try
                act.MailMerge.Execute()
            Catch ex As Exception
                ' Unlike the client merge, Word is not closed here before the popup is shown.
                Dim popup As New App.Export.ProcessKillerForm
                popup.ShowInTaskbar = False
                popup.ShowDialog()
                Exit Sub
            End Try

        End With

        act = Nothing
        word = Nothing
        SELECTION = Nothing

    End Sub

    ''' <summary>
    ''' The merge is not run here. Label1 is made visible first, and the merge starts on the next
    ''' Timer2 tick.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Timer2.Start()
        Label1.Visible = True
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Stopping the timer first makes this run once after each merge. It brings back the buttons
    ''' that Timer2_Tick hid, then hides the form.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.ImageButton1.Visible = True
        Me.ImageButton2.Visible = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The timer stops itself so that one click runs one merge, and the buttons stay hidden while
    ''' the merge works. If neither radio button is checked, no merge runs and Timer1 is not
    ''' started, so the buttons stay hidden.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Stop()

        Label1.Visible = True
        Me.ImageButton1.Visible = False
        Me.ImageButton2.Visible = False
        ' RadioButton1 picks the litigation merge and RadioButton2 picks the client merge, and
        ' each is followed by Timer1.
        If Me.RadioButton1.Checked = True Then
            SendStatementReminder_Litigation()
            Timer1.Start()
        End If

        If Me.RadioButton2.Checked = True Then
            SendStatementReminder_Client()
            Timer1.Start()
        End If

    End Sub

End Class
End Namespace
