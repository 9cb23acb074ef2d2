Imports MySql.Data.MySqlClient

Namespace Payments
Friend NotInheritable Class LetterForm
    Public Shared LetterTable As DataTable
    ''' <summary>
    ''' Runs when the form first loads. It builds the grid's read-only column styles, fills a new
    ''' table from the database and binds the grid and detail boxes to that table. It keeps the
    ''' table in LetterTable, which RefreshLetters later refills in place.
    ''' </summary>
    Private Sub LetterForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'SHOWS ALL ON LOAD
        Dim MySQLCon As New MySqlConnection
        Dim MySQLCommand As New MySqlCommand
        Dim MySqlAdp As New MySqlDataAdapter()
        Dim Dt As New DataTable
        Dim ts As New System.Windows.Forms.DataGridTableStyle
        '  Show beautyful colors
        ts.AlternatingBackColor() = System.Drawing.Color.GhostWhite
        ts.SelectionBackColor() = System.Drawing.Color.LightSteelBlue
        '
        Dim nameCol As New System.Windows.Forms.DataGridTextBoxColumn
        nameCol.MappingName = "ACCOUNTA"
        nameCol.HeaderText = "שם הלקוח"
        nameCol.Width = 110
        nameCol.NullText = ""
        nameCol.Alignment = HorizontalAlignment.Left
        nameCol.ReadOnly = True
        ts.GridColumnStyles.Add(nameCol)
        ' The style object is added to the grid before the remaining columns are appended to it.
        ' Those later columns still take effect because the grid holds the same instance.
        Me.LetterGrid.TableStyles.Add(ts)
        Dim costCol As New System.Windows.Forms.DataGridTextBoxColumn
        costCol.MappingName = "OUTPUTPROJECTA"
        costCol.HeaderText = "מספר פלט"
        costCol.Width = 100
        costCol.NullText = " "
        costCol.Alignment = HorizontalAlignment.Left
        costCol.ReadOnly = True
        ts.GridColumnStyles.Add(costCol)
        Dim xCol As New System.Windows.Forms.DataGridTextBoxColumn
        xCol.MappingName = "PROJNUMBER"
        xCol.HeaderText = "מספר אסיף"
        xCol.Width = 80
        xCol.NullText = " "
        xCol.Alignment = HorizontalAlignment.Left
        xCol.ReadOnly = True
        ts.GridColumnStyles.Add(xCol)
        Dim tCol As New System.Windows.Forms.DataGridTextBoxColumn
        tCol.MappingName = "ACTIONA"
        tCol.HeaderText = "סוג מכתב"
        tCol.Width = 290
        tCol.NullText = ""
        tCol.Alignment = HorizontalAlignment.Left
        tCol.ReadOnly = True
        ts.GridColumnStyles.Add(tCol)
        '
        Dim ACTIONDATECOL As New System.Windows.Forms.DataGridTextBoxColumn
        ACTIONDATECOL.Alignment = HorizontalAlignment.Left
        ACTIONDATECOL.ReadOnly = True
        ACTIONDATECOL.MappingName = "ACTIONDATE"
        ACTIONDATECOL.HeaderText = "תאריך"
        ACTIONDATECOL.Width = 120
        ACTIONDATECOL.NullText = ""
        ts.GridColumnStyles.Add(ACTIONDATECOL)
        '
        MySQLCon.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text _
        & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text _
        & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" _
        & ";persist security info=False"
        Dim ST As String = "SELECT * FROM OP5 "
        ' The command text is Face4.Z_OP13, then the escaped StatusText value, then ST, joined in
        ' that order. EscapeString escapes quote characters in StatusText so it cannot end a
        ' quoted literal early.
        Dim CNT As String = Face4.Z_OP13
        CNT = CNT & MySqlHelper.EscapeString(Dialer.MainForm.StatusText.ToString) & ST
        ' Connection with from data base
        MySQLCon.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text _
   & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text _
   & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" _
   & ";persist security info=False"
        '
        Try
            ' The outer Try catches a failed Open and the inner Try catches a failed query. Either
            ' way Dt stays empty, and Finally closes the connection only if it actually opened.
            MySQLCon.Open()
            Try
                MySQLCommand.Connection = MySQLCon
                MySQLCommand.CommandText = CNT
                MySqlAdp.SelectCommand = MySQLCommand
                MySqlAdp.Fill(Dt)
            Catch ex As MySqlException
                MsgBox("Database Tabel Error " + ex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Database Connection error " + myerror.Message)
        Finally
            If Not (MySQLCon.State = ConnectionState.Closed) Then
                MySQLCon.Close()
            End If
        End Try
        '
        Me.LetterGrid.DataSource = Dt
        '   ' bind the contact info to the textboxes
        LetterTable = Dt
        '
        If Dt.Columns.Count = 0 Then Exit Sub
        ' The boxes and the grid are bound to the same table in the same binding context, so they
        ' share one current-row position. Selecting a grid row changes IdBox, which DELETE uses,
        ' and the four boxes that INSERT33 logs.
        IdBox.DataBindings.Add(New Binding("TEXT", Dt, "IDISH"))
        LetterTypeBox.DataBindings.Add(New Binding("TEXT", Dt, "ACTIONA"))
        AddressBox.DataBindings.Add(New Binding("TEXT", Dt, "ACTIONDATE"))
        StatusTypeBox.DataBindings.Add(New Binding("TEXT", Dt, "NAMEPROJECT"))
        LetterDateBox.DataBindings.Add(New Binding("TEXT", Dt, "ENGDATE"))
    End Sub
    Private Sub OpenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButton.Click
        ' The grid lets go of the table while a save behind these windows refills it (see the README, Under Mono).
        Me.LetterGrid.DataSource = Nothing
        ' When SharedTextBox56 holds "1", StartupForm is shown instead. Otherwise DataEntryForm
        ' opens only when all four customer fields on the main form are non-blank after trimming.
        ' ShowDialog blocks, so the grid is rebound only after the dialog closes.
        If Dialer.MainForm.SharedTextBox56.Text = "1" Then
            Dim StartForm As New StartupForm
            StartForm.ShowInTaskbar = False
            StartForm.ShowDialog()
        ElseIf Dialer.MainForm.CompanyBox.Text.Trim() = "" Or Dialer.MainForm.EmailBox.Text.Trim() = "" Or Dialer.MainForm.AddressBox.Text.Trim() = "" Or Dialer.MainForm.FaxBox.Text.Trim() = "" Then
            MessageBox.Show("Please fill in the customer details first.", "First Letters", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            Dim EntryForm As New DataEntryForm
            EntryForm.ShowInTaskbar = False
            EntryForm.ShowDialog()
        End If
        Me.LetterGrid.DataSource = LetterTable
    End Sub
    Private Sub DeleteButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        ' The prompt text and caption come from LoginForm labels. Only a Yes answer leads to the
        ' delete.
        If MessageBox.Show(Dialer.LoginForm.ACERASE.Text, Dialer.LoginForm.FIRSTLETTERS.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            DELETE()
        End If
    End Sub
    '  THE NEXT SUB DELETES THE LETTER BY ITS ID NUMBER
    Private Sub DELETE()

        Dim MySQLCon As New MySqlConnection
        Dim MyCommand As New MySqlCommand
        Dim MyAdp As New MySqlDataAdapter()
        '
        'DELETES RECORD
        MySQLCon.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text _
                     & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text _
                     & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" _
                     & ";persist security info=False"
        '
        MyCommand.Connection = MySQLCon
        ' The statement text is taken from the DELETE8 label. The record id is passed as the ID
        ' parameter from IdBox, which is the id of the row currently selected.
        MyCommand.CommandText = Dialer.LoginForm.DELETE8.Text
        MyCommand.Parameters.Add("ID", Me.IdBox.Text)
        Try
            MySQLCon.Open()
            MyCommand.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("insert data base Error " + myerror.Message, MsgBoxStyle.OkOnly)
            ' A failed delete returns here, so no log entry is written and the list is not
            ' reloaded. Finally still closes the connection.
            Exit Sub
        Finally
            If Not (MySQLCon.State = ConnectionState.Closed) Then
                MySQLCon.Close()
            End If
        End Try
        ' INSERT33 must run before RefreshLetters. The refresh clears the table, which moves the
        ' bound boxes off the deleted row whose values the log records.
        INSERT33()
        RefreshLetters()
    End Sub
    ''' <summary>
    ''' Reloads LetterTable for the current StatusText, using the query built from the SHOW22 and
    ''' ORDERBYDATE labels. LetterTable must already be set by the Load handler, since it is cleared
    ''' before the new rows are filled in.
    ''' </summary>
    Public Sub RefreshLetters()
        Dim NOWTIME As Date = Date.Now()
        Dim NOWTIME11 As String = NOWTIME.ToShortTimeString()
        Dim NOWTIME15 As Date = Date.Now()
        Dim NOWTIME12 As String = NOWTIME15.ToShortDateString()
        Dim REF As String = "11"
        Dim MySQLCon As New MySqlConnection
        Dim MyCommand As New MySqlCommand
        Dim MyAdp As New MySqlDataAdapter()
        ' Clearing first keeps old rows from piling up under the new ones. If the query then
        ' fails, the grid is left empty rather than stale.
        LetterTable.Clear()
        Dim CC As String = Dialer.MainForm.StatusText

        MySQLCon.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text _
        & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text _
        & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" _
        & ";persist security info=False"
        Dim ORD As String = Dialer.LoginForm.ORDERBYDATE.Text
        Dim ST As String = Dialer.LoginForm.SHOW22.Text
        ' The query is the SHOW22 text, then the escaped StatusText, then the ORDERBYDATE text,
        ' joined in that order.
        ST = ST & MySqlHelper.EscapeString(Dialer.MainForm.StatusText.ToString) & ORD

        MySQLCon.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text _
        & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text _
        & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" _
        & ";persist security info=False"

        '
        Try
            MySQLCon.Open()
            Try
                MyCommand.Connection = MySQLCon
                MyCommand.CommandText = ST
                MyAdp.SelectCommand = MyCommand
                ' Filling the existing table keeps its columns. The grid's column styles and the
                ' box bindings therefore stay valid.
                MyAdp.Fill(LetterTable)
            Catch ex As MySqlException
                MsgBox("Database Tabel Error " + ex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Database Connection error " + myerror.Message)
        Finally
            If Not (MySQLCon.State = ConnectionState.Closed) Then
                MySQLCon.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the main form's DataTable7 for the same StatusText, called when this form is hidden.
    ''' The table is cleared first, so a failed query leaves it empty.
    ''' </summary>
    Private Sub SHOW_LETTERS()
        Dim NOWTIME As Date = Date.Now()
        Dim NOWTIME11 As String = NOWTIME.ToShortTimeString()
        Dim NOWTIME15 As Date = Date.Now()
        Dim NOWTIME12 As String = NOWTIME15.ToShortDateString()
        Dim CC61 As String = "11"
        Dim MySQLCon As New MySqlConnection
        Dim MyCommand As New MySqlCommand
        Dim MyAdp As New MySqlDataAdapter()
        Dialer.MainForm.DataTable7.Clear()
        Dim CC32 As String = MySqlHelper.EscapeString(Dialer.MainForm.StatusText)
        Dim CNT As String = ႷႲႳ5 & CC32 & ႷႲႳ67
        MySQLCon.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text _
        & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text _
        & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" _
        & ";persist security info=False"

        '
        Try
            MySQLCon.Open()
            Try
                MyCommand.Connection = MySQLCon
                MyCommand.CommandText = CNT
                MyAdp.SelectCommand = MyCommand
                MyAdp.Fill(Dialer.MainForm.DataTable7)
            Catch ex As MySqlException
                MsgBox("Database Tabel Error " + ex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Database Connection error " + myerror.Message)
        Finally
            If Not (MySQLCon.State = ConnectionState.Closed) Then
                MySQLCon.Close()
            End If
        End Try

    End Sub
    '  Logs the letter action
    Private Sub INSERT33()
        Dim NOWTIME As Date = Date.Now()
        Dim NOWTIME11 As String = NOWTIME.ToShortTimeString()
        Dim NOWTIME15 As Date = Date.Now()
        Dim NOWTIME12 As String = NOWTIME15.ToShortDateString()
        Dim REF As String = "11"
        Dim MySQLCon As New MySqlConnection
        Dim MyCommand As New MySqlCommand
        Dim MyAdp As New MySqlDataAdapter()
        '
        MySQLCon.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text _
                     & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text _
                     & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" _
                     & ";persist security info=False"
        '
        MyCommand.Connection = MySQLCon
        ' Letter type, ENGDATE, NAMEPROJECT and ACTIONDATE values from the current row are joined
        ' with commas into one text value.
        Dim LANGUAGE As String = LetterTypeBox.Text & "," & LetterDateBox.Text & "," & StatusTypeBox.Text & "," & AddressBox.Text


        Try
            MySQLCon.Open()
            MyCommand.CommandText = ႷႲႳ7
            MyCommand.Prepare()
            '  KEY
            MyCommand.Parameters.Add("ACCOUNTNUM", Dialer.MainForm.StatusText.ToString)
            MyCommand.Parameters.Add("ACCOUNT", Dialer.LoginForm.SavedUsernameBox.Text)
            MyCommand.Parameters.Add("ACTIONTIME", DateTime.Now.ToShortTimeString)
            ' The text is the short date, the literal "11", and the short time run together with
            ' no separator. Both formats follow the current culture.
            MyCommand.Parameters.Add("ACTIONDATE", NOWTIME12 + REF + NOWTIME11)
            MyCommand.Parameters.Add("ACTIONYEAR", NOWTIME12.ToString)
            MyCommand.Parameters.Add("LANGUAGE", LANGUAGE)
            MyCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Database Rule1333 Error " + myerror.Message)
        Finally
            If Not (MySQLCon.State = ConnectionState.Closed) Then
                MySQLCon.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Hide keeps this form instance and the shared LetterTable alive for a later reopen. The main
    ''' form's letter table is then reloaded, and its context label set to the FIRSTLETTERS caption.
    ''' </summary>
    Private Sub ExitImageButton_Click() Handles ExitImageButton.Click
        Me.Hide()
        SHOW_LETTERS()
        Dialer.MainForm.ContextBox.Text = Dialer.LoginForm.FIRSTLETTERS.Text
    End Sub

End Class
End Namespace
