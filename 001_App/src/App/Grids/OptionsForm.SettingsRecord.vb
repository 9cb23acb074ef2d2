Imports MySql.Data.MySqlClient
Namespace App.Grids
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form
#Region " Private Methods "

    ''' <summary>
    ''' Hiding rather than closing keeps this instance and its loaded values alive. Showing it again
    ''' does not raise Load, so the settings check and insert run once per instance.
    ''' </summary>
    Private Sub HideForm() Handles ImageButton1.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Although named like a click handler, this runs on the form's Load event, which fires only
    ''' before the first display. Re-showing a hidden instance does not repeat the check. The
    ''' connection is built from the values currently in the login form's fields.
    ''' </summary>
    Private Sub CheckConnectionClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim query As String = Lookup.TitleTexts.GetString(393195881)

        conn.ConnectionString = Lookup.HintTexts.GetString(393197369) & App.Controls.LoginForm._lastServerBox.Text & Lookup.TextResources.GetString(393197368) & App.Controls.LoginForm._lastUserBox.Text & _
            Lookup.TextResources.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & Lookup.TextResources.GetString(393197374)

        Try

            conn.Open()

            Try

                With cmd
                    .Connection = conn
                    .CommandText = query

                End With

                adapter.SelectCommand = cmd

                ' The scalar result is converted implicitly to Integer. Only MySqlException is
                ' caught below. Any other exception leaves the handler after the Finally closes
                ' the connection, and the timer below is then never started.
                Dim count As Integer = cmd.ExecuteScalar()

                ' A count of zero means no settings row exists yet. Any other value, including
                ' more than one row, takes the load path.
                If count = 0 Then

                    'add Customer to database.

                    InsertEmptyRecord()

                Else

                    LoadAndBindData()

                End If

            Catch ex As MySqlException

                ' This handler covers failures of the count query after the connection opened. The
                ' outer handler covers failures of Open itself. Either way execution continues to
                ' the timer start.
                MsgBox(Lookup.TitleTexts.GetString(393197385) & ex.Message)

            End Try


        Catch ex As MySqlException

            MessageBox.Show(Lookup.LabelTexts.GetString(393197418) & ex.Message)

        Finally

            ' This runs even when Open threw, which is why the state is tested before closing.
            If (conn.State <> ConnectionState.Closed) Then conn.Close()

        End Try

        ' The timer starts whether the load succeeded, failed with a database error, or inserted a
        ' blank row. It also starts after the connection has been closed.
        RefreshTimer.Start()
    End Sub

    ''' <summary>
    ''' Inserts one settings row with every parameter set to the same empty value, then rebinds the
    ''' form. The rebind also happens when the insert fails, because it sits outside the Try.
    ''' </summary>
    Private Sub InsertEmptyRecord()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ' DBNull.Value.ToString() returns String.Empty. The columns therefore receive empty
        ' strings, not SQL NULL.
        Dim emptyValue As String = System.DBNull.Value.ToString()

        conn.ConnectionString = Lookup.LabelTexts.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & Lookup.MessageTexts.GetString(393197366) & App.Controls.LoginForm._lastUserBox.Text & _
            Lookup.MessageTexts.GetString(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & Lookup.MessageTexts.GetString(393197364)

        cmd.Connection = conn

        Try

            conn.Open()

            'with command objec, add query
            cmd.CommandText = Lookup.HintTexts.GetString(393195985)

            'insert into DB
            cmd.Prepare()

            ' There are 120 parameters, added by name. Each name must match a placeholder in the
            ' command text. A placeholder with no matching parameter makes ExecuteNonQuery fail.
            ' That failure is reported by the handler below, and no row is inserted.
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519382), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195984), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195851), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195922), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195929), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519383), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195991), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195850), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195921), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195928), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519376), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195990), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195849), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195920), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195935), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519377), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195989), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195848), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195927), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195934), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519378), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195988), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195855), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195926), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195933), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519379), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195979), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195854), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195925), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195932), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519388), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195978), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195853), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195924), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195923), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519389), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195977), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195852), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195915), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195922), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519390), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195976), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195843), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195914), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195921), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519391), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195983), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195842), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195913), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195920), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519384), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195982), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195841), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195912), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195927), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519385), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195981), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195840), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195919), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195926), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519386), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195980), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195847), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195918), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195925), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519387), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195971), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195846), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195917), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195924), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519364), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195970), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195845), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195916), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195915), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519365), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195969), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195844), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195907), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195914), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519366), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195968), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195963), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195906), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195913), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519367), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195975), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195962), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195905), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195912), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519360), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195974), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195961), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195904), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195919), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519361), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195973), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195960), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195911), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195918), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519362), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195972), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195967), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195910), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195917), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519363), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195579), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195966), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195909), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195916), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519372), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195578), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195965), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393195908), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195907), emptyValue)
            cmd.Parameters.Add(Messages.StringTables.GetString(1577519373), emptyValue)
            cmd.Parameters.Add(Lookup.HintTexts.GetString(393195577), emptyValue)
            cmd.Parameters.Add(Lookup.CaptionTexts.GetString(393195964), emptyValue)
            cmd.Parameters.Add(Lookup.LabelTexts.GetString(393196027), emptyValue)
            cmd.Parameters.Add(Lookup.ErrorTexts.GetString(393195906), emptyValue)

            ' If this fails, no row is written. The next time a form instance loads, the count is
            ' zero again and the insert is retried.
            cmd.ExecuteNonQuery()

        Catch ex As MySql.Data.MySqlClient.MySqlException

            ' Only database errors are reported here. The method still goes on to load and bind,
            ' which then finds no row.
            MsgBox(Lookup.MessageTexts.GetString(393197368) & ex.Message)

        Finally

            ' The connection is closed before the rebind, so the load below does not share it.
            If (conn.State <> ConnectionState.Closed) Then conn.Close()

        End Try

        'fill the combo box
        LoadAndBindData()

    End Sub

#End Region

End Class
End Namespace
