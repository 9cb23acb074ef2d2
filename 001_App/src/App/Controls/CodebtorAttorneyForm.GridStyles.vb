Imports System.Data.SqlClient

Namespace App.Controls
Partial Public NotInheritable Class CodebtorAttorneyForm
    Inherits System.Windows.Forms.Form

    Private Sub LoadRecords(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If DescriptionBox.Text.Trim = "" Then
            MessageBox.Show("No se pueden dejar espacios en blanco.")
            DescriptionBox.Focus()
            Exit Sub
        End If
        Dim conexion As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        Dim comando As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim adaptador As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
        RecordTable.Clear()

        DataGrid2.TableStyles.Clear()
        Call BuildPrimaryGridStyle()
        conexion.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & "; password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";persistsecurityinfo=True" & ";database=" & App.Controls.LoginForm._lastUserBox.Text

        Dim busqueda As String = DescriptionBox.Text.Replace("\", "\\").Replace("'", "''")
        Dim sql As String = "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & "" & _
            "" & busqueda & ""

        Try

            conexion.Open()
            Try
                comando.Connection = conexion
                comando.CommandText = sql
                adaptador.SelectCommand = comando
                adaptador.Fill(RecordTable)
            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error en la consulta: " & ex.Message)
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error al conectarse a la base de datos: " & myerror.Message)
        Finally

            If conexion.State <> ConnectionState.Closed Then
                conexion.Close()
            End If

        End Try

        Dim regis As Integer = Me.BindingContext(RecordTable).Count
        Dim regisp As String = regis.ToString
        Dim reg As Integer = CInt(regisp)
        If reg = 0 Then
            MessageBox.Show("No se encontraron datos con ese nombre", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Button2.Enabled = False
            SaveButton.Enabled = False
            Button6.Enabled = False
        Else
            Me.Button2.Enabled = True
            SaveButton.Enabled = True
            Button6.Enabled = True
        End If

        Call UpdateRowCount()
    End Sub

    Private Sub BuildPrimaryGridStyle()
        Dim marSty As New DataGridTableStyle()

        marSty.AlternatingBackColor = Color.AliceBlue
        marSty.SelectionBackColor = Color.LightSteelBlue


        Dim Ctm As New DataGridTextBoxColumn()
        Ctm.MappingName = "Tipo"
        Ctm.HeaderText = "Tipo"
        Ctm.Width = 200
        Ctm.NullText = ""
        Ctm.Alignment = HorizontalAlignment.Left
        Ctm.ReadOnly = False
        marSty.GridColumnStyles.Add(Ctm)

        Dim Ca As New DataGridTextBoxColumn()
        Ca.MappingName = "Tracción"
        Ca.HeaderText = "Tracción"
        Ca.Width = 120
        Ca.NullText = ""
        Ca.Alignment = HorizontalAlignment.Left
        Ca.ReadOnly = False
        marSty.GridColumnStyles.Add(Ca)

        Dim Cil As New DataGridTextBoxColumn()
        Cil.MappingName = "Cilindros"
        Cil.HeaderText = "Cilindros"
        Cil.Width = 120
        Cil.NullText = ""
        Cil.Alignment = HorizontalAlignment.Left
        Cil.ReadOnly = False
        marSty.GridColumnStyles.Add(Cil)

        Dim Cc As New DataGridTextBoxColumn()
        Cc.MappingName = "Llantas"
        Cc.HeaderText = "Llantas"
        Cc.Width = 120
        Cc.NullText = ""
        Cc.Alignment = HorizontalAlignment.Left
        Cc.ReadOnly = False
        marSty.GridColumnStyles.Add(Cc)

        Dim ApM As New DataGridTextBoxColumn()
        ApM.MappingName = "Ejes"
        ApM.HeaderText = "Ejes"
        ApM.Width = 120
        ApM.NullText = "0"
        ApM.Alignment = HorizontalAlignment.Left
        ApM.ReadOnly = False
        marSty.GridColumnStyles.Add(ApM)

        Dim Cpu As New DataGridTextBoxColumn()
        Cpu.MappingName = "Puertas"
        Cpu.HeaderText = "Puertas"
        Cpu.Width = 100
        Cpu.NullText = ""
        Cpu.Alignment = HorizontalAlignment.Left
        Cpu.ReadOnly = False
        marSty.GridColumnStyles.Add(Cpu)

        Dim fecha As New DataGridTextBoxColumn()
        fecha.MappingName = "Disposición"
        fecha.HeaderText = "Disposición"
        fecha.Width = 100
        fecha.NullText = ""
        fecha.Alignment = HorizontalAlignment.Left
        fecha.ReadOnly = False
        marSty.GridColumnStyles.Add(fecha)

        Dim fecha2 As New DataGridTextBoxColumn()
        fecha2.MappingName = "Voltaje"
        fecha2.HeaderText = "Voltaje"
        fecha2.Width = 100
        fecha2.NullText = ""
        fecha2.Alignment = HorizontalAlignment.Left
        fecha2.ReadOnly = False
        marSty.GridColumnStyles.Add(fecha2)


        DataGrid2.TableStyles.Add(marSty)

    End Sub

    Private Sub BuildSecondaryGridStyle()

        Dim marSty As New DataGridTableStyle()

        marSty.AlternatingBackColor = Color.GhostWhite
        marSty.SelectionBackColor = Color.LightSteelBlue


        Dim Ctm As New DataGridTextBoxColumn()
        Ctm.MappingName = "Registro"
        Ctm.HeaderText = "Registro"
        Ctm.Width = 130
        Ctm.NullText = "1"
        Ctm.Alignment = HorizontalAlignment.Left
        Ctm.ReadOnly = True
        marSty.GridColumnStyles.Add(Ctm)

        Dim Ca As New DataGridTextBoxColumn()
        Ca.MappingName = "Tipo"
        Ca.HeaderText = "Tipo de Marca"
        Ca.Width = 125
        Ca.NullText = ""
        Ca.Alignment = HorizontalAlignment.Left
        Ca.ReadOnly = True
        marSty.GridColumnStyles.Add(Ca)

        Dim Cil As New DataGridTextBoxColumn()
        Cil.MappingName = "Tracción"
        Cil.HeaderText = "Tracción de Marca"
        Cil.Width = 110
        Cil.NullText = "0"
        Cil.Alignment = HorizontalAlignment.Left
        Cil.ReadOnly = True
        marSty.GridColumnStyles.Add(Cil)

        Dim Cc As New DataGridTextBoxColumn()
        Cc.Alignment = HorizontalAlignment.Left
        Cc.ReadOnly = True
        Cc.MappingName = "Cilindros"
        Cc.HeaderText = "Cilindros de Marca"
        Cc.Width = 130
        Cc.NullText = ""

        marSty.GridColumnStyles.Add(Cc)

        Dim ApM As New DataGridTextBoxColumn()
        ApM.Alignment = HorizontalAlignment.Left
        ApM.ReadOnly = True
        ApM.MappingName = "Puertas"

        ApM.HeaderText = "Puertas de Marca"
        ApM.Width = 160
        ApM.NullText = "1"

        marSty.GridColumnStyles.Add(ApM)


        DataGrid2.TableStyles.Add(marSty)


    End Sub
    Private Sub HideWindow()
        Me.Hide()
    End Sub

End Class
End Namespace
