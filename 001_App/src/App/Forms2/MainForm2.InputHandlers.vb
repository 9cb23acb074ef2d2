' Handles input events on the main form: copying a managed-by value, switching between
' card-processing and administration-login layouts, filtering keystrokes, and checking the client
' ID when focus leaves the filter box. The refresh button looks up the highest client ID, using
' the server, user and password text held in the login form's shared boxes. It then writes either
' a starting code or the next number into the report box.
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
Imports App.Controls
Imports App.Lookup

Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    Private Sub OnCopyClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The copy happens only when the text is exactly "Self Managed". Any other value leaves
        ' the three target boxes unchanged.
        If ManagedByBox.Text = "Self Managed" Then
            ManagedByBox1.Text = ManagedByBox.Text
            ManagedByBox2.Text = ManagedByBox.Text
            ManagedByBox3.Text = ManagedByBox.Text

        End If

    End Sub

    ''' <summary>
    ''' Runs on every change of RadioButton1's checked state, so the Else branch runs whenever it
    ''' becomes unchecked.
    ''' </summary>
    Private Sub OnModeCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        If RadioButton1.Checked Then

            FirstPanel.Visible = True
            InputBox06.Visible = True
            InputBox05.Visible = True
            FullNameBox.Visible = False
            Me.CaptionLabel.Text = "Credit-Card Processing information for "
            ' Clears the credentials so the administration values set in the other branch do not
            ' carry over into card mode.
            UserBox.Clear()
            PasswordBox.Clear()

        Else

            FirstPanel.Visible = False
            InputBox06.Visible = False
            InputBox05.Visible = False
            FullNameBox.Visible = True
            Me.CaptionLabel.Text = "Administration Login information"
            UserBox.Text = "GatewayOperator"
            PasswordBox.Text = "<admin-password>"
        End If
    End Sub


    Public Function SanitizeInput(ByVal value As String) As String

        If value = "string" Then
            value = Replace(value, "`", "óÄò")
            value = Replace(value, "'", "'")
            value = Replace(value, LookupTables5.Ⴃ(393197509), Lexicon.Ⴃ(393197417))
        End If

        ' This replacement runs on every input, whether or not the branch above was taken.
        Return Regex.Replace(value, "Ç", "Úǹ")

    End Function


    Private Sub OnValueValidate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterBox.Leave

        ' IsNumeric returns False for empty text, so leaving the box empty also shows the error
        ' and puts focus back on it.
        If IsNumeric(FilterBox.Text) Then


        Else
            MessageBox.Show("Valid Client ID required !", "û", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FilterBox.Clear()
            FilterBox.Focus()
        End If

    End Sub

    Private Sub UpdateVisitCount()

        Dim connection As New MySqlConnection()
        Dim command As New MySqlCommand()
        Dim adapter As New MySqlDataAdapter()

        Dim sql As String
        Dim maxId As UInteger


        sql = "select max(clientId) from bzClients"

        ' The connection string is only usable after the login form's server, user and password
        ' boxes have been filled.
        connection.ConnectionString = LookupTables6.Ⴃ(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.Ⴃ(393197375) & App.Controls.LoginForm._lastUserBox.Text & _
        LookupTables4.Ⴃ(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.Ⴃ(393197373)

        Try
            connection.Open()

            Try

                command.Connection = connection
                command.CommandText = sql
                adapter.SelectCommand = command
                Dim scalar As Object = command.ExecuteScalar()
                ' MAX over an empty table returns DBNull, so maxId keeps its default of 0.
                If Not IsDBNull(scalar) Then
                    maxId = DirectCast(scalar, UInteger)
                End If

            Catch ex As MySqlException

                MsgBox("Error Adding Clients... " & ex.Message)

            End Try

        Catch myerror As MySqlException

            MessageBox.Show("Error Connecting to Database: " & myerror.Message)

        Finally

            ' The connection is closed whether the query succeeded or threw.
            If connection.State <> ConnectionState.Closed Then

                connection.Close()
            End If
        End Try

        Dim nextId As Integer
        nextId = Convert.ToInt32(maxId)

        ' Example: if the highest ID is 41, the box shows "42". If there are no rows or the
        ' connection failed, maxId stays 0 and the box shows "USA01".
        If nextId = 0 Then
            ReportBox.Text = "USA01"
        Else
            nextId = nextId + 1
            ReportBox.Text = nextId.ToString
        End If

    End Sub


    Private Sub OnFilterKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FilterBox.KeyPress


        Dim keyChar As Char

        keyChar = e.KeyChar


        ' Letters, digits, control keys such as backspace, and separators such as space are
        ' accepted. Any other key, for example "-", is swallowed by setting Handled.
        If Char.IsDigit(keyChar) Or Char.IsControl(keyChar) Or Char.IsLetter(keyChar) Or Char.IsSeparator(keyChar) Then

        Else

            e.Handled = True
        End If

    End Sub

    Private Sub OnReportKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ReportBox.KeyPress


        Dim keyChar As Char

        keyChar = e.KeyChar


        ' Uses the same character rule as the filter box.
        If Char.IsDigit(keyChar) Or Char.IsControl(keyChar) Or Char.IsLetter(keyChar) Or Char.IsSeparator(keyChar) Then

        Else

            e.Handled = True
        End If

    End Sub

    Private Sub OnRefreshClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Each click runs a new query, so the value shown reflects the table at the moment of the
        ' click.
        UpdateVisitCount()

    End Sub

End Class
End Namespace
