' Loads query results from a MySQL server into a read-only, two-column grid when the form opens.
' The server, user and password come from the login form's saved boxes. A text box is bound to one
' column of the same table, so it shows that column for the grid's current row. One image button
' copies that value into the main form and hides this form; the other button only hides it.
Option Explicit On 

Imports MySql.Data.MySqlClient 'This is for MySql 

Namespace AboutBox
Friend NotInheritable Class QueryResultsForm
    Inherits System.Windows.Forms.Form

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub QueryResultsForm_Load(ByVal eventSender As System.Object, _
    ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapt As New MySqlDataAdapter
        Dim rec As New DataTable

        ' set the appropriate Table Style properties.
        Dim ts1 As New DataGridTableStyle()

        ' Set other properties.
        ts1.AlternatingBackColor = Color.GhostWhite
        ts1.SelectionBackColor = Color.LightSteelBlue

        ' Create a column style
        Dim c1 As New DataGridTextBoxColumn
        ' The mapping, header and null-display texts come from decoding calls keyed by numbers. A
        ' mapping name must match a column returned by the query, or that column shows no data.
        c1.MappingName = Global.App.Text.StringDecryptor.DecryptString(41961841)
        c1.HeaderText = Global.App.Text.StringDecoder3.DecodeString(41961846)
        c1.Width = 205
        c1.NullText = Global.App.Text.StringDecoder.GetString(41961796)
        c1.Alignment = HorizontalAlignment.Left
        c1.ReadOnly = True
        ts1.GridColumnStyles.Add(c1)

        ' The style is attached before c2 is added, but c2 still appears because the grid holds
        ' this same ts1 object.
        Me.DataGrid1.TableStyles.Add(ts1)

        Dim c2 As New DataGridTextBoxColumn
        c2.MappingName = Global.App.Text.StringTable.Decode(41961852)
        c2.HeaderText = Global.App.Text.LookupTables2.Decode(41961839)
        c2.Width = 260
        c2.NullText = Global.App.Text.LookupTables.Decode(41961839)
        c2.Alignment = HorizontalAlignment.Left
        c2.ReadOnly = True
        ts1.GridColumnStyles.Add(c2)

        Dim sqlSelect As String = Global.App.Text.StringDecoder3.DecodeString(41961847)

        con.ConnectionString = Global.App.Text.StringDecryptor.DecryptString(41961795) & _
        Dialer.LoginForm.SavedServerBox.Text & Global.App.Text.StringTable.Decode(41961801) & Dialer.LoginForm.SavedUsernameBox.Text & _
        Global.App.Text.StringTable.Decode(41961802) & _
         Dialer.LoginForm.SavedPasswordBox.Text & Global.App.Text.StringTable.Decode(41961803)

        ' This is where the DataBase opens

        Try
            con.Open() ' Open connection
            ' The inner handler reports failures while filling the table and the outer one reports
            ' failures while opening. Finally closes the connection only if it is no longer
            ' Closed.
            Try

                cmd.Connection = con
                cmd.CommandText = sqlSelect
                adapt.SelectCommand = cmd

                adapt.Fill(rec)
                DataGrid1.DataSource = rec
            Catch ex As MySqlException
                MsgBox(Global.App.Text.StringDecoder.GetString(41961838) & ex.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show(Global.App.Text.LookupTables4.Decode(41961835) & ex.Message)
        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try


        ' This binding is added after the connection closes, because rec already holds the rows in
        ' memory.
        URLBOX.DataBindings.Add(New Binding(Global.App.Text.StringDecoder3.DecodeString(41961840), rec, Global.App.Text.LookupTables3.DecodeString(41961750)))

    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' This copies whichever row is current in the grid, through URLBOX's binding.
        Dialer.MainForm.SharedTextBox63.Text = URLBOX.Text
        Dialer.MainForm.SharedTextBox64.Text = Global.App.Text.StringDecoder2.GetString(41961852)
        Me.Hide()
    End Sub
End Class
End Namespace
