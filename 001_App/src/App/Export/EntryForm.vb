' Lets the user pick a text row of type OB from a grid and write it, together with the date picker
' and many Billing.MainForm fields, onto the sTickets row whose sTicket equals
' Billing.MainForm.CodeBox. On load the form fills the grid, binds Label4 to the chosen row's
' Texto, and enables one or both radio choices based on the main form's fields. ImageButton1 runs
' SaveAdjustable or SaveFollowUp depending on the checked radio. Each save updates sTickets, calls
' LoadTexts to refill Billing.MainForm.DetailTable2, calls InsertComment to log the change in
' tComentarios, and then hides the form. Every method builds its own connection from the login
' form's last server, user and password boxes and closes it in Finally.
Imports MySql.Data.MySqlClient
Namespace App.Export
Public Class EntryForm
    ''' <summary>
    ''' Builds the grid's column style, loads the OB texts and decides which save choice to offer. A
    ''' database error is shown in a message box and leaves the grid empty rather than stopping the
    ''' load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim adapter As New MySqlDataAdapter()
        Dim texts As New DataTable()
        Dim tableStyle As New DataGridTableStyle()

        tableStyle.AlternatingBackColor = Color.GhostWhite
        tableStyle.SelectionBackColor = Color.LightSteelBlue

        ' The style shows Texto under the header Asunto (200 wide) and Importe (250 wide), both
        ' read-only, with blank cells where the value is null.
        Dim subjectColumn As New DataGridTextBoxColumn()
        subjectColumn.MappingName = "Texto"
        subjectColumn.HeaderText = "Asunto"
        subjectColumn.Width = 200
        subjectColumn.NullText = ""
        subjectColumn.Alignment = HorizontalAlignment.Left
        subjectColumn.ReadOnly = True
        tableStyle.GridColumnStyles.Add(subjectColumn)

        ' The style is attached before its second column is added. Because the grid holds this
        ' same style object, Importe still appears after Asunto.
        DataGrid1.TableStyles.Add(tableStyle)

        Dim amountColumn As New DataGridTextBoxColumn()
        amountColumn.MappingName = "Importe"
        amountColumn.HeaderText = "Importe"
        amountColumn.Width = 250
        amountColumn.NullText = ""
        amountColumn.Alignment = HorizontalAlignment.Left
        amountColumn.ReadOnly = True
        tableStyle.GridColumnStyles.Add(amountColumn)

        ' Only rows with Tipo 'OB' are listed, sorted alphabetically by Texto, so the grid order
        ' does not depend on how the rows were stored.
        Dim query As String = "SELECT Texto,Importe FROM tmaxtextos WHERE Tipo='OB' ORDER BY Texto"

        ' Connection details come from the login form's last-used server, user and password boxes,
        ' so this form can only connect once those hold working values.
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & "; password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database= maxdb2011"
        ' The outer handler catches failures to open the connection and the inner one catches
        ' failures while filling. In both cases Finally closes an open connection, and texts stays
        ' empty or partly filled.
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = query
                adapter.SelectCommand = cmd
                adapter.Fill(texts)
            Catch ex As MySqlException
                MsgBox("Ocurrio el sig. Error" & ex.Message)
            End Try
        Catch ex2 As MySqlException
            System.Windows.Forms.MessageBox.Show("Error" & ex2.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' The grid and Label4 bind to the same DataTable in this form, so they share one position.
        ' Selecting a grid row sets Label4 to that row's Texto, which the save methods and
        ' InsertComment later read as the chosen text.
        DataGrid1.DataSource = texts
        Label4.DataBindings.Add(New Binding("Text", texts, "Texto"))

        ' RadioButton1 is enabled and turned yellow only when none of these six trimmed fields
        ' equals its listed word. For example, if DescriptionBox trims to "Importe", RadioButton1
        ' is left as it was. And evaluates every comparison, so all six boxes are read.
        If Billing.MainForm.EntryTextBox04.Text.Trim <> "MT" And Billing.MainForm.EntryTextBox06.Text.Trim <> "OB" And Billing.MainForm.DescriptionBox.Text.Trim <> "Importe" And Billing.MainForm.CategoryBox.Text.Trim <> "Estatus" And Billing.MainForm.DateBox.Text.Trim <> "Vence" And Billing.MainForm.AddressBox.Text.Trim <> "Texto" Then
            RadioButton1.Enabled = True
            RadioButton1.BackColor = Color.Yellow
        End If
        ' Applies the same kind of test to RadioButton3 over five other fields. The two tests are
        ' independent, so both choices can be offered at once.
        If Billing.MainForm.EntryTextBox13.Text.Trim <> "MT" And Billing.MainForm.EmailBox.Text.Trim <> "OB" And Billing.MainForm.EntryTextBox16.Text.Trim <> "Importe" And Billing.MainForm.BarcodeBox.Text.Trim <> "Estatus" And Billing.MainForm.ColorBox.Text.Trim <> "Vence" Then
            RadioButton3.Enabled = True
            RadioButton3.BackColor = Color.Yellow

        End If
    End Sub
    ''' <summary>
    ''' Writes the first field group to sTickets. The steps after the Try run once the update has
    ''' been attempted, whether it succeeded or a MySqlException was shown.
    ''' </summary>
    Private Sub SaveAdjustable()
        Dim amountText As String
        Dim conn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim adapter As New MySqlDataAdapter()
        ' Holds the text of an UPDATE on taco with EntryTextBox02 in double quotes and BH=1,
        ' ending at "idTicket=" with no value. It is only passed as the @Comentarios parameter
        ' value and is never run here.
        Dim comments As String = "UPDATE taco SET txDescripcion=" & """" & Billing.MainForm.EntryTextBox02.Text & """" & ",BH=1 WHERE idTicket="

        Dim currentDate As Date = Date.Now
        Dim timeText As String = currentDate.ToShortTimeString
        currentDate = Date.Now
        Dim dateText As String = currentDate.ToShortDateString
        Dim note As String = ", AH del crédito"
        Dim yearText As String = CStr(DateTimePicker1.Value.Year)
        Dim monthText As String = CStr(DateTimePicker1.Value.Month)
        Dim dayText As String = CStr(DateTimePicker1.Value.Day)
        Dim separator As String = "-"
        ' Month and day are not zero-padded: month 3 and day 5 give year-3-5, not year-03-05.
        Dim dueDate As String = yearText & separator & monthText & separator & dayText
        Dim method As String = "Lote Es"
        ' For example, fields A, B, C, D and E give "A-B, C, Girado D, Letra E".
        Dim description As String = Billing.MainForm.DescriptionBox.Text & "-" & Billing.MainForm.EntryTextBox09.Text & ", " & Billing.MainForm.CategoryBox.Text & ", " & "Girado " & Billing.MainForm.DateBox.Text & ", Letra " & Billing.MainForm.AddressBox.Text
        Dim amount As Double
        ' A blank EntryTextBox22 leaves amountText as Nothing for @BH. A value such as 1234567.5
        ' formats as 1,234,567.50 (separators follow the current culture), and 0.5 as 0.50. Text
        ' that CDbl cannot convert throws here, before any connection opens.
        If Billing.MainForm.EntryTextBox22.Text.Trim <> "" Then
            amount = CDbl(Billing.MainForm.EntryTextBox22.Text)
            amountText = Format(amount, "###,###,##0.00")
        End If
        Dim surchargeText As String
        Dim surcharge As Double
        ' Unlike the amount, a blank surcharge becomes "0", not "0.00". ContactBox2 below follows
        ' the same rule.
        If Billing.MainForm.EntryTextBox24.Text.Trim = "" Then
            surchargeText = "0"
        Else
            surcharge = CDbl(Billing.MainForm.EntryTextBox24.Text)
            surchargeText = Format(surcharge, "###,###,##0.00")
        End If
        Dim balanceText As String
        Dim balance As Double
        If Billing.MainForm.ContactBox2.Text.Trim = "" Then
            balanceText = "0"
        Else
            balance = CDbl(Billing.MainForm.ContactBox2.Text)
            balanceText = Format(balance, "###,###,##0.00")
        End If
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & "; password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database= maxdb2011"
        Dim origin As String = "AH de la obra "
        cmd.Connection = conn
        ' DBNull.Value.ToString returns an empty string, so emptyValue is "" rather than a
        ' database NULL.
        Dim emptyValue As String = DBNull.Value.ToString
        Try
            conn.Open()
            ' Only the sTickets row whose sTicket equals CodeBox is changed. If no row matches,
            ' ExecuteNonQuery affects zero rows and no message is shown.
            cmd.CommandText = "UPDATE sTickets SET Método=@Método, txDescripcion=@txDescripcion,Compañía=@Compañía, Documento=@Documento, Comentario=@Comentario,Vendedor=@Vendedor,Canal=@Canal,Opened=@Opened,Closed=@Closed,Letra=@Letra,CanalMT=@CanalMT,sVendedor=@sVendedor,Monto=@Monto,Semana=@Semana,BH=@BH,idTicketOrigen=@idTicketOrigen,idTicketPTs=@idTicketPTs,idFactura=@idFactura,FacturasPTs=@FacturasPTs,Firma=@Firma, idReporte=@idReporte,sti=@sti,ban=@ban,idTRA=@idTRA,Fecha_Sent=@Fecha_Sent,Razon=@Razon,Fecha_Pag=@Fecha_Pag,Referencia=@Referencia,idFacturap=@idFacturap,idRevision=@idRevision  WHERE sTicket=@sTicket"
            cmd.Prepare()
            ' Parameters are matched by name, so these Add calls need not follow the order of the
            ' SET list.
            cmd.Parameters.Add("@sTicket", Billing.MainForm.CodeBox.Text)
            cmd.Parameters.Add("@Método", Billing.MainForm.EntryTextBox02.Text)
            cmd.Parameters.Add("@txDescripcion", Billing.MainForm.CodeBox2.Text)
            cmd.Parameters.Add("@Compañía", Billing.MainForm.EntryTextBox04.Text)
            cmd.Parameters.Add("@Documento", Billing.MainForm.EntryTextBox05.Text)
            cmd.Parameters.Add("@Comentario", Billing.MainForm.EntryTextBox06.Text)
            cmd.Parameters.Add("@Vendedor", Billing.MainForm.EntryTextBox07.Text)
            cmd.Parameters.Add("@Canal", Billing.MainForm.DescriptionBox.Text)
            cmd.Parameters.Add("@Opened", Billing.MainForm.EntryTextBox09.Text)
            cmd.Parameters.Add("@Closed", Billing.MainForm.CategoryBox.Text)
            cmd.Parameters.Add("@Letra", Billing.MainForm.DateBox.Text)
            cmd.Parameters.Add("@Girado", Billing.MainForm.AddressBox.Text)
            cmd.Parameters.Add("@CanalMT", Billing.MainForm.ContactBox.Text)
            cmd.Parameters.Add("@sVendedor", Billing.MainForm.EntryTextBox20.Text)
            cmd.Parameters.Add("@Monto", Billing.MainForm.DimensionBox.Text)
            cmd.Parameters.Add("@Semana", Billing.MainForm.EntryTextBox22.Text)
            ' @Semana receives the raw EntryTextBox22 text and @BH its formatted form. Likewise,
            ' @idTicketPTs and @idFactura, and @Firma and @idReporte, pair a raw value with its
            ' formatted copy.
            cmd.Parameters.Add("@BH", amountText)
            cmd.Parameters.Add("@idTicketOrigen", Billing.MainForm.DiscountBox.Text)
            cmd.Parameters.Add("@idTicketPTs", Billing.MainForm.EntryTextBox24.Text)
            cmd.Parameters.Add("@idFactura", surchargeText)
            cmd.Parameters.Add("@FacturasPTs", Billing.MainForm.EntryTextBox25.Text)
            cmd.Parameters.Add("@Firma", Billing.MainForm.ContactBox2.Text)
            cmd.Parameters.Add("@idReporte", balanceText)
            ' The picker's date is stored in several shapes: sti gets the year-month-day string,
            ' ban gets the picker's display text, and Fecha_Pag, Referencia and idFacturap get the
            ' bare month, day and year numbers.
            cmd.Parameters.Add("@sti", dueDate)
            cmd.Parameters.Add("@ban", DateTimePicker1.Text)
            ' Label4 holds Texto of the grid's current row, so idTRA records the text the user
            ' selected.
            cmd.Parameters.Add("@idTRA", Label4.Text)
            cmd.Parameters.Add("@Fecha_Sent", Billing.MainForm.AddressBox2.Text)
            cmd.Parameters.Add("@Razon", method)
            cmd.Parameters.Add("@Fecha_Pag", monthText)
            cmd.Parameters.Add("@Referencia", dayText)
            cmd.Parameters.Add("@idFacturap", yearText)
            cmd.Parameters.Add("@idRevision", description)
            cmd.Parameters.Add("@Pagadas", emptyValue)
            cmd.Parameters.Add("@Cargo", emptyValue)
            cmd.Parameters.Add("@Importe", emptyValue)
            cmd.Parameters.Add("@Iva", emptyValue)
            cmd.Parameters.Add("@Pagos", emptyValue)
            cmd.Parameters.Add("@Comentarios", comments)
            cmd.Parameters.Add("@Origen", origin)
            cmd.Parameters.Add("@nvaOB", emptyValue)
            cmd.Parameters.Add("@Estatus", emptyValue)
            cmd.Parameters.Add("@comOB", emptyValue)
            cmd.Parameters.Add("@txOBRA", emptyValue)
            cmd.Parameters.Add("@FechaPag", emptyValue)
            cmd.Parameters.Add("@Mes", emptyValue)
            cmd.Parameters.Add("@DiaSemana", emptyValue)
            cmd.Parameters.Add("@Ayo", emptyValue)
            cmd.Parameters.Add("@LastMod", emptyValue)
            cmd.Parameters.Add("@Tipo", emptyValue)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Ocurrio el sig. error" & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' These steps run even after a failed update. The main form's detail table is refreshed
        ' first, then the comment row is inserted. The form is hidden rather than closed, so its
        ' instance and selections remain.
        LoadTexts()
        InsertComment()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Follows the same flow as SaveAdjustable, with three differences. Vendedor through Girado and
    ''' the description come from the second field group (EntryTextBox13, EmailBox, CityBox,
    ''' EntryTextBox16, BarcodeBox, ColorBox). The method text is "AH". The comment text carries
    ''' BH=14.
    ''' </summary>
    Private Sub SaveFollowUp()
        Dim amountText As String
        Dim conn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim adapter As New MySqlDataAdapter()
        Dim comments As String = "UPDATE taco SET txDescripcion=" & """" & Billing.MainForm.EntryTextBox02.Text & """" & ",BH=14  WHERE idTicket="

        Dim currentDate As Date = Date.Now
        Dim timeText As String = currentDate.ToShortTimeString
        currentDate = Date.Now
        Dim dateText As String = currentDate.ToShortDateString
        Dim note As String = "   AH de la obra "
        Dim yearText As String = CStr(DateTimePicker1.Value.Year)
        Dim monthText As String = CStr(DateTimePicker1.Value.Month)
        Dim dayText As String = CStr(DateTimePicker1.Value.Day)
        Dim separator As String = "-"
        Dim dueDate As String = yearText & separator & monthText & separator & dayText
        Dim method As String = "AH"
        Dim description As String = Billing.MainForm.EmailBox.Text & "-" & Billing.MainForm.CityBox.Text & ", " & Billing.MainForm.EntryTextBox16.Text & ", " & "Girado " & Billing.MainForm.BarcodeBox.Text & ", Letra " & Billing.MainForm.ColorBox.Text
        Dim amount As Double
        If Billing.MainForm.EntryTextBox22.Text.Trim <> "" Then
            amount = CDbl(Billing.MainForm.EntryTextBox22.Text)
            amountText = Format(amount, "###,###,##0.00")
        End If
        Dim surchargeText As String
        Dim surcharge As Double
        If Billing.MainForm.EntryTextBox24.Text.Trim = "" Then
            surchargeText = "0"
        Else
            surcharge = CDbl(Billing.MainForm.EntryTextBox24.Text)
            surchargeText = Format(surcharge, "###,###,##0.00")
        End If
        Dim balanceText As String
        Dim balance As Double
        If Billing.MainForm.ContactBox2.Text.Trim = "" Then
            balanceText = "0"
        Else
            balance = CDbl(Billing.MainForm.ContactBox2.Text)
            balanceText = Format(balance, "###,###,##0.00")
        End If
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & "; password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database= maxdb2011"
        Dim origin As String = "AH de la obra "
        cmd.Connection = conn
        Dim emptyValue As String = DBNull.Value.ToString
        Try
            conn.Open()
            cmd.CommandText = "UPDATE sTickets SET Método=@Método, txDescripcion=@txDescripcion,Compañía=@Compañía, Documento=@Documento, Comentario=@Comentario,Vendedor=@Vendedor,Canal=@Canal,Opened=@Opened,Closed=@Closed,Letra=@Letra,CanalMT=@CanalMT,sVendedor=@sVendedor,Monto=@Monto,Semana=@Semana,BH=@BH,idTicketOrigen=@idTicketOrigen,idTicketPTs=@idTicketPTs,idFactura=@idFactura,FacturasPTs=@FacturasPTs,Firma=@Firma, idReporte=@idReporte,sti=@sti,ban=@ban,idTRA=@idTRA,Fecha_Sent=@Fecha_Sent,Razon=@Razon,Fecha_Pag=@Fecha_Pag,Referencia=@Referencia,idFacturap=@idFacturap,idRevision=@idRevision  WHERE sTicket=@sTicket"
            cmd.Prepare()
            cmd.Parameters.Add("@sTicket", Billing.MainForm.CodeBox.Text)
            cmd.Parameters.Add("@Método", Billing.MainForm.EntryTextBox02.Text)
            cmd.Parameters.Add("@txDescripcion", Billing.MainForm.CodeBox2.Text)
            cmd.Parameters.Add("@Compañía", Billing.MainForm.EntryTextBox04.Text)
            cmd.Parameters.Add("@Documento", Billing.MainForm.EntryTextBox05.Text)
            cmd.Parameters.Add("@Comentario", Billing.MainForm.EntryTextBox06.Text)
            cmd.Parameters.Add("@Vendedor", Billing.MainForm.EntryTextBox13.Text)
            cmd.Parameters.Add("@Canal", Billing.MainForm.EmailBox.Text)
            cmd.Parameters.Add("@Opened", Billing.MainForm.CityBox.Text)
            cmd.Parameters.Add("@Closed", Billing.MainForm.EntryTextBox16.Text)
            cmd.Parameters.Add("@Letra", Billing.MainForm.BarcodeBox.Text)
            cmd.Parameters.Add("@Girado", Billing.MainForm.ColorBox.Text)
            cmd.Parameters.Add("@CanalMT", Billing.MainForm.ContactBox.Text)
            cmd.Parameters.Add("@sVendedor", Billing.MainForm.EntryTextBox20.Text)
            cmd.Parameters.Add("@Monto", Billing.MainForm.DimensionBox.Text)
            cmd.Parameters.Add("@Semana", Billing.MainForm.EntryTextBox22.Text)
            cmd.Parameters.Add("@BH", amountText)
            cmd.Parameters.Add("@idTicketOrigen", Billing.MainForm.DiscountBox.Text)
            cmd.Parameters.Add("@idTicketPTs", Billing.MainForm.EntryTextBox24.Text)
            cmd.Parameters.Add("@idFactura", surchargeText)
            cmd.Parameters.Add("@FacturasPTs", Billing.MainForm.EntryTextBox25.Text)
            cmd.Parameters.Add("@Firma", Billing.MainForm.ContactBox2.Text)
            cmd.Parameters.Add("@idReporte", balanceText)
            cmd.Parameters.Add("@sti", dueDate)
            cmd.Parameters.Add("@ban", DateTimePicker1.Text)
            cmd.Parameters.Add("@idTRA", Label4.Text)
            cmd.Parameters.Add("@Fecha_Sent", Billing.MainForm.AddressBox2.Text)
            cmd.Parameters.Add("@Razon", method)
            cmd.Parameters.Add("@Fecha_Pag", monthText)
            cmd.Parameters.Add("@Referencia", dayText)
            cmd.Parameters.Add("@idFacturap", yearText)
            cmd.Parameters.Add("@idRevision", description)
            cmd.Parameters.Add("@Pagadas", emptyValue)
            cmd.Parameters.Add("@Cargo", emptyValue)
            cmd.Parameters.Add("@Importe", emptyValue)
            cmd.Parameters.Add("@Iva", emptyValue)
            cmd.Parameters.Add("@Pagos", emptyValue)
            cmd.Parameters.Add("@Comentarios", comments)
            cmd.Parameters.Add("@Origen", origin)
            cmd.Parameters.Add("@nvaOB", emptyValue)
            cmd.Parameters.Add("@Estatus", emptyValue)
            cmd.Parameters.Add("@comOB", emptyValue)
            cmd.Parameters.Add("@txOBRA", emptyValue)
            cmd.Parameters.Add("@FechaPag", emptyValue)
            cmd.Parameters.Add("@Mes", emptyValue)
            cmd.Parameters.Add("@DiaSemana", emptyValue)
            cmd.Parameters.Add("@Ayo", emptyValue)
            cmd.Parameters.Add("@LastMod", emptyValue)
            cmd.Parameters.Add("@Tipo", emptyValue)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Ocurrio el sig. error" & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        LoadTexts()
        InsertComment()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Adds one tComentarios row for the ticket in CodeBox, recording the selected text and the
    ''' picker's date under the department "Compuesto".
    ''' </summary>
    Private Sub InsertComment()
        Dim conn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim adapter As New MySqlDataAdapter()
        Dim table As New DataTable()
        Dim currentDate As Date = Date.Now
        Dim timeText As String = currentDate.ToShortTimeString
        currentDate = Date.Now
        Dim dateText As String = currentDate.ToShortDateString
        Dim separator As String = ", "
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & "; password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database= maxdb2011"
        cmd.Connection = conn
        ' For example, Label4 "X" and picker text "Y" give "Actualización en el Flujo de Efectivo
        ' del X  al Y", with two spaces before "al".
        Dim comment As String = "Actualización en el Flujo de Efectivo del " & Label4.Text & "  al " & DateTimePicker1.Text
        Dim department As String = "Compuesto"
        Try
            conn.Open()
            ' LastMod is built in SQL by concatenating @FechaHora and @Hora. Since @Hora is "", it
            ' stores just the short date, a comma and the short time.
            cmd.CommandText = "insert into tComentarios(sTicket,Departamento,Comentario,LastMod,FechaEvento, HoraEvento,HoraRecordatorio)values(@sTicket,@Departamento,@Comentario,concat(@FechaHora,@Hora),@FechaEvento, @HoraEvento,@HoraRecordatorio)"
            cmd.Prepare()
            cmd.Parameters.Add("@sTicket", Billing.MainForm.CodeBox.Text)
            cmd.Parameters.Add("@Departamento", department)
            ' HoraEvento reads the clock again, while HoraRecordatorio uses the timeText captured
            ' at the start, so the two can differ if a minute boundary passes in between.
            cmd.Parameters.Add("@HoraEvento", Date.Now.ToShortTimeString)
            cmd.Parameters.Add("@FechaHora", dateText & separator & timeText)
            cmd.Parameters.Add("@FechaEvento", dateText.ToString)
            cmd.Parameters.Add("@Comentario", comment)
            cmd.Parameters.Add("@Hora", "")
            cmd.Parameters.Add("@HoraRecordatorio", timeText)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Ocurrio el sig. error" & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Refills Billing.MainForm.DetailTable2 with the maxtextos rows of the current ticket, ordered
    ''' by Ayo, Mes and Estatus.
    ''' </summary>
    Private Sub LoadTexts()
        Dim currentDate As Date = Date.Now
        Dim timeText As String = currentDate.ToShortTimeString
        currentDate = Date.Now
        Dim dateText As String = currentDate.ToShortDateString
        Dim sortColumns As String = "Ayo, Mes, Estatus "
        Dim conn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim adapter As New MySqlDataAdapter()
        ' Clearing first stops Fill from adding this ticket's rows onto, or merging them into,
        ' rows already in the table.
        Billing.MainForm.DetailTable2.Clear()
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & "; password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database= maxdb2011"

        Dim orderBy As String = " order by Ayo, Mes, Estatus "
        Dim query As String = "Select Texto,Fecha,Importe from maxtextos where idTicket=@idTicket"
        query = query & orderBy
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & "; password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database= maxdb2011"
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = query
                ' CodeBox is the same key the saves use, so the refreshed rows belong to the
                ' ticket that was just updated.
                cmd.Parameters.Add("@idTicket", Billing.MainForm.CodeBox.Text)
                adapter.SelectCommand = cmd
                ' If opening or filling fails, the cleared table stays empty and the error is
                ' shown in a message box.
                adapter.Fill(Billing.MainForm.DetailTable2)
            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox("Ocurrió el sig. error " & ex.Message)
            End Try
        Catch ex2 As MySql.Data.MySqlClient.MySqlException
            System.Windows.Forms.MessageBox.Show("Errór" & ex2.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Cancel hides the form without writing anything.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' RadioButton1 is tested first, so if both were checked the first field group would be saved.
    ''' If neither is checked, an error box asks for a text and nothing is written.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        If RadioButton1.Checked Then
            SaveAdjustable()
        ElseIf RadioButton3.Checked Then
            SaveFollowUp()
        Else
            System.Windows.Forms.MessageBox.Show("Seleccione un Texto", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
End Namespace
