Imports App.Controls

Namespace App.Dialogs
''' <summary>
''' Form that fills its print preview control with one of two report components: the Recall report,
''' formatted from settings held in bound controls, or the Letterexception report, filled from a
''' query built from CodebtorAttorneyForm values. The Load handler picks between the two.
''' </summary>
Public NotInheritable Class PrintPreviewForm
    ''' <summary>
    ''' Holds the Recall report. It is rebuilt on each load and checked for busy reports before
    ''' previewing; only element 0 is ever shown.
    ''' </summary>
    Private REPORTERASE As ArrayList
    ''' <summary>
    ''' Holds the Letterexception report and serves it the same way REPORTERASE serves Recall. It is
    ''' set only when the form opens in COLLECTIONS mode.
    ''' </summary>
    Private REPORTMERGE As ArrayList
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region

    ''' <summary>
    ''' The comparison is exact and case-sensitive, so only a StatusMessage of "COLLECTIONS" takes
    ''' the letter path. Any other value, including Nothing, runs the formatting query and then the
    ''' Recall preview.
    ''' </summary>
    Private Sub Reports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If CodebtorAttorneyForm.StatusMessage = "COLLECTIONS" Then

            LetterExceptionReport()
            Exit Sub

        End If

        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Dim adp As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dt As New DataTable
        Dim ntext As String
        ' The stored procedure must return the HEADER, FONT, SIZE, STYLE and HEADINGVISIBLE
        ' columns bound below. Each named column has to exist in its result.
        ntext = "CALL REPORTFORCOLLECTIONS"

        ' The credentials come from the text boxes that LoginForm last used, and the database is
        ' always MTHREADS. The same string is rebuilt in LetterExceptionReport.
        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";UserName=" & LoginForm._lastUserBox.Text & ";Password=" & LoginForm._lastPasswordBox.Text & ";Database=MTHREADS"

        ' The inner Catch reports failures of the command and the outer Catch reports failures to
        ' open. In both cases Exit Sub leaves before any binding, so the preview stays empty.
        ' Finally still runs after Exit Sub and closes the connection if it opened.
        Try
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = ntext
                adp.SelectCommand = comm
                ' Fill uses the connection already opened above and leaves it open. The outer
                ' Finally is what closes it.
                adp.Fill(dt)

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("ERROR IN EXECUTION" & myerror.Message())
                Exit Sub
            End Try

        Catch ex As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("ERROR IN CONNECTION" & ex.Message())
            Exit Sub

        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' These bindings turn the controls into holders for the formatting row's values.
        ' REPORTFORMATTING later reads the values back from each control's Text, so these bindings
        ' must exist before ReportViewResult runs.
        Me.HEADER1.DataBindings.Add(New Binding("Text", dt, "HEADER1"))
        Me.HEADER2.DataBindings.Add(New Binding("Text", dt, "HEADER2"))
        Me.HEADER3.DataBindings.Add(New Binding("Text", dt, "HEADER3"))
        Me.HEADER4.DataBindings.Add(New Binding("Text", dt, "HEADER4"))
        Me.HEADER5.DataBindings.Add(New Binding("Text", dt, "HEADER5"))
        Me.HEADER6.DataBindings.Add(New Binding("Text", dt, "HEADER6"))

        Me.FONT1.DataBindings.Add(New Binding("Text", dt, "FONT1"))
        Me.FONT2.DataBindings.Add(New Binding("Text", dt, "FONT2"))
        Me.FONT3.DataBindings.Add(New Binding("Text", dt, "FONT3"))
        Me.FONT4.DataBindings.Add(New Binding("Text", dt, "FONT4"))
        Me.FONT5.DataBindings.Add(New Binding("Text", dt, "FONT5"))
        Me.FONT6.DataBindings.Add(New Binding("Text", dt, "FONT6"))

        Me.SIZE1.DataBindings.Add(New Binding("Text", dt, "SIZE1"))
        Me.SIZE2.DataBindings.Add(New Binding("Text", dt, "SIZE2"))
        Me.SIZE3.DataBindings.Add(New Binding("Text", dt, "SIZE3"))
        Me.SIZE4.DataBindings.Add(New Binding("Text", dt, "SIZE4"))
        Me.SIZE5.DataBindings.Add(New Binding("Text", dt, "SIZE5"))
        Me.SIZE6.DataBindings.Add(New Binding("Text", dt, "SIZE6"))

        Me.STYLE1.DataBindings.Add(New Binding("Text", dt, "STYLE1"))
        Me.STYLE2.DataBindings.Add(New Binding("Text", dt, "STYLE2"))
        Me.STYLE3.DataBindings.Add(New Binding("Text", dt, "STYLE3"))
        Me.STYLE4.DataBindings.Add(New Binding("Text", dt, "STYLE4"))
        Me.STYLE5.DataBindings.Add(New Binding("Text", dt, "STYLE5"))
        Me.STYLE6.DataBindings.Add(New Binding("Text", dt, "STYLE6"))

        ' ReportViewResult tests this bound text for "YES" to decide whether the header formatting
        ' is applied at all.
        Me.HEADINGVISIBLE.DataBindings.Add(New Binding("Text", dt, "HEADINGVISIBLE"))
        ' A new list is created on every load, so a reload does not accumulate duplicate entries.
        REPORTERASE = New ArrayList
        REPORTERASE.Add(Recall)
        ' This call comes last because the recordset, the optional formatting and the preview all
        ' depend on the bindings made above.
        ReportViewResult()

    End Sub

    ''' <summary>
    ''' Attaches the shared MainForm.ResultTable as the data of Recall and applies the optional
    ''' header formatting. It then stamps today's date, stops if a report is busy, and otherwise
    ''' hands the generated document to the preview.
    ''' </summary>
    Private Sub ReportViewResult()
        Me.Recall.DataSource.Recordset = MainForm.ResultTable
        ' Trim allows surrounding spaces, but the match is case-sensitive. For example, " YES "
        ' applies the formatting while "Yes" skips it and leaves the report's designed headers.
        If Me.HEADINGVISIBLE.Text.Trim = "YES" Then
            REPORTFORMATTING()
        End If
        ' ToShortDateString follows the current culture. The same day can appear as 3/4/2024 or as
        ' 04.03.2024 depending on the machine's settings.
        Me.Recall.Fields("CURRDATE").Text = Date.Today.ToShortDateString

        Dim r As C1.Win.C1Report.C1Report
        ' If any listed report is still generating, the user is told and the method returns before
        ' touching the preview. A later load has to retry.
        For Each r In Me.REPORTERASE
            If r.IsBusy Then
                MsgBox("Report " & r.ReportName & " is busy. Try later.")
                Return
            End If
        Next

        ' Now, generate the report.

        Dim report As C1.Win.C1Report.C1Report = Me.REPORTERASE(0)
        ' Reading report.Document makes the report render, which can take a while, so the wait
        ' cursor covers that call.
        Me.Cursor = Cursors.WaitCursor
        Me.C1PrintPreview1.Document = report.Document
        Me.Cursor = Cursors.Default
        Me.C1PrintPreview1.PreviewPane.ZoomMode = CType(1, C1.Win.C1PrintPreview.ZoomModeEnum)
    End Sub

    ''' <summary>
    ''' Runs the letter query for COLLECTIONS mode, writes the date and filter text into the report
    ''' and attaches the rows. It then previews Letterexception with the same busy check as
    ''' ReportViewResult.
    ''' </summary>
    Private Sub LetterExceptionReport()
        Dim r As C1.Win.C1Report.C1Report
        REPORTMERGE = New ArrayList
        REPORTMERGE.Add(Letterexception)

        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Dim adp As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dt As New DataTable

        ' This is identical to the connection string in the Load handler, so both paths reach the
        ' same server and database.
        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";UserName=" & LoginForm._lastUserBox.Text & ";Password=" & LoginForm._lastPasswordBox.Text & ";Database=MTHREADS"

        Dim quoteMark As String = ""
        Dim ntext As String = ""
        Dim ntextMiddle As String = ""
        Dim ntextEnd As String = ""
        ' The command text is CodebtorAttorneyForm.FirstFilter followed by CurrentUserName, joined
        ' with the quoteMark, ntextMiddle and ntextEnd pieces declared above. Whatever FirstFilter
        ' holds is executed as the start of the statement.
        ntext = ntext & CodebtorAttorneyForm.FirstFilter & quoteMark & ntextMiddle & CodebtorAttorneyForm.CurrentUserName & quoteMark & ntextEnd

        ' Unlike the Load handler, neither Catch exits here. After an error, the report is still
        ' filled from whatever rows dt holds, possibly none, and is still previewed.
        Try
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = ntext
                adp.SelectCommand = comm
                ' The rows filled here become the recordset of Letterexception, so the report
                ' shows exactly what the filter query returned.
                adp.Fill(dt)

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("ERROR IN EXECUTION" & myerror.Message())
            End Try

        Catch ex As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("ERROR IN CONNECTION" & ex.Message())

        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        ' Both field texts are set before the recordset is attached, so they are in place when the
        ' document is generated below.
        Me.Letterexception.Fields("").Text = "" & DateTime.Now.ToShortDateString
        Me.Letterexception.Fields("").Text = "" & CodebtorAttorneyForm.FirstFilter & "" & CodebtorAttorneyForm.CurrentUserName
        ' The local DataTable becomes the report's data. Unlike the Recall path, this does not use
        ' MainForm.ResultTable.
        Me.Letterexception.DataSource.Recordset = dt

        ' This is the same busy guard as in ReportViewResult. If it returns, the preview keeps
        ' whatever document it had.
        For Each r In Me.REPORTMERGE
            If r.IsBusy Then
                MsgBox("Report " & r.ReportName & " is busy. Try later.")
                Return
            End If
        Next

        ' No zoom mode is set on this path, so the preview keeps its current zoom.
        Dim report As C1.Win.C1Report.C1Report = Me.REPORTMERGE(0)
        Me.Cursor = Cursors.WaitCursor
        Me.C1PrintPreview1.Document = report.Document
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Copies up to six header settings from the bound controls into Recall's fields. Each HEADERn
    ''' goes with its own FONTn, SIZEn and STYLEn, and a block is skipped when its trimmed header
    ''' text equals "Insert →".
    ''' </summary>
    Private Sub REPORTFORMATTING()
        ' "Insert →" marks an unused header slot. For that slot, the text and font designed in the
        ' report are left untouched.
        If Me.HEADER1.Text.Trim <> "Insert →" Then
            Me.Recall.Fields.Item("").Text = Me.HEADER1.Text
            Me.Recall.Fields.Item("").Font.Name = Me.FONT1.Text
            ' Font.Size receives the text converted implicitly to a number, so SIZE1 must hold
            ' numeric text such as "12". Text like "large" raises an InvalidCastException.
            Me.Recall.Fields.Item("").Font.Size = Me.SIZE1.Text
            ' "Bold", "Italic" and "Underline" each turn on one flag. The flags are only ever set
            ' to True here, never cleared, so any style the report already has stays on as well.
            If Me.STYLE1.Text = "Bold" Then
                Me.Recall.Fields.Item("").Font.Bold = True
            End If
            If Me.STYLE1.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE1.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE1.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE1.Text.Trim = "Italic" Then
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE1.Text.Trim = "Underline" Then
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
        End If

        ' Second header slot, following the same rules as the first with HEADER2, FONT2, SIZE2 and
        ' STYLE2.
        If Me.HEADER2.Text.Trim <> "Insert →" Then
            Me.Recall.Fields.Item("").Text = Me.HEADER2.Text
            Me.Recall.Fields.Item("").Font.Name = Me.FONT2.Text
            ' SIZE2 goes through the same implicit numeric conversion as SIZE1.
            Me.Recall.Fields.Item("").Font.Size = Me.SIZE2.Text
            If Me.STYLE2.Text = "Bold" Then
                Me.Recall.Fields.Item("").Font.Bold = True
            End If
            If Me.STYLE2.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE2.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE2.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE2.Text.Trim = "Italic" Then
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE2.Text.Trim = "Underline" Then
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
        End If

        ' Third header slot, driven by HEADER3 and its FONT3, SIZE3 and STYLE3 settings.
        If Me.HEADER3.Text.Trim <> "Insert →" Then
            Me.Recall.Fields.Item("").Text = Me.HEADER3.Text
            Me.Recall.Fields.Item("").Font.Name = Me.FONT3.Text
            Me.Recall.Fields.Item("").Font.Size = Me.SIZE3.Text
            ' This comparison does not trim, while the Italic and Underline checks do. So " Bold"
            ' with a leading space sets no bold flag.
            If Me.STYLE3.Text = "Bold" Then
                Me.Recall.Fields.Item("").Font.Bold = True
            End If
            If Me.STYLE3.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE3.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE3.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE3.Text.Trim = "Italic" Then
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE3.Text.Trim = "Underline" Then
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
        End If

        ' Fourth header slot, with the same placeholder test against "Insert →".
        If Me.HEADER4.Text.Trim <> "Insert →" Then
            Me.Recall.Fields.Item("").Text = Me.HEADER4.Text
            Me.Recall.Fields.Item("").Font.Name = Me.FONT4.Text
            Me.Recall.Fields.Item("").Font.Size = Me.SIZE4.Text
            If Me.STYLE4.Text = "Bold" Then
                Me.Recall.Fields.Item("").Font.Bold = True
            End If
            If Me.STYLE4.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE4.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE4.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE4.Text.Trim = "Italic" Then
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE4.Text.Trim = "Underline" Then
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
        End If

        ' Fifth header slot, using HEADER5, FONT5, SIZE5 and STYLE5.
        If Me.HEADER5.Text.Trim <> "Insert →" Then
            Me.Recall.Fields.Item("").Text = Me.HEADER5.Text
            Me.Recall.Fields.Item("").Font.Name = Me.FONT5.Text
            Me.Recall.Fields.Item("").Font.Size = Me.SIZE5.Text
            If Me.STYLE5.Text = "Bold" Then
                Me.Recall.Fields.Item("").Font.Bold = True
            End If
            If Me.STYLE5.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE5.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE5.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE5.Text.Trim = "Italic" Then
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE5.Text.Trim = "Underline" Then
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
        End If

        ' Sixth and last header slot. Its settings are applied after the other five, just before
        ' ReportViewResult writes CURRDATE.
        If Me.HEADER6.Text.Trim <> "Insert →" Then
            Me.Recall.Fields.Item("").Text = Me.HEADER6.Text
            Me.Recall.Fields.Item("").Font.Name = Me.FONT6.Text
            Me.Recall.Fields.Item("").Font.Size = Me.SIZE6.Text
            If Me.STYLE6.Text = "Bold" Then
                Me.Recall.Fields.Item("").Font.Bold = True
            End If
            If Me.STYLE6.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            If Me.STYLE6.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE6.Text.Trim = "" Then
                Me.Recall.Fields.Item("").Font.Bold = True
                Me.Recall.Fields.Item("").Font.Italic = True
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
            If Me.STYLE6.Text.Trim = "Italic" Then
                Me.Recall.Fields.Item("").Font.Italic = True
            End If
            ' Only the three named style words change a flag here. Any other style text leaves the
            ' field's designed style as it was.
            If Me.STYLE6.Text.Trim = "Underline" Then
                Me.Recall.Fields.Item("").Font.Underline = True
            End If
        End If
    End Sub
End Class
End Namespace
