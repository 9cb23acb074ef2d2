Namespace App.Forms
Public Class ProductEditorForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Buttons 2 to 7 pick the font for sections 1 to 6 in that order: Button2 is section 1 and
    ''' Button7 is section 6.
    ''' </summary>
    Private Sub Button2_Click() Handles Button2.Click
        ' The dialog's Font is not preset, so it opens on its default font rather than the
        ' section's current values. The read-only FONT, SIZE and STYLE boxes are filled only here
        ' or by Load.
        Dim FFF As New FontDialog
        If FFF.ShowDialog = Windows.Forms.DialogResult.OK Then

            FONT1.Text = FFF.Font.Name
            ' Font.Size is a Single turned into text by implicit conversion. A 9-point font gives
            ' "9" and a 9.75-point font gives "9.75", using the current culture's decimal
            ' separator. The checks that compare against "9" only match a whole 9.
            SIZE1.Text = FFF.Font.Size
            ' Style is a flags enum, so Regular gives "Regular" and Bold plus Italic gives "Bold,
            ' Italic". A comparison with "Bold" matches only plain bold.
            STYLE1.Text = FFF.Font.Style.ToString

        End If
        FFF = Nothing
    End Sub

    ''' <summary>
    ''' Picks the font for section 3.
    ''' </summary>
    Private Sub Button4_Click() Handles Button4.Click

        Dim FFF As New FontDialog
        If FFF.ShowDialog = Windows.Forms.DialogResult.OK Then

            FONT3.Text = FFF.Font.Name
            SIZE3.Text = FFF.Font.Size
            STYLE3.Text = FFF.Font.Style.ToString

        End If
        FFF = Nothing

    End Sub

    ''' <summary>
    ''' Picks the font for section 5.
    ''' </summary>
    Private Sub Button6_Click() Handles Button6.Click
        Dim FFF As New FontDialog
        If FFF.ShowDialog = Windows.Forms.DialogResult.OK Then

            FONT5.Text = FFF.Font.Name
            SIZE5.Text = FFF.Font.Size
            STYLE5.Text = FFF.Font.Style.ToString

        End If
        FFF = Nothing

    End Sub

    ''' <summary>
    ''' Picks the font for section 2.
    ''' </summary>
    Private Sub Button3_Click() Handles Button3.Click
        Dim FFF As New FontDialog
        If FFF.ShowDialog = Windows.Forms.DialogResult.OK Then

            FONT2.Text = FFF.Font.Name
            SIZE2.Text = FFF.Font.Size
            STYLE2.Text = FFF.Font.Style.ToString

        End If
        FFF = Nothing
    End Sub

    ''' <summary>
    ''' Picks the font for section 4.
    ''' </summary>
    Private Sub Button5_Click() Handles Button5.Click
        Dim FFF As New FontDialog
        If FFF.ShowDialog = Windows.Forms.DialogResult.OK Then

            FONT4.Text = FFF.Font.Name
            SIZE4.Text = FFF.Font.Size
            STYLE4.Text = FFF.Font.Style.ToString

        End If
        FFF = Nothing

    End Sub

    ''' <summary>
    ''' Buttons 1 and 8 to 12 clear sections 1 to 6: Button1 is section 1, Button8 to Button12 are
    ''' sections 2 to 6. The header is cleared too, and a cleared section is saved as empty strings.
    ''' </summary>
    Private Sub Button12_Click() Handles Button12.Click
        HEADER6.Clear()
        FONT6.Clear()
        SIZE6.Clear()
        STYLE6.Clear()

    End Sub


    ''' <summary>
    ''' Hides without saving. The edited values stay in the boxes of this instance.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Hide()
    End Sub


    ''' <summary>
    ''' Load fires only the first time this form instance is shown. Because Save and Cancel call
    ''' Hide rather than Close, showing the same instance again keeps the edited boxes and does not
    ''' re-read SettingsForm.
    ''' </summary>
    Private Sub ProductEditorForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        ' The captured values come in groups of four per section: header, font, size, style.
        ' Section 1 uses 02 to 05 and section 6 uses 22 to 25. Value 00 is the company code used
        ' on insert and 01 is the show-name flag.
        HEADER1.Text = SettingsForm.CapturedText02
        FONT1.Text = SettingsForm.CapturedText03
        SIZE1.Text = SettingsForm.CapturedText04
        STYLE1.Text = SettingsForm.CapturedText05
        HEADER2.Text = SettingsForm.CapturedText06
        FONT2.Text = SettingsForm.CapturedText07
        SIZE2.Text = SettingsForm.CapturedText08
        STYLE2.Text = SettingsForm.CapturedText09
        HEADER3.Text = SettingsForm.CapturedText10
        FONT3.Text = SettingsForm.CapturedText11
        SIZE3.Text = SettingsForm.CapturedText12
        STYLE3.Text = SettingsForm.CapturedText13
        HEADER4.Text = SettingsForm.CapturedText14
        FONT4.Text = SettingsForm.CapturedText15
        SIZE4.Text = SettingsForm.CapturedText16
        STYLE4.Text = SettingsForm.CapturedText17
        HEADER5.Text = SettingsForm.CapturedText18
        FONT5.Text = SettingsForm.CapturedText19
        SIZE5.Text = SettingsForm.CapturedText20
        STYLE5.Text = SettingsForm.CapturedText21
        HEADER6.Text = SettingsForm.CapturedText22
        FONT6.Text = SettingsForm.CapturedText23
        SIZE6.Text = SettingsForm.CapturedText24
        STYLE6.Text = SettingsForm.CapturedText25

        ' Only ever sets the box to checked. Any other value, including "Default", leaves the
        ' designer state, which is unchecked.
        If SettingsForm.CapturedText01 = "Personalizado" Then

            CheckBox2.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' The checks run top to bottom and the first one that matches shows its message and exits. In
    ''' that case nothing is written and the form stays open.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        'validaciones
        If HEADER1.Text.Trim <> "DRALERIX(ZALRALIA LIMITED)" And FONT1.Text.Trim = "Arial" Then

            MessageBox.Show("La fuente del nombre Empresa por defecto es Arial Black", "Fuente Diferente", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        If HEADER1.Text.Trim <> "PAGO AL DIA" And SIZE1.Text.Trim = "9" Then

            MessageBox.Show("El tamaño de la fuente del nombre Empresa por defecto es 11", "Tamaño Difente", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub

        End If

        If HEADER1.Text.Trim <> "INFORMACIÓN DE CLIENTES" And STYLE1.Text.Trim = "Bold" Then

            MessageBox.Show("El estilo de la fuente del nombre Empresa por defecto es Regular.", "Estilo Diferente", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        If HEADER1.Text = "DRALERIX(ZALRALIA LIMITED)" And FONT1.Text.Trim <> "DRALERIX(ZALRALIA LIMITED)" Then

            MessageBox.Show("La fuente del nombre Empresa Seleccionada no tiene diseño.", "Fuente no Seleccionada", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        If HEADER1.Text = "Arial" And SIZE1.Text.Trim <> "Arial" Then

            MessageBox.Show("La fuente del nombre Arial se adapta de la mejor manera.", "Fuente Recomendada", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        If HEADER1.Text = "9" And STYLE1.Text.Trim <> "9" Then

            MessageBox.Show("El tamaño de la fuente del nombre Empresa por defecto es 11", "Tamaño Difente", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub


        End If

        If HEADER2.Text.Trim <> "Bold" And FONT2.Text.Trim = "Bold" Then

            MessageBox.Show("El estilo de la fuente del nombre Empresa por defecto es Regular.", "Estilo Diferente", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER2.Text.Trim <> "Arial" And SIZE2.Text.Trim = "Arial" Then

            MessageBox.Show("La fuente del nombre Empresa por defecto es Arial Black", "Fuente Diferente", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER2.Text.Trim <> "9" And STYLE2.Text.Trim = "9" Then

            MessageBox.Show("El tamaño de la fuente del nombre Empresa por defecto es 11", "Tamaño Difente", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        If HEADER2.Text = "Bold" And FONT2.Text.Trim <> "Bold" Then

            MessageBox.Show("El estilo de la fuente del nombre Empresa por defecto es Regular.", "Estilo Diferente", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        If HEADER2.Text = "Arial" And SIZE2.Text.Trim <> "Arial" Then

            MessageBox.Show("El estilo de la fuente del nombre Direccion no se adapta.", "Estilo no Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER2.Text = "9" And STYLE2.Text.Trim <> "9" Then

            MessageBox.Show("El tamaño de la fuente del nombre Direccion no adapta.", "Tamaño no recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If


        If HEADER3.Text.Trim <> "Arial" And FONT3.Text.Trim = "Arial" Then

            MessageBox.Show("La fuente del nombre Empresa por defecto es Arial Black.", "Fuente Recomendada", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER3.Text.Trim <> "9" And SIZE3.Text.Trim = "9" Then

            MessageBox.Show("El tamaño de la fuente del nombre Empresa por defecto es 11", "Tamaño Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER3.Text.Trim <> "Bold" And STYLE3.Text.Trim = "Bold" Then

            MessageBox.Show("El estilo de la fuente del nombre Empresa por defecto es Regular.", "Estilo  Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER3.Text = "Arial" And FONT3.Text.Trim <> "Arial" Then

            MessageBox.Show("El estilo de la fuente del nombre Direccion no se adapta.", "Estilo no Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER3.Text = "9" And SIZE3.Text.Trim <> "9" Then

            MessageBox.Show("El tamaño de la fuente del nombre Direccion no adapta.", "Tamaño no recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If


        If HEADER3.Text = "Arial" And STYLE3.Text.Trim <> "Arial" Then
            MessageBox.Show("La fuente del nombre Empresa por defecto es Arial Black.", "Fuente Recomendada", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER4.Text.Trim <> "9" And FONT4.Text.Trim = "9" Then

            MessageBox.Show("El tamaño de la fuente del nombre Empresa por defecto es 11", "Tamaño Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER4.Text.Trim <> "Bold" And SIZE4.Text.Trim = "Bold" Then

            MessageBox.Show("El estilo de la fuente del nombre Empresa por defecto es Regular.", "Estilo  Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER4.Text.Trim <> "Arial" And STYLE4.Text.Trim = "Bold" Then

            MessageBox.Show("El estilo de la fuente del Titulo no se adapta.", "Estilo no Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER4.Text = "9" And FONT4.Text.Trim <> "9" Then

            MessageBox.Show("El tamaño de la fuente del Titulo no adapta.", "Tamaño no recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER4.Text = "Arial" And SIZE4.Text.Trim <> "Arial" Then

            MessageBox.Show("La fuente dell titulo por defecto es Arial.", "Fuente Recomendada", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER4.Text = "9" And STYLE4.Text.Trim <> "9" Then

            MessageBox.Show("El tamaño de la fuente del titulo por defecto es 8.", "Tamaño Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        If HEADER5.Text.Trim <> "Bold" And FONT5.Text.Trim = "Bold" Then

            MessageBox.Show("El estilo de la fuente del nombre Empresa por defecto es Regular.", "Estilo  Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER5.Text.Trim <> "Arial" And SIZE5.Text.Trim = "Bold" Then

            MessageBox.Show("El estilo de la fuente de la Empresa no es recomendable.", "Estilo no Recomendable", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER5.Text.Trim <> "9" And STYLE5.Text.Trim = "Arial" Then

            MessageBox.Show("El tamaño de la fuente de la Empresa no es recomendable.", "Tamaño no Recomendable", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER5.Text = "Arial" And FONT5.Text.Trim <> "Arial" Then

            MessageBox.Show("La fuente de la empresa por defecto es Arial.", "Fuente Recomendada", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER5.Text = "9" And SIZE5.Text.Trim <> "9" Then

            MessageBox.Show("El tamaño de la fuente de la empresa por defecto es 8.", "Tamaño Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER5.Text = "Bold" And STYLE5.Text.Trim <> "Bold" Then

            MessageBox.Show("El estilo de la fuente de la empresa por defecto es Regular.", "Estilo  Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If


        If HEADER6.Text.Trim <> "Arial" And FONT6.Text.Trim = "Bold" Then

            MessageBox.Show("El estilo de la fuente de los Encabezados no se adapta.", "Estilo no Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER6.Text.Trim <> "9" And SIZE6.Text.Trim = "Arial" Then

            MessageBox.Show("El tamaño de la fuente de los Encabezados no se adapta.", "Tamaño no Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER6.Text.Trim <> "Bold" And STYLE6.Text.Trim = "Bold" Then

            MessageBox.Show("El estilo de la fuente de la empresa por defecto es Regular.", "Estilo  Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER6.Text = "Arial" And FONT6.Text.Trim <> "Arial" Then

            MessageBox.Show("La fuente de los Encabezados por defecto es Arial.", "Fuente Recomendada", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER6.Text = "9" And SIZE6.Text.Trim <> "9" Then

            MessageBox.Show("El tamaño de la fuente de los Encabezados por defecto es 8.", "Tamaño Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        If HEADER6.Text = "Bold" And STYLE6.Text.Trim <> "Bold" Then

            MessageBox.Show("El estilo de la fuente de los Encabezados por defecto es Regular.", "Estilo  Recomendado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        End If

        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter
        'CONECION A MYSQL
        cn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & "password = " & App.Controls.LoginForm._lastPasswordBox.Text & ";" & "database = collectionsmax2;Convert Zero Datetime=True"
        cmd.Connection = cn

        Dim RecaudadoraNombre As String

        ' The checkbox decides the SHOWNAME column: "Personalizado" when checked, "Default"
        ' otherwise.
        If CheckBox2.Checked Then


            RecaudadoraNombre = "Personalizado"

        Else

            RecaudadoraNombre = "Default"


        End If

        ' Open sits inside the Try so a failed connection is reported through the same message as
        ' a failed insert.
        Try

            cn.Open()

            ' This always inserts a new row. Nothing here updates or removes an earlier row for
            ' the same company, so every save adds one more row. The column list and the VALUES
            ' list must stay in the same order.
            cmd.CommandText = "INSERT INTO normal_form (Companycode, HEADER1, HEADER2, HEADER3, HEADER4, HEADER5, HEADER6, FONT1, FONT2, FONT3, FONT4, FONT5, FONT6, SIZE1, SIZE2, SIZE3, SIZE4, SIZE5, SIZE6, STYLE1, STYLE2, STYLE3, STYLE4, STYLE5, STYLE6, SHOWNAME) VALUES (@CompanyCode, @header1, @header2, @header3, @header4, @header5, @header6, @font1, @font2, @font3, @font4, @font5, @font6, @size1, @size2, @size3, @size4, @size5, @size6, @style1, @style2, @style3, @style4, @style5, @style6, @showname)"


            ' The company code comes from SettingsForm rather than from this form, so it must be
            ' captured before this form is shown or the row is stored with whatever value that
            ' field holds.
            cmd.Parameters.Add("@CompanyCode", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = SettingsForm.CapturedText00
            cmd.Parameters.Add("@header1", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = HEADER1.Text
            cmd.Parameters.Add("@header2", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = HEADER2.Text
            cmd.Parameters.Add("@header3", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = HEADER3.Text
            cmd.Parameters.Add("@header4", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = HEADER4.Text
            cmd.Parameters.Add("@header5", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = HEADER5.Text
            cmd.Parameters.Add("@header6", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = HEADER6.Text
            cmd.Parameters.Add("@font1", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = FONT1.Text
            cmd.Parameters.Add("@font2", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = FONT2.Text
            cmd.Parameters.Add("@font3", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = FONT3.Text
            cmd.Parameters.Add("@font4", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = FONT4.Text
            cmd.Parameters.Add("@font5", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = FONT5.Text
            cmd.Parameters.Add("@font6", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = FONT6.Text
            cmd.Parameters.Add("@size1", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = SIZE1.Text
            cmd.Parameters.Add("@size2", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = SIZE2.Text
            cmd.Parameters.Add("@size3", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = SIZE3.Text
            cmd.Parameters.Add("@size4", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = SIZE4.Text
            cmd.Parameters.Add("@size5", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = SIZE5.Text
            cmd.Parameters.Add("@size6", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = SIZE6.Text
            cmd.Parameters.Add("@style1", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = STYLE1.Text
            cmd.Parameters.Add("@style2", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = STYLE2.Text
            cmd.Parameters.Add("@style3", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = STYLE3.Text
            cmd.Parameters.Add("@style4", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = STYLE4.Text
            cmd.Parameters.Add("@style5", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = STYLE5.Text
            cmd.Parameters.Add("@style6", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = STYLE6.Text
            ' Load compares the first captured value to "Personalizado" to tick CheckBox2, so this
            ' literal and that comparison must match exactly or the custom flag will not reload.
            cmd.Parameters.Add("@showname", MySql.Data.MySqlClient.MySqlDbType.VarChar).Value = RecaudadoraNombre


            cmd.ExecuteNonQuery()

        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' Only MySqlException is caught here. Other exceptions propagate to the caller.
            MsgBox("Ha ocurrido el siguiente error: " & ex.Message)
        Finally
            ' Close only if Open got as far as changing the state. This runs on success and on a
            ' caught MySqlException alike.
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try




        ' This runs whether or not the insert succeeded, because the Catch only shows the message
        ' and then falls through. An exception that is not a MySqlException leaves the handler
        ' before reaching this line.
        SettingsForm.InputBox01.Text = "Salvar"
        ' Hide keeps the instance alive so SettingsForm can show it again with its current values.
        Me.Hide()



    End Sub

    ''' <summary>
    ''' Clears section 3.
    ''' </summary>
    Private Sub Button9_Click() Handles Button9.Click
        HEADER3.Clear()
        FONT3.Clear()
        SIZE3.Clear()
        STYLE3.Clear()

    End Sub

    ''' <summary>
    ''' Clears section 4.
    ''' </summary>
    Private Sub Button10_Click() Handles Button10.Click
        HEADER4.Clear()
        FONT4.Clear()
        SIZE4.Clear()
        STYLE4.Clear()

    End Sub


    ''' <summary>
    ''' Clears section 5.
    ''' </summary>
    Private Sub Button11_Click() Handles Button11.Click
        HEADER5.Clear()
        FONT5.Clear()
        SIZE5.Clear()
        STYLE5.Clear()


    End Sub


    ''' <summary>
    ''' Picks the font for section 6.
    ''' </summary>
    Private Sub Button7_Click() Handles Button7.Click
        Dim FFF As New FontDialog
        If FFF.ShowDialog = Windows.Forms.DialogResult.OK Then

            FONT6.Text = FFF.Font.Name
            SIZE6.Text = FFF.Font.Size
            STYLE6.Text = FFF.Font.Style.ToString

        End If
        FFF = Nothing

    End Sub

    ''' <summary>
    ''' Clears section 2.
    ''' </summary>
    Private Sub Button8_Click() Handles Button8.Click
        HEADER2.Clear()
        FONT2.Clear()
        SIZE2.Clear()
        STYLE2.Clear()

    End Sub

    ''' <summary>
    ''' Clears section 1, including its header text.
    ''' </summary>
    Private Sub Button1_Click() Handles Button1.Click
        HEADER1.Clear()
        FONT1.Clear()
        SIZE1.Clear()
        STYLE1.Clear()

    End Sub
End Class
End Namespace
