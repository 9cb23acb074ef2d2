' Decides, when the form first loads, whether the database already holds data. A count query runs
' over a connection built from the server, user and password last entered on LoginForm. A zero
' result leads to InsertRecord, and any other result leads straight to LoadData. InsertRecord
' opens its own connection, runs one parameterised command with 120 named parameters that all
' carry the same string value, and then calls LoadData itself, so both branches normally end in
' LoadData. Database errors are reported in message boxes rather than rethrown, and each method
' closes the connection it opened in its Finally block.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Data.SqlClient

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hide keeps the form object and its controls alive instead of disposing them. WinForms raises
    ''' Load only before a form is first shown, so showing this same instance again does not repeat
    ''' the count check in MainForm2_Load.
    ''' </summary>
    Private Sub HideForm() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Runs once, before the form is first shown. Control passes to InsertRecord or LoadData while
    ''' this connection is still open, so InsertRecord works over a second connection of its own.
    ''' The connection opened here is closed only after that call returns.
    ''' </summary>
    Private Sub MainForm2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dbConnection As New MySqlConnection()
        Dim dbDataAdapter As New MySqlDataAdapter()
        Dim dbCommand As New MySqlCommand()

        ' The query text comes from a lookup table. Its single scalar result must be convertible
        ' by CInt, because that number alone picks the branch below.
        Dim countQuery As [String] = App.Lookup.LookupTables3.GetString(393195588)

        ' Lookup fragments are interleaved with the current Text of LoginForm's shared server,
        ' user and password boxes, so the connection uses whatever those boxes hold at the moment
        ' this form loads.
        dbConnection.ConnectionString = App.Lookup.StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & App.Lookup.LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text & App.Lookup.LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & App.Lookup.LookupTables7.GetString(393197497)

        Try
            ' Failures from Open reach the outer handler. Failures after the connection is open
            ' reach the inner handler, and that includes any MySqlException thrown out of
            ' InsertRecord or LoadData, because both calls run inside the inner Try.
            dbConnection.Open()
            Try
                dbCommand.Connection = dbConnection
                dbCommand.CommandText = countQuery
                dbDataAdapter.SelectCommand = dbCommand
                ' Worked example: a result of 0 routes to InsertRecord, which itself ends by
                ' calling LoadData, while a result of 5 routes straight to LoadData. A NULL result
                ' would make CInt throw InvalidCastException, which neither MySqlException handler
                ' catches.
                Dim x As Integer = CInt(dbCommand.ExecuteScalar())
                If x = 0 Then
                    InsertRecord()
                Else
                    LoadData()
                End If
            Catch dbException As MySqlException
                ' The error is shown with a lookup prefix and then swallowed, so the form still
                ' opens even though neither branch completed.
                MsgBox(App.Lookup.LookupTables3.GetString(393197363) + dbException.Message)
            End Try
        Catch dbException As MySqlException
            ' Reached when Open fails, for example on a wrong server name or wrong credentials
            ' taken from LoginForm. Its prefix differs from the inner handler's, which tells the
            ' two failure points apart.
            MessageBox.Show(App.Lookup.Lexicon.GetString(393197362) + dbException.Message)
        Finally
            ' When Open threw, State is still Closed and this check skips the Close call.
            ' Otherwise the connection is released whichever branch ran.
            If dbConnection.State <> ConnectionState.Closed Then
                dbConnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs one parameterised command over its own connection, then calls LoadData. MainForm2_Load
    ''' calls it only when the count query returned 0, and it reaches LoadData whether or not the
    ''' command succeeded.
    ''' </summary>
    Private Sub InsertRecord()
        Dim connection As New MySqlConnection()
        Dim command As New MySqlCommand()
        Dim adapter As New MySqlDataAdapter()
        ' Every parameter below receives this one value, the String conversion of DBNull.Value.
        ' What reaches the command is therefore a string, not the DBNull object itself.
        Dim emptyValue As [String] = DBNull.Value.ToString()

        ' This is built the same way as the connection string in MainForm2_Load. Any change to one
        ' must be made in the other too.
        Dim connectionString As [String] = App.Lookup.Lexicon.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & App.Lookup.LookupTables5.GetString(393197360) & App.Controls.LoginForm._lastUserBox.Text & App.Lookup.LookupTables5.GetString(393197367) & App.Controls.LoginForm._lastPasswordBox.Text & App.Lookup.LookupTables5.GetString(393197366)

        ' This connection is separate from the one MainForm2_Load still holds open while calling
        ' this method.
        connection.ConnectionString = connectionString
        command.Connection = connection

        Try

            ' Open sits inside the Try, so an unreachable server is reported by the handler below
            ' and the method still falls through to LoadData.
            connection.Open()
            ' The parameters below are added by name, so each name must match a placeholder in
            ' this looked-up text. Any change to the placeholders here needs a matching change to
            ' the names below.
            command.CommandText = App.Lookup.StringTable.GetString(393195642)
            command.Prepare()

            ' Parameters are added in 24 groups of five, 120 in all. Each group takes one name
            ' from each of the same five lookup sources, in the same order.
            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195650), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195641), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195605), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195595), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519276), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195649), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195640), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195604), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195594), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519277), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195648), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195647), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195595), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195593), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519278), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195655), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195646), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195594), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195592), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519279), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195654), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195645), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195593), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195599), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519272), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195653), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195644), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195592), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195598), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519273), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195652), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195635), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195599), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195597), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519274), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195771), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195634), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195598), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195596), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519275), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195770), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195633), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195597), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195587), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519188), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195769), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195632), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195596), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195586), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519189), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195768), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195639), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195587), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195585), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519190), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195775), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195638), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195586), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195584), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519191), emptyValue)

            ' The pattern continues unchanged. Each group advances the key into every one of the
            ' five sources, and every parameter gets the same emptyValue.
            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195774), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195637), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195585), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195591), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519184), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195773), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195636), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195584), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195590), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519185), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195772), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195627), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195591), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195589), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519186), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195763), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195626), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195590), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195588), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519187), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195762), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195625), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195589), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195707), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519196), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195761), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195624), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195588), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195706), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519197), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195760), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195631), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195707), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195705), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519198), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195767), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195630), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195706), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195704), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519199), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195766), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195629), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195705), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195711), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519192), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195765), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195628), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195704), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195710), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519193), emptyValue)

            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195764), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195619), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195711), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195709), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519194), emptyValue)

            ' This is the last group. Once all 120 names are present, the command is executed in
            ' one call.
            command.Parameters.Add(App.Lookup.LookupTables4.GetString(393195755), emptyValue)
            command.Parameters.Add(App.Lookup.StringTable.GetString(393195618), emptyValue)
            command.Parameters.Add(App.Lookup.LookupTables.GetString(393195710), emptyValue)
            command.Parameters.Add(App.Lookup.Lexicon.GetString(393195708), emptyValue)
            command.Parameters.Add(Messages.StringTables.GetString(1577519195), emptyValue)

            ' The affected-row count returned here is not kept, so success is judged only by the
            ' absence of a MySqlException.
            command.ExecuteNonQuery()
        Catch dbException As MySqlException
            ' The error is shown and swallowed, so control still reaches the Finally and then
            ' LoadData.
            MsgBox(App.Lookup.LookupTables5.GetString(393197373) + dbException.Message)
        Finally
            ' Same guard as in MainForm2_Load: a connection whose Open failed is left untouched.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ' Runs after this method's connection is closed, on both the success path and the
        ' MySqlException path, so the form reloads its data after every insert attempt that ends
        ' normally or with a reported database error.
        LoadData()
    End Sub

End Class
End Namespace
