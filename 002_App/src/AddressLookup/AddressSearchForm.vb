Namespace AddressLookup
Friend NotInheritable Class AddressSearchForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets up the grid columns, loads the PEOPLES rows for the current account and binds the
    ''' hidden boxes.
    ''' </summary>
    Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim CONN As New MySql.Data.MySqlClient.MySqlConnection
        Dim COMD As New MySql.Data.MySqlClient.MySqlCommand
        Dim DATADAPT As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim DATASET As New DataTable

        Dim GTS As New DataGridTableStyle


        GTS.AlternatingBackColor = Color.GhostWhite
        GTS.SelectionBackColor = Color.LightSteelBlue

        DataGrid1.TableStyles.Add(GTS)

        ' Columns appear in the order they are added. NullText is shown for database nulls.
        Dim ADD_COL As New DataGridTextBoxColumn
        ADD_COL.MappingName = "ADDRESS"
        ADD_COL.HeaderText = "ADDRESS"
        ADD_COL.Width = 155
        ADD_COL.NullText = "---"
        ADD_COL.Alignment = HorizontalAlignment.Left
        ADD_COL.ReadOnly = True
        GTS.GridColumnStyles.Add(ADD_COL)

        Dim COMPANY_COL As New DataGridTextBoxColumn
        COMPANY_COL.MappingName = "PERZIP"
        COMPANY_COL.HeaderText = "ZIP"
        COMPANY_COL.Width = 100
        COMPANY_COL.NullText = "N/A"
        COMPANY_COL.Alignment = HorizontalAlignment.Left
        COMPANY_COL.ReadOnly = True
        GTS.GridColumnStyles.Add(COMPANY_COL)

        Dim COMPANY2_COL As New DataGridTextBoxColumn
        COMPANY2_COL.MappingName = "ADDRESS_2"
        COMPANY2_COL.HeaderText = "ADD2"
        COMPANY2_COL.Width = 100
        COMPANY2_COL.NullText = "---"
        COMPANY2_COL.Alignment = HorizontalAlignment.Left
        COMPANY2_COL.ReadOnly = True
        GTS.GridColumnStyles.Add(COMPANY2_COL)

        Dim MAIL_COL As New DataGridTextBoxColumn
        MAIL_COL.Alignment = HorizontalAlignment.Left
        MAIL_COL.ReadOnly = True
        MAIL_COL.MappingName = "PHONE"
        MAIL_COL.HeaderText = "PHONE"
        MAIL_COL.Width = 105
        MAIL_COL.NullText = "N/A"
        GTS.GridColumnStyles.Add(MAIL_COL)

        Dim PHONE1_COL As New DataGridTextBoxColumn
        PHONE1_COL.MappingName = "DAYEVEN"
        PHONE1_COL.HeaderText = "DY/EV"
        PHONE1_COL.Width = 80
        PHONE1_COL.NullText = "---"
        PHONE1_COL.Alignment = HorizontalAlignment.Left
        PHONE1_COL.ReadOnly = True
        GTS.GridColumnStyles.Add(PHONE1_COL)


        Dim TOTORD_COL As New DataGridTextBoxColumn
        TOTORD_COL.MappingName = "CELL"
        TOTORD_COL.HeaderText = "CELL"
        TOTORD_COL.Width = 90
        TOTORD_COL.NullText = "N/A"
        TOTORD_COL.Alignment = HorizontalAlignment.Left
        TOTORD_COL.ReadOnly = True
        GTS.GridColumnStyles.Add(TOTORD_COL)

        Dim EMAIL_COL As New DataGridTextBoxColumn
        EMAIL_COL.MappingName = "EMAIL"
        EMAIL_COL.HeaderText = "EMAIL"
        EMAIL_COL.Width = 125
        EMAIL_COL.NullText = "N/A"
        EMAIL_COL.Alignment = HorizontalAlignment.Left
        EMAIL_COL.ReadOnly = True
        GTS.GridColumnStyles.Add(EMAIL_COL)


        CONN.ConnectionString = "DATASOURCE=" & Dialer.LoginForm.SavedServerBox.Text & ";UID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";PASSWORD=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ""

        Dim SELEC As String = ""
        Dim dbSelectString As String = "SELECT * FROM PEOPLES WHERE ACCOUNT = "
        dbSelectString = dbSelectString & "@ACCOUNT" & SELEC
        ' The account is passed as a parameter rather than joined into the SQL text.
        COMD.Parameters.AddWithValue("@ACCOUNT", Dialer.MainForm.StatusText.ToString())


        ' This string replaces the one set above before Open runs, so it is the one the connection
        ' uses. Server, user and password are read from the login form's boxes; the database is the one
        ' named after the login user, as the other windows of this program connect.
        CONN.ConnectionString = "SERVER=" & Dialer.LoginForm.SavedServerBox.Text & ";UID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";PASSWORD=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";DATABASE=" & Dialer.LoginForm.SavedUsernameBox.Text & ";"
        ' The inner Try reports fill errors and the outer one reports open errors. Either way the
        ' connection is closed, and the form goes on loading with an empty table.
        Try
            'Open connection
            CONN.Open()
            Try
                COMD.Connection = CONN
                COMD.CommandText = dbSelectString

                DATADAPT.SelectCommand = COMD
                DATADAPT.Fill(DATASET)

            Catch dbEx As MySql.Data.MySqlClient.MySqlException
                'Display error message
                MsgBox("Error filling data adapter: " & dbEx.Message)
            End Try

        Catch ex As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error connecting to the server: " & ex.Message)
        Finally
            'Close connection
            If CONN.State <> ConnectionState.Closed Then
                CONN.Close()
            End If
        End Try

        ' This is set even when the fill failed, so the grid then shows no rows.
        DataGrid1.DataSource = DATASET

        ' These boxes follow the grid's current row, because they bind to the same DataTable. The
        ' bound column is not always the one the box name suggests; the search text below takes
        ' whatever column is bound here.
        If DATASET.Columns.Count > 0 Then
            ADDRESSBOX.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DATASET, "ADDRESS"))
            ADDRESS2BOX.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DATASET, "STATE"))
            CITYBOX.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DATASET, "CELL"))
            STATEBOX.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DATASET, "ADDRESS_2"))
            ZIPBOX.DataBindings.Add(New System.Windows.Forms.Binding("TEXT", DATASET, "PERZIP"))
        End If

    End Sub

    Private Sub IMAGEBUTTON103_Click1() Handles ImageButton13.Click
        Me.Hide()

        Exit Sub

    End Sub
    Private Sub IMAGEBUTTON10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click

        ' The window is hidden only after this check, so it stays open when the warning is
        ' shown.

        ' If any one of these matches, the warning is shown and no search starts.
        If (ADDRESSBOX.Text = "NONE" Or CITYBOX.Text = "CITY" Or STATEBOX.Text = "ADDRES2" Or ZIPBOX.Text = "ZIP") Then
            GoTo EXITIT
        End If
        Me.Hide()

        ' ADDRESS2BOX still holding "STATE", its designer text, picks the branch that leaves that
        ' box out of the query.
        If (CheckBox1.Checked = True And Not ADDRESS2BOX.Text = "STATE") Then
            GoTo SEARCHATWHATEVER
        End If

        If (CheckBox1.Checked = True And ADDRESS2BOX.Text = "STATE") Then
            GoTo SEARCHATBYBYONLY
        End If

        GoTo GOOGLEIT

