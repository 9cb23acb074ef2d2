' Runs report queries against a MySQL database and loads each result into the shared ResultTable3
' for display. Each Load…Report method follows the same path. It clears ResultTable3 and builds a
' select statement from the form's combo and text boxes, adding a date condition when chkAdvanced
' is checked. It then opens a connection with the server, user and password read from LoginForm,
' fills the table, closes the connection and calls UpdateRecordCount2. Table and column names
' typed or picked by the user go through QuoteIdentifier, while compared values go in as command
' parameters. The methods share only ResultTable3 and the form controls, so the table holds
' whatever the last report loaded.
Imports App.Controls

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Wraps each dot-separated part of a name in MySQL backticks so it can be placed in SQL text
	''' as an identifier. For example, "sales.orders" becomes "`sales`.`orders`" and "a`b" becomes
	''' "`a``b`".
	''' </summary>
	Private Shared Function QuoteIdentifier(ByVal name As String) As String
		' Splitting on dots quotes a qualified name part by part. An empty name still yields one
		' empty part, so the result is "``".
		Dim parts As String() = name.Split("."c)
		For i As Integer = 0 To parts.Length - 1
			' Trim drops spaces around dots, so "sales . orders" gives the same result as
			' "sales.orders". Doubling an embedded backtick keeps it inside the quoted name
			' instead of ending it.
			parts(i) = "`" & parts(i).Trim().Replace("`", "``") & "`"
		Next
		Return String.Join(".", parts)
	End Function

	''' <summary>
	''' Lists paid, processingFee and paidBy from the table named in TableCombo. Rows qualify when
	''' the column named in ColumnCombo is non-null and paidFor equals FilterCombo. ResultTable3 is
	''' cleared first because Fill adds rows rather than replacing them, so without the clear the
	''' rows of earlier reports would pile up.
	''' </summary>
	Private Sub LoadSalesReport()

		Dim sconn As New MySql.Data.MySqlClient.MySqlConnection
		Dim scmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim sdat As New MySql.Data.MySqlClient.MySqlDataAdapter
		Dim strSQL As String

		' define the command string which interrogates the database
		ResultTable3.Clear()

		strSQL = "select paid, processingFee, paidBy from " & QuoteIdentifier(TableCombo.Text) &
				" where " & QuoteIdentifier(ColumnCombo.Text) & " is not null and paidFor = @filter"
		' The parameter is added before the checkbox test. The advanced branch replaces only the
		' SQL text, so @filter stays on the command and is used by both forms of the query.
		scmd.Parameters.AddWithValue("@filter", FilterCombo.Text)

		If chkAdvanced.Checked = True Then

			' The advanced query is the base query plus a date clause. DateBox.Text is sent as a
			' string for MySQL to compare with date(paymentDate), so it has to be in a form the
			' server can read as a date.
			strSQL = "select paid, processingFee, paidBy from " & QuoteIdentifier(TableCombo.Text) &
					" where " & QuoteIdentifier(ColumnCombo.Text) & " is not null and paidFor = @filter" &
					" and date (paymentDate) = @date"
			scmd.Parameters.AddWithValue("@date", DateBox.Text)

		End If

		' set the connection string to access the database
		sconn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";user id=" & LoginForm._lastUserBox.Text &
				";password=" & LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text


		' The outer Catch reports a MySqlException from Open and the inner Catch one from Fill,
		' which separates connection failures from query failures. Exceptions of other types are
		' not caught here, but Finally still runs.
		Try

			' If the LoginForm values are empty or wrong, Open throws a MySqlException that the
			' outer Catch reports.
			sconn.Open()

			Try

				scmd.Connection = sconn
				scmd.CommandText = strSQL
				sdat.SelectCommand = scmd
				' The adapter uses the connection already opened and leaves it open for Finally to
				' close. Clear removed only rows, so columns added by an earlier report with
				' different fields remain in ResultTable3.
				sdat.Fill(ResultTable3)

			Catch mse As MySql.Data.MySqlClient.MySqlException

				MsgBox("sqlException in " & mse.Message)

			End Try

		Catch ex As MySql.Data.MySqlClient.MySqlException

			MessageBox.Show("Error connecting to the server: " & ex.Message)

		Finally
			' The state check avoids closing a connection that never opened, for example when Open
			' failed.
			If sconn.State <> ConnectionState.Closed Then
				sconn.Close()
			End If
		End Try

		' This runs after success and after either caught error, so after a failure the count
		' reflects the emptied table.
		UpdateRecordCount2()

	End Sub

	''' <summary>
	''' Totals paid and allFees over the table and column the user chose. An aggregate without GROUP
	''' BY returns one row, and when nothing matches, that row holds NULL sums instead of no row at
	''' all.
	''' </summary>
	Private Sub LoadInventoryReport()

		Dim sconn As New MySql.Data.MySqlClient.MySqlConnection
		Dim scmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim sdat As New MySql.Data.MySqlClient.MySqlDataAdapter
		Dim strSQL As String

		' define the command string which interrogates the database
		ResultTable3.Clear()

		' Unlike the sales report, no paidFor condition applies, so FilterCombo is ignored here.
		strSQL = "select sum(paid) paid, sum(allFees) allFees from " & QuoteIdentifier(TableCombo.Text) &
				" where " & QuoteIdentifier(ColumnCombo.Text) & " is not null"

		If chkAdvanced.Checked = True Then

			strSQL = "select sum(paid) paid, sum(allFees) allFees from " & QuoteIdentifier(TableCombo.Text) &
					" where " & QuoteIdentifier(ColumnCombo.Text) & " is not null" &
					" and date (paymentDate) = @date"
			' The date is the only parameter, and only in advanced mode. The base query has none.
			scmd.Parameters.AddWithValue("@date", DateBox.Text)

		End If

		' set the connection string to access the database
		sconn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";user id=" & LoginForm._lastUserBox.Text &
				";password=" & LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text


		Try

			sconn.Open()

			Try

				scmd.Connection = sconn
				scmd.CommandText = strSQL
				sdat.SelectCommand = scmd
				sdat.Fill(ResultTable3)

			Catch mse As MySql.Data.MySqlClient.MySqlException

				MsgBox("sqlException in " & mse.Message)

			End Try

		Catch ex As MySql.Data.MySqlClient.MySqlException

			MessageBox.Show("Error connecting to the server: " & ex.Message)

		Finally
			If sconn.State <> ConnectionState.Closed Then
				sconn.Close()
			End If
		End Try

		UpdateRecordCount2()

	End Sub

	''' <summary>
	''' Finds payments in the fixed payments table whose first name, last name and paidFor all match
	''' exactly.
	''' </summary>
	Private Sub LoadCustomerReport()

		Dim sconn As New MySql.Data.MySqlClient.MySqlConnection
		Dim scmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim sdat As New MySql.Data.MySqlClient.MySqlDataAdapter
		Dim strSQL As String

		' define the command string which interrogates the database
		ResultTable3.Clear()

		strSQL = "select firstName, lastName, paid, paidBy from payments" &
				" where firstName = @first and lastName = @last and paidFor = @filter"
		scmd.Parameters.AddWithValue("@first", FirstNameBox.Text)
		scmd.Parameters.AddWithValue("@last", LastNameBox.Text)
		scmd.Parameters.AddWithValue("@filter", FilterCombo.Text)

		If chkAdvanced.Checked = True Then

			' Advanced mode also returns a payment column from date(paymentDate), so the column
			' set of ResultTable3 differs between the two modes.
			strSQL = "select firstName, lastName, paid, paidBy, date (paymentDate) payment from payments" &
					" where firstName = @first and lastName = @last and paidFor = @filter" &
					" and date (paymentDate) = @date"
			scmd.Parameters.AddWithValue("@date", DateBox.Text)

		End If

		' set the connection string to access the database
		sconn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";user id=" & LoginForm._lastUserBox.Text &
				";password=" & LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text


		Try

			sconn.Open()

			Try

				scmd.Connection = sconn
				scmd.CommandText = strSQL
				sdat.SelectCommand = scmd
				sdat.Fill(ResultTable3)

			Catch mse As MySql.Data.MySqlClient.MySqlException

				MsgBox("sqlException in " & mse.Message)

			End Try

		Catch myerror As MySql.Data.MySqlClient.MySqlException

			MessageBox.Show("Error connecting to the server: " & myerror.Message)

		Finally
			If sconn.State <> ConnectionState.Closed Then
				sconn.Close()
			End If
		End Try

		UpdateRecordCount2()

	End Sub

	''' <summary>
	''' Lists every payment for the named person, of any paidFor value, with the payment date shown
	''' as a date without time.
	''' </summary>
	Private Sub LoadOrderReport()

		Dim sconn As New MySql.Data.MySqlClient.MySqlConnection
		Dim scmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim sdat As New MySql.Data.MySqlClient.MySqlDataAdapter
		Dim strSQL As String

		' define the command string which interrogates the database
		ResultTable3.Clear()

		strSQL = "select paidFor, paid, date (paymentDate) payment from payments" &
				" where firstName = @first and lastName = @last"
		scmd.Parameters.AddWithValue("@first", FirstNameBox.Text)
		scmd.Parameters.AddWithValue("@last", LastNameBox.Text)

		If chkAdvanced.Checked = True Then

			strSQL = "select paidFor, paid, date (paymentDate) payment from payments" &
					" where firstName = @first and lastName = @last" &
					" and date (paymentDate) = @date"
			scmd.Parameters.AddWithValue("@date", DateBox.Text)

		End If

		' set the connection string to access the database
		sconn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";user id=" & LoginForm._lastUserBox.Text &
				";password=" & LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text


		Try

			sconn.Open()

			Try

				scmd.Connection = sconn
				scmd.CommandText = strSQL
				sdat.SelectCommand = scmd
				sdat.Fill(ResultTable3)

			Catch mse As MySql.Data.MySqlClient.MySqlException

				MsgBox("sqlException in " & mse.Message)

			End Try

		Catch myerror As MySql.Data.MySqlClient.MySqlException

			MessageBox.Show("Error connecting to the server: " & myerror.Message)

		Finally
			If sconn.State <> ConnectionState.Closed Then
				sconn.Close()
			End If
		End Try

		UpdateRecordCount2()

	End Sub

	''' <summary>
	''' Lists payments made by the method chosen in GroupCombo for the paidFor value in FilterCombo.
	''' </summary>
	Private Sub LoadShipmentReport()

		Dim sconn As New MySql.Data.MySqlClient.MySqlConnection
		Dim scmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim sdat As New MySql.Data.MySqlClient.MySqlDataAdapter
		Dim strSQL As String

		' define the command string which interrogates the database
		ResultTable3.Clear()

		strSQL = "select paidBy, paid, date (paymentDate) payment from payments" &
				" where paymentMethod = @group and paidFor = @filter"
		scmd.Parameters.AddWithValue("@group", GroupCombo.Text)
		scmd.Parameters.AddWithValue("@filter", FilterCombo.Text)

		If chkAdvanced.Checked = True Then

			' The conditions appear in a different order than in the base query. Parameters bind
			' by name, so the order does not affect @group or @filter.
			strSQL = "select paidBy, paid, date (paymentDate) payment from payments" &
					" where paymentMethod = @group and date (paymentDate) = @date" &
					" and paidFor = @filter"
			scmd.Parameters.AddWithValue("@date", DateBox.Text)

		End If

		' set the connection string to access the database
		sconn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";user id=" & LoginForm._lastUserBox.Text &
				";password=" & LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text


		Try

			sconn.Open()

			Try

				scmd.Connection = sconn
				scmd.CommandText = strSQL
				sdat.SelectCommand = scmd
				sdat.Fill(ResultTable3)

			Catch mse As MySql.Data.MySqlClient.MySqlException

				MsgBox("sqlException in " & mse.Message)

			End Try

		Catch myerror As MySql.Data.MySqlClient.MySqlException

			MessageBox.Show("Error connecting to the server: " & myerror.Message)

		Finally
			If sconn.State <> ConnectionState.Closed Then
				sconn.Close()
			End If
		End Try

		UpdateRecordCount2()

	End Sub

	''' <summary>
	''' Lists the amount column rather than paid, filtered only by payment method and, in advanced
	''' mode, by date.
	''' </summary>
	Private Sub LoadPaymentReport()

		Dim sconn As New MySql.Data.MySqlClient.MySqlConnection
		Dim scmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim sdat As New MySql.Data.MySqlClient.MySqlDataAdapter
		Dim strSQL As String

		' define the command string which interrogates the database
		ResultTable3.Clear()

		strSQL = "select amount, paidBy, date (paymentDate) payment from payments" &
				" where paymentMethod = @group"
		scmd.Parameters.AddWithValue("@group", GroupCombo.Text)

		If chkAdvanced.Checked = True Then

			strSQL = "select amount, paidBy, date (paymentDate) payment from payments" &
					" where paymentMethod = @group" &
					" and date (paymentDate) = @date"
			scmd.Parameters.AddWithValue("@date", DateBox.Text)

		End If

		' set the connection string to access the database
		sconn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";user id=" & LoginForm._lastUserBox.Text &
				";password=" & LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text


		Try

			sconn.Open()

			Try

				scmd.Connection = sconn
				scmd.CommandText = strSQL
				sdat.SelectCommand = scmd
				sdat.Fill(ResultTable3)

			Catch mse As MySql.Data.MySqlClient.MySqlException

				MsgBox("sqlException in " & mse.Message)

			End Try

		Catch myerror As MySql.Data.MySqlClient.MySqlException

			MessageBox.Show("Error connecting to the server: " & myerror.Message)

		Finally
			If sconn.State <> ConnectionState.Closed Then
				sconn.Close()
			End If
		End Try

		UpdateRecordCount2()

	End Sub

	''' <summary>
	''' Takes the table name from SearchBox and the column name from NotesBox instead of the combos.
	''' These are free text, so QuoteIdentifier is the only processing they get.
	''' </summary>
	Private Sub LoadStaffReport()

		Dim sconn As New MySql.Data.MySqlClient.MySqlConnection
		Dim scmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim sdat As New MySql.Data.MySqlClient.MySqlDataAdapter
		Dim strSQL As String

		' define the command string which interrogates the database
		ResultTable3.Clear()

		' A name with a dot is split into qualified parts by QuoteIdentifier, so "db.t" refers to
		' table t in schema db.
		strSQL = "select paidBy, firstName, lastName from " & QuoteIdentifier(SearchBox.Text) &
				" where " & QuoteIdentifier(NotesBox.Text) & " is not null and paidFor = @filter"
		scmd.Parameters.AddWithValue("@filter", FilterCombo.Text)

		If chkAdvanced.Checked = True Then

			strSQL = "select paidBy, firstName, lastName from " & QuoteIdentifier(SearchBox.Text) &
					" where " & QuoteIdentifier(NotesBox.Text) & " is not null and paidFor = @filter" &
					" and date (paymentDate) = @date"
			scmd.Parameters.AddWithValue("@date", DateBox.Text)

		End If

		' set the connection string to access the database
		sconn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";user id=" & LoginForm._lastUserBox.Text &
				";password=" & LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text


		Try

			sconn.Open()

			Try

				scmd.Connection = sconn
				scmd.CommandText = strSQL
				sdat.SelectCommand = scmd
				sdat.Fill(ResultTable3)

			Catch mse As MySql.Data.MySqlClient.MySqlException

				MsgBox("sqlException in " & mse.Message)

			End Try

		Catch myerror As MySql.Data.MySqlClient.MySqlException

			MessageBox.Show("Error connecting to the server: " & myerror.Message)

		Finally
			If sconn.State <> ConnectionState.Closed Then
				sconn.Close()
			End If
		End Try

		UpdateRecordCount2()

	End Sub

	''' <summary>
	''' Same single-row totals as the inventory report, but sums processingFee instead of allFees
	''' and reads the table and column from the text boxes.
	''' </summary>
	Private Sub LoadSupplierReport()

		Dim sconn As New MySql.Data.MySqlClient.MySqlConnection
		Dim scmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim sdat As New MySql.Data.MySqlClient.MySqlDataAdapter
		Dim strSQL As String

		' define the command string which interrogates the database
		ResultTable3.Clear()

		strSQL = "select sum(paid) paid, sum(processingFee) processingFee from " & QuoteIdentifier(SearchBox.Text) &
				" where " & QuoteIdentifier(NotesBox.Text) & " is not null"

		If chkAdvanced.Checked = True Then

			strSQL = "select sum(paid) paid, sum(processingFee) processingFee from " & QuoteIdentifier(SearchBox.Text) &
					" where " & QuoteIdentifier(NotesBox.Text) & " is not null" &
					" and date (paymentDate) = @date"
			' As in the other reports, the date parameter is attached only when the date clause is
			' present in the text.
			scmd.Parameters.AddWithValue("@date", DateBox.Text)

		End If

		' set the connection string to access the database
		sconn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";user id=" & LoginForm._lastUserBox.Text &
				";password=" & LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text


		Try

			sconn.Open()

			Try

				scmd.Connection = sconn
				scmd.CommandText = strSQL
				sdat.SelectCommand = scmd
				sdat.Fill(ResultTable3)

			Catch mse As MySql.Data.MySqlClient.MySqlException

				MsgBox("sqlException in " & mse.Message)

			End Try

		Catch myerror As MySql.Data.MySqlClient.MySqlException

			MessageBox.Show("Error connecting to the server: " & myerror.Message)

		Finally
			If sconn.State <> ConnectionState.Closed Then
				sconn.Close()
			End If
		End Try

		UpdateRecordCount2()

	End Sub

	''' <summary>
	''' Looks up rows in the items table whose item equals SortCombo and whose paidFor equals
	''' FilterCombo. There is no advanced branch, so chkAdvanced and DateBox have no effect on this
	''' report.
	''' </summary>
	Private Sub LoadAuditReport()

		Dim sconn As New MySql.Data.MySqlClient.MySqlConnection
		Dim scmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim sdat As New MySql.Data.MySqlClient.MySqlDataAdapter
		Dim strSQL As String

		' define the command string which interrogates the database
		ResultTable3.Clear()

		strSQL = "select item, quant, value from items" &
				" where item = @sort and paidFor = @filter"
		scmd.Parameters.AddWithValue("@sort", SortCombo.Text)
		scmd.Parameters.AddWithValue("@filter", FilterCombo.Text)

		' set the connection string to access the database
		sconn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";user id=" & LoginForm._lastUserBox.Text &
				";password=" & LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text


		' Error handling matches the other reports: connect errors and query errors get separate
		' messages, and the connection is closed in Finally.
		Try

			sconn.Open()

			Try

				scmd.Connection = sconn
				scmd.CommandText = strSQL
				sdat.SelectCommand = scmd
				sdat.Fill(ResultTable3)

			Catch mse As MySql.Data.MySqlClient.MySqlException

				MsgBox("sqlException in " & mse.Message)

			End Try

		Catch myerror As MySql.Data.MySqlClient.MySqlException

			MessageBox.Show("Error connecting to the server: " & myerror.Message)

		Finally
			If sconn.State <> ConnectionState.Closed Then
				sconn.Close()
			End If
		End Try

		' The record count is refreshed even when the query failed and the table stayed empty.
		UpdateRecordCount2()

	End Sub

End Class
End Namespace
