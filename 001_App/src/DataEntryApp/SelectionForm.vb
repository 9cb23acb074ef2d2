Imports MySql.Data.MySqlClient

Namespace DataEntryApp
Public NotInheritable Class SelectionForm

    ''' <summary>
    ''' Shared, so the last choice outlives this form instance.
    ''' </summary>
    Public Shared SelectedValue As String
    Public Shared SelectedTextBox As TextBox

    Private Sub SelectionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'THIS IS THE 'BRING CLIENTS IN
        Dim MyConnection As MySqlConnection = New MySqlConnection

        Dim Command As MySqlCommand = New MySqlCommand
        Dim MyAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim MyCombolist As New DataTable
        Dim Grid1 As New DataGridTableStyle
        Grid1.AlternatingBackColor = Color.GhostWhite
        Grid1.SelectionBackColor = Color.LightSteelBlue
        ' The technique used to adjust column widths and alignment is to create a
        ' column style, set its properties, and add
        ' it to the collection. The only alignment accepted is the default value,
        ' and values other than -1 (which accepts the default) 
        ' generate an exception. The default column width is 75, but the column 
        ' widths can also be set to other values.
        Dim Coll1 As New System.Windows.Forms.DataGridTextBoxColumn
        ' Must match the selected column's name, or this style is not applied.
        Coll1.MappingName = "Client_Name"
        Coll1.HeaderText = "Clients in Portal"
        Coll1.Width = 220
        Coll1.NullText = ""
        Coll1.Alignment = HorizontalAlignment.Left
        Coll1.ReadOnly = True

        Grid1.GridColumnStyles.Add(Coll1)

        ' Add the table style to the collection.
        ResultGrid.TableStyles.Add(Grid1)
        Dim customerTable As String = "`login`"
        Dim MyQuery As String = "SELECT DISTINCT Client_Name FROM `login`"
        MyQuery = MyQuery
        MyConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                     ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
                                     ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        Try
            MyConnection.Open()
            Try
                Command.Connection = MyConnection
                Command.CommandText = MyQuery
                MyAdapter.SelectCommand = Command
                ' On a query failure the table stays empty and the grid shows no rows.
                MyAdapter.Fill(MyCombolist)
            Catch myerror As MySqlException
                MsgBox("Error caught, Compiler-9 " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Validation-script couldn't verify" & myerror.Message)
        Finally
            'THIS IS THE CLOSURE OF WHAT YOU TYPED IN
            'THIS IS THE CLOSURE OF WHAT YOU TYPED IN
            If (MyConnection.State <> ConnectionState.Closed) Then MyConnection.Close()

        End Try

        ResultGrid.DataSource = MyCombolist
        ' Same table object as the grid, so both share one position and the text follows the
        ' selected grid row.
        If MyCombolist.Columns.Contains("Client_Name") Then
            ClientTextBox.DataBindings.Add(New Binding("text", MyCombolist, "Client_Name"))
        End If
    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        ' Both buttons return DialogResult.OK, so callers tell them apart only through
        ' SelectedValue.
        SelectedValue = "Cancel"
        Me.Hide()
    End Sub

    Private Sub SelectButton_Click() Handles SelectButton.Click
        SelectedValue = "OK"
        ' Hands over the control, not its text; Hide keeps it alive, so the caller reads the row
        ' current at that moment.
        SelectedTextBox = ClientTextBox
        Me.Hide()
    End Sub
End Class
End Namespace
