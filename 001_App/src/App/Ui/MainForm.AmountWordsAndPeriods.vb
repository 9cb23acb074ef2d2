' Turns an amount string into words and, on form load, reads one client's record and a lookup list
' from a MySQL database and binds them to the form's controls. ConvertAmount splits the
' whole-number part into three three-digit groups and passes each group to ConvertHundreds, which
' hands values below 100 to ConvertTens; both look words up in _codeList and _tensWords. The
' loaded values then flow through handlers. Text changes on the bound boxes check radio buttons,
' and those buttons' CheckedChanged handlers select tab pages or enable entry boxes, so one bound
' value can set off two layers of handlers. Connection details come from LoginForm and the client
' number from Billing.MainForm, so both must hold values before this form loads.
Option Strict Off
Option Explicit On

Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic


Namespace App.Ui
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    'Convert a number to words
    Public Function ConvertAmount(ByVal MyNumber As String) As String
        Dim Dollars, Cents As String
        Dim Millions, Thousands, Hundreds As String
        Dim Temp As String

        ' Convert to string, make sure no period or commas.
        MyNumber = MyNumber.Replace(".", "dot").Replace(",", "")
        ' The replace step turns each decimal point into three characters before this length test,
        ' so "123456789.12" (12 characters) becomes 14 long and returns an empty string.
        If MyNumber.Length > 12 Then
            Return ""
        End If

        If MyNumber.IndexOf("dot") > 0 Then
            ' Worked example: "1234.5" becomes "1234dot5", the marker sits at index 4, Dollars is
            ' "1234" padded to "000001234", and Cents is "5" padded on the right to "50".
            Dollars = MyNumber.Substring(0, MyNumber.IndexOf("dot")).PadLeft(9, "0"c)
            Cents = MyNumber.Substring(MyNumber.IndexOf("dot") + 3).PadRight(2, "0"c)
            ' With a point, an all-zero fraction is cleared so no cents words follow; without a
            ' point Cents stays "00" and is still converted below.
            If Cents = "00" Then
                Cents = ""
            End If
        Else
            Dollars = MyNumber.PadLeft(9, "0"c)
            Cents = "00"
        End If

        ' Begin parsing it to words and update the temp as appropriate.
        Millions = ConvertHundreds(CInt(Dollars.Substring(0, 3)))
        ' The nine padded digits are split into three groups of three, each converted on its own;
        ' "000001234" gives the groups 0, 1 and 234.
        Thousands = ConvertHundreds(CInt(Dollars.Substring(3, 3)))
        Hundreds = ConvertHundreds(CInt(Dollars.Substring(6, 3)))
        ' Cents goes through ConvertHundreds as a two-digit number, so "50" takes the tens path in
        ' ConvertTens.
        If Cents <> "" Then
            Cents = ConvertHundreds(CInt(Cents))
        End If

        ' IIf evaluates both branches and returns Object, which Option Strict Off lets the code
        ' assign to a String; a group whose trimmed words equal "zero" is dropped, and any other
        ' gets its scale word appended directly.
        Temp = IIf(Millions.Trim = "zero", "", Millions & "Million ")
        Temp = Temp + IIf(Thousands.Trim = "zero", "", Thousands & "Thousand ")
        ' The hundreds group is tested against the empty string rather than "zero", so its words
        ' are kept whatever they are.
        Temp = Temp + IIf(Hundreds.Trim = "", "", Hundreds)

        ' If the substring is still empty, make it zero text.
        Temp = IIf(Temp.Length = 0, "Zero", Temp & "")
        Temp = IIf(Temp = "One", "Zero", Temp)
        ' Cents words go straight after the dollar words, with no separator or unit word added
        ' here.
        Temp = Temp + (IIf(Cents = "", "", Cents) + "")

        ' Return the data to the user
        Return Temp

    End Function

    ''' <summary>
    ''' Takes 0 to 999. For 234, Int(234 / 100) = 2 selects _codeList(2), and the remainder 234 -
    ''' 200 = 34 goes to ConvertTens. Int floors the Double that / produces, which gives integer
    ''' division for these non-negative inputs.
    ''' </summary>
    Private Function ConvertHundreds(ByVal inNumber As Integer) As String
        Dim strTemp As String
        If inNumber > 99 Then
            strTemp = _codeList(Int(inNumber / 100))
            strTemp = strTemp + " Hundred"
            ' An exact multiple of 100, such as 300, adds no remainder words.
            If inNumber - Int(inNumber / 100) * 100 <> 0 Then
                strTemp = strTemp & " " & ConvertTens(inNumber - Int(inNumber / 100) * 100)
            Else
                strTemp = strTemp + ""
            End If
        Else
            strTemp = ConvertTens(inNumber)
        End If
        Return strTemp
    End Function

    ''' <summary>
    ''' From 20 up, the tens digit picks from _tensWords and the units digit is kept; below 20,
    ''' _codeList is indexed directly and the remainder becomes 0. For example, 34 gives
    ''' _tensWords(3) then _codeList(4), while 13 gives _codeList(13) and the units step then looks
    ''' at _codeList(0).
    ''' </summary>
    Private Function ConvertTens(ByVal inNumber As Integer) As String '1 - 99 input
        Dim strTemp As String
        If inNumber >= 20 Then
            strTemp = _tensWords(Int(inNumber / 10))
            inNumber = inNumber - Int(inNumber / 10) * 10
        Else
            strTemp = _codeList(inNumber)
            inNumber = 0
        End If
        ' The units word is added only when it does not trim to "zero", so round tens and values
        ' under 20 rely on _codeList(0) trimming to "zero" to add nothing.
        strTemp = strTemp + IIf(_codeList(inNumber).Trim = "zero", "", " " & _codeList(inNumber))
        Return strTemp
    End Function

    ''' <summary>
    ''' Runs on form load. A MySqlException during open or select shows a message and returns before
    ''' any binding, which leaves the controls unbound.
    ''' </summary>
    Private Sub LoadRecords(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        Dim ds1 As New DataTable
        Dim ds2 As New DataTable
        Dim SaveClient As String = "Select * From search where client = @client"
        Dim Savedisposition As String = "Select * From lookups where Act = ''"
        ' The client number is read from a text box on another form, so that form must be filled
        ' before this one loads.
        Dim clientNumber As String = Billing.MainForm.EntryTextBox30.Text
        ' The server, user and password are the values last entered on LoginForm, joined into the
        ' connection string.
        myConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & _
        App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database=collections;"

        Try
            myConnection.Open()

            Try
                myCommand.Connection = myConnection
                myCommand.CommandText = SaveClient
                ' The parameter keeps the client number out of the SQL text. It is cleared before
                ' the second query, which reuses the same command object and takes no parameters.
                myCommand.Parameters.AddWithValue("@client", clientNumber)
                myAdapter.SelectCommand = myCommand
                ' Fill leaves an already-open connection open, so both selects share it until the
                ' Finally block closes it.
                myAdapter.Fill(ds1)

                myCommand.Connection = myConnection
                myCommand.Parameters.Clear()
                myCommand.CommandText = Savedisposition
                myAdapter.SelectCommand = myCommand
                myAdapter.Fill(ds2)

            Catch Exc As MySqlException
                ' A failed select is reported but not rethrown, and the binding code below is
                ' skipped.
                MsgBox("SQL Select statement failed: " & Exc.Message)
                Return

            End Try

        Catch ex As MySqlException
            MessageBox.Show("Could not connect to MYSQL server Error: " & ex.Message)
            Return

        Finally
            ' Finally runs on every exit from the Try, both Return statements included, so the
            ' connection is closed before the binding code below.
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try

        ' The lookup rows fill the combo: the outcomes column is shown and the selected value
        ' comes from Act.
        CategoryCombo.DataSource = ds2

        CategoryCombo.DisplayMember = "outcomes"
        CategoryCombo.ValueMember = "Act"

        EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "NAME"))
        AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "DISPOSITION"))
        CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "NOTES"))
        CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CTEL1"))
        NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CTEL2"))
        CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CCELL"))
        CardTypeBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CFAX"))
        PaymentAmountPositiveBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CEMAIL"))
        PayorNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "TEL1"))
        CheckAddressBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "TEL2"))
        CheckCityBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CELL_PHONE"))
        CheckStateBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "FAX"))
        CheckZipBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "EMAIL"))
        BankNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "COMPANY"))
        BankAddressBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "DEPARTMENT"))
        BankCityBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "ATTENTION"))
        BankStateBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "ADD1"))
        BankZipBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "ADD2"))
        BankPhoneBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "ADD3"))
        CardNumberBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CITY"))
        ThreeDigitNumberBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "PROVINCE"))
        CardAddressBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "POSTAL"))
        CardZipCodeBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CCOMPANY"))
        CardExpirationMonthBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CDEPARTMENT"))
        CardExpirationYearBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ds1, "CATTENTION"))

        ' These copies read boxes that were just bound, so they must stay after the binding block.
        ' An empty NAME value sends the copies to the start fields, and any other value sends them
        ' to the end fields.
        If EmailTextBox.Text = "" Then
            StartDatePicker.Text = CityTextBox.Text
            CategoryCombo.Text = CardTypeBox.Text
            SearchTextBox.Text = PaymentAmountPositiveBox.Text
            CardNameBox.Text = PayorNameBox.Text
        ElseIf EmailTextBox.Text = "" Then
            StartDatePicker2.Text = CityTextBox.Text
            ZipTextBox.Text = PaymentAmountPositiveBox.Text
            CheckNameBox.Text = PayorNameBox.Text
        ElseIf EmailTextBox.Text = "" Then
            EndDatePicker.Text = CityTextBox.Text
            FilterTextBox2.Text = PaymentAmountPositiveBox.Text
            OtherNameBox.Text = PayorNameBox.Text
        ElseIf EmailTextBox.Text = "" Then
            EndDatePicker.Text = CityTextBox.Text
            FilterTextBox2.Text = PaymentAmountPositiveBox.Text
            OtherNameBox.Text = PayorNameBox.Text
        ElseIf EmailTextBox.Text = "" Then
            EndDatePicker.Text = CityTextBox.Text
            FilterTextBox2.Text = PaymentAmountPositiveBox.Text
            OtherNameBox.Text = PayorNameBox.Text
        ElseIf EmailTextBox.Text = "" Then
            EndDatePicker.Text = CityTextBox.Text
            FilterTextBox2.Text = PaymentAmountPositiveBox.Text
            OtherNameBox.Text = PayorNameBox.Text
        Else
            EndDatePicker.Text = CityTextBox.Text
            FilterTextBox2.Text = PaymentAmountPositiveBox.Text
            OtherNameBox.Text = PayorNameBox.Text
        End If


        ' Both blocks test the same field, so when it is empty they run in order and the second
        ' label text is the one left showing. The three boxes become read-only copies of the box
        ' bound to CEMAIL.
        If Billing.MainForm.EntryTextBox48.Text = "" Then
            Label11.Text = "DEPTOR"
            Label11.BackColor = System.Drawing.Color.Yellow
            SearchTextBox.Text = PaymentAmountPositiveBox.Text
            ZipTextBox.Text = PaymentAmountPositiveBox.Text
            FilterTextBox2.Text = PaymentAmountPositiveBox.Text
            ZipTextBox.ReadOnly = True
            SearchTextBox.ReadOnly = True
            FilterTextBox2.ReadOnly = True
        End If

        If Billing.MainForm.EntryTextBox48.Text = "" Then
            Label11.Text = "COMPANY NAME"
            Label11.BackColor = System.Drawing.Color.Yellow
            SearchTextBox.Text = PaymentAmountPositiveBox.Text
            ZipTextBox.Text = PaymentAmountPositiveBox.Text
            FilterTextBox2.Text = PaymentAmountPositiveBox.Text
            ZipTextBox.ReadOnly = True
            SearchTextBox.ReadOnly = True
            FilterTextBox2.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when a button is checked and again when it is cleared, so the guard
    ''' lets only the newly checked button switch tabs.
    ''' </summary>
    Private Sub OnDailySelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If Me.RadioButton1.Checked Then
            TabControl1.SelectedTab = TabPage1
        End If
    End Sub

    Private Sub OnWeeklySelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If Me.RadioButton2.Checked Then
            TabControl1.SelectedTab = TabPage2
        End If
    End Sub

    Private Sub OnYearlySelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If Me.RadioButton3.Checked Then
            TabControl1.SelectedTab = TabPage3
        End If
    End Sub

    ''' <summary>
    ''' RadioButton3, 4, 5, 6 and 22 all select TabPage3.
    ''' </summary>
    Private Sub OnHalfYearlySelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If Me.RadioButton4.Checked Then
            TabControl1.SelectedTab = TabPage3
        End If
    End Sub

    Private Sub OnQuarterlySelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If Me.RadioButton5.Checked Then
            TabControl1.SelectedTab = TabPage3
        End If
    End Sub

    ''' <summary>
    ''' This also runs when RadioButton6 loses its check, so the Else disables PhoneTextBox at that
    ''' point.
    ''' </summary>
    Private Sub OnMonthlySelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If Me.RadioButton6.Checked Then
            TabControl1.SelectedTab = TabPage3
            PhoneTextBox.Enabled = True
        Else
            PhoneTextBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever EmailTextBox's text changes, including changes made through its NAME binding.
    ''' Checking a radio button raises that button's CheckedChanged handler, so an empty value ends
    ''' on TabPage2, and any other value ends on TabPage3 with PhoneTextBox enabled.
    ''' </summary>
    Private Sub SyncOptionsFromMode(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailTextBox.TextChanged
        If EmailTextBox.Text = "" Then
            RadioButton2.Checked = True
        ElseIf EmailTextBox.Text = "" Then
            RadioButton1.Checked = True
        ElseIf EmailTextBox.Text = "" Then
            RadioButton3.Checked = True
        ElseIf EmailTextBox.Text = "" Then
            RadioButton4.Checked = True
        ElseIf EmailTextBox.Text = "" Then
            RadioButton22.Checked = True
        ElseIf EmailTextBox.Text = "" Then
            RadioButton5.Checked = True
            EndDatePicker.Text = CityTextBox.Text
        Else
            RadioButton6.Checked = True
            ' The copy comes after RadioButton6 is checked, and that button's handler has already
            ' enabled PhoneTextBox.
            PhoneTextBox.Text = EmailTextBox.Text
            EndDatePicker.Text = CityTextBox.Text
        End If
    End Sub

    Private Sub OnCustomSelected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        If Me.RadioButton22.Checked Then
            TabControl1.SelectedTab = TabPage3
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as SyncOptionsFromMode, for the box bound to DISPOSITION. The Else
    ''' checks OptionPagesRadio, OptionCustomRadio and NoOption, and their handlers enable
    ''' SearchTextBox2, FilterTextBox and NameTextBox just before each one receives the copied
    ''' value.
    ''' </summary>
    Private Sub SyncCheckboxesFromPeriod(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressTextBox.TextChanged
        If AddressTextBox.Text = "" Then
            OptionDefaultRadio.Checked = True
            OptionMixedRadio.Checked = True
            OtherOption.Checked = True
        ElseIf AddressTextBox.Text = "" Then
            OptionAllRadio.Checked = True
            OptionFixedRadio.Checked = True
            YesOption.Checked = True
        ElseIf AddressTextBox.Text = "" Then
            OptionNoneRadio.Checked = True
            OptionOldestRadio.Checked = True
            FemaleOption.Checked = True
        ElseIf AddressTextBox.Text = "" Then
            OptionSelectedRadio.Checked = True
            OptionLatestRadio.Checked = True
            MaleOption.Checked = True
        Else
            OptionPagesRadio.Checked = True
            SearchTextBox2.Text = AddressTextBox.Text
            OptionCustomRadio.Checked = True
            FilterTextBox.Text = AddressTextBox.Text
            NoOption.Checked = True
            NameTextBox.Text = AddressTextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' Each of these three handlers enables its box only while its radio button is checked, and the
    ''' CheckedChanged raised on clearing disables it again.
    ''' </summary>
    Private Sub OnWeeklyCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionPagesRadio.CheckedChanged
        If OptionPagesRadio.Checked Then
            SearchTextBox2.Enabled = True
        Else
            SearchTextBox2.Enabled = False
        End If
    End Sub

    Private Sub OnMonthlyCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionCustomRadio.CheckedChanged
        If OptionCustomRadio.Checked Then
            FilterTextBox.Enabled = True
        Else
            FilterTextBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only Enabled changes here; any text already copied into NameTextBox stays when it is
    ''' disabled.
    ''' </summary>
    Private Sub OnYearlyCheckChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoOption.CheckedChanged
        If NoOption.Checked Then
            NameTextBox.Enabled = True
        Else
            NameTextBox.Enabled = False
        End If
    End Sub

End Class
End Namespace
