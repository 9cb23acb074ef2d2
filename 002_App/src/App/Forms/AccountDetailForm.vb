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
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim dt As New System.Data.DataTable

        cn.ConnectionString = "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                            & "Data Source=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
                            & "User Id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                            & "Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";"

        Dim strQuery As String = "Select * from ez_lm"
        Dim Query As String = "Select ENTRY_DATE from ez_lm where # = "
        Query = Query + Dialer.MainForm.StatusText.ToString + strQuery

        cn.ConnectionString = "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                              & "Data Source= " & Dialer.LoginForm.SavedServerBox.Text & ";" _
                              & "User Id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" _
                              & "Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";"

        Try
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
            If cn.State = ConnectionState.Closed Then
            Else
                cn.Close()

            End If
        End Try

        CUSTOMERTYPE.DataBindings.Add(New Binding("text", dt, "CUSTOMERTYPE"))
        AUTHORIZEDUSER.DataBindings.Add(New Binding("text", dt, "AUTHValue"))
        CREDITSCORE.DataBindings.Add(New Binding("text", dt, "CREDIT_SCORE"))
        DATECHARGEDOFF.DataBindings.Add(New Binding("text", dt, "NRA_DATE"))
        DATEACCOUNTOPENEDBOX.DataBindings.Add(New Binding("text", dt, "DATEACCOUNTOPENED"))
        DATERECEIVED.DataBindings.Add(New Binding("text", dt, "DATEACCOUNTOPENED"))
        PRINCIPALBOX.DataBindings.Add(New Binding("text", dt, "OS_PRINCIPAL"))
        ACCRUEDINTEREST.DataBindings.Add(New Binding("text", dt, "ZIPCODE"))
        INTERESTPERCENTAGE.DataBindings.Add(New Binding("text", dt, "PHONE1"))
        PAIDTODATE.DataBindings.Add(New Binding("text", dt, "AMOUNTPAID"))
        ATTORNEYFEES.DataBindings.Add(New Binding("text", dt, "SUPER_CODE"))
        COLLECTIONFEES.DataBindings.Add(New Binding("text", dt, "STATE_CODE"))
        COURTFEES.DataBindings.Add(New Binding("text", dt, "CITY"))
        LATEFEES.DataBindings.Add(New Binding("text", dt, "ADDR"))
        MISCFEES.DataBindings.Add(New Binding("text", dt, "PHONE"))
        PENALTYFEES.DataBindings.Add(New Binding("text", dt, "TELEPHONE"))
        NSFFEES.DataBindings.Add(New Binding("text", dt, "ZIPCODE"))
        ADJUSTMENTS.DataBindings.Add(New Binding("text", dt, "SS_NUMBER"))
        CURRENTBALANCE.DataBindings.Add(New Binding("text", dt, "ACCTBALANCE"))


        'Format the CURRENTBALANCE
        If CURRENTBALANCE.Text.Trim = "ACCTBALANCE" Then
        Else
            Dim balanceValue As Double = CURRENTBALANCE.Text
            CURRENTBALANCE.Text = Format(balanceValue, "#0.000")
        End If

        'Format the ADJUSTMENTS
        If ADJUSTMENTS.Text.Trim = "SS_NUMBER" Then
        Else
            Dim adjustmentsValue As Double = ADJUSTMENTS.Text
            ADJUSTMENTS.Text = Format(adjustmentsValue, "#0.000")
        End If

        'Format the NSFFEES
        If NSFFEES.Text.Trim = "ZIPCODE" Then
        Else
            Dim nsfValue As Double = NSFFEES.Text
            NSFFEES.Text = Format(nsfValue, "#0.000")
        End If

        'Format the PENALTYFEES
        If PENALTYFEES.Text.Trim = "TELEPHONE" Then
        Else
            Dim penaltyValue As Double = PENALTYFEES.Text
            PENALTYFEES.Text = Format(penaltyValue, "#0.000")
        End If

        'Format the MISCFEES
        If MISCFEES.Text.Trim = "PHONE" Then
        Else
            Dim miscValue As Double = MISCFEES.Text
            MISCFEES.Text = Format(miscValue, "#0.000")
        End If

        'Format the PRINCIPALBOX
        If PRINCIPALBOX.Text.Trim = "OS_PRINCIPAL" Then
        Else
            Dim principalValue As Double = PRINCIPALBOX.Text
            PRINCIPALBOX.Text = Format(principalValue, "#0.000")
        End If

        'Format the ACCRUEDINTEREST
        If ACCRUEDINTEREST.Text.Trim = "ZIPCODE" Then
        Else
            Dim interestValue As Double = ACCRUEDINTEREST.Text
            ACCRUEDINTEREST.Text = Format(interestValue, "#0.000")
        End If

        'Format the LATEFEES
        If LATEFEES.Text.Trim = "ADDR" Then
        Else
            Dim lateValue As Double = LATEFEES.Text
            LATEFEES.Text = Format(lateValue, "#0.000")
        End If

        'Format the COURTFEES
        If COURTFEES.Text.Trim = "CITY" Then
        Else
            Dim courtValue As Double = COURTFEES.Text
            COURTFEES.Text = Format(courtValue, "#0.000")
        End If

        'Format the COLLECTIONFEES
        If COLLECTIONFEES.Text.Trim = "STATE_CODE" Then
        Else
            Dim collectionValue As Double = COLLECTIONFEES.Text
            COLLECTIONFEES.Text = Format(collectionValue, "#0.000")
        End If

        'Format the ATTORNEYFEES
        If ATTORNEYFEES.Text.Trim = "SUPER_CODE" Then
        Else
            Dim attorneyValue As Double = ATTORNEYFEES.Text
            ATTORNEYFEES.Text = Format(attorneyValue, "#0.000")
        End If

        'Format the PAIDTODATE
        If PAIDTODATE.Text.Trim = "AMOUNTPAID" Then
        Else
            Dim y1_y As Double = PAIDTODATE.Text
            PAIDTODATE.Text = Format(y1_y, "#0.000")
        End If

        'Show the INTERESTPERCENTAGE as a percentage
        If INTERESTPERCENTAGE.Text.Trim = "PHONE1" Then
            INTERESTPERCENTAGE.Text = "0%"
        Else
            INTERESTPERCENTAGE.Text = INTERESTPERCENTAGE.Text + "%"
        End If

        'Get the average days
        If DATERECEIVED.Text.Trim = "DATEACCOUNTOPENED" Then
        Else
            Dim UpdateTime As System.DateTime
            UpdateTime = System.DateTime.Now
            Dim UpdateTime2 As String
            UpdateTime2 = UpdateTime.ToShortDateString
            Dim SSNNo As String
            SSNNo = DATERECEIVED.Text

            Try
                Dim AVERAGEDAYS1 As String = DateDiff("D", UpdateTime2, SSNNo)
                DAYSINAGENCY.Text = AVERAGEDAYS1 * -1
            Catch
            End Try

        End If


        'Format the DATEACCOUNTOPENEDBOX (9/9/1999 to short date)
        If DATEACCOUNTOPENEDBOX.Text.Trim = "DATEOPENED" Then
        Else
            Dim Opened As Date = CDate(DATEACCOUNTOPENEDBOX.Text)
            DATEACCOUNTOPENEDBOX.Text = Opened.ToShortDateString
        End If

    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub
#End Region

End Class
End Namespace
