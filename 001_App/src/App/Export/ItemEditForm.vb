Imports MySql.Data.MySqlClient
Imports App.Controls
Namespace App.Export
''' <summary>
''' Dialog that adds one letter template row to maxadmin.library_template and then reloads the
''' shared letter list on FirstMenuDialog.
''' </summary>
Public NotInheritable Class ItemEditForm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        FileDialog.Filter = "Adobe Pdf Files (*.pdf)|*.pdf"
        FileDialog.ShowDialog()
        If FileDialog.FileName.Trim = "" Then Exit Sub
        PathBox.Text = FileDialog.FileName.ToString
    End Sub


    ''' <summary>
    ''' Prefills the form from the library_template row whose letttert_name equals
    ''' FirstMenuDialog.svr.Text. Bound text boxes show the first row found.
    ''' </summary>
    Private Sub OnLoading(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objgdscon As New MySqlConnection
        Dim objgdscmd As New MySqlCommand
        Dim objgdsda As New MySqlDataAdapter
        Dim objgdsdt As New DataTable

        objgdscon.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & _
                                "user id=" & App.Controls.LoginForm._lastUserBox.Text & "; " & _
                                "password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database=maxadmin; pooling=false"

        ' Keeps a space after the placeholder in case more SQL is appended.
        Dim strgdsend As String = " "
        Dim strgdssql As String = "Select * From maxadmin.library_template where maxadmin.library_template.letttert_name ="

        strgdssql = strgdssql & " ?letttert_name" & strgdsend

        ' pooling=false means each Open makes a fresh server connection, closed again in the
        ' Finally block.
        objgdscon.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & _
                                "user id=" & App.Controls.LoginForm._lastUserBox.Text & "; " & _
                                "password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database=maxadmin; pooling=false"

        Try
            objgdscon.Open()
            Try

                objgdscmd.Connection = objgdscon
                objgdscmd.CommandText = strgdssql
                objgdscmd.Parameters.Add("?letttert_name", FirstMenuDialog.svr.Text)
                objgdsda.SelectCommand = objgdscmd
                objgdsda.Fill(objgdsdt)

            Catch myerror As MySqlException

                MsgBox("Error in Filling Data Grid" & myerror.Message)

            End Try

        Catch myerror As MySqlException

            MessageBox.Show("Error in Conneting the Database" & myerror.Message)

        Finally

            If objgdscon.State <> ConnectionState.Closed Then
                objgdscon.Close()
            End If


        End Try

        LetterNameBox.DataBindings.Add(New Binding("Text", objgdsdt, "letttert_name"))
        DescriptionBox.DataBindings.Add(New Binding("Text", objgdsdt, "name"))
        PathBox.DataBindings.Add(New Binding("Text", objgdsdt, "path"))
        ' TypeBox and CategoryBox are 8-pixel boxes that only carry the stored category and
        ' description so the radio buttons below can be set from them.
        TypeBox.DataBindings.Add(New Binding("Text", objgdsdt, "category"))
        CategoryBox.DataBindings.Add(New Binding("Text", objgdsdt, "description"))
        ' These strings must match the ones CancelImageButton_Click writes. An unknown or empty
        ' value leaves the designer defaults, SATL and CRDT.
        If TypeBox.Text = "Satellite" Then
            OptionOne.Checked = True
        End If
        If TypeBox.Text = "Regular" Then
            OptionTwo.Checked = True
        End If
        If TypeBox.Text = "Delinquent" Then
            OptionThree.Checked = True
        End If
        If CategoryBox.Text = "Credit" Then
            ModeSix.Checked = True
        End If
        If CategoryBox.Text = "Check" Then
            ModeFive.Checked = True
        End If
        If CategoryBox.Text = "Cash" Then
            ModeSeven.Checked = True
        End If
        If CategoryBox.Text = "Acctransfer" Then
            ModeEight.Checked = True
        End If
        If CategoryBox.Text = "EFT" Then
            ModeNine.Checked = True
        End If


    End Sub

    Private Sub LetterLoad()
        Dim objgdscon As New MySqlConnection
        Dim objgdscmd As New MySqlCommand
        Dim objgdsda As New MySqlDataAdapter

        ' The shared table is emptied first, so it stays empty if the connection or fill fails.
        FirstMenuDialog.lettdt.Clear()
        Dim strgdssql As String


        ' Newest letters come first because of the descending id order.
        strgdssql = "Select * From maxadmin.bkgletters order by maxadmin.bkgletters.id desc "

        objgdscon.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & _
                                     "user id=" & App.Controls.LoginForm._lastUserBox.Text & "; " & _
                                     "password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database=maxadmin; pooling=false"
        Try
            objgdscon.Open()
            Try

                objgdscmd.Connection = objgdscon
                objgdscmd.CommandText = strgdssql
                objgdsda.SelectCommand = objgdscmd
                objgdsda.Fill(FirstMenuDialog.lettdt)

            Catch myerror As MySqlException

                MsgBox("Error in Filling Data Grid" & myerror.Message)

            End Try

        Catch myerror As MySqlException

            MessageBox.Show("Error in Conneting the Database" & myerror.Message)

        Finally

            If objgdscon.State <> ConnectionState.Closed Then
                objgdscon.Close()
            End If


        End Try
    End Sub

    ''' <summary>
    ''' Closes the dialog without saving anything.
    ''' </summary>
    Private Sub SaveImageButton_Click() Handles SaveImageButton.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' This handler does the save. It validates the boxes in order (letter name, description,
    ''' path); the first empty one gets focus and nothing is written.
    ''' </summary>
    Private Sub CancelImageButton_Click() Handles CancelImageButton.Click

        Dim gdsCon As New MySqlConnection
        Dim gdsCmd As New MySqlCommand
        Dim Cat, Desc As String


        If LetterNameBox.Text.Trim = "" Then
            MessageBox.Show("Empty Letter Name ! Insert the Letter Name ", "Library Wizard", MessageBoxButtons.OK, MessageBoxIcon.Error)
            LetterNameBox.Focus()
            Exit Sub

        ElseIf DescriptionBox.Text.Trim = "" Then
            MessageBox.Show("Empty Path ! Insert the Letter Path", "Library Wizard", MessageBoxButtons.OK, MessageBoxIcon.Error)
            DescriptionBox.Focus()
            Exit Sub

        ElseIf PathBox.Text.Trim = "" Then
            MessageBox.Show("Empty Letter Type! Insert the Letter Type", "Library Wizard", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PathBox.Focus()
            Exit Sub
        Else
            ' Each group always has one checked button, because the designer checks one and radio
            ' buttons in a group exclude each other. So Cat and Desc are always set.
            If OptionOne.Checked Then
                Cat = "Satellite"
            End If

            If OptionTwo.Checked Then
                Cat = "Regular"
            End If

            If OptionThree.Checked Then
                Cat = "Delinquent"
            End If

            If ModeSix.Checked Then
                Desc = "Credit"
            End If

            If ModeFive.Checked Then
                Desc = "Check"
            End If

            If ModeSeven.Checked Then
                Desc = "Cash"
            End If

            If ModeEight.Checked Then
                Desc = "Acctransfer"
            End If

            If ModeNine.Checked Then
                Desc = "EFT"
            End If
            gdsCon.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & _
                                      "user id=" & App.Controls.LoginForm._lastUserBox.Text & "; " & _
                                      "password=" & App.Controls.LoginForm._lastPasswordBox.Text & "; database=maxadmin; pooling=false"


            gdsCmd.Connection = gdsCon

            Try
                gdsCon.Open()
                gdsCmd.CommandText = "insert into maxadmin.library_template(sourcedata,name,letttert_name,path,category,description) values (?sourcedata,?name,?letttert_name,?path,?category,?description); "

                ' The source value is the same FirstMenuDialog.svr.Text that OnLoading uses to
                ' look rows up.
                gdsCmd.Parameters.Add("?sourcedata", FirstMenuDialog.svr.Text)
                gdsCmd.Parameters.Add("?name", DescriptionBox.Text)
                gdsCmd.Parameters.Add("?letttert_name", LetterNameBox.Text)
                gdsCmd.Parameters.Add("?path", PathBox.Text)
                gdsCmd.Parameters.Add("?category", Cat)
                gdsCmd.Parameters.Add("?description", Desc)

                gdsCmd.ExecuteNonQuery()

            Catch myerror As MySqlException

                MsgBox("Error Updating the Data in Solution!" & myerror.Message)

            Finally

                If gdsCon.State <> ConnectionState.Closed Then
                    gdsCon.Close()
                End If

            End Try
        End If
        ' Reached only after the insert branch. It runs even when the insert failed, because the
        ' MySqlException is caught above.
        ' The letters grid lets go of the table during the fill: Mono's DataGrid, moved by the
        ' fill while it still shows the old rows, fails inside its CurrentCell and from then on
        ' ignores every change of row (no CurrentCellChanged, so the chosen letter stays).
        Dim row As Integer = FirstMenuDialog.rowindex
        FirstMenuDialog.lettgrid.DataSource = Nothing
        LetterLoad()
        Me.Hide()

        ' The refilled grid is bound anew and reselected at the row index stored before this
        ' dialog opened; binding moves the grid's current row, so the index was kept aside.
        FirstMenuDialog.lettgrid.DataSource = FirstMenuDialog.lettdt
        FirstMenuDialog.lettgrid.CurrentRowIndex = row
        FirstMenuDialog.lettgrid.Select(row)

    End Sub

End Class
End Namespace
