' Lets the user choose a date range, a client, and six report header lines, each with a font, size
' and style, then passes those choices on through shared fields. On load it reads the client list
' and the header settings from the billdata MySQL database. Clients are shown in a grid, and the
' header boxes are bound to the header table. Clicking the image button copies every control value
' into the shared fields and hides the form. Callers must wait for that click before reading the
' fields. The check box decides whether header text can be edited and whether the report type
' becomes DETAIL.
Imports MySql.Data.MySqlClient
Namespace Reporting
Public NotInheritable Class FormValues

    ''' <summary>
    ''' These shared fields are the form's output. They stay Nothing until ImageButton1_Click fills
    ''' them, and each later click overwrites them.
    ''' </summary>
    Public Shared DATEFROM As String
    Public Shared DATETO As String
    ''' <summary>
    ''' These hold references to the live pickers, not copies of their values. The form is hidden
    ''' rather than closed, so the references still point to working controls.
    ''' </summary>
    Public Shared PICK1 As System.Windows.Forms.DateTimePicker
    Public Shared PICK2 As System.Windows.Forms.DateTimePicker
    Public Shared REPORTTYPE As String
    Public Shared CLIENTNAME As String
    Public Shared HEADERTEXT1 As String
    Public Shared FONTTEXT1 As String
    Public Shared SIZETEXT1 As String
    Public Shared STYLETEXT1 As String
    Public Shared HEADERTEXT2 As String
    Public Shared FONTTEXT2 As String
    Public Shared SIZETEXT2 As String
    Public Shared STYLETEXT2 As String
    Public Shared HEADERTEXT3 As String
    Public Shared FONTTEXT3 As String
    Public Shared SIZETEXT3 As String
    Public Shared STYLETEXT3 As String
    Public Shared HEADERTEXT4 As String
    Public Shared FONTTEXT4 As String
    Public Shared SIZETEXT4 As String
    Public Shared STYLETEXT4 As String
    Public Shared HEADERTEXT5 As String
    Public Shared FONTTEXT5 As String
    Public Shared SIZETEXT5 As String
    Public Shared STYLETEXT5 As String
    Public Shared HEADERTEXT6 As String
    Public Shared FONTTEXT6 As String
    Public Shared SIZETEXT6 As String
    Public Shared STYLETEXT6 As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub SYVOTOR_NEW_STATS_REPORT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In FLAT RATE mode the date range is neither shown nor edited. The pickers still get
        ' today's date below, so the shared date fields are filled anyway.
        If ReportForm.CurrentReportName = "FLAT RATE" Then
            DateTimePicker1.Visible = False
            DateTimePicker2.Visible = False
            Label6.Visible = False

        End If
        Dim conn As New MySqlConnection()
        Dim com As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim dt2 As New DataTable

        ' The style has no MappingName, so it is meant for the grid's default table. Only
        ' clients_name is mapped, which makes it the one column shown.
        Dim ts As New DataGridTableStyle
        ts.AlternatingBackColor = Color.GhostWhite

        ts.SelectionBackColor = Color.LightSteelBlue
        Dim c1 As New DataGridTextBoxColumn

        c1.MappingName = "clients_name"
        c1.HeaderText = "CLIENTS NAME"
        c1.Width = 395
        c1.NullText = "0"
        c1.ReadOnly = True
        c1.Alignment = HorizontalAlignment.Left
        ts.GridColumnStyles.Add(c1)

        DataGrid1.TableStyles.Add(ts)

        Dim sql As String = ""
        Dim sqlheader As String = "SELECT clients_name FROM clients"
        Dim sqlheader2 As String = "SELECT * FROM headers"

        sqlheader = "" & sqlheader & ""
        ' The server, user and password are read from the login form's last-used boxes. This form
        ' therefore depends on the login form having been filled first.
        conn.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";Uid=" & App.Controls.LoginForm._lastUserBox.Text & ";Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=billdata"

        Try
            conn.Open()
            ' The inner handler reports query failures while the connection is open. The outer one
            ' reports failures to open it. In both cases the Finally block closes the connection,
            ' and loading continues with whatever the tables hold.
            Try

                com.Connection = conn
                com.CommandText = sqlheader
                da.SelectCommand = com
                da.Fill(dt)
                ' The same command object and adapter are reused for the second query. Only the
                ' SQL text changes, so dt2 gets its own result set.
                com.Connection = conn
                com.CommandText = sqlheader2
                da.SelectCommand = com
                da.Fill(dt2)

            Catch myerror As MySqlException
                MsgBox("Error getting connection: " & myerror.Message)

            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        DataGrid1.DataSource = dt


        ' The client box and the grid share dt as their data source. Selecting a grid row
        ' therefore moves the client box to that row's clients_name.
        CLIENTNAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt, "clients_name"))
        ' All header, font, size and style boxes show the current row of dt2, which is its first
        ' row unless the position is moved. If the headers query returns no rows, they stay empty.
        Me.HEADER1.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "header1"))
        HEADER2.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "header2"))
        HEADER3.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "header3"))
        HEADER4.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "header4"))
        HEADER5.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "header5"))
        HEADER6.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "header6"))

        FONT1.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "font1"))
        FONT2.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "font2"))
        FONT3.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "font3"))
        FONT4.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "font4"))
        FONT5.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "font5"))
        FONT6.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "font6"))

        SIZE1.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "size1"))
        SIZE2.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "size2"))
        SIZE3.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "size3"))
        SIZE4.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "size4"))
        SIZE5.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "size5"))
        SIZE6.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "size6"))

        STYLE1.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "style1"))
        STYLE2.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "style2"))
        STYLE3.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "style3"))
        STYLE4.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "style4"))
        STYLE5.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "style5"))
        STYLE6.DataBindings.Add(New System.Windows.Forms.Binding("Text", dt2, "style6"))
        Dim D1 As Date = Date.Now
        ' D1 is turned to text and parsed back, then formatted as MM/dd/yyyy. Parsing that text
        ' later gives today's date with the time of day dropped.
        Dim D2 As Date = CDate(D1.ToString)
        Dim EDITSTRING3 As String = Format(D2, "MM/dd/yyyy")

        ' The range starts today. The text is read back in the same MM/dd/yyyy form it was written in.
        Me.DateTimePicker1.Value = Date.ParseExact(EDITSTRING3, "MM/dd/yyyy", Nothing)


        D1 = Date.Now
        Dim day As String = D1.ToShortDateString
        Dim week As String = CStr(DateToWeek(CDate(day)))

        ' This reuses D2 from above, not the D1 reassigned just before it. The end date therefore
        ' also starts as today.
        Dim EDITSTRING4 As String = Format(D2, "MM/dd/yyyy")
        Me.DateTimePicker2.Value = Date.ParseExact(EDITSTRING4, "MM/dd/yyyy", Nothing)

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Header text can only be edited when the detail report is chosen. The same check box sets
        ' REPORTTYPE to DETAIL when the button is clicked.
        If CheckBox1.Checked Then

            HEADER1.Enabled = True
            HEADER2.Enabled = True
            HEADER3.Enabled = True
            HEADER4.Enabled = True
            HEADER5.Enabled = True
            HEADER6.Enabled = True

        Else
            HEADER1.Enabled = False
            HEADER2.Enabled = False
            HEADER3.Enabled = False
            HEADER4.Enabled = False
            HEADER5.Enabled = False
            HEADER6.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Subtracting (weekday - 1) days moves back to the first day of prmDate's week; a weekday of 4
    ''' steps back 3 days. The code then adds one month and subtracts one day, and returns the week
    ''' of the year of that result. Week numbers fit in the Byte return type.
    ''' </summary>
    Public Function DateToWeek(ByVal prmDate As Date) As Byte
        Return DatePart(DateInterval.WeekOfYear, _
                        DateAdd(DateInterval.Day, -1, _
                        DateAdd(DateInterval.Month, 1, _
                        DateAdd(DateInterval.Day, (-DatePart(DateInterval.Weekday, prmDate) + 1), prmDate))))
    End Function

    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        ' The status label on ReportForm is shown and the cursor set to wait before the values are
        ' copied. Nothing here resets either one.
        ReportForm.StatusLabel.Visible = True
        Me.Cursor = Cursors.WaitCursor
        Dim DATE1CDATE As Date = DateTimePicker1.Value
        Dim DATE1Y As String = DATE1CDATE.Year
        Dim DATE1M As String = DATE1CDATE.Month
        Dim DATE1D As String = DATE1CDATE.Day
        Dim SEPY As String = "-"
        ' The parts are joined without zero padding, so month 3 and day 5 give "-3-5" rather than
        ' "-03-05". Code reading DATEFROM and DATETO must accept that form.
        Dim DATE1 As String = DATE1Y + SEPY + DATE1M + SEPY + DATE1D
        Dim DATE2CDATE As Date = DateTimePicker2.Value
        Dim DATE2Y As String = DATE2CDATE.Year
        Dim DATE2M As String = DATE2CDATE.Month
        Dim DATE2D As String = DATE2CDATE.Day
        Dim DATE2 As String = DATE2Y + SEPY + DATE2M + SEPY + DATE2D

        DATEFROM = DATE1
        DATETO = DATE2
        PICK1 = DateTimePicker1
        PICK2 = DateTimePicker2

        If CheckBox1.Checked = True Then
            ' An empty string, not Nothing, marks the non-detail report.
            REPORTTYPE = "DETAIL"
        Else
            REPORTTYPE = ""

        End If
        CLIENTNAME = CLIENTNAMEBOX.Text
        HEADERTEXT1 = HEADER1.Text
        FONTTEXT1 = FONT1.Text
        SIZETEXT1 = SIZE1.Text
        STYLETEXT1 = STYLE1.Text
        HEADERTEXT2 = HEADER2.Text
        FONTTEXT2 = FONT2.Text
        SIZETEXT2 = SIZE2.Text
        STYLETEXT2 = STYLE2.Text
        HEADERTEXT3 = HEADER3.Text
        FONTTEXT3 = FONT3.Text
        SIZETEXT3 = SIZE3.Text
        STYLETEXT3 = STYLE3.Text
        HEADERTEXT4 = HEADER4.Text
        FONTTEXT4 = FONT4.Text
        SIZETEXT4 = SIZE4.Text
        STYLETEXT4 = STYLE4.Text
        HEADERTEXT5 = HEADER5.Text
        FONTTEXT5 = FONT5.Text
        SIZETEXT5 = SIZE5.Text
        STYLETEXT5 = STYLE5.Text
        HEADERTEXT6 = HEADER6.Text
        FONTTEXT6 = FONT6.Text
        SIZETEXT6 = SIZE6.Text
        STYLETEXT6 = STYLE6.Text
        ' The form is hidden rather than closed, so its controls and the stored picker references
        ' stay usable. It can also be shown again with its earlier selections.
        Me.Hide()

    End Sub

End Class
End Namespace
