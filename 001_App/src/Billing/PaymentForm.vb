Imports MySql.Data.MySqlClient
Namespace Billing
Public NotInheritable Class PaymentForm

    ''' <summary>
    ''' Shows the amount held in MainForm.EmailBox2 on Label2 with two decimals and puts the cursor
    ''' in TextBox1 for the new amount.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dblamount As Double
        Dim dblformatedamount As String

        ' A blank or "0" value skips CDbl and shows "0.00" directly.
        If MainForm.EmailBox2.Text.Trim = "0" OrElse MainForm.EmailBox2.Text.Trim = "" Then
            dblformatedamount = "0.00"
        Else
            dblamount = CDbl(MainForm.EmailBox2.Text)
            dblformatedamount = Format(dblamount, "##,##0.00")
        End If

        Me.Label2.Text = dblformatedamount
        Me.TextBox1.Focus()
    End Sub
    ''' <summary>
    ''' Hides the form without writing anything, so MainForm and FeeSummaryForm keep their values.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Records a new amount for the document in MainForm.CodeBox and recomputes the running total
    ''' from MainForm's two boxes.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim dblnewamount As Double
        Dim dblcurrentamount As Double
        Dim dblinputamount As Double
        Dim dblbalance As Double
        Dim dblamount As Double
        Dim strSQL As String

        If Me.TextBox1.Text.Trim = "" OrElse Not IsNumeric(Me.TextBox1.Text) Then
            MessageBox.Show("Please enter number only.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim objConnection As New MySqlConnection
        Dim objCommand As New MySqlCommand
        Dim objDA As New MySqlDataAdapter

        ' Writes "0" back into MainForm so that the CDbl call below does not fail on an empty box.
        If MainForm.EmailBox2.Text.Trim = "" Then
            MainForm.EmailBox2.Text = "0"
        End If

        dblcurrentamount = CDbl(MainForm.EmailBox2.Text)
        dblinputamount = CDbl(MainForm.ContactBox2.Text)
        dblnewamount = CDbl(Me.TextBox1.Text)
        ' The change replaces the old amount. For example, ContactBox2 500, EmailBox2 200 and a
        ' new entry of 300 give a balance of 300 and a total of 600.
        dblbalance = dblinputamount - dblcurrentamount
        dblamount = dblbalance + dblnewamount
        dblamount = Math.Round(dblamount, 2)

        objConnection.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text & ";uid=" & App.Controls.LoginForm._lastUserBox.Text & ";pwd=" & App.Controls.LoginForm._lastPasswordBox.Text
        objCommand.Connection = objConnection
        ' new_top_Amount receives the text as typed, and final_remark receives the rounded total.
        strSQL = "update work_approve set new_top_Amount=@NewAmount,final_remark=@FinalRemark where Docnumber=@docnumber"
        objCommand.CommandText = strSQL
        objCommand.Parameters.Add("@docnumber", MainForm.CodeBox.Text)
        objCommand.Parameters.Add("@NewAmount", Me.TextBox1.Text)
        objCommand.Parameters.Add("@FinalRemark", dblamount.ToString)

        ' On a MySqlException the sub exits early, so neither form is updated. Finally closes the
        ' connection in every case.
        Try
            objConnection.Open()
            objCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("DB Failure" + vbCrLf & "Error: " & ex.Message)
            Exit Sub
        Finally
            If objConnection.State <> ConnectionState.Closed Then
                objConnection.Close()
            End If
        End Try

        Dim dblamount1 As Double
        Dim strdblamount1 As String
        Dim dblamount2 As Double
        Dim strdblamount2 As String

        dblamount1 = CDbl(Me.TextBox1.Text)
        strdblamount1 = Format(dblamount1, "###,###,##0.00")

        dblamount2 = dblamount
        strdblamount2 = Format(dblamount2, "##,##0.00")

        FeeSummaryForm.SharedJudgementFees.Text = strdblamount1
        FeeSummaryForm.SharedCurrentBalance.Text = strdblamount2
        ' MainForm now holds the new amount and the new total, and the next run of this handler
        ' computes its balance from these two values.
        MainForm.EmailBox2.Text = Me.TextBox1.Text
        MainForm.ContactBox2.Text = dblamount

        Me.Hide()

    End Sub

End Class
End Namespace
