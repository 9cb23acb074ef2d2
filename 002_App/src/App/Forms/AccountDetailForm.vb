Imports MySql.Data.MySqlClient
Imports Dialer

Namespace App.Forms
Friend Class AccountDetailForm

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

#Region "ofd"
    ''' <summary>
    ''' Fills the form from one query. Controls are bound only to the columns that come back, and
    ''' the bound text is then reformatted in place, so the binding code must run before the
    ''' formatting blocks below it.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New System.Data.DataTable

        ' The database name and the user id both come from the saved username box. The password is
        ' put in double quotes, with any embedded quote doubled, so ab"c becomes "ab""c".
        cn.ConnectionString = "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                            & "Data Source=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
                            & "User Id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                            & "Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";"

        ' The command text is the prefix, then the status text, then strQuery, joined in that
        ' order with no separator.
        Dim strQuery As String = "Select * from ez_lm"
        Dim Query As String = "Select ENTRY_DATE from ez_lm where # = "
        Query = Query + Dialer.MainForm.StatusText.ToString + strQuery

        ' This second assignment replaces the first, and it is the string that cn.Open uses.
        cn.ConnectionString = "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                              & "Data Source= " & Dialer.LoginForm.SavedServerBox.Text & ";" _
                              & "User Id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                              & "Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";"

        Try
            ' Connection failures go to the outer Catch, and query failures go to the inner one.
            ' After either failure dt has no columns, so no bindings are added below.
            cn.Open()

            Try

                cmd.Connection = cn
                cmd.CommandText = Query

                da.SelectCommand = cmd
                da.Fill(dt)


            Catch myerror1 As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error executing the query : " & myerror1.Message)

            End Try

        Catch myerror2 As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror2.Message)

        Finally
            ' Close is called only when the connection is not already closed, because Open may
            ' have failed.
            If cn.State = ConnectionState.Closed Then
            Else
                cn.Close()

            End If
        End Try

        ' Each Binding shows the chosen column of the table's current row in the control's Text.
        ' The Contains guard skips controls whose column is absent. DATEACCOUNTOPENED and ZIPCODE
        ' each feed two boxes.
        If dt.Columns.Contains("CUSTOMERTYPE") Then CUSTOMERTYPE.DataBindings.Add(New Binding("text", dt, "CUSTOMERTYPE"))
        If dt.Columns.Contains("AUTHValue") Then AUTHORIZEDUSER.DataBindings.Add(New Binding("text", dt, "AUTHValue"))
        If dt.Columns.Contains("CREDIT_SCORE") Then CREDITSCORE.DataBindings.Add(New Binding("text", dt, "CREDIT_SCORE"))
        If dt.Columns.Contains("NRA_DATE") Then DATECHARGEDOFF.DataBindings.Add(New Binding("text", dt, "NRA_DATE"))
        If dt.Columns.Contains("DATEACCOUNTOPENED") Then DATEACCOUNTOPENEDBOX.DataBindings.Add(New Binding("text", dt, "DATEACCOUNTOPENED"))
        If dt.Columns.Contains("DATEACCOUNTOPENED") Then DATERECEIVED.DataBindings.Add(New Binding("text", dt, "DATEACCOUNTOPENED"))
        If dt.Columns.Contains("OS_PRINCIPAL") Then PRINCIPALBOX.DataBindings.Add(New Binding("text", dt, "OS_PRINCIPAL"))
        If dt.Columns.Contains("ZIPCODE") Then ACCRUEDINTEREST.DataBindings.Add(New Binding("text", dt, "ZIPCODE"))
        If dt.Columns.Contains("PHONE1") Then INTERESTPERCENTAGE.DataBindings.Add(New Binding("text", dt, "PHONE1"))
        If dt.Columns.Contains("AMOUNTPAID") Then PAIDTODATE.DataBindings.Add(New Binding("text", dt, "AMOUNTPAID"))
        If dt.Columns.Contains("SUPER_CODE") Then ATTORNEYFEES.DataBindings.Add(New Binding("text", dt, "SUPER_CODE"))
        If dt.Columns.Contains("STATE_CODE") Then COLLECTIONFEES.DataBindings.Add(New Binding("text", dt, "STATE_CODE"))
        If dt.Columns.Contains("CITY") Then COURTFEES.DataBindings.Add(New Binding("text", dt, "CITY"))
        If dt.Columns.Contains("ADDR") Then LATEFEES.DataBindings.Add(New Binding("text", dt, "ADDR"))
        If dt.Columns.Contains("PHONE") Then MISCFEES.DataBindings.Add(New Binding("text", dt, "PHONE"))
        If dt.Columns.Contains("TELEPHONE") Then PENALTYFEES.DataBindings.Add(New Binding("text", dt, "TELEPHONE"))
        If dt.Columns.Contains("ZIPCODE") Then NSFFEES.DataBindings.Add(New Binding("text", dt, "ZIPCODE"))
        If dt.Columns.Contains("SS_NUMBER") Then ADJUSTMENTS.DataBindings.Add(New Binding("text", dt, "SS_NUMBER"))
        If dt.Columns.Contains("ACCTBALANCE") Then CURRENTBALANCE.DataBindings.Add(New Binding("text", dt, "ACCTBALANCE"))


        'Format the CURRENTBALANCE
        If CURRENTBALANCE.Text.Trim = "ACCTBALANCE" OrElse Not IsNumeric(CURRENTBALANCE.Text) Then
        Else
            ' The implicit string-to-Double conversion is reached only after IsNumeric passes.
            ' Format with "#0.000" always gives at least one integer digit and exactly three
            ' decimals, so 1234.5 becomes "1234.500" and 0.5 becomes "0.500".
            Dim balanceValue As Double = CURRENTBALANCE.Text
            CURRENTBALANCE.Text = Format(balanceValue, "#0.000")
        End If

        'Format the ADJUSTMENTS
        If ADJUSTMENTS.Text.Trim = "SS_NUMBER" OrElse Not IsNumeric(ADJUSTMENTS.Text) Then
        Else
            ' The same guard applies: formatting is skipped when the text equals its column name
            ' or is not numeric.
            Dim adjustmentsValue As Double = ADJUSTMENTS.Text
            ADJUSTMENTS.Text = Format(adjustmentsValue, "#0.000")
        End If

        'Format the NSFFEES
        If NSFFEES.Text.Trim = "ZIPCODE" OrElse Not IsNumeric(NSFFEES.Text) Then
        Else
            Dim nsfValue As Double = NSFFEES.Text
            NSFFEES.Text = Format(nsfValue, "#0.000")
        End If

        'Format the PENALTYFEES
        If PENALTYFEES.Text.Trim = "TELEPHONE" OrElse Not IsNumeric(PENALTYFEES.Text) Then
        Else
            Dim penaltyValue As Double = PENALTYFEES.Text
            PENALTYFEES.Text = Format(penaltyValue, "#0.000")
        End If

        'Format the MISCFEES
        If MISCFEES.Text.Trim = "PHONE" OrElse Not IsNumeric(MISCFEES.Text) Then
        Else
            Dim miscValue As Double = MISCFEES.Text
            MISCFEES.Text = Format(miscValue, "#0.000")
        End If

        'Format the PRINCIPALBOX
        If PRINCIPALBOX.Text.Trim = "OS_PRINCIPAL" OrElse Not IsNumeric(PRINCIPALBOX.Text) Then
        Else
            Dim principalValue As Double = PRINCIPALBOX.Text
            PRINCIPALBOX.Text = Format(principalValue, "#0.000")
        End If

        'Format the ACCRUEDINTEREST
        If ACCRUEDINTEREST.Text.Trim = "ZIPCODE" OrElse Not IsNumeric(ACCRUEDINTEREST.Text) Then
        Else
            Dim interestValue As Double = ACCRUEDINTEREST.Text
            ' Every formatted box is overwritten in place, so the bound text is replaced by its
            ' formatted string.
            ACCRUEDINTEREST.Text = Format(interestValue, "#0.000")
        End If

        'Format the LATEFEES
        If LATEFEES.Text.Trim = "ADDR" OrElse Not IsNumeric(LATEFEES.Text) Then
        Else
            Dim lateValue As Double = LATEFEES.Text
            LATEFEES.Text = Format(lateValue, "#0.000")
        End If

        'Format the COURTFEES
        If COURTFEES.Text.Trim = "CITY" OrElse Not IsNumeric(COURTFEES.Text) Then
        Else
            Dim courtValue As Double = COURTFEES.Text
            COURTFEES.Text = Format(courtValue, "#0.000")
        End If

        'Format the COLLECTIONFEES
        If COLLECTIONFEES.Text.Trim = "STATE_CODE" OrElse Not IsNumeric(COLLECTIONFEES.Text) Then
        Else
            Dim collectionValue As Double = COLLECTIONFEES.Text
            COLLECTIONFEES.Text = Format(collectionValue, "#0.000")
        End If

        'Format the ATTORNEYFEES
        If ATTORNEYFEES.Text.Trim = "SUPER_CODE" OrElse Not IsNumeric(ATTORNEYFEES.Text) Then
        Else
            Dim attorneyValue As Double = ATTORNEYFEES.Text
            ATTORNEYFEES.Text = Format(attorneyValue, "#0.000")
        End If

        'Format the PAIDTODATE
        If PAIDTODATE.Text.Trim = "AMOUNTPAID" OrElse Not IsNumeric(PAIDTODATE.Text) Then
        Else
            ' Same three-decimal formatting as above, applied to the amount-paid value.
            Dim y1_y As Double = PAIDTODATE.Text
            PAIDTODATE.Text = Format(y1_y, "#0.000")
        End If

        'Show the INTERESTPERCENTAGE as a percentage
        If INTERESTPERCENTAGE.Text.Trim = "PHONE1" Then
            ' Text equal to the column name is shown as "0%". Any other text gets "%" appended
            ' without a numeric check, so "5" becomes "5%".
            INTERESTPERCENTAGE.Text = "0%"
        Else
            INTERESTPERCENTAGE.Text = INTERESTPERCENTAGE.Text + "%"
        End If

        'Get the average days
        If DATERECEIVED.Text.Trim = "DATEACCOUNTOPENED" Then
        Else
            ' Only the date part of today is used, because ToShortDateString drops the time before
            ' the difference is taken.
            Dim UpdateTime As System.DateTime
            UpdateTime = System.DateTime.Now
            Dim UpdateTime2 As String
            UpdateTime2 = UpdateTime.ToShortDateString
            Dim SSNNo As String
            SSNNo = DATERECEIVED.Text

            Try
                ' DateDiff with "D" counts days from the first date to the second. A received date
                ' three days before today gives -3.
                Dim AVERAGEDAYS1 As String = DateDiff("D", UpdateTime2, SSNNo)
                ' Negating turns the past-date difference positive, so -3 becomes 3. If the text
                ' cannot be read as a date, the empty Catch leaves DAYSINAGENCY unchanged.
                DAYSINAGENCY.Text = AVERAGEDAYS1 * -1
            Catch
            End Try

        End If


        'Format the DATEACCOUNTOPENEDBOX (9/9/1999 to short date)
        If DATEACCOUNTOPENEDBOX.Text.Trim = "DATEOPENED" OrElse Not IsDate(DATEACCOUNTOPENEDBOX.Text) Then
        Else
            ' This is reached only when IsDate accepts the text. ToShortDateString follows the
            ' current culture's short date pattern, so a value with a time part loses it.
            Dim Opened As Date = CDate(DATEACCOUNTOPENEDBOX.Text)
            DATEACCOUNTOPENEDBOX.Text = Opened.ToShortDateString
        End If

    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' Hide keeps this form instance alive instead of disposing it.
        Me.Hide()
    End Sub
#End Region

End Class
End Namespace
