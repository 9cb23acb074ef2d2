Imports MySql.Data.MySqlClient
Imports MySql.Data.Common
Namespace App.Records
''' <summary>
''' Lists the price breaks of the item named in SearchForm's shared box and sends the user back to
''' the main window or on to the price-change dialog.
''' </summary>
Friend NotInheritable Class RecordsForm

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub dtprice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same text is used as the query parameter below, so the label always names the item
        ' being listed.
        StatusLabel.Text = SearchForm._sharedNameBox.Text
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable

        Dim dt1 As Date = DateTime.Now
        Dim today As String = dt1.ToShortDateString()
        ' Connection details come from the login form's saved fields; the database is always
        ' manufacturers.
        conn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
                & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
                & "database=" & "manufacturers"
        Dim TS As New DataGridTableStyle
        TS.AlternatingBackColor = Color.GhostWhite
        TS.SelectionBackColor = Color.LightSteelBlue
        '***ITEMNUMBER***

        Dim itemnumber As New DataGridTextBoxColumn
        itemnumber.MappingName = "iditems"
        itemnumber.HeaderText = "ITEM NUMBER"
        itemnumber.Width = 90
        itemnumber.NullText = "No Number"
        itemnumber.Alignment = HorizontalAlignment.Left
        itemnumber.ReadOnly = True
        TS.GridColumnStyles.Add(itemnumber)
        RecordGrid.TableStyles.Add(TS)

        '***DESCRIPTION***

        Dim Description As New DataGridTextBoxColumn
        Description.MappingName = "description"
        Description.HeaderText = "ITEM DESCRIPTION"
        Description.Width = 90
        Description.NullText = "No NAME"
        Description.Alignment = HorizontalAlignment.Left
        Description.ReadOnly = True
        TS.GridColumnStyles.Add(Description)


        '***PRICE***

        Dim Price As New DataGridTextBoxColumn
        Price.MappingName = "Price"
        Price.HeaderText = "PRICE"
        Price.Width = 130
        Price.NullText = "No Price"
        Price.Alignment = HorizontalAlignment.Left
        Price.ReadOnly = True
        TS.GridColumnStyles.Add(Price)

        '***VENDOR***

        Dim Vendor As New DataGridTextBoxColumn
        Vendor.MappingName = "vendor"
        Vendor.HeaderText = "VENDOR"
        Vendor.Width = 130
        Vendor.NullText = "No Vendor"
        Vendor.Alignment = HorizontalAlignment.Left
        Vendor.ReadOnly = True
        TS.GridColumnStyles.Add(Vendor)

        '***MIN BREAK***

        Dim minbreak As New DataGridTextBoxColumn
        minbreak.MappingName = "min_break"
        minbreak.HeaderText = "MIN BREAK"
        minbreak.Width = 115
        minbreak.NullText = "No Min Break"
        minbreak.Alignment = HorizontalAlignment.Left
        minbreak.ReadOnly = True
        TS.GridColumnStyles.Add(minbreak)

        Dim sql1, sql2, sql3 As String
        sql3 = ";"
        sql1 = "select  iditems,description,price,vendor,min_break from price_break WHERE iditems = @iditems"
        sql2 = SearchForm._sharedNameBox.Text
        Dim stringdum As String = sql1 & sql3

        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = stringdum              'declaring the commandtext and defining the declared string
                ' The item number is bound as a parameter rather than pasted into the SQL text.
                cmd.Parameters.AddWithValue("@iditems", sql2)
                da.SelectCommand = cmd                  'defining what dataadapter should do
                da.Fill(dt)
                RecordGrid.DataSource = dt
            Catch myerror As MySqlException
                MsgBox("Error Selecting the records  " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error Conecting to database : " & myerror.Message)
        Finally
            ' Runs whether or not the query failed; if Open threw, the state is already Closed and
            ' nothing is closed.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' IdBox follows the current row of dt, so the refresh methods read the item number from
        ' here rather than from SearchForm.
        IdBox.DataBindings.Add(New Binding("Text", dt, "iditems"))
        Dim da1 As BindingManagerBase
        da1 = Me.BindingContext(dt)
        ' Count is the number of rows loaded; zero means the item has no price breaks.
        Dim recordcount As Integer = da1.Count
        Dim intrecordcount As Integer = CInt(recordcount.ToString)
        If intrecordcount = 0 Then
            ' The interval is 2000 ms, so the confirmation appears about two seconds after the
            ' form loads.
            RefreshTimer.Start()
        End If
    End Sub

    Private Sub timerprice(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        ' Stop before showing the message, because the timer would keep ticking while the box is
        ' open and stack further boxes.
        RefreshTimer.Stop()
        MessageBox.Show("YOUR UPDATE WAS SUCCESSFUL", "INFORMATION", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Both queries read IdBox, so they must run before the form hides; the main window's labels
    ''' are set after its tables are refilled.
    ''' </summary>
    Private Sub pricebutton4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        pricerefresh()
        Refreshprice()
        Dialer.MainForm.SharedLabel1.Text = "MYFILES"
        Dialer.MainForm.ContextBox.Text = "ALL"
        Me.Hide()
    End Sub

    Private Sub pricerefresh()
        Dim dt1 As Date = DateTime.Now
        Dim time As String = dt1.ToShortTimeString()
        dt1 = DateTime.Now
        Dim today As String = dt1.ToShortDateString()
        Dim title As String = "INFORMATION"
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable

        ' Fill adds rows to whatever the table already holds, so it is emptied first to leave only
        ' this item's rows.
        Dialer.MainForm.ArchiveTable.Clear()

        Dim sql1, sql2 As String
        sql1 = "select  iditems,description,price,vendor,min_break from price_break WHERE iditems = @iditems"
        sql2 = IdBox.Text
        Dim stringdum As String = sql1
        conn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
                & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
                & "database=" & "manufacturers"
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = stringdum              'declaring the commandtext and defining the declared string
                cmd.Parameters.AddWithValue("@iditems", sql2)
                da.SelectCommand = cmd                  'defining what dataadapter should do
                da.Fill(Dialer.MainForm.ArchiveTable)
            Catch myerror As MySqlException
                MsgBox("Error Selecting the records  " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error Conecting to database : " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub




    Private Sub Refreshprice()
        Dim dt1 As Date = DateTime.Now
        Dim time As String = dt1.ToShortTimeString()
        dt1 = DateTime.Now
        Dim today As String = dt1.ToShortDateString()
        Dim title As String = "INFORMATION"
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ' Cleared first for the same reason, so the main window shows only the rows of this fill.
        Dialer.MainForm.DataTable7.Clear()

        Dim sql4 As String = "2"
        Dim itemId As String = IdBox.Text
        Dim sql6 As String = " and min_break='1';"
        Dim stringdum As String = sql4 & "@iditems" & sql6
        conn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
                & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" _
                & "database=" & "manufacturers"
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = stringdum              'declaring the commandtext and defining the declared string
                cmd.Parameters.AddWithValue("@iditems", itemId)
                da.SelectCommand = cmd                  'defining what dataadapter should do
                da.Fill(Dialer.MainForm.DataTable7)

            Catch myerror As MySqlException
                MsgBox("Error Selecting the records  " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error Conecting to database : " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub


    Private Sub pricebutton(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchUserButton.Click
        Dim price1 As New SearchForm
        ' The shared box is set before ShowDialog so the search form opens in update mode.
        SearchForm._sharedSearchBox.Text = "Update"
        price1.ShowInTaskbar = False
        ' ShowDialog blocks, so this form hides only after the dialog closes.
        price1.ShowDialog()
        Me.Hide()
    End Sub


    Private Sub ImageButton14_Click1() Handles ConfirmButton.Click
        Me.Hide()
    End Sub
End Class
End Namespace
