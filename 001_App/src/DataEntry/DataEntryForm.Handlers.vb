Imports MySql.Data.MySqlClient
Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    Private Sub SaveRecord2()
        Dim iso As String
        ' Fields are checked one at a time. The first empty one gets a message and the focus, and
        ' nothing is saved.
        If EndBox.Text.Trim = "" Then
            MessageBox.Show("Primer Nombre de deudor vacio", "Alerta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            EndBox.Focus()
            Exit Sub
        End If
        If ExtraBox.Text.Trim = "" Then
            MessageBox.Show("Primer Apellido de deudor vacio", "Alerta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ExtraBox.Focus()
            Exit Sub
        End If
        If Me.ExcludeBox.Text.Trim = "" Then
            MessageBox.Show("Primer Nombre de Codeudor vacio", "Alerta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.ExcludeBox.Focus()
            Exit Sub
        End If
        If Me.QueryBox.Text.Trim = "" Then
            MessageBox.Show("Primer Apellido de Codeudor vacio", "Alerta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.QueryBox.Focus()
            Exit Sub
        End If

        If Me.FilterBox.Text.Trim = "" Then
            MessageBox.Show("Segundo Nombre de Codeudor vacio", "Alerta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.FilterBox.Focus()
            Exit Sub
        End If
        If TextBox25.Text.Trim = "" Then
            MessageBox.Show("Calle de Domicilio vacio", "Alerta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox25.Focus()
            Exit Sub
        End If
        If TextBox23.Text.Trim = "" Then
            MessageBox.Show("Numero de referencia vacio", "Alerta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox23.Focus()
            Exit Sub
        End If

        If Me.PrefixMatchOption.Checked = True And Me.SearchBox.Text.Trim = "" Then
            MessageBox.Show("Arrendado Desde campo vacio", "Alerta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.NameTextBox2.Focus()
            Exit Sub
        End If
        Dim DbCon As New MySqlConnection
        Dim DbCmd As New MySqlCommand
        Dim DbDataAdp As New MySqlDataAdapter
        Dim DtSet As New DataTable
        Dim hora As String = DateTime.Now.ToShortTimeString
        Dim fecha As String = DateTime.Now.ToShortDateString
        Dim repo As String = "No"
        Dim EspecialCase As String = SearchTextBox.Text & " " & FilterTextBox.Text
        Dim DBNullVariable As String = DBNull.Value.ToString
        Dim entregaYear As String = CStr(StartDatePicker.Value.Year)
        Dim entregaMonth As String = CStr(StartDatePicker.Value.Month)
        Dim entregaDayNum As String = CStr(StartDatePicker.Value.Day)
        Dim separador As String = "-"
        ' Month and day are not zero-padded, so month 3 and day 7 end in "-3-7".
        Dim entregaday As String = entregaYear & separador & entregaMonth & separador & entregaDayNum
        Dim payDate As String = "0"
        Dim codeudor As String = "0"
        Dim extraValue As String = ""
        ' CDbl throws InvalidCastException when the co-debtor surname box holds non-numeric text.
        ' This runs before the Try, so the MySqlException handler does not catch it.
        Dim cantidad As Double = CDbl(Me.QueryBox.Text)
        ' The format pads to at least three integer digits and exactly two decimals: 5 gives
        ' "005.00" and 1234.5 gives "1234.50".
        Dim cantidadFinal As String = Format((cantidad), "000.00")
        Dim DebtorAddress As String = TextBox25.Text & " " & TextBox23.Text
        ' These checks run in order and each one overwrites iso, so the last checked option wins.
        ' If none is checked, iso stays Nothing.
        If WholeWordOption.Checked = True Then
            iso = "237855"
        End If
        If CaseSensitiveOption.Checked = True Then
            iso = "West"
        End If
        If SuffixMatchOption.Checked = True Then
            iso = "Soyapango"
        End If
        If ExactMatchOption.Checked = True Then
            iso = "San_Salvador"
        End If
        ' This option takes its value from SearchBox, which the check above requires to be
        ' non-empty.
        If PrefixMatchOption.Checked = True Then
            iso = Me.SearchBox.Text
        End If
        ' The connection string is rebuilt from the login form's boxes on every call, so it always
        ' uses the values now shown there.
        DbCon.ConnectionString = "server=" & Global.App.Controls.LoginForm._lastServerBox.Text & ";" & "user id=" & Global.App.Controls.LoginForm._lastUserBox.Text & ";" & "password=" & Global.App.Controls.LoginForm._lastPasswordBox.Text & ";" & "database=" & "dordatrodata"
        DbCmd.Connection = DbCon
        Try
            DbCon.Open()

            DbCmd.CommandText = ""
            DbCmd.Prepare()
            DbCmd.Parameters.Add("@no_case", TextBox3.Text)
            DbCmd.Parameters.Add("", TextBox4.Text)
            DbCmd.Parameters.Add("", entregaday)
            DbCmd.Parameters.Add("", StartDatePicker.Text)
            DbCmd.Parameters.Add("", entregaMonth)
            DbCmd.Parameters.Add("", entregaYear)
            DbCmd.Parameters.Add("", ExtraBox.Text)
            DbCmd.Parameters.Add("", EspecialCase)
            DbCmd.Parameters.Add("", TextBox5.Text)
            DbCmd.Parameters.Add("", TextBox6.Text)
            DbCmd.Parameters.Add("", TextBox9.Text)
            DbCmd.Parameters.Add("", TextBox12.Text)
            DbCmd.Parameters.Add("", codeudor)
            DbCmd.Parameters.Add("", extraValue)
            DbCmd.Parameters.Add("", TextBox13.Text)
            DbCmd.Parameters.Add("", TextBox14.Text)
            DbCmd.Parameters.Add("", TextBox15.Text)
            DbCmd.Parameters.Add("", payDate)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", Me.CategoryCombo.SelectedValue)
            DbCmd.Parameters.Add("", EndBox.Text)
            DbCmd.Parameters.Add("", NotesBox.Text)
            DbCmd.Parameters.Add("", Me.ExcludeBox.Text)
            DbCmd.Parameters.Add("", Me.FilterBox.Text)
            DbCmd.Parameters.Add("", TextBox25.Text)
            DbCmd.Parameters.Add("", TextBox23.Text)
            DbCmd.Parameters.Add("", DebtorAddress)
            DbCmd.Parameters.Add("", cantidadFinal)
            DbCmd.Parameters.Add("", Me.QueryBox.Text)
            DbCmd.Parameters.Add("", Me.QueryBox.Text)
            DbCmd.Parameters.Add("", iso)
            DbCmd.Parameters.Add("", TextBox22.Text)
            DbCmd.Parameters.Add("", TextBox26.Text)
            DbCmd.Parameters.Add("", TextBox27.Text)
            DbCmd.Parameters.Add("", TextBox28.Text)
            DbCmd.Parameters.Add("", TextBox29.Text)
            DbCmd.Parameters.Add("", TextBox30.Text)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.Parameters.Add("", DBNullVariable)
            DbCmd.ExecuteNonQuery()

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error al conectar con la base de datos: " & myerror.Message)
        Finally
            ' The connection is closed here whether the insert succeeded or threw.
            If DbCon.State <> ConnectionState.Closed Then
                DbCon.Close()
            End If
        End Try
        ' The grid reloads and StatusMessage is set even when the insert failed and only a message
        ' was shown.
        Call LoadGrid()
        StatusMessage = "No"
    End Sub

    Private Sub LoadGrid()
        Dim DbCon As New MySqlConnection
        Dim DbCmd As New MySqlCommand
        Dim DbDataAdp As New MySqlDataAdapter
        ' ClientTable must be assigned before this runs. Clear empties it so Fill does not append
        ' to the previous rows.
        ClientTable.Clear()
        DbCon.ConnectionString = "server=" & Global.App.Controls.LoginForm._lastServerBox.Text & ";" & "user id=" & Global.App.Controls.LoginForm._lastUserBox.Text & ";" & "password=" & Global.App.Controls.LoginForm._lastPasswordBox.Text & ";" & "database=" & "dordatrodata"
        Dim sqlQuery As String = "SELECT * FROM rea ORDER BY reaid DESC LIMIT 1"
        ' The table name comes from the search form's input, passed through QuoteIdentifier.
        Dim Query As String = "SELECT la,reportedate FROM " & QuoteIdentifier(Global.Billing.CustomerSearchForm._currentInput.Text) & sqlQuery
        DbCon.ConnectionString = "server=" & Global.App.Controls.LoginForm._lastServerBox.Text & ";" & "user id=" & Global.App.Controls.LoginForm._lastUserBox.Text & ";" & "password=" & Global.App.Controls.LoginForm._lastPasswordBox.Text & ";" & "database=" & "dordatrodata"
        Try
            DbCon.Open()
            ' The inner Catch reports errors from the query and Fill. The outer one reports errors
            ' from Open.
            Try
                DbCmd.Connection = DbCon
                DbCmd.CommandText = sqlQuery
                DbDataAdp.SelectCommand = DbCmd
                DbDataAdp.Fill(ClientTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error al conectar con la base de datos: " & myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error al conectar con la base de datos: " & myerror.Message)
        Finally
            If DbCon.State <> ConnectionState.Closed Then
                DbCon.Close()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Wraps the trimmed name in backticks and doubles any backtick inside it, so " a`b " becomes
    ''' `a``b`. Passing Nothing throws NullReferenceException at Trim.
    ''' </summary>
    Private Shared Function QuoteIdentifier(ByVal name As String) As String
        Return "`" & name.Trim().Replace("`", "``") & "`"
    End Function
    Private Sub HandleLoad(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click
        Call DeleteRecord()
        Call LoadRecords()
    End Sub
    Private Sub ToggleDependentField(ByVal sender As Object, ByVal e As EventArgs) Handles OptionTwoRadio.CheckedChanged
        If OptionTwoRadio.Checked = True Then
            Me.ReferenceTextBox.Enabled = True
        Else
            Me.ReferenceTextBox.Enabled = False
        End If
    End Sub

    Private Sub ToggleOptionTwoEnabled(ByVal sender As Object, ByVal e As EventArgs) Handles ModeRadioB.CheckedChanged
        If Me.ModeRadioB.Checked = True Then
            Me.NameTextBox2.Enabled = True
        Else
            Me.NameTextBox2.Enabled = False
        End If
    End Sub

    Private Sub ToggleOptionOneEnabled(ByVal sender As Object, ByVal e As EventArgs) Handles PrefixMatchOption.CheckedChanged
        If PrefixMatchOption.Checked = True Then
            Me.SearchBox.Enabled = True
        Else
            Me.SearchBox.Enabled = False
        End If
    End Sub

    Private Sub ConfirmDelete(ByVal sender As Object, ByVal e As EventArgs) Handles button6.Click
        ' A case number of "Cobrador" only shows a message, and no update is made.
        If TextBox17.Text = "Cobrador" Then
            MessageBox.Show("Seguro que desea hacer el caso", "Agregar CASO", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' The update runs only after the user answers Yes.
            If MessageBox.Show("Desea declarar la cuenta como FUSION?", "Cuenta Fusionada", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Call DeleteRecordFromDatabase()
            Else
                Exit Sub
            End If
        End If
    End Sub

    Private Sub DeleteRecordFromDatabase()
        Dim DbCon As New MySqlConnection
        Dim DbCmd As New MySqlCommand
        Dim DbDataAdp As New MySqlDataAdapter

        DbCon.ConnectionString = "server=" & Global.App.Controls.LoginForm._lastServerBox.Text & ";" & "user id=" & Global.App.Controls.LoginForm._lastUserBox.Text & ";" & "password=" & Global.App.Controls.LoginForm._lastPasswordBox.Text & ";" & "database=" & "dordatrodata"

        DbCmd.Connection = DbCon
        ' The row is kept. Its status becomes FUSIONADO, both percentage fields are set to 0% and
        ' teron is blanked.
        DbCmd.CommandText = "UPDATE CaseDeb SET casestatus='FUSIONADO', acctdeb='0%',arrears='0%',teron='' WHERE casenum = (@cas)"
        ' The case number from the textbox is sent as a parameter, not joined into the SQL text.
        DbCmd.Parameters.Add("@cas", TextBox17.Text)
        Try
            DbCon.Open()

            DbCmd.ExecuteNonQuery()
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error al conectar con la base de datos: " & myerror.Message)
        Finally
            If DbCon.State <> ConnectionState.Closed Then
                DbCon.Close()
            End If
        End Try
        ' The grid reloads even if the update failed.
        Call LoadGrid()
        StatusMessage = "Fusion"
    End Sub

    Private Sub CopyFieldsToLabels(ByVal sender As Object, ByVal e As EventArgs) Handles ResetButton.Click
        CommentTextBox.Text = SearchTextBox.Text & " " & FilterTextBox.Text
        AddressTextBox.Text = TextBox18.Text
        EmailTextBox.Text = TextBox19.Text
        CodeTextBox2.Text = TextBox20.Text
        SearchTextBox2.Text = TextBox21.Text
    End Sub
    Private Sub BuildTitleText(ByVal sender As Object, ByVal e As EventArgs) Handles SearchTextBox.TextChanged, FilterTextBox.TextChanged
        TextBox7.Text = SearchTextBox.Text & "   " & FilterTextBox.Text
    End Sub
    Private Sub ValidateCardNumber(ByVal sender As Object, ByVal e As EventArgs) Handles SubmitButton.Click

        Dim counter As Integer
        Dim totallen As Integer
        Dim remain As Integer
        Dim position As Integer
        Dim tempchar As Char
        Dim tempvalue As Integer

        If EndBox.Text.Trim = "" Then
            MessageBox.Show("Primer Nombre de deudor vacio", "Alerta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            EndBox.Focus()
            Exit Sub
        End If

        counter = 0
        Dim digits As String = EndBox.Text.Replace(" ", "").Replace("-", "")
        totallen = digits.Length
        remain = totallen Mod 2

        ' Doubles every second digit counting from the rightmost, so the last digit is never
        ' doubled. For "18", length 2 and remain 0, so '1' doubles to 2 and '8' stays 8. The sum
        ' is 10, which passes.
        For position = 0 To totallen - 1
            tempchar = CChar(digits(position))
            tempvalue = CInt(Char.GetNumericValue(tempchar))
            If position Mod 2 = remain Then
                tempvalue = tempvalue * 2
            End If
            ' A doubled digit above 9 has 9 taken off, which equals adding its two digits (7*2 =
            ' 14, and 14 - 9 = 5).
            If tempvalue > 9 Then
                tempvalue = tempvalue - 9
            End If
            counter = counter + tempvalue
        Next
        ' The number passes only when the digit sum is a multiple of 10.
        If counter Mod 10 = 0 Then
            MessageBox.Show("Numero de seguro social valido", "Seguro Valido", MessageBoxButtons.OK, MessageBoxIcon.None)
        Else
            MessageBox.Show("Numero de seguro social invalido", "Seguro Invalido", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    Private Sub OpenPrimaryPicker(ByVal sender As Object, ByVal e As EventArgs) Handles SelectionTextBox.DoubleClick
        Dim oSOItem As Global.Reporting.DataEntryForm
        ' The target textbox is stored in the shared field before ShowDialog, so it is already in
        ' place while the modal dialog runs.
        PrimaryPicker = SelectionTextBox
        oSOItem = New Global.Reporting.DataEntryForm
        oSOItem.ShowInTaskbar = False
        ' ShowDialog blocks until the picker closes.
        oSOItem.ShowDialog()
    End Sub
    Private Sub OpenSecondaryPicker(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox3.DoubleClick
        Dim oSOItem As Global.App.Controls.LogViewerForm2
        SecondaryPicker = TextBox3
        oSOItem = New Global.App.Controls.LogViewerForm2
        oSOItem.ShowInTaskbar = False
        oSOItem.ShowDialog()
    End Sub
    Private Sub AutoFillYear(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox25.TextChanged
        ' This fires only when the length is exactly 2. It then writes the current year into the
        ' reference box and moves focus there, replacing anything typed in it.
        If Len(TextBox25.Text) = 2 Then
            SetYearToCurrent()
        End If

    End Sub
    Private Sub SetYearToCurrent()
        TextBox23.Text = DateTime.Now.Year.ToString
        TextBox23.Focus()
    End Sub
    Private Sub UpdateFormattedField(ByVal sender As Object, ByVal e As EventArgs) Handles QuantityTextBox.TextChanged
        ' An empty box, or text that is not a number, leaves the label unchanged.
        If QuantityTextBox.Text = "" Or Not IsNumeric(QuantityTextBox.Text) Then
        Else
            Label31.Text = Me.ConvertToWords(QuantityTextBox.Text)
        End If
    End Sub
End Class
End Namespace
