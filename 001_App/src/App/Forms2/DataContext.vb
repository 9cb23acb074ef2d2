Imports MySql.Data.MySqlClient
Imports App.Lookup
Imports Messages

Namespace App.Forms2
Public NotInheritable Class DataContext

    Public Shared DataTable1 As DataTable
    Public Shared DataTable2 As DataTable
    Public Shared DataTable3 As DataTable
    Public Shared DataTable4 As DataTable

    Public Shared ClientFormMode As String
    Public Shared DebtFormMode As String
    Public Shared PortfolioTarget As TextBox
    Public Shared PayableMode As String
    Public Shared PayableNameBox As TextBox
    Public Shared PayableAddressBox As TextBox
    Public Shared PayableCityBox As TextBox
    Public Shared PayableStateBox As TextBox
    Public Shared PayableZipBox As TextBox
    Public Shared EntryOption As String
    Public Shared EntryComboBox2 As ComboBox
    Public Shared EntryComboBox3 As ComboBox
    Public Shared EntryDate1 As DateTimePicker
    Public Shared EntryDate2 As DateTimePicker
    Public Shared EntryComboBox4 As ComboBox
    Public Shared EntryStatusTypeBox As TextBox
    Public Shared EntryStatusColorBox As TextBox
    Public Shared EntryContingencyBox As TextBox
    Public Shared EntrySalesmanPercentage As String
    Public Shared EntryComboBox1 As ComboBox
    Public Shared EntryComboBox6 As ComboBox
    Public Shared EntryAssignedTo As String
    Public Shared EntryManagerName As String
    Public Shared EntryComboBox7 As String
    Public Shared EntryNoteCheckBox As CheckBox
    Public Shared EntryNoteBox As TextBox

    Public Shared LastEntryMode As String
    Public Shared LastDate1 As String
    Public Shared LastDate2 As String
    Public Shared LastContingencyAmount As String
    Public Shared LastComboBox6 As String
    Public Shared LastComboBox1 As String
    Public Shared LastPayableName As String
    Public Shared LastPayableAddress As String
    Public Shared LastPayableCity As String
    Public Shared LastPayableState As String
    Public Shared LastPayableZip As String
    Public Shared LastComboBox2 As String
    Public Shared LastComboBox3 As String
    Public Shared LastComboBox4 As String
    Public Shared LastCheckBox3 As String
    Public Shared LastComboBox7 As String
    Public Shared LastCheckBox1 As String
    Public Shared LastComboBox5 As String
    Public Shared LastSalesmanPercentage As String
    Public Shared LastCheckBox4 As String
    Public Shared LastNote As String
    Public Shared LastCheckBox5 As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub DataContext_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New MySqlConnection
        Dim strSQL As New MySqlCommand
        Dim adp As New MySqlDataAdapter
        Dim table1 As New DataTable
        Dim table2 As New DataTable
        Dim table3 As New DataTable
        Dim table4 As New DataTable
        Dim table5 As New DataTable
        Dim table6 As New DataTable

        Me.ComboBox1.SelectedIndex = 0
        Me.ComboBox6.SelectedIndex = 0

        Dim STRINGL1 As String = StringTable.GetString(393197242)
        Dim STRINGL2 As String = LookupTables6.GetString(393196724)
        Dim STRINGL3 As String = StringTables.GetString(1577520186)
        Dim STRINGL4 As String = LookupTables5.GetString(393196674)
        Dim STRINGL5 As String = LookupTables.GetString(393196216)

        conn.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text _
              & LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)
        Try
            conn.Open()

            'Connection using the queries 
            Try

                strSQL.Connection = conn
                strSQL.CommandText = STRINGL1
                adp.SelectCommand = strSQL
                adp.Fill(table1)

                strSQL.Connection = conn
                strSQL.CommandText = STRINGL2
                adp.SelectCommand = strSQL
                adp.Fill(table2)

                strSQL.Connection = conn
                strSQL.CommandText = STRINGL3
                adp.SelectCommand = strSQL
                adp.Fill(table3)

                strSQL.Connection = conn
                strSQL.CommandText = STRINGL4
                adp.SelectCommand = strSQL
                adp.Fill(table4)

                strSQL.Connection = conn
                strSQL.CommandText = STRINGL5
                adp.SelectCommand = strSQL
                adp.Fill(table5)

                strSQL.Connection = conn
                strSQL.CommandText = STRINGL5
                adp.SelectCommand = strSQL
                adp.Fill(table6)

                ComboBox4.DataSource = table1
                ComboBox4.DisplayMember = LookupTables2.GetText(393197420)
                ComboBox4.ValueMember = LookupTables7.GetString(393196563)

                Me.ComboBox2.DataSource = table2
                Me.ComboBox2.DisplayMember = StringTables.GetString(1577520460)
                Me.ComboBox2.ValueMember = StringTable.GetString(393197549)

                ComboBox5.Items.Add(LookupTables5.GetString(393196057))
                ComboBox5.DataSource = table3
                ComboBox5.DisplayMember = LookupTables5.GetString(393196056)
                ComboBox5.ValueMember = LookupTables6.GetString(393196488)

                ComboBox7.DataSource = table5
                ComboBox7.DisplayMember = Lexicon.GetString(393196183)
                ComboBox7.ValueMember = LookupTables4.GetString(393196183)

                STATUSCOLORBOX.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), table4, StringTable.GetString(393197387)))
                STATUSTYPEBOX.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), table4, LookupTables3.GetString(393196095)))

                DataTable1 = table4
                ASSIGNEDTOBOX.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), table6, LookupTables3.GetString(393196094)))
                MANAGERNAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetText(393197344), table6, Lexicon.GetString(393196182)))

            Catch myerror As MySqlException
                MsgBox(LookupTables2.GetText(393197373) & myerror.Message)

            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables4.GetString(393197372) & myerror.Message)

        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try

        DataTable2 = table2
        DataTable3 = table3
        DataTable4 = table6

        If LastEntryMode = StringTable.GetString(393197437) Then
            Me.CheckBox2.Checked = True
            DateTimePicker1.Text = LastDate1
            DateTimePicker2.Text = LastDate2
            CONTINGENCYAMOUNTBOX.Text = LastContingencyAmount
            Me.ComboBox6.Text = LastComboBox6
            Me.ComboBox1.Text = LastComboBox1
            MAKEPAYABLETONAMEBOX.Text = LastPayableName
            MAKEPAYABLETOADDRESSBOX.Text = LastPayableAddress
            MAKEPAYABLETOCITYBOX.Text = LastPayableCity
            MAKEPAYABLETOSTATEBOX.Text = LastPayableState
            MAKEPAYABLETOZIPBOX.Text = LastPayableZip
            Me.ComboBox2.Text = LastComboBox2
            ComboBox4.Text = LastComboBox4
            If LastCheckBox3 = Lexicon.GetString(393197401) Then
                Me.CheckBox3.Checked = True
            End If
            ComboBox7.Text = LastComboBox7
            If LastCheckBox1 = Lexicon.GetString(393197401) Then
                CheckBox1.Checked = True
            End If
            ComboBox5.Text = LastComboBox5
            SALESMANPERCENTAGEBOX.Text = LastSalesmanPercentage
            If LastCheckBox4 = LookupTables4.GetString(393197418) Then
                CheckBox4.Checked = True
            End If
            NOTEBOX.Text = LastNote
            If LastCheckBox5 = LookupTables4.GetString(393197418) Then
                CheckBox5.Checked = True
            End If
        End If

        If MainForm2.SharedRadioButton1.Checked Then
            Me.ComboBox6.SelectedIndex = 1
        End If
        If MainForm2.SharedRadioButton2.Checked Then
            Me.ComboBox6.SelectedIndex = 0
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If Me.CheckBox3.Checked Then
            ComboBox7.Enabled = True
        Else
            ComboBox7.Enabled = False
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        ClientFormMode = LookupTables2.GetText(393197337)
        Dim frm As New ClientManagement.ClientEntryForm2
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        DebtFormMode = StringTable.GetString(393197437)
        PortfolioTarget = PORTFOLIOCHANGEBOX
        Dim frm As New ClientManagement.DebtEntryForm2
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub PORTFOLIOCHANGEBOX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PORTFOLIOCHANGEBOX.TextChanged
        PORTFOLIOCHANGEBOX.Text = LookupTables6.GetString(393197354)
        Timer1.Start()
    End Sub

    Private Sub LoadComboBox3()
        Dim conn As New MySqlConnection
        Dim strSQL As New MySqlCommand
        Dim adp As New MySqlDataAdapter
        Dim table1 As New DataTable

        conn.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text _
              & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)

        Dim FILTER As String = LookupTables6.GetString(393197362)
        Dim STRINGL1 As String = StringTables.GetString(1577520187)
        STRINGL1 = STRINGL1 + Me.ComboBox2.SelectedValue + FILTER + Lexicon.GetString(393196746)

        conn.ConnectionString = LookupTables.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables3.GetString(393197366) & App.Controls.LoginForm._lastUserBox.Text _
              & LookupTables3.GetString(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)
        Try
            conn.Open()

            Try

                strSQL.Connection = conn
                strSQL.CommandText = STRINGL1
                adp.SelectCommand = strSQL
                adp.Fill(table1)

                Me.ComboBox3.DataSource = table1
                Me.ComboBox3.DisplayMember = LookupTables4.GetString(393196765)
                Me.ComboBox3.ValueMember = LookupTables.GetString(393196758)

            Catch myerror As MySqlException
                MsgBox(Lexicon.GetString(393197370) & myerror.Message)

            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables2.GetText(393197375) & myerror.Message)

        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try

        If LastEntryMode = Lexicon.GetString(393197401) Then
            Me.ComboBox3.Text = LastComboBox3
        End If

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        LoadComboBox3()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ComboBox5.Enabled = True
            SALESMANPERCENTAGEBOX.Enabled = True
        Else
            ComboBox5.Enabled = False
            SALESMANPERCENTAGEBOX.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        PayableMode = Lexicon.GetString(393197401)
        PayableNameBox = MAKEPAYABLETONAMEBOX
        PayableAddressBox = MAKEPAYABLETOADDRESSBOX
        PayableCityBox = MAKEPAYABLETOCITYBOX
        PayableStateBox = MAKEPAYABLETOSTATEBOX
        PayableZipBox = MAKEPAYABLETOZIPBOX
        Dim frm As New App.Controls.AboutDialog
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
        EntryOption = LookupTables6.GetString(393197430)
        Dim frm As New DataEntryApp.SelectionForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        If Me.ComboBox2.Text.Trim = StringTables.GetString(1577521140) Then
            MessageBox.Show(LookupTables5.GetString(393196063), Lexicon.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If

        If Me.ComboBox3.Text.Trim = LookupTables6.GetString(393197354) Then
            MessageBox.Show(StringTables.GetString(1577519738), LookupTables2.GetText(393197366), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If

        If CONTINGENCYAMOUNTBOX.Text.Trim = StringTable.GetString(393197363) Then
            MessageBox.Show(LookupTables6.GetString(393196495), LookupTables4.GetString(393197361), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            CONTINGENCYAMOUNTBOX.Focus()
            Exit Sub
        End If

        EntryComboBox2 = Me.ComboBox2
        EntryComboBox3 = Me.ComboBox3
        EntryDate1 = DateTimePicker1
        EntryDate2 = DateTimePicker2
        EntryComboBox4 = ComboBox4
        EntryStatusTypeBox = STATUSTYPEBOX
        EntryStatusColorBox = STATUSCOLORBOX
        EntryContingencyBox = CONTINGENCYAMOUNTBOX
        PayableNameBox = MAKEPAYABLETONAMEBOX
        PayableAddressBox = MAKEPAYABLETOADDRESSBOX
        PayableCityBox = MAKEPAYABLETOCITYBOX
        PayableStateBox = MAKEPAYABLETOSTATEBOX
        PayableZipBox = MAKEPAYABLETOZIPBOX
        EntryComboBox1 = ComboBox1
        EntryComboBox6 = ComboBox6
        EntryNoteCheckBox = CheckBox4
        EntryNoteBox = NOTEBOX

        If CheckBox1.Checked Then
            EntryOption = ComboBox5.Text
            EntrySalesmanPercentage = SALESMANPERCENTAGEBOX.Text
        Else
            EntryOption = LookupTables2.GetText(393197357)
            EntrySalesmanPercentage = LookupTables2.GetText(393197357)
        End If

        If Me.CheckBox3.Checked Then
            EntryAssignedTo = ASSIGNEDTOBOX.Text
            EntryManagerName = MANAGERNAMEBOX.Text
            EntryComboBox7 = ComboBox7.Text
        Else
            EntryAssignedTo = LookupTables.GetString(393197369)
            EntryManagerName = LookupTables.GetString(393197369)
            EntryComboBox7 = LookupTables.GetString(393197369)
        End If

        If Me.CheckBox2.Checked Then
            LastEntryMode = StringTables.GetString(1577521144)
            LastDate1 = DateTimePicker1.Text
            LastDate2 = DateTimePicker2.Text
            LastContingencyAmount = CONTINGENCYAMOUNTBOX.Text
            LastComboBox6 = ComboBox6.Text
            LastComboBox1 = ComboBox1.Text
            LastPayableName = MAKEPAYABLETONAMEBOX.Text
            LastPayableAddress = MAKEPAYABLETOADDRESSBOX.Text
            LastPayableCity = MAKEPAYABLETOCITYBOX.Text
            LastPayableState = MAKEPAYABLETOSTATEBOX.Text
            LastPayableZip = MAKEPAYABLETOZIPBOX.Text
            LastComboBox2 = Me.ComboBox2.Text
            LastComboBox3 = Me.ComboBox3.Text
            LastComboBox4 = ComboBox4.Text
            If Me.CheckBox3.Checked Then
                LastCheckBox3 = LookupTables.GetString(393197322)
            Else
                LastCheckBox3 = LookupTables3.GetString(393197323)
            End If
            LastComboBox7 = ComboBox7.Text
            If CheckBox1.Checked Then
                LastCheckBox1 = LookupTables7.GetString(393197412)
            Else
                LastCheckBox1 = StringTable.GetString(393197321)
            End If
            LastComboBox5 = ComboBox5.Text
            LastSalesmanPercentage = SALESMANPERCENTAGEBOX.Text
            If CheckBox4.Checked Then
                LastCheckBox4 = LookupTables.GetString(393197322)
            Else
                LastCheckBox4 = LookupTables3.GetString(393197323)
            End If
            LastNote = NOTEBOX.Text
            If CheckBox5.Checked Then
                LastCheckBox5 = LookupTables7.GetString(393197412)
            Else
                LastCheckBox5 = StringTable.GetString(393197321)
            End If
        Else
            LastEntryMode = LookupTables7.GetString(393197334)
        End If

        Me.Hide()
        MainForm2.SharedTextBox.Text = Lexicon.GetString(393197553)
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Timer2.Start()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        ReloadStatusData()
    End Sub

    Private Sub ReloadStatusData()
        Dim conn As New MySqlConnection
        Dim strSQL As New MySqlCommand
        Dim adp As New MySqlDataAdapter

        DataTable1.Clear()

        conn.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text _
              & LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)

        Dim FILTER As String = StringTable.GetString(393197427)
        Dim STRINGL1 As String = Lexicon.GetString(393196181)
        STRINGL1 = STRINGL1 + ComboBox4.SelectedValue + FILTER

        conn.ConnectionString = LookupTables2.GetText(393197313) & App.Controls.LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & App.Controls.LoginForm._lastUserBox.Text _
              & StringTables.GetString(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)
        Try
            conn.Open()

            Try

                strSQL.Connection = conn
                strSQL.CommandText = STRINGL1
                adp.SelectCommand = strSQL
                adp.Fill(DataTable1)

            Catch myerror As MySqlException
                MsgBox(LookupTables6.GetString(393197401) & myerror.Message)

            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringTable.GetString(393197383) & myerror.Message)

        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try

    End Sub

    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        ReloadManagerData()
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        Timer3.Start()
    End Sub

    Private Sub ReloadManagerData()
        Dim conn As New MySqlConnection
        Dim strSQL As New MySqlCommand
        Dim adp As New MySqlDataAdapter

        DataTable4.Clear()

        conn.ConnectionString = LookupTables3.GetString(393197404) & App.Controls.LoginForm._lastServerBox.Text & LookupTables.GetString(393197431) & App.Controls.LoginForm._lastUserBox.Text _
              & LookupTables.GetString(393197430) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables.GetString(393197429)

        Dim FILTER As String = LookupTables3.GetString(393197399)
        Dim STRINGL1 As String = LookupTables2.GetText(393196087)
        STRINGL1 = STRINGL1 + ComboBox7.SelectedValue + FILTER

        conn.ConnectionString = LookupTables4.GetString(393197369) & App.Controls.LoginForm._lastServerBox.Text & LookupTables6.GetString(393197368) & App.Controls.LoginForm._lastUserBox.Text _
              & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)
        Try
            conn.Open()

            Try

                strSQL.Connection = conn
                strSQL.CommandText = STRINGL1
                adp.SelectCommand = strSQL
                adp.Fill(DataTable4)

            Catch myerror As MySqlException
                MsgBox(StringTable.GetString(393197361) & myerror.Message)

            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables3.GetString(393197367) & myerror.Message)

        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try

    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            NOTEBOX.Enabled = True
            NOTEBOX.Focus()
        Else
            NOTEBOX.Enabled = False
        End If
    End Sub

    Private Sub CONTINGENCYAMOUNTBOX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CONTINGENCYAMOUNTBOX.TextChanged
        If CONTINGENCYAMOUNTBOX.Text <> LookupTables6.GetString(393197354) Then
            If Not IsNumeric(CONTINGENCYAMOUNTBOX.Text) Then
                MessageBox.Show(Lexicon.GetString(393196745), LookupTables5.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Hand)
                CONTINGENCYAMOUNTBOX.Focus()
                CONTINGENCYAMOUNTBOX.Clear()
            End If
        End If
    End Sub
End Class

End Namespace
