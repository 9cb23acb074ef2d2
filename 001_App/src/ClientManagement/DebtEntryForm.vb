Option Explicit On
Imports MySql.Data.MySqlClient
Imports App.Lookup
Imports Messages
Imports App.Controls
Imports DataEntryApp

Namespace ClientManagement
''' <summary>
''' Loads the debt record for the portfolio code in DataCache.PortfolioInput, binds it to the
''' controls, saves edits with a parameterized update, then refills DataCache.DebtTable.
''' </summary>
Public NotInheritable Class DebtEntryForm
  Sub New()

    ' This call is required by the Windows Form Designer.
    InitializeComponent()
    ' Add any initialization after the InitializeComponent() call.

  End Sub

  Private Sub DebtEntryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim requestconnect As New MySqlConnection
    Dim requestCommand As New MySqlCommand
    Dim requestAdapter As New MySqlDataAdapter
    Dim requestTable As New DataTable
    Dim SQL As String
    Dim STRCLIENT_ADJUSTMENT As String
    STRCLIENT_ADJUSTMENT = StringTables.GetString(1577521026)
    SQL = LookupTables5.GetString(393195677)
    ' The portfolio code is escaped with MySqlHelper.EscapeString before it is spliced between the
    ' two fixed query pieces.
    SQL = SQL & MySqlHelper.EscapeString(DataCache.PortfolioInput.Text) & STRCLIENT_ADJUSTMENT

    requestconnect.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)

    ' The outer Catch handles a failed Open and the inner Catch a failed Fill. Either way Finally
    ' closes the connection and the method carries on.
    Try
      requestconnect.Open()
      Try

        With requestCommand
          .Connection = requestconnect
          .CommandText = SQL
        End With

        requestAdapter.SelectCommand = requestCommand
        requestAdapter.Fill(requestTable)

      Catch myerror As MySqlException
        MsgBox(StringTables.GetString(1577521045) & _
           myerror.Message)
      End Try
    Catch myerror As MySqlException
      MessageBox.Show(LookupTables6.GetString(393197314) & _
          myerror.Message)
    Finally
      If requestconnect.State <> ConnectionState.Closed Then
        requestconnect.Close()
      End If
    End Try

    ' These bindings are added even when loading failed, so they then attach to an empty table.
    ' With several matching rows, only the first row is shown.
    Me.CLIENTNAMEBOX.DataBindings.Add(New Binding(StringTable.GetString(393197328), requestTable, Lexicon.GetString(393196609)))
    Me.PORTFOLIOBOX.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), requestTable, LookupTables.GetString(393196758)))
    Me.DateTimePicker1.DataBindings.Add(New Binding(StringTables.GetString(1577521111), requestTable, StringTable.GetString(393196964)))
    Me.TYPEOFDEBTBOX.DataBindings.Add(New Binding(Lexicon.GetString(393197367), requestTable, LookupTables4.GetString(393197179)))
    Me.COMMENTSBOX.DataBindings.Add(New Binding(LookupTables.GetString(393197328), requestTable, StringTables.GetString(1577519200)))

  End Sub

  ''' <summary>
  ''' The three literal replacements are skipped when the input equals the compared string, but the
  ''' regex replacement always runs.
  ''' </summary>
  Public Function SanitizeText(ByVal inputString As String) As String
    If inputString <> LookupTables3.GetString(393197369) Then
      inputString = Replace(inputString, LookupTables5.GetString(393195676), Lexicon.GetString(393197374))
      inputString = Replace(inputString, LookupTables4.GetString(393197157), LookupTables6.GetString(393197544))
      inputString = Replace(inputString, LookupTables3.GetString(393197096), LookupTables.GetString(393197424))
    End If
    Return System.Text.RegularExpressions.Regex.Replace(inputString, StringTables.GetString(1577519201), LookupTables2.GetString(393197357))
  End Function

  Private Sub requestLoadData()
    Dim requestconnect As New MySqlConnection
    Dim requestCommand As New MySqlCommand
    Dim rquestAdapter As New MySqlDataAdapter
    ' The shared table is cleared first, so if the reload below fails it stays empty.
    DataCache.DebtTable.Clear()
    Dim SQL As String
    SQL = LookupTables2.GetString(393197539)

    requestconnect.ConnectionString = LookupTables.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables3.GetString(393197366) & App.Controls.LoginForm._lastUserBox.Text & LookupTables3.GetString(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)

    Try
      requestconnect.Open()
      Try

        With requestCommand
          .Connection = requestconnect
          .CommandText = SQL
        End With

        rquestAdapter.SelectCommand = requestCommand
        rquestAdapter.Fill(DataCache.DebtTable)

      Catch myerror As MySqlException
        MsgBox(LookupTables7.GetString(393197385) & _
           myerror.Message)
      End Try
    Catch myerror As MySqlException
      MessageBox.Show(LookupTables.GetString(393197418) & _
          myerror.Message)
    Finally
      If requestconnect.State <> ConnectionState.Closed Then
        requestconnect.Close()

      End If

    End Try

  End Sub

  Private Sub NO_Click() Handles ImageButton1.Click
    Me.Hide()
  End Sub

  Private Sub OK_Click() Handles ImageButton2.Click
    Dim requestconnect As New MySqlConnection
    Dim requestCommand As New MySqlCommand
    Dim rquestAdapter As New MySqlDataAdapter
    ' Integer parts are turned into text with no zero padding, e.g. month 3 becomes "3", not "03".
    Dim date_year, date_month, date_day, STR_DUE_DATE As String
    date_year = DateTimePicker1.Value.Year
    date_month = DateTimePicker1.Value.Month
    date_day = DateTimePicker1.Value.Day
    Dim dateSeparator, Cntrol As String
    dateSeparator = StringTable.GetString(393197537)
    STR_DUE_DATE = date_year & dateSeparator & date_month & dateSeparator & date_day
    Cntrol = SanitizeText(PORTFOLIOBOX.Text)

    requestconnect.ConnectionString = StringTables.GetString(1577521052) & App.Controls.LoginForm._lastServerBox.Text & LookupTables2.GetString(393197433) & App.Controls.LoginForm._lastUserBox.Text & LookupTables2.GetString(393197432) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables2.GetString(393197439)
    With requestCommand
      .Connection = requestconnect
      .CommandText = LookupTables4.GetString(393195727)

      ' The raw portfolio input and the sanitized box text go in as separate parameters.
      .Parameters.Add(LookupTables.GetString(393197438), DataCache.PortfolioInput.Text)
      .Parameters.Add(LookupTables7.GetString(393195585), CLIENTNAMEBOX.Text)
      .Parameters.Add(LookupTables3.GetString(393195658), Cntrol)

      .Parameters.Add(LookupTables4.GetString(393195726), STR_DUE_DATE)
      .Parameters.Add(LookupTables5.GetString(393196108), TYPEOFDEBTBOX.Text)
      .Parameters.Add(LookupTables2.GetString(393195664), COMMENTSBOX.Text)
      ' This is the picker's short-format display text, which follows the current culture, unlike
      ' STR_DUE_DATE.
      .Parameters.Add(LookupTables6.GetString(393195700), DateTimePicker1.Text)
    End With
    Try
      requestconnect.Open()
      With requestCommand
        .ExecuteNonQuery()
      End With

    Catch myerror As MySqlException
      MsgBox(StringTable.GetString(393197426) & _
         myerror.Message)
      Exit Sub
    Finally
      If requestconnect.State <> ConnectionState.Closed Then
        requestconnect.Close()
      End If
    End Try
    ' The reload and Hide run only when the update succeeded.
    requestLoadData()
    Me.Hide()

  End Sub

End Class
End Namespace