EXITIT:
        MessageBox.Show("SOMETHING IS MISSING FROM THE SEARCH", "STOPPER", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Exit Sub

SEARCHATWHATEVER:
        ' With CheckBox1 checked, the search opens in the default browser through Process.Start.
        ' Otherwise it goes to the main form's shared browser.
        System.Diagnostics.Process.Start("http://www.google.com/search?q=" & Uri.EscapeDataString(ADDRESSBOX.Text) & "+AT+" & Uri.EscapeDataString(ADDRESS2BOX.Text) & "+LIVES+IN+" & Uri.EscapeDataString(CITYBOX.Text) & "+""" & Uri.EscapeDataString(STATEBOX.Text) & """+ON+" & Uri.EscapeDataString(ZIPBOX.Text))

        Exit Sub
SEARCHATBYBYONLY:
        System.Diagnostics.Process.Start("http://www.google.com/search?q=" & Uri.EscapeDataString(ADDRESSBOX.Text) & "+AT+" & Uri.EscapeDataString(CITYBOX.Text) & "+LIVES+IN+" & Uri.EscapeDataString(STATEBOX.Text) & "+""" & Uri.EscapeDataString(ZIPBOX.Text))
        Exit Sub
GOOGLEIT:

        If (ADDRESS2BOX.Text = "STATE") Then
            GoTo SECGOOGLEIT
        End If
        ' The query is built by joining the encoded box texts with "+".
        Dialer.MainForm.SharedWebBrowser.Navigate2("www.google.com/search?q=" & Uri.EscapeDataString(ADDRESSBOX.Text) & "+" & Uri.EscapeDataString(ADDRESS2BOX.Text) & "+" & Uri.EscapeDataString(CITYBOX.Text) & "+" & Uri.EscapeDataString(STATEBOX.Text) & "+" & Uri.EscapeDataString(ZIPBOX.Text))
        Exit Sub
SECGOOGLEIT:
        If (ADDRESS2BOX.Text = "STATE") Then
            Dialer.MainForm.SharedWebBrowser.Navigate2("www.google.com/search?q=" & Uri.EscapeDataString(ADDRESSBOX.Text) & "+" & Uri.EscapeDataString(CITYBOX.Text) & "+" & Uri.EscapeDataString(STATEBOX.Text) & "+" & Uri.EscapeDataString(ZIPBOX.Text))
        End If
        Exit Sub

    End Sub

End Class
End Namespace
