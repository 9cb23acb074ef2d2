' A Windows Forms dialog that gathers report options and hands them to other code through Shared
' fields. When it loads, it reads one MySQL query result, using the server, user and password the
' login form last held, and binds its columns to the 24 header, font, size and style text boxes.
' Button1 fills the report path from a folder dialog. ImageButton1 publishes the eight picker
' dates as strings, the text boxes, the path and references to the pickers and nine check boxes,
' then hides the dialog. Until ImageButton1 has run, the Shared fields stay Nothing.
Imports MySql.Data.MySqlClient
Namespace Reporting

''' <summary>
''' All fields are Shared, so every instance writes to the same storage and the most recently
''' confirmed dialog wins.
''' </summary>
Public NotInheritable Class ReportSettings

    ''' <summary>
    ''' Pickers 1 through 8 fill these in declaration order, each as year-month-day with no zero
    ''' padding.
    ''' </summary>
    Public Shared START_CUSTOMER As String
    Public Shared END_CUSTOMER As String
    Public Shared START_DATE As String
    Public Shared END_DATE As String
    Public Shared BEGIN_YEAR_MONTH As String
    Public Shared END_YEAR_MONTH As String
    Public Shared START_REVIEW_DATE As String
    Public Shared END_REVIEW_DATE As String

    ''' <summary>
    ''' These hold references to the form's own pickers, not copied values, so a later reader sees
    ''' whatever the picker shows at the moment it reads.
    ''' </summary>
    Public Shared DateTimePicker1_VALUE As System.Windows.Forms.DateTimePicker
    Public Shared DateTimePicker2_VALUE As System.Windows.Forms.DateTimePicker
    Public Shared DateTimePicker3_VALUE As System.Windows.Forms.DateTimePicker
    Public Shared DateTimePicker4_VALUE As System.Windows.Forms.DateTimePicker
    Public Shared DateTimePicker5_VALUE As System.Windows.Forms.DateTimePicker
    Public Shared DateTimePicker6_VALUE As System.Windows.Forms.DateTimePicker
    Public Shared DateTimePicker7_VALUE As System.Windows.Forms.DateTimePicker
    Public Shared DateTimePicker8_VALUE As System.Windows.Forms.DateTimePicker

    ''' <summary>
    ''' Each group of four fields (text, font name, size, style) is copied from HEADERn, FONTn,
    ''' SIZEn and STYLEn. The n runs from 1 to 6 for Header, Subtitle, Body, Footer, Note and
    ''' Signature.
    ''' </summary>
    Public Shared SectionKey As String
    Public Shared HeaderText As String
    Public Shared HeaderFontName As String
    ''' <summary>
    ''' Sizes stay as raw text box strings with no parsing, so any conversion to a number is left to
    ''' the code that reads them.
    ''' </summary>
    Public Shared HeaderFontSize As String
    Public Shared HeaderStyle As String
    Public Shared SubtitleText As String
    Public Shared SubtitleFontName As String
    Public Shared SubtitleFontSize As String
    Public Shared SubtitleStyle As String
    Public Shared BodyText As String
    Public Shared BodyFontName As String
    Public Shared BodyFontSize As String
    Public Shared BodyStyle As String
    Public Shared FooterText As String
    Public Shared FooterFontName As String
    Public Shared FooterFontSize As String
    Public Shared FooterStyle As String
    Public Shared NoteText As String
    Public Shared NoteFontName As String
    Public Shared NoteFontSize As String
    Public Shared NoteStyle As String
    Public Shared SignatureText As String
    Public Shared SignatureFontName As String
    Public Shared SignatureFontSize As String
    Public Shared SignatureStyle As String
    ''' <summary>
    ''' Copied from TextBox1, which Button1 fills from the folder dialog.
    ''' </summary>
    Public Shared SELECTED_PATH As String

    ''' <summary>
    ''' Like the pickers, these are references to CheckBox1 through CheckBox9 in order, so Checked
    ''' is read live by whoever uses them.
    ''' </summary>
    Public Shared SHOW_CELL_COLORS As CheckBox
    Public Shared SHOW_CUSTOMER_ID As CheckBox
    Public Shared SHOW_CUSTOMER_NAME As CheckBox
    Public Shared SHOW_SUMMARY As CheckBox
    Public Shared SHOW_PAYMENTS As CheckBox
    Public Shared SHOW_UNCOLLECTIBLE As CheckBox
    Public Shared SHOW_ADVANCE_PAID As CheckBox
    Public Shared SHOW_CONTRACTOR As CheckBox
    Public Shared SHOW_DISCONNECTED As CheckBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The dialog's result is not inspected. Only a blank or whitespace SelectedPath leaves
    ''' TextBox1 unchanged.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FolderBrowserDialog1.ShowDialog()
        If FolderBrowserDialog1.SelectedPath.Trim = "" Then
            Exit Sub
        Else
            TextBox1.Text = FolderBrowserDialog1.SelectedPath.ToString
        End If
    End Sub

    ''' <summary>
    ''' The bindings below run only when the open and fill succeeded, and they need Table to have FONT,
    ''' HEADER1, STYLE and COUNT(STYLE) columns.
    ''' </summary>
    Private Sub Load_Location(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim Table As New DataTable
        Dim sql1 As String = "FIELDS"
        Dim sql2 As String = "SELECT FONT, HEADER1, STYLE, COUNT(STYLE) FROM CUSTOMER_TABLE"
        ' The connection string is assembled from the login form's Shared text boxes at load time,
        ' so it uses whatever they hold when this form is shown.
        connection.ConnectionString _
                = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                 ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
                 "; password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                 "; database=billdata"
        ' The inner Try reports command and fill failures, and the outer one reports open
        ' failures. An Exit Sub from either Catch still runs Finally, which closes the connection.
        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = sql2
                adapter.SelectCommand = command
                ' Fill uses the connection already opened above and leaves it open, which is why
                ' Finally has to close it.
                adapter.Fill(Table)
            Catch myerror As MySqlException
                MsgBox("Error" & myerror.Message)
                Exit Sub
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error " & myerror.Message)
            Exit Sub
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ' Columns are handed out in a repeating cycle of FONT, HEADER1, STYLE, COUNT(STYLE) across
        ' the 24 boxes. For example, SIZE1 shows STYLE and STYLE1 shows FONT. All boxes bind to
        ' the same table, so they share one current row.
        HEADER1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "FONT"))
        HEADER2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "HEADER1"))
        HEADER3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "STYLE"))
        HEADER4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "COUNT(STYLE)"))
        HEADER5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "FONT"))
        HEADER6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "HEADER1"))
        FONT1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "FONT"))
        FONT2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "HEADER1"))
        FONT3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "STYLE"))
        FONT4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "COUNT(STYLE)"))
        FONT5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "FONT"))
        FONT6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "HEADER1"))
        SIZE1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "STYLE"))
        SIZE2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "COUNT(STYLE)"))
        SIZE3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "FONT"))
        SIZE4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "HEADER1"))
        SIZE5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "STYLE"))
        SIZE6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "COUNT(STYLE)"))
        STYLE1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "FONT"))
        STYLE2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "HEADER1"))
        STYLE3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "STYLE"))
        STYLE4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "COUNT(STYLE)"))
        STYLE5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "FONT"))
        STYLE6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Table, "HEADER1"))
    End Sub

    ''' <summary>
    ''' Hides without publishing anything, so the Shared fields keep their earlier values, or
    ''' Nothing if ImageButton1 never ran.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        ' Confirming is blocked only while TextBox1 still holds this exact placeholder after
        ' trimming; any other text is accepted as the path.
        If TextBox1.Text.Trim = "Please select report path." Then
            MessageBox.Show("Please define report path.", "Addicts User", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            ' Year, Month and Day are Integers converted to String, so a month of 3 and a day of 5
            ' give a string ending in "-3-5" rather than "-03-05".
            Dim YEAR1 As String = DateTimePicker1.Value.Year
            Dim MONTH1 As String = DateTimePicker1.Value.Month
            Dim DAY1 As String = DateTimePicker1.Value.Day
            ' Despite its name, SPACE holds the hyphen placed between the date parts.
            Dim SPACE As String = "-"
            Dim DATE1 As String = YEAR1 & SPACE & MONTH1 & SPACE & DAY1

            Dim YEAR2 As String = DateTimePicker2.Value.Year
            Dim MONTH2 As String = DateTimePicker2.Value.Month
            Dim DAY2 As String = DateTimePicker2.Value.Day
            Dim DATE2 As String = YEAR2 & SPACE & MONTH2 & SPACE & DAY2

            Dim YEAR3 As String = DateTimePicker3.Value.Year
            Dim MONTH3 As String = DateTimePicker3.Value.Month
            Dim DAY3 As String = DateTimePicker3.Value.Day
            Dim DATE3 As String = YEAR3 & SPACE & MONTH3 & SPACE & DAY3

            Dim YEAR4 As String = DateTimePicker4.Value.Year
            Dim MONTH4 As String = DateTimePicker4.Value.Month
            Dim DAY4 As String = DateTimePicker4.Value.Day
            Dim DATE4 As String = YEAR4 & SPACE & MONTH4 & SPACE & DAY4

            Dim YEAR5 As String = DateTimePicker5.Value.Year
            Dim MONTH5 As String = DateTimePicker5.Value.Month
            Dim DAY5 As String = DateTimePicker5.Value.Day
            Dim DATE5 As String = YEAR5 & SPACE & MONTH5 & SPACE & DAY5

            Dim YEAR6 As String = DateTimePicker6.Value.Year
            Dim MONTH6 As String = DateTimePicker6.Value.Month
            Dim DAY6 As String = DateTimePicker6.Value.Day
            Dim DATE6 As String = YEAR6 & SPACE & MONTH6 & SPACE & DAY6

            Dim YEAR7 As String = DateTimePicker7.Value.Year
            Dim MONTH7 As String = DateTimePicker7.Value.Month
            Dim DAY7 As String = DateTimePicker7.Value.Day
            Dim DATE7 As String = YEAR7 & SPACE & MONTH7 & SPACE & DAY7

            Dim YEAR8 As String = DateTimePicker8.Value.Year
            Dim MONTH8 As String = DateTimePicker8.Value.Month
            Dim DAY8 As String = DateTimePicker8.Value.Day
            Dim DATE8 As String = YEAR8 & SPACE & MONTH8 & SPACE & DAY8

            ' The picker-to-field pairing is positional: pickers 1 and 2 feed the customer pair, 3
            ' and 4 the date range, 5 and 6 the year-month pair, and 7 and 8 the review range.
            START_CUSTOMER = DATE1
            END_CUSTOMER = DATE2
            START_DATE = DATE3
            END_DATE = DATE4
            BEGIN_YEAR_MONTH = DATE5
            END_YEAR_MONTH = DATE6
            START_REVIEW_DATE = DATE7
            END_REVIEW_DATE = DATE8

            ' Stored as control references, so they stay valid only while this form instance
            ' exists, which Hide (not Close) preserves.
            DateTimePicker1_VALUE = DateTimePicker1
            DateTimePicker2_VALUE = DateTimePicker2
            DateTimePicker3_VALUE = DateTimePicker3
            DateTimePicker4_VALUE = DateTimePicker4
            DateTimePicker5_VALUE = DateTimePicker5
            DateTimePicker6_VALUE = DateTimePicker6
            DateTimePicker7_VALUE = DateTimePicker7
            DateTimePicker8_VALUE = DateTimePicker8

            ' SectionKey is always set to "DEFAULT" on confirm, whatever the form shows.
            SectionKey = "DEFAULT"
            ' HeaderText comes from HEADER1, which is bound to FONT, not HEADER1. Every value
            ' copied here follows the box number, not the column the box was bound to.
            HeaderText = Me.HEADER1.Text
            HeaderFontName = Me.FONT1.Text
            HeaderFontSize = Me.SIZE1.Text
            HeaderStyle = Me.STYLE1.Text
            SubtitleText = Me.HEADER2.Text
            SubtitleFontName = Me.FONT2.Text
            SubtitleFontSize = Me.SIZE2.Text
            SubtitleStyle = Me.STYLE2.Text
            BodyText = Me.HEADER3.Text
            BodyFontName = Me.FONT3.Text
            BodyFontSize = Me.SIZE3.Text
            BodyStyle = Me.STYLE3.Text
            FooterText = Me.HEADER4.Text
            FooterFontName = Me.FONT4.Text
            FooterFontSize = Me.SIZE4.Text
            FooterStyle = Me.STYLE4.Text
            NoteText = Me.HEADER5.Text
            NoteFontName = Me.FONT5.Text
            NoteFontSize = Me.SIZE5.Text
            NoteStyle = Me.STYLE5.Text
            SignatureText = Me.HEADER6.Text
            SignatureFontName = Me.FONT6.Text
            SignatureFontSize = Me.SIZE6.Text
            SignatureStyle = Me.STYLE6.Text

            ' The path is copied as typed, with no check that the folder exists.
            SELECTED_PATH = Me.TextBox1.Text

            ' Published only on confirm, so cancelling with ImageButton2 leaves these pointing at
            ' the previous confirm's check boxes.
            SHOW_CELL_COLORS = Me.CheckBox1
            SHOW_CUSTOMER_ID = Me.CheckBox2
            SHOW_CUSTOMER_NAME = Me.CheckBox3
            SHOW_SUMMARY = Me.CheckBox4
            SHOW_PAYMENTS = Me.CheckBox5
            SHOW_UNCOLLECTIBLE = Me.CheckBox6
            SHOW_ADVANCE_PAID = Me.CheckBox7
            SHOW_CONTRACTOR = Me.CheckBox8
            SHOW_DISCONNECTED = Me.CheckBox9

            ' Sets the status text on ReportForm before the dialog hides. Nothing in this class
            ' clears it again.
            ReportForm.TextEntryBox.Text = "WORKING..."

            ' Hiding keeps the form and its controls alive, which the picker and check box
            ' references published above depend on.
            Me.Hide()

        End If
    End Sub
End Class
End Namespace
