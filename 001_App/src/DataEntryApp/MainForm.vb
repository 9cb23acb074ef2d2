Imports MySql.Data.MySqlClient
Imports SoftwareFX.ChartFX.Lite
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace DataEntryApp
Partial Public NotInheritable Class MainForm

    ''' <summary>
    ''' Draws one chart at a time on the form's Chart control from totals read from a MySQL server.
    ''' Each show_chart routine builds its query text by joining lookup-table fragments with
    ''' formatted date strings, and sometimes with text picked in SelectionForm. It then opens its
    ''' own connection using the server, user and password text held by LoginForm and runs the
    ''' queries in pairs with ExecuteScalar. The scalar results fill the chart as bars or as a line.
    ''' The shared MonthN fields carry each past month's number, label, query bounds and caption;
    ''' SetMonthN fills them and must run before show_chart2 or show_chart3 builds its queries.
    ''' </summary>
    Public Shared Month1Number As String = DateTime.Now.AddMonths(-1).Month.ToString
    ''' <summary>
    ''' Three-letter month name that SetMonth1 derives from Month1Number; it stays Nothing until
    ''' SetMonth1 runs.
    ''' </summary>
    Public Shared Month1Label As String
    ''' <summary>
    ''' Lower bound of month 1 as text, spliced into the query strings between quote fragments.
    ''' </summary>
    Public Shared Month1FromDate As String
    ''' <summary>
    ''' Upper bound of month 1 as text; SetMonth1 builds it from a pattern that has the week number
    ''' appended.
    ''' </summary>
    Public Shared Month1ToDate As String
    ''' <summary>
    ''' Text shown after the month name in chart legends, formatted from the same date as the
    ''' bounds.
    ''' </summary>
    Public Shared Month1Caption As String
    ''' <summary>
    ''' Month2 to Month6 repeat the Month1 layout, two to six months back from the time the class
    ''' was first used.
    ''' </summary>
    Public Shared Month2Number As String = DateTime.Now.AddMonths(-2).Month.ToString
    Public Shared Month2Label As String
    Public Shared Month2FromDate As String
    Public Shared Month2ToDate As String
    Public Shared Month2Caption As String
    ''' <summary>
    ''' Shared initializers run once, so these numbers are fixed at first use, while SetMonthN reads
    ''' the clock again on each call. With a current month of March, Month1Number is "2",
    ''' Month2Number is "1" and Month3Number wraps to "12".
    ''' </summary>
    Public Shared Month3Number As String = DateTime.Now.AddMonths(-3).Month.ToString
    Public Shared Month3Label As String
    Public Shared Month3FromDate As String
    Public Shared Month3ToDate As String
    Public Shared Month3Caption As String
    Public Shared Month4Number As String = DateTime.Now.AddMonths(-4).Month.ToString
    Public Shared Month4Label As String
    Public Shared Month4FromDate As String
    Public Shared Month4ToDate As String
    Public Shared Month4Caption As String
    Public Shared Month5Number As String = DateTime.Now.AddMonths(-5).Month.ToString
    Public Shared Month5Label As String
    Public Shared Month5FromDate As String
    Public Shared Month5ToDate As String
    Public Shared Month5Caption As String
    Public Shared Month6Number As String = DateTime.Now.AddMonths(-6).Month.ToString
    Public Shared Month6Label As String
    Public Shared Month6FromDate As String
    Public Shared Month6ToDate As String
    Public Shared Month6Caption As String

    ''' <summary>
    ''' InitializeComponent has to create the designer controls, Chart among them, before the Load
    ''' handler draws the first chart.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The current-month bar chart is drawn as soon as the form loads, so the database must be
    ''' reachable at that point, or the error boxes appear at startup.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        show_chart1()
    End Sub

#Region "chart 1"
    ''' <summary>
    ''' Builds a 3D bar chart for the current month with three bars, each one a gated pair of scalar
    ''' queries over a range that runs from a formatted "from" date to a week-based "to" date.
    ''' </summary>
    Private Sub show_chart1()
        ' Clearing everything first makes sure that nothing from the previous chart (data, series
        ' or legends) carries over.
        Chart.ClearData(ClearDataFlag.Everything)
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim t As Integer
        Dim t1 As Double
        Dim returnstring As String
        Dim t2 As Integer
        Dim t3 As Double
        Dim returnstring1 As String
        Dim t4 As Integer
        Dim t5 As Double
        Dim returnstring2 As String
        Dim lblMon As String
        ' The chain maps the current month number to an English abbreviation for the legend; for
        ' example, month 7 sets lblMon to "Jul". Only one branch can match.
        If DateTime.Now.Month = 1 Then
            lblMon = "Jan"
        End If
        If DateTime.Now.Month = 2 Then
            lblMon = "Feb"
        End If
        If DateTime.Now.Month = 3 Then
            lblMon = "Mar"
        End If
        If DateTime.Now.Month = 4 Then
            lblMon = "Apr"
        End If
        If DateTime.Now.Month = 5 Then
            lblMon = "May"
        End If
        If DateTime.Now.Month = 6 Then
            lblMon = "Jun"
        End If
        If DateTime.Now.Month = 7 Then
            lblMon = "Jul"
        End If
        If DateTime.Now.Month = 8 Then
            lblMon = "Aug"
        End If
        If DateTime.Now.Month = 9 Then
            lblMon = "Sep"
        End If
        If DateTime.Now.Month = 10 Then
            lblMon = "Oct"
        End If
        If DateTime.Now.Month = 11 Then
            lblMon = "Nov"
        End If
        If DateTime.Now.Month = 12 Then
            lblMon = "Dec"
        End If
        ' The four-digit year is used only in the legend text.
        Dim yr As String = DateTime.Now.Year.ToString
        ' Round-tripping through the current culture's text form keeps the date and time to the
        ' second but drops any fraction of a second.
        Dim cdate2 As Date = CDate(DateTime.Now.ToString)
        Dim fromdate As String = Format(cdate2, LookupTables5.GetString(393195775))
        Dim d3 As String = DateTime.Now.ToShortDateString
        ' The week number comes from today's short date, so it carries no time part.
        Dim after As String = CStr(GetWeekNumber(CDate(d3)))
        ' The week number's digits are appended to the lookup pattern itself, and the combined
        ' text is what Format applies to cdate2.
        Dim todate As String = Format(cdate2, Lexicon.GetString(393195650) & after)
        Dim ldate As String = Format(cdate2, LookupTables4.GetString(393199409))
        Dim hdate As String = Format(cdate2, LookupTables5.GetString(393195774))
        ' q is the fragment placed after every spliced date value, so each query text alternates
        ' fixed fragment, date, q.
        Dim q As String = LookupTables3.GetString(393197399)
        ' Each x3/x1 pair shares the same fromdate and todate range. The x3 text is run first as a
        ' gate, and the x1 text supplies the plotted value.
        Dim a3 As String = StringTable.GetString(393195691) & fromdate.ToString & q & LookupTables6.GetString(393197536) & todate.ToString & q & StringTables.GetString(1577519129)
        Dim a1 As String = LookupTables5.GetString(393195773) & fromdate.ToString & q & LookupTables.GetString(393197509) & todate.ToString & q & LookupTables7.GetString(393197075)
        Dim b3 As String = LookupTables4.GetString(393199408) & fromdate.ToString & q & LookupTables2.GetText(393197517) & todate.ToString & q & Lexicon.GetString(393195649)
        Dim b1 As String = LookupTables3.GetString(393195772) & fromdate.ToString & q & StringTable.GetString(393197116) & todate.ToString & q & LookupTables6.GetString(393195679)
        Dim c3 As String = StringTables.GetString(1577519130) & fromdate.ToString & q & LookupTables5.GetString(393197548) & todate.ToString & q & LookupTables.GetString(393195652)
        Dim c1 As String = LookupTables7.GetString(393195700) & fromdate.ToString & q & LookupTables4.GetString(393197504) & todate.ToString & q & LookupTables2.GetText(393197116)
        ' The connection string is plain concatenation: fixed fragments around the text of
        ' LoginForm's shared _lastServerBox, _lastUserBox and _lastPasswordBox. Those controls
        ' must therefore exist with their text set before any chart is built.
        cn.ConnectionString = LookupTables5.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & _
        Lexicon.GetString(393197369) & App.Controls.LoginForm._lastUserBox.Text & _
        Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)
        ' The outer Try handles failure to open, the inner Try handles failure while querying, and
        ' Finally closes the connection in both cases. After either error box, execution continues
        ' to the chart code below.
        Try
            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = a3
                da.SelectCommand = cmd
                ' The gate result is stored as an Integer. Only a value above zero leads to the
                ' value query; otherwise the bar is recorded as "0", so a month with nothing
                ' matching still plots a zero bar.
                t = cmd.ExecuteScalar()
                If t > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = a1
                    da.SelectCommand = cmd
                    ' The value query's scalar is kept as a Double and turned into text, which the
                    ' chart code later converts back with CDbl.
                    t1 = cmd.ExecuteScalar()
                    returnstring = t1.ToString
                Else
                    returnstring = "0"
                End If
                ' The same command object is reused for every query; only its CommandText changes,
                ' and the connection stays open across all six queries.
                cmd.Connection = cn
                cmd.CommandText = b3
                da.SelectCommand = cmd
                t2 = cmd.ExecuteScalar()
                If t2 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = b1
                    da.SelectCommand = cmd
                    t3 = cmd.ExecuteScalar()
                    returnstring1 = t3.ToString
                Else
                    returnstring1 = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = c3
                da.SelectCommand = cmd
                t4 = cmd.ExecuteScalar()
                If t4 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = c1
                    da.SelectCommand = cmd
                    t5 = cmd.ExecuteScalar()
                    returnstring2 = t5.ToString
                Else
                    returnstring2 = "0"
                End If
            Catch myerror As MySqlException
                ' A query failure stops the remaining queries in this block, but the connection is
                ' still closed by the outer Finally.
                MsgBox("Error getting data : " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server : " & myerror.Message)
        Finally
            ' Closing only when the state is not Closed covers the case where Open itself threw.
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        ' This title is fixed text, unlike the other charts, which take their title from a lookup.
        Chart.Titles(0).Text = "Collections by Month"
        Chart.AxisX.LabelsFormat.Format = AxisFormat.Number
        Chart.AxisY.LabelsFormat.Format = AxisFormat.Number
        ' OpenData with 3 series and 1 point means that each result becomes its own coloured bar
        ' at a single X position, addressed as Value(series, point).
        Chart.OpenData(COD.Values, 3, 1)
        Chart.Value(0, 0) = CDbl(returnstring)
        Chart.Value(1, 0) = CDbl(returnstring1)
        Chart.Value(2, 0) = CDbl(returnstring2)
        Chart.CloseData(COD.Values)
        With Chart
            .Gallery = Gallery.Bar
            .SerLeg(0) = "Monthly Total"
            .SerLeg(1) = "Month 1"
            .SerLeg(2) = "Month 2"
            ' Legend(0) labels the single X position with the month abbreviation, a space and the
            ' year, for example "Jul" followed by the year.
            .Legend(0) = lblMon & " " & yr
            .PointLabels = True
            .PointLabelColor = Color.Black
            .LineWidth = 1
            .BorderColor = Color.Black
            .Series(0).Color = Color.Green
            .Series(1).Color = Color.Blue
            .Series(2).Color = Color.Red
            .ToolBar = True
            .SerLegBox = True
            .Chart3D = True
        End With
        Chart.Border = True
    End Sub
#End Region

    ''' <summary>
    ''' Does the same as show_chart1, but for the previous month. The range runs from tdate1 to a
    ''' week-based ldate, both formatted from one date a month back, and the legend uses a formatted
    ''' date instead of the year.
    ''' </summary>
    Private Sub show_chart4()
        Chart.ClearData(ClearDataFlag.Everything)
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim t As Integer
        Dim t1 As Double
        Dim returnstring As String
        Dim t2 As Integer
        Dim t3 As Double
        Dim returnstring1 As String
        Dim t4 As Integer
        Dim t5 As Double
        Dim returnstring2 As String
        Dim lblMon As String
        ' mon holds the month number as text. Each If compares it with an integer, which relies on
        ' VB's implicit string-to-number conversion.
        Dim mon As String = DateTime.Now.AddMonths(-1).Month.ToString
        If mon = 1 Then
            lblMon = "Jan"
        End If
        If mon = 2 Then
            lblMon = "Feb"
        End If
        If mon = 3 Then
            lblMon = "Mar"
        End If
        If mon = 4 Then
            lblMon = "Apr"
        End If
        If mon = 5 Then
            lblMon = "May"
        End If
        If mon = 6 Then
            lblMon = "Jun"
        End If
        If mon = 7 Then
            lblMon = "Jul"
        End If
        If mon = 8 Then
            lblMon = "Aug"
        End If
        If mon = 9 Then
            lblMon = "Sep"
        End If
        If mon = 10 Then
            lblMon = "Oct"
        End If
        If mon = 11 Then
            lblMon = "Nov"
        End If
        If mon = 12 Then
            lblMon = "Dec"
        End If
        ' AddMonths clamps the day to the target month's length, so running on the 31st of March
        ' gives the last day of February, at midnight because only the short date is parsed back.
        Dim d1 As DateTime = CDate(DateTime.Now.AddMonths(-1).ToShortDateString)
        Dim tdate1 As String = Format(d1, StringTable.GetString(393195690))
        Dim hdate As String = Format(d1, LookupTables2.GetText(393196120))
        Dim lastmonth As String = DateTime.Now.AddMonths(-1).ToShortDateString
        ' The week number is taken from last month's date, not today's, so it matches d1.
        Dim amonth As String = CStr(GetWeekNumber(CDate(lastmonth)))
        ' As in show_chart1, the week digits are appended to the pattern before Format is applied
        ' to d1.
        Dim ldate As String = Format(d1, StringTables.GetString(1577519108) & amonth)
        Dim edate As String = Format(d1, StringTable.GetString(393195689))
        Dim adate As String = Format(d1, LookupTables2.GetText(393195769))
        Dim q As String = LookupTables5.GetString(393197369)
        ' Three gated pairs (b3/b1, c3/c1, d3/d1a) all use the same tdate1-to-ldate range and
        ' differ only in their fixed fragments.
        Dim b3 As String = LookupTables.GetString(393195771) & tdate1.ToString & q & LookupTables7.GetString(393197098) & ldate.ToString & q & LookupTables4.GetString(393197097)
        Dim b1 As String = LookupTables2.GetText(393195768) & tdate1.ToString & q & Lexicon.GetString(393197113) & ldate.ToString & q & LookupTables3.GetString(393195760)
        Dim c3 As String = StringTable.GetString(393195691) & tdate1.ToString & q & LookupTables6.GetString(393197536) & ldate.ToString & q & StringTables.GetString(1577520392)
        Dim c1 As String = LookupTables5.GetString(393195773) & tdate1.ToString & q & LookupTables.GetString(393197509) & ldate.ToString & q & LookupTables7.GetString(393195688)
        Dim d3 As String = LookupTables4.GetString(393199408) & tdate1.ToString & q & LookupTables2.GetText(393197517) & ldate.ToString & q & Lexicon.GetString(393195648)
        Dim d1a As String = LookupTables3.GetString(393195772) & tdate1.ToString & q & StringTable.GetString(393197116) & ldate.ToString & q & LookupTables6.GetString(393195667)
        cn.ConnectionString = LookupTables2.GetText(393197313) & App.Controls.LoginForm._lastServerBox.Text & _
        StringTables.GetString(1577521130) & App.Controls.LoginForm._lastUserBox.Text & _
        StringTables.GetString(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)

        Try
            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = b3
                da.SelectCommand = cmd
                ' Same gating rule as show_chart1: a non-positive gate records "0" for that bar
                ' without running the value query.
                t = cmd.ExecuteScalar()
                If t > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = b1
                    da.SelectCommand = cmd
                    t1 = cmd.ExecuteScalar()
                    returnstring = t1.ToString
                Else
                    returnstring = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = c3
                da.SelectCommand = cmd
                t2 = cmd.ExecuteScalar()
                If t2 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = c1
                    da.SelectCommand = cmd
                    t3 = cmd.ExecuteScalar()
                    returnstring1 = t3.ToString
                Else
                    returnstring1 = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = d3
                da.SelectCommand = cmd
                t4 = cmd.ExecuteScalar()
                If t4 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = d1a
                    da.SelectCommand = cmd
                    t5 = cmd.ExecuteScalar()
                    returnstring2 = t5.ToString
                Else
                    returnstring2 = "0"
                End If
            Catch myerror As MySqlException
                MsgBox("Error getting data : " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server : " & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        ' Chart layout, colours and series legends match show_chart1; only the title, and the
        ' legend text below, differ.
        Chart.Titles(0).Text = LookupTables4.GetString(393199415)
        Chart.AxisX.LabelsFormat.Format = AxisFormat.Number
        Chart.AxisY.LabelsFormat.Format = AxisFormat.Number
        Chart.OpenData(COD.Values, 3, 1)
        Chart.Value(0, 0) = CDbl(returnstring)
        Chart.Value(1, 0) = CDbl(returnstring1)
        Chart.Value(2, 0) = CDbl(returnstring2)
        Chart.CloseData(COD.Values)
        With Chart
            .Gallery = Gallery.Bar
            .SerLeg(0) = "Monthly Total"
            .SerLeg(1) = "Month 1"
            .SerLeg(2) = "Month 2"
            ' hdate is the previous month's date formatted with a lookup pattern, and it follows
            ' the month abbreviation in the point label.
            .Legend(0) = lblMon & " " & hdate
            .PointLabels = True
            .PointLabelColor = Color.Black
            .LineWidth = 1
            .BorderColor = Color.Black
            .Series(0).Color = Color.Green
            .Series(1).Color = Color.Blue
            .Series(2).Color = Color.Red
            .ToolBar = True
            .SerLegBox = True
            .Chart3D = True
        End With
        Chart.Border = True
    End Sub

    ''' <summary>
    ''' Fills the Month1 label, bounds and caption for the month before the current one. Callers
    ''' rely on these shared fields being set before they build query text.
    ''' </summary>
    Private Sub SetMonth1()
        ' Month1Number is a string set when the class is first used; each comparison converts it
        ' to a number. If none of 1–12 matches, the label keeps its old value.
        If Month1Number = 1 Then
            Month1Label = "Jan"
        End If
        If Month1Number = 2 Then
            Month1Label = "Feb"
        End If
        If Month1Number = 3 Then
            Month1Label = "Mar"
        End If
        If Month1Number = 4 Then
            Month1Label = "Apr"
        End If
        If Month1Number = 5 Then
            Month1Label = "May"
        End If
        If Month1Number = 6 Then
            Month1Label = "Jun"
        End If
        If Month1Number = 7 Then
            Month1Label = "Jul"
        End If
        If Month1Number = 8 Then
            Month1Label = "Aug"
        End If
        If Month1Number = 9 Then
            Month1Label = "Sep"
        End If
        If Month1Number = 10 Then
            Month1Label = "Oct"
        End If
        If Month1Number = 11 Then
            Month1Label = "Nov"
        End If
        If Month1Number = 12 Then
            Month1Label = "Dec"
        End If
        ' The date is recomputed here from DateTime.Now, independently of Month1Number, with the
        ' day clamped by AddMonths and the time dropped by the short-date round trip.
        Dim firstday As DateTime = CDate(DateTime.Now.AddMonths(-1).ToShortDateString)
        Month1FromDate = Format(firstday, StringTables.GetString(1577519110))
        Month1Caption = Format(firstday, LookupTables7.GetString(393197048))
        Dim shortdate As String = DateTime.Now.AddMonths(-1).ToShortDateString
        ' The week number is computed from the same month-back date and then appended to the "to"
        ' pattern below.
        Dim week As String = CStr(GetWeekNumber(CDate(shortdate)))
        ' The week digits become part of the pattern text handed to Format, so the resulting upper
        ' bound depends on both firstday and its week number.
        Month1ToDate = Format(firstday, LookupTables.GetString(393195768) & week)
    End Sub

    ''' <summary>
    ''' Same steps as SetMonth1, two months back; for example, when the current month is February,
    ''' Month2Label becomes "Dec".
    ''' </summary>
    Private Sub SetMonth2()
        If Month2Number = 1 Then
            Month2Label = "Jan"
        End If
        If Month2Number = 2 Then
            Month2Label = "Feb"
        End If
        If Month2Number = 3 Then
            Month2Label = "Mar"
        End If
        If Month2Number = 4 Then
            Month2Label = "Apr"
        End If
        If Month2Number = 5 Then
            Month2Label = "May"
        End If
        If Month2Number = 6 Then
            Month2Label = "Jun"
        End If
        If Month2Number = 7 Then
            Month2Label = "Jul"
        End If
        If Month2Number = 8 Then
            Month2Label = "Aug"
        End If
        If Month2Number = 9 Then
            Month2Label = "Sep"
        End If
        If Month2Number = 10 Then
            Month2Label = "Oct"
        End If
        If Month2Number = 11 Then
            Month2Label = "Nov"
        End If
        If Month2Number = 12 Then
            Month2Label = "Dec"
        End If
        ' Like Month2Number, this date goes two months back, so Month2Label and the bounds agree
        ' as long as both are read in the same month.
        Dim firstday As DateTime = CDate(DateTime.Now.AddMonths(-2).ToShortDateString)
        Month2FromDate = Format(firstday, Lexicon.GetString(393195652))
        Month2Caption = Format(firstday, LookupTables6.GetString(393195665))
        Dim shortdate As String = DateTime.Now.AddMonths(-2).ToShortDateString
        Dim week As String = CStr(GetWeekNumber(CDate(shortdate)))
        Month2ToDate = Format(firstday, LookupTables5.GetString(393195767) & week)
    End Sub

    ''' <summary>
    ''' Same steps as SetMonth1, three months back.
    ''' </summary>
    Private Sub SetMonth3()
        If Month3Number = 1 Then
            Month3Label = "Jan"
        End If
        If Month3Number = 2 Then
            Month3Label = "Feb"
        End If
        If Month3Number = 3 Then
            Month3Label = "Mar"
        End If
        If Month3Number = 4 Then
            Month3Label = "Apr"
        End If
        If Month3Number = 5 Then
            Month3Label = "May"
        End If
        If Month3Number = 6 Then
            Month3Label = "Jun"
        End If
        If Month3Number = 7 Then
            Month3Label = "Jul"
        End If
        If Month3Number = 8 Then
            Month3Label = "Aug"
        End If
        If Month3Number = 9 Then
            Month3Label = "Sep"
        End If
        If Month3Number = 10 Then
            Month3Label = "Oct"
        End If
        If Month3Number = 11 Then
            Month3Label = "Nov"
        End If
        If Month3Number = 12 Then
            Month3Label = "Dec"
        End If
        Dim firstday As DateTime = CDate(DateTime.Now.AddMonths(-3).ToShortDateString)
        Month3FromDate = Format(firstday, LookupTables6.GetString(393195664))
        Month3Caption = Format(firstday, LookupTables.GetString(393195772))
        Dim shortdate As String = DateTime.Now.AddMonths(-3).ToShortDateString
        Dim week As String = CStr(GetWeekNumber(CDate(shortdate)))
        Month3ToDate = Format(firstday, LookupTables4.GetString(393199402) & week)
    End Sub

    ''' <summary>
    ''' Same steps as SetMonth1, four months back; it is called only by show_chart3.
    ''' </summary>
    Private Sub SetMonth4()
        If Month4Number = 1 Then
            Month4Label = "Jan"
        End If
        If Month4Number = 2 Then
            Month4Label = "Feb"
        End If
        If Month4Number = 3 Then
            Month4Label = "Mar"
        End If
        If Month4Number = 4 Then
            Month4Label = "Apr"
        End If
        If Month4Number = 5 Then
            Month4Label = "May"
        End If
        If Month4Number = 6 Then
            Month4Label = "Jun"
        End If
        If Month4Number = 7 Then
            Month4Label = "Jul"
        End If
        If Month4Number = 8 Then
            Month4Label = "Aug"
        End If
        If Month4Number = 9 Then
            Month4Label = "Sep"
        End If
        If Month4Number = 10 Then
            Month4Label = "Oct"
        End If
        If Month4Number = 11 Then
            Month4Label = "Nov"
        End If
        If Month4Number = 12 Then
            Month4Label = "Dec"
        End If
        Dim firstday As DateTime = CDate(DateTime.Now.AddMonths(-4).ToShortDateString)
        Month4FromDate = Format(firstday, LookupTables.GetString(393195763))
        Month4Caption = Format(firstday, LookupTables2.GetText(393196120))
        Dim shortdate As String = DateTime.Now.AddMonths(-4).ToShortDateString
        Dim week As String = CStr(GetWeekNumber(CDate(shortdate)))
        Month4ToDate = Format(firstday, LookupTables3.GetString(393196928) & week)
    End Sub

    ''' <summary>
    ''' Same steps as SetMonth1, five months back; it is called only by show_chart3.
    ''' </summary>
    Private Sub SetMonth5()
        If Month5Number = 1 Then
            Month5Label = "Jan"
        End If
        If Month5Number = 2 Then
            Month5Label = "Feb"
        End If
        If Month5Number = 3 Then
            Month5Label = "Mar"
        End If
        If Month5Number = 4 Then
            Month5Label = "Apr"
        End If
        If Month5Number = 5 Then
            Month5Label = "May"
        End If
        If Month5Number = 6 Then
            Month5Label = "Jun"
        End If
        If Month5Number = 7 Then
            Month5Label = "Jul"
        End If
        If Month5Number = 8 Then
            Month5Label = "Aug"
        End If
        If Month5Number = 9 Then
            Month5Label = "Sep"
        End If
        If Month5Number = 10 Then
            Month5Label = "Oct"
        End If
        If Month5Number = 11 Then
            Month5Label = "Nov"
        End If
        If Month5Number = 12 Then
            Month5Label = "Dec"
        End If
        Dim firstday As DateTime = CDate(DateTime.Now.AddMonths(-5).ToShortDateString)
        Month5FromDate = Format(firstday, LookupTables2.GetText(393197051))
        Month5Caption = Format(firstday, StringTable.GetString(393195681))
        Dim shortdate As String = DateTime.Now.AddMonths(-5).ToShortDateString
        Dim week As String = CStr(GetWeekNumber(CDate(shortdate)))
        Month5ToDate = Format(firstday, StringTables.GetString(1577519108) & week)
    End Sub

    ''' <summary>
    ''' Same steps as SetMonth1, six months back; it is called only by show_chart3.
    ''' </summary>
    Private Sub SetMonth6()
        If Month6Number = 1 Then
            Month6Label = "Jan"
        End If
        If Month6Number = 2 Then
            Month6Label = "Feb"
        End If
        If Month6Number = 3 Then
            Month6Label = "Mar"
        End If
        If Month6Number = 4 Then
            Month6Label = "Apr"
        End If
        If Month6Number = 5 Then
            Month6Label = "May"
        End If
        If Month6Number = 6 Then
            Month6Label = "Jun"
        End If
        If Month6Number = 7 Then
            Month6Label = "Jul"
        End If
        If Month6Number = 8 Then
            Month6Label = "Aug"
        End If
        If Month6Number = 9 Then
            Month6Label = "Sep"
        End If
        If Month6Number = 10 Then
            Month6Label = "Oct"
        End If
        If Month6Number = 11 Then
            Month6Label = "Nov"
        End If
        If Month6Number = 12 Then
            Month6Label = "Dec"
        End If
        Dim firstday As DateTime = CDate(DateTime.Now.AddMonths(-6).ToShortDateString)
        Month6FromDate = Format(firstday, StringTable.GetString(393195690))
        Month6Caption = Format(firstday, LookupTables5.GetString(393195755))
        Dim shortdate As String = DateTime.Now.AddMonths(-6).ToShortDateString
        Dim week As String = CStr(GetWeekNumber(CDate(shortdate)))
        Month6ToDate = Format(firstday, LookupTables7.GetString(393195692) & week)
    End Sub

#Region " Collections Report "
    ''' <summary>
    ''' Plots a three-point line of gated totals for the three months before the current one,
    ''' ordered oldest to newest from left to right.
    ''' </summary>
    Private Sub show_chart2()
        Chart.ClearData(ClearDataFlag.Everything)
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim t As Integer
        Dim t1 As Double
        Dim returnstring As String
        Dim t2 As Integer
        Dim t3 As Double
        Dim returnstring1 As String
        Dim t4 As Integer
        Dim t5 As Double
        Dim returnstring2 As String
        ' These calls must come before the query strings below, because those strings read the
        ' MonthN bounds that the calls set.
        SetMonth1()
        SetMonth2()
        SetMonth3()
        Dim q As String = Lexicon.GetString(393197510)
        ' Each pair uses one month's own FromDate and ToDate: b3/b1 for month 1, c3/c1 for month
        ' 2, and d3/d1 for month 3.
        Dim b3 As String = LookupTables3.GetString(393195752) & Month1FromDate.ToString & q & StringTable.GetString(393197116) & Month1ToDate.ToString & q & LookupTables6.GetString(393195659)
        Dim b1 As String = StringTables.GetString(1577519116) & Month1FromDate.ToString & q & LookupTables5.GetString(393197548) & Month1ToDate.ToString & q & LookupTables.GetString(393195760)
        Dim c3 As String = LookupTables7.GetString(393195683) & Month2FromDate.ToString & q & LookupTables4.GetString(393197504) & Month2ToDate.ToString & q & LookupTables2.GetText(393195760)
        Dim c1 As String = Lexicon.GetString(393195775) & Month2FromDate.ToString & q & LookupTables3.GetString(393197504) & Month2ToDate.ToString & q & StringTable.GetString(393197107)
        Dim d3 As String = LookupTables6.GetString(393195658) & Month3FromDate.ToString & q & StringTables.GetString(1577520954) & Month3ToDate.ToString & q & LookupTables5.GetString(393197518)
        Dim d1 As String = LookupTables.GetString(393195767) & Month3FromDate.ToString & q & LookupTables7.GetString(393197098) & Month3ToDate.ToString & q & LookupTables4.GetString(393197097)
        ' The connection is built the same way as in the other charts, only with different lookup
        ' fragments around the login text.
        cn.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & _
        LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text & _
        LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)

        Try
            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = b3
                da.SelectCommand = cmd
                ' The pairs run in month order 1, 2, 3. A non-positive gate gives "0" for that
                ' month's point.
                t = cmd.ExecuteScalar()
                If t > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = b1
                    da.SelectCommand = cmd
                    t1 = cmd.ExecuteScalar()
                    returnstring = t1.ToString
                Else
                    returnstring = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = c3
                da.SelectCommand = cmd
                t2 = cmd.ExecuteScalar()
                If t2 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = c1
                    da.SelectCommand = cmd
                    t3 = cmd.ExecuteScalar()
                    returnstring1 = t3.ToString
                Else
                    returnstring1 = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = d3
                da.SelectCommand = cmd
                t4 = cmd.ExecuteScalar()
                If t4 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = d1
                    da.SelectCommand = cmd
                    t5 = cmd.ExecuteScalar()
                    returnstring2 = t5.ToString
                Else
                    returnstring2 = "0"
                End If
            Catch myerror As MySqlException
                MsgBox("Error getting data : " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server : " & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        Chart.Titles(0).Text = LookupTables3.GetString(393195759)
        Chart.AxisX.LabelsFormat.Format = AxisFormat.Number
        Chart.AxisY.LabelsFormat.Format = AxisFormat.Number
        ' With 1 series and 3 points, each month is a point on a single line rather than a
        ' separate bar.
        Chart.OpenData(COD.Values, 1, 3)
        ' The indexes are reversed on purpose: month 1, the most recent, goes to point 2, so the
        ' line reads oldest to newest. When the current month is March, points 0, 1 and 2 are Dec,
        ' Jan and Feb.
        Chart.Value(0, 2) = CDbl(returnstring)
        Chart.Value(0, 1) = CDbl(returnstring1)
        Chart.Value(0, 0) = CDbl(returnstring2)
        Chart.CloseData(COD.Values)
        With Chart
            .Gallery = Gallery.Lines
            .SerLeg(0) = LookupTables4.GetString(393199407)
            ' Each point's X label is the month name, a lookup separator and that month's caption,
            ' and each label is indexed to match the value placement above.
            .Legend(2) = Month1Label & LookupTables7.GetString(393197159) & Month1Caption
            .Legend(1) = Month2Label & LookupTables.GetString(393197070) & Month2Caption
            .Legend(0) = Month3Label & LookupTables5.GetString(393197160) & Month3Caption
            .PointLabels = True
            .PointLabelColor = Color.Black
            .LineWidth = 1
            .BorderColor = Color.Black
            .Series(0).Color = Color.Green
            .ToolBar = True
            .SerLegBox = True
            .Chart3D = False
        End With
        Chart.Border = True
    End Sub
#End Region

#Region " Collections Report "
    ''' <summary>
    ''' Extends show_chart2 to six months: six gated pairs, one per past month, plotted as a
    ''' six-point line with the oldest month on the left.
    ''' </summary>
    Private Sub show_chart3()
        Chart.ClearData(ClearDataFlag.Everything)
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim t As Integer
        Dim t1 As Double
        Dim returnstring As String
        Dim t2 As Integer
        Dim t3 As Double
        Dim returnstring1 As String
        Dim t4 As Integer
        Dim t5 As Double
        Dim returnstring2 As String
        Dim t6 As Integer
        Dim t7 As Double
        Dim returnstring3 As String
        Dim t8 As Integer
        Dim t9 As Double
        Dim returnstring4 As String
        Dim t10 As Integer
        Dim t11 As Double
        Dim returnstring5 As String
        ' All six SetMonth calls must run first, because each query pair below reads its own
        ' month's bounds.
        SetMonth1()
        SetMonth2()
        SetMonth3()
        SetMonth4()
        SetMonth5()
        SetMonth6()
        ' q closes each spliced date value and comes from a different lookup entry than in the
        ' other charts.
        Dim q As String = LookupTables7.GetString(393197511)
        ' The pairs go from a3/a1 (month 1) to f3/f1 (month 6), and each uses only that month's
        ' FromDate and ToDate.
        Dim a3 As String = LookupTables4.GetString(393199408) & Month1FromDate.ToString & q & LookupTables2.GetText(393197517) & Month1ToDate.ToString & q & Lexicon.GetString(393195774)
        Dim a1 As String = LookupTables3.GetString(393195772) & Month1FromDate.ToString & q & StringTable.GetString(393197116) & Month1ToDate.ToString & q & LookupTables6.GetString(393195659)
        Dim b3 As String = StringTables.GetString(1577519130) & Month2FromDate.ToString & q & LookupTables5.GetString(393197548) & Month2ToDate.ToString & q & LookupTables.GetString(393195760)
        Dim b1 As String = LookupTables7.GetString(393195700) & Month2FromDate.ToString & q & LookupTables4.GetString(393197504) & Month2ToDate.ToString & q & LookupTables2.GetText(393195760)
        Dim c3 As String = Lexicon.GetString(393195773) & Month3FromDate.ToString & q & LookupTables3.GetString(393197504) & Month3ToDate.ToString & q & StringTable.GetString(393197107)
        Dim c1 As String = LookupTables6.GetString(393195657) & Month3FromDate.ToString & q & StringTables.GetString(1577520954) & Month3ToDate.ToString & q & LookupTables5.GetString(393197518)
        Dim d3 As String = LookupTables.GetString(393195771) & Month4FromDate.ToString & q & LookupTables7.GetString(393197098) & Month4ToDate.ToString & q & LookupTables4.GetString(393197097)
        Dim d1 As String = LookupTables2.GetText(393195768) & Month4FromDate.ToString & q & Lexicon.GetString(393197113) & Month4ToDate.ToString & q & LookupTables3.GetString(393195760)
        Dim e3 As String = StringTable.GetString(393195691) & Month5FromDate.ToString & q & LookupTables6.GetString(393197536) & Month5ToDate.ToString & q & StringTables.GetString(1577519129)
        Dim e1 As String = LookupTables5.GetString(393195773) & Month5FromDate.ToString & q & LookupTables.GetString(393197509) & Month5ToDate.ToString & q & LookupTables7.GetString(393197075)
        Dim f3 As String = LookupTables4.GetString(393199408) & Month6FromDate.ToString & q & LookupTables2.GetText(393197517) & Month6ToDate.ToString & q & Lexicon.GetString(393195774)
        Dim f1 As String = LookupTables3.GetString(393195772) & Month6FromDate.ToString & q & StringTable.GetString(393197116) & Month6ToDate.ToString & q & LookupTables6.GetString(393195659)

        ' The connection string is built from the login controls' text between lookup fragments,
        ' as in every chart here.
        cn.ConnectionString = LookupTables7.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & _
        StringTable.GetString(393197374) & App.Controls.LoginForm._lastUserBox.Text & _
        StringTable.GetString(393197373) & App.Controls.LoginForm._lastPasswordBox.Text & StringTable.GetString(393197372)

        Try
            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = a3
                da.SelectCommand = cmd
                ' Six sequential gate/value rounds follow on the one open connection, and an error
                ' in any of them skips the remaining rounds.
                t = cmd.ExecuteScalar()
                If t > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = a1
                    da.SelectCommand = cmd
                    t1 = cmd.ExecuteScalar()
                    returnstring = t1.ToString
                Else
                    returnstring = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = b3
                da.SelectCommand = cmd
                t2 = cmd.ExecuteScalar()
                If t2 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = b1
                    da.SelectCommand = cmd
                    t3 = cmd.ExecuteScalar()
                    returnstring1 = t3.ToString
                Else
                    returnstring1 = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = c3
                da.SelectCommand = cmd
                t4 = cmd.ExecuteScalar()
                If t4 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = c1
                    da.SelectCommand = cmd
                    t5 = cmd.ExecuteScalar()
                    returnstring2 = t5.ToString
                Else
                    returnstring2 = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = d3
                da.SelectCommand = cmd
                t6 = cmd.ExecuteScalar()
                If t6 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = d1
                    da.SelectCommand = cmd
                    t7 = cmd.ExecuteScalar()
                    returnstring3 = t7.ToString
                Else
                    returnstring3 = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = e3
                da.SelectCommand = cmd
                t8 = cmd.ExecuteScalar()
                If t8 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = e1
                    da.SelectCommand = cmd
                    t9 = cmd.ExecuteScalar()
                    returnstring4 = t9.ToString
                Else
                    returnstring4 = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = f3
                da.SelectCommand = cmd
                t10 = cmd.ExecuteScalar()
                If t10 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = f1
                    da.SelectCommand = cmd
                    t11 = cmd.ExecuteScalar()
                    returnstring5 = t11.ToString
                Else
                    returnstring5 = "0"
                End If
            Catch myerror As MySqlException
                MsgBox("Error getting data : " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server : " & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        Chart.Titles(0).Text = LookupTables7.GetString(393195682)
        Chart.AxisX.LabelsFormat.Format = AxisFormat.Number
        Chart.AxisY.LabelsFormat.Format = AxisFormat.Number
        ' One series with six points, one per month.
        Chart.OpenData(COD.Values, 1, 6)
        ' Month 1 goes to point 5 and month 6 to point 0, so for a current month of July the
        ' points run Jan through Jun from left to right.
        Chart.Value(0, 5) = CDbl(returnstring)
        Chart.Value(0, 4) = CDbl(returnstring1)
        Chart.Value(0, 3) = CDbl(returnstring2)
        Chart.Value(0, 2) = CDbl(returnstring3)
        Chart.Value(0, 1) = CDbl(returnstring4)
        Chart.Value(0, 0) = CDbl(returnstring5)
        Chart.CloseData(COD.Values)
        With Chart
            .Gallery = Gallery.Lines
            .SerLeg(0) = LookupTables2.GetText(393195767)
            ' Legend indexes mirror the value indexes so that each label sits under its own
            ' month's value.
            .Legend(5) = Month1Label & LookupTables4.GetString(393197195) & Month1Caption
            .Legend(4) = Month2Label & LookupTables7.GetString(393197159) & Month2Caption
            .Legend(3) = Month3Label & LookupTables.GetString(393197070) & Month3Caption
            .Legend(2) = Month4Label & LookupTables5.GetString(393197160) & Month4Caption
            .Legend(1) = Month5Label & StringTables.GetString(1577520895) & Month5Caption
            ' The oldest month uses a plain space as separator rather than a lookup fragment.
            .Legend(0) = Month6Label & " " & Month6Caption
            .PointLabels = True
            .PointLabelColor = Color.Black
            .LineWidth = 1
            .BorderColor = Color.Black
            .Series(0).Color = Color.Green
            .ToolBar = True
            .SerLegBox = True
            .Chart3D = False
        End With
        Chart.Border = True
    End Sub
#End Region

    ''' <summary>
    ''' Gives a week number for a date. Weeks start on Sunday, and week 1 is the one containing
    ''' January 1; the result is narrowed to Byte.
    ''' </summary>
    Public Function GetWeekNumber(ByVal d As DateTime) As Byte
        ' Working inward: the innermost DatePart measures d in one lookup interval; subtracting
        ' that and adding 1 shifts d back to the start of that period. The date is then moved
        ' forward one unit of a second interval and back one unit of a third. The week part of the
        ' resulting date is returned.
        Return DatePart(StringTable.GetString(393197545), DateAdd(LookupTables7.GetString(393197507), -1, DateAdd(LookupTables2.GetText(393195766), 1, DateAdd(LookupTables3.GetString(393196933), (-DatePart(LookupTables2.GetText(393195765), d, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1), d))), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
    End Function

    ''' <summary>
    ''' The Sales menu redraws the same current-month bar chart that is drawn on load.
    ''' </summary>
    Private Sub SalesMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesMenu.Click
        show_chart1()
    End Sub

    ''' <summary>
    ''' This handler shows the previous-month bar chart (show_chart4) rather than running any
    ''' export.
    ''' </summary>
    Private Sub ExportItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportItem.Click
        show_chart4()
    End Sub

    ''' <summary>
    ''' The History menu shows the three-month line chart.
    ''' </summary>
    Private Sub HistoryMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryMenu.Click
        show_chart2()
    End Sub

    ''' <summary>
    ''' The Import menu shows the six-month line chart.
    ''' </summary>
    Private Sub ImportMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportMenu.Click
        show_chart3()
    End Sub

    Private Sub PeriodMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeriodMenu.Click

    End Sub

    ''' <summary>
    ''' The Detail menu shows the current-month chart filtered by a value chosen in SelectionForm.
    ''' </summary>
    Private Sub DetailMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailMenu.Click
        show_chart5()
    End Sub

    ''' <summary>
    ''' Asks for a selection first, then builds the current-month bar chart with every query
    ''' restricted to the chosen text.
    ''' </summary>
    Private Sub show_chart5()
        ' The form is shown modally, and its result is read afterwards through SelectionForm's
        ' shared SelectedValue and SelectedTextBox, not through the disposed instance.
        Dim mybox As New SelectionForm
        mybox.ShowInTaskbar = False
        mybox.ShowDialog()
        mybox.Dispose()


        ' On "Cancel" the method returns before ClearData, so the chart already on screen stays as
        ' it was.
        If SelectionForm.SelectedValue = "Cancel" Then
            Exit Sub
        End If

        ' From here on, the method follows show_chart1's layout, with the selection spliced into
        ' every query.
        Chart.ClearData(ClearDataFlag.Everything)
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim t As Integer
        Dim t1 As Double
        Dim returnstring As String
        Dim t2 As Integer
        Dim t3 As Double
        Dim returnstring1 As String
        Dim t4 As Integer
        Dim t5 As Double
        Dim returnstring2 As String
        Dim lblMon As String


        ' Maps the current month number to the legend abbreviation, exactly as in show_chart1.
        If DateTime.Now.Month = 1 Then
            lblMon = "Jan"
        End If
        If DateTime.Now.Month = 2 Then
            lblMon = "Feb"
        End If
        If DateTime.Now.Month = 3 Then
            lblMon = "Mar"
        End If
        If DateTime.Now.Month = 4 Then
            lblMon = "Apr"
        End If
        If DateTime.Now.Month = 5 Then
            lblMon = "May"
        End If
        If DateTime.Now.Month = 6 Then
            lblMon = "Jun"
        End If
        If DateTime.Now.Month = 7 Then
            lblMon = "Jul"
        End If
        If DateTime.Now.Month = 8 Then
            lblMon = "Aug"
        End If
        If DateTime.Now.Month = 9 Then
            lblMon = "Sep"
        End If
        If DateTime.Now.Month = 10 Then
            lblMon = "Oct"
        End If
        If DateTime.Now.Month = 11 Then
            lblMon = "Nov"
        End If
        If DateTime.Now.Month = 12 Then
            lblMon = "Dec"
        End If
        Dim yr As String = DateTime.Now.Year.ToString
        Dim cdate2 As Date = CDate(DateTime.Now.ToString)
        ' tdate1 and edate bound the range; ldate and hdate are formatted here but do not appear
        ' in the queries or the legend.
        Dim tdate1 As String = Format(cdate2, StringTables.GetString(1577519110))
        Dim d3 As String = DateTime.Now.ToShortDateString
        ' Today's week number is appended to the "to" pattern, as in show_chart1.
        Dim after As String = CStr(GetWeekNumber(CDate(d3)))
        ' The combined pattern and week digits are applied to cdate2 to give the upper bound.
        Dim edate As String = Format(cdate2, LookupTables2.GetText(393195754) & after)
        Dim ldate As String = Format(cdate2, LookupTables7.GetString(393195681))
        Dim hdate As String = Format(cdate2, StringTables.GetString(1577519157))
        Dim q As String = Lexicon.GetString(393197510)
        ' MySqlHelper.EscapeString escapes special characters such as quotes before the text is
        ' spliced into query literals. The chart title further down uses the unescaped text.
        Dim seltext As String = MySqlHelper.EscapeString(SelectionForm.SelectedTextBox.Text)
        ' Each query adds a fragment, the escaped selection and q after the date range, so every
        ' pair is filtered both by date and by the selection.
        Dim b3 As String = LookupTables3.GetString(393195752) & tdate1.ToString & q & StringTable.GetString(393197116) & edate.ToString & q & _
        LookupTables6.GetString(393197530) & seltext & q & StringTables.GetString(1577519129)
        Dim b1 As String = LookupTables5.GetString(393195773) & tdate1.ToString & q & LookupTables.GetString(393197509) & edate.ToString & q & _
        LookupTables7.GetString(393197111) & seltext & q & LookupTables4.GetString(393197097)
        Dim c3 As String = LookupTables2.GetText(393195753) & tdate1.ToString & q & Lexicon.GetString(393197113) & edate.ToString & q & _
        LookupTables3.GetString(393197511) & seltext & q & StringTable.GetString(393197100)
        Dim c1 As String = LookupTables6.GetString(393195657) & tdate1.ToString & q & StringTables.GetString(1577520954) & edate.ToString & q & _
        LookupTables5.GetString(393197542) & seltext & q & LookupTables.GetString(393195753)
        Dim d As String = LookupTables7.GetString(393195683) & tdate1.ToString & q & LookupTables4.GetString(393197504) & edate.ToString & q & _
        LookupTables2.GetText(393197506) & seltext & q & Lexicon.GetString(393195648)
        Dim d1 As String = LookupTables3.GetString(393195772) & tdate1.ToString & q & StringTable.GetString(393197116) & edate.ToString & q & _
        LookupTables6.GetString(393197530) & seltext & q & StringTables.GetString(1577519158)
        ' The connection is built from the login controls' text, as in every chart here.
        cn.ConnectionString = StringTables.GetString(1577521052) & App.Controls.LoginForm._lastServerBox.Text & _
        LookupTables2.GetText(393197433) & App.Controls.LoginForm._lastUserBox.Text & _
        LookupTables2.GetText(393197432) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables2.GetText(393197439)

        Try
            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = b3
                da.SelectCommand = cmd
                ' The three gated pairs are b3/b1, c3/c1 and d/d1; a non-positive gate records "0"
                ' for that bar.
                t = cmd.ExecuteScalar()
                If t > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = b1
                    da.SelectCommand = cmd
                    t1 = cmd.ExecuteScalar()
                    returnstring = t1.ToString
                Else
                    returnstring = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = c3
                da.SelectCommand = cmd
                t2 = cmd.ExecuteScalar()
                If t2 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = c1
                    da.SelectCommand = cmd
                    t3 = cmd.ExecuteScalar()
                    returnstring1 = t3.ToString
                Else
                    returnstring1 = "0"
                End If
                cmd.Connection = cn
                cmd.CommandText = d
                da.SelectCommand = cmd
                t4 = cmd.ExecuteScalar()
                If t4 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = d1
                    da.SelectCommand = cmd
                    t5 = cmd.ExecuteScalar()
                    returnstring2 = t5.ToString
                Else
                    returnstring2 = "0"
                End If
            Catch myerror As MySqlException
                MsgBox("Error getting data : " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server : " & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        ' The title shows the raw selection text after a fixed prefix.
        Chart.Titles(0).Text = "Manangement " & SelectionForm.SelectedTextBox.Text
        Chart.AxisX.LabelsFormat.Format = AxisFormat.Number
        Chart.AxisY.LabelsFormat.Format = AxisFormat.Number
        ' Three series and one point give three bars at a single X position, as in show_chart1.
        Chart.OpenData(COD.Values, 3, 1)
        Chart.Value(0, 0) = CDbl(returnstring)
        Chart.Value(1, 0) = CDbl(returnstring1)
        Chart.Value(2, 0) = CDbl(returnstring2)
        Chart.CloseData(COD.Values)
        With Chart
            .Gallery = Gallery.Bar
            .SerLeg(0) = "Monthly Total"
            .SerLeg(1) = "Month 1"
            .SerLeg(2) = "Month 2"
            .Legend(0) = lblMon & " " & yr
            .PointLabels = True
            .PointLabelColor = Color.Black
            .LineWidth = 1
            .BorderColor = Color.Black
            .Series(0).Color = Color.Green
            .Series(1).Color = Color.Blue
            .Series(2).Color = Color.Red
            .ToolBar = True
            .SerLegBox = True
            .Chart3D = True
        End With
        Chart.Border = True
    End Sub

    ''' <summary>
    ''' The Exit item does not close the form; it runs the selection-based ratio chart.
    ''' </summary>
    Private Sub ExitItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitItem.Click
        show_chart6()
    End Sub

    ''' <summary>
    ''' Asks for a selection, runs two gated pairs, and plots both values as bars, with their ratio
    ''' as a percentage in the title.
    ''' </summary>
    Private Sub show_chart6()
        Dim mybox As New SelectionForm
        mybox.ShowInTaskbar = False
        mybox.ShowDialog()
        mybox.Dispose()


        ' On "Cancel" the method returns before ClearData, so the current chart is kept.
        If SelectionForm.SelectedValue = "Cancel" Then
            Exit Sub
        End If

        ' The chart is cleared before querying, so any later early exit leaves it empty.
        Chart.ClearData(ClearDataFlag.Everything)
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim t As Integer
        Dim t1 As Double
        Dim returnstring As String
        Dim t2 As Integer
        Dim t3 As Double
        Dim returnstring1 As String
        Dim lblMon As String


        ' Current-month abbreviation for the legend, as in show_chart1.
        If DateTime.Now.Month = 1 Then
            lblMon = "Jan"
        End If
        If DateTime.Now.Month = 2 Then
            lblMon = "Feb"
        End If
        If DateTime.Now.Month = 3 Then
            lblMon = "Mar"
        End If
        If DateTime.Now.Month = 4 Then
            lblMon = "Apr"
        End If
        If DateTime.Now.Month = 5 Then
            lblMon = "May"
        End If
        If DateTime.Now.Month = 6 Then
            lblMon = "Jun"
        End If
        If DateTime.Now.Month = 7 Then
            lblMon = "Jul"
        End If
        If DateTime.Now.Month = 8 Then
            lblMon = "Aug"
        End If
        If DateTime.Now.Month = 9 Then
            lblMon = "Sep"
        End If
        If DateTime.Now.Month = 10 Then
            lblMon = "Oct"
        End If
        If DateTime.Now.Month = 11 Then
            lblMon = "Nov"
        End If
        If DateTime.Now.Month = 12 Then
            lblMon = "Dec"
        End If
        Dim yr As String = DateTime.Now.Year.ToString
        Dim cdate2 As Date = CDate(DateTime.Now.ToString)
        ' tdate1 and edate feed only d and d1, which this method builds but never runs.
        Dim tdate1 As String = Format(cdate2, Lexicon.GetString(393195652))
        Dim d3 As String = DateTime.Now.ToShortDateString
        Dim after As String = CStr(GetWeekNumber(CDate(d3)))
        Dim edate As String = Format(cdate2, LookupTables5.GetString(393195767) & after)
        Dim ldate As String = Format(cdate2, LookupTables6.GetString(393195661))
        Dim hdate As String = Format(cdate2, Lexicon.GetString(393195755))
        Dim q As String = LookupTables.GetString(393197329)
        ' The selection is escaped before being joined into the query strings that follow.
        Dim seltext As String = MySqlHelper.EscapeString(SelectionForm.SelectedTextBox.Text)
        ' b3 and b1 filter only by the selection, with no date range.
        Dim b3 As String = LookupTables7.GetString(393195687) & LookupTables4.GetString(393199399) & seltext & q & LookupTables2.GetText(393195760)
        Dim b1 As String = Lexicon.GetString(393195754) & LookupTables3.GetString(393195757) & seltext & q & StringTable.GetString(393197107)
        ' c3 is the very same text as b3, so the second gate repeats the first query's result.
        Dim c3 As String = b3
        ' c1 ends with q right after the selection, unlike b1, which adds a closing fragment.
        Dim c1 As String = LookupTables7.GetString(393195686) & LookupTables4.GetString(393199398) & seltext & q
        Dim d As String = LookupTables2.GetText(393195753) & tdate1.ToString & q & Lexicon.GetString(393197113) & edate.ToString & q & _
        LookupTables3.GetString(393197511) & seltext & q & StringTable.GetString(393195672)
        Dim d1 As String = LookupTables6.GetString(393195657) & tdate1.ToString & q & StringTables.GetString(1577520954) & edate.ToString & q & _
        LookupTables5.GetString(393197542) & seltext & q & LookupTables.GetString(393195652)
        cn.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & _
        LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text & _
        LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)

        Try
            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = b3
                da.SelectCommand = cmd
                ' Unlike the other charts, a non-positive gate here shows a lookup message and
                ' exits instead of plotting zero.
                t = cmd.ExecuteScalar()
                If t > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = b1
                    da.SelectCommand = cmd
                    t1 = cmd.ExecuteScalar()
                    returnstring = t1.ToString
                Else
                    ' Exit Sub inside Try still runs Finally, so the connection is closed before
                    ' returning.
                    MessageBox.Show(LookupTables7.GetString(393195685))
                    Exit Sub
                End If
                cmd.Connection = cn
                cmd.CommandText = c3
                da.SelectCommand = cmd
                t2 = cmd.ExecuteScalar()
                If t2 > 0 Then
                    cmd.Connection = cn
                    cmd.CommandText = c1
                    da.SelectCommand = cmd
                    t3 = cmd.ExecuteScalar()
                    returnstring1 = t3.ToString
                Else
                    MessageBox.Show(LookupTables3.GetString(393195756))
                    Exit Sub
                End If
            Catch myerror As MySqlException
                MsgBox("Error getting data : " & myerror.Message)
                ' Any query error also ends the method, so the chart stays cleared and the
                ' percentage is not computed.
                Exit Sub
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server : " & myerror.Message)
            ' A failure to connect ends the method the same way after the error box.
            Exit Sub
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        ' The ratio is the first value divided by the second. For example, 1 and 3 give 0.3333…,
        ' which becomes 33.3333… after multiplying by 100 and 33.333 after rounding.
        Dim pct As Decimal = CDec(CDbl(returnstring) / CDbl(returnstring1))
        pct = pct * 100
        ' Math.Round on a Decimal with 3 digits keeps three decimal places and uses banker's
        ' rounding at exact midpoints.
        pct = Math.Round(pct, 3)
        ' The title joins lookup fragments around the raw selection text and the rounded
        ' percentage.
        Chart.Titles(0).Text = StringTables.GetString(1577519159) & SelectionForm.SelectedTextBox.Text & LookupTables6.GetString(393195660) & pct.ToString & LookupTables6.GetString(393197483)
        Chart.AxisX.LabelsFormat.Format = AxisFormat.Number
        Chart.AxisY.LabelsFormat.Format = AxisFormat.Number
        ' Two series and one point: one bar for each value in the ratio.
        Chart.OpenData(COD.Values, 2, 1)
        ' The denominator goes in series 0 (green) and the numerator in series 1 (blue), the
        ' reverse of the order in which they were queried.
        Chart.Value(0, 0) = CDbl(returnstring1)
        Chart.Value(1, 0) = CDbl(returnstring)
        Chart.CloseData(COD.Values)
        With Chart
            .Gallery = Gallery.Bar
            .SerLeg(0) = LookupTables2.GetText(393195752)
            .SerLeg(1) = LookupTables6.GetString(393195651)
            .Legend(0) = lblMon & " " & yr
            .PointLabels = True
            .PointLabelColor = Color.Black
            .LineWidth = 1
            .BorderColor = Color.Black
            .Series(0).Color = Color.Green
            .Series(1).Color = Color.Blue
            .Series(2).Color = Color.Red
            .ToolBar = True
            .SerLegBox = True
            .Chart3D = True
        End With
        Chart.Border = True
    End Sub

    Private Sub ReportMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportMenu.Click

    End Sub

End Class
End Namespace
