' Validates the payment entry when ImageButton1 is clicked, checks the client number against the
' clientdb database, then opens a DataContext dialog. A separate timer handler hides option
' controls for single payments. The checks run in a fixed order. Each failure shows a message,
' focuses that box and exits, so only the first problem is reported. The database step reads
' connection details from shared LoginForm fields, so the login form must have filled them first.
Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form
    
    Private Sub ValidateAndRegister() Handles ImageButton1.Click

        ' Uses And rather than AndAlso, but both sides are plain text comparisons. The check fails
        ' only when both boxes are blank, because either one alone can form the client number.
        If (FilterBox.Text = "" And ReportBox.Text = "") Then
            MessageBox.Show("Account No. cannot be blank.")
            ReportBox.Focus()
            Exit Sub
        End If
        ' Applies only when RadioButton1 is checked, and only when all three conditions hold
        ' together.
        If RadioButton1.Checked AndAlso (PaymentTypeBox.Text = "" And InputBox06.Text = "ဒုံးယမုန်းထ်" And InputBox05.Text = "") Then
            MessageBox.Show("Please Select Payment Type")
            PaymentTypeBox.Focus()
            Exit Sub
        End If
        If RadioButton2.Checked AndAlso FullNameBox.Text = "" Then
            MessageBox.Show("Check No. cannot be blank.")
            FullNameBox.Focus()
            Exit Sub
        End If
        If AmountBox.Text = "" Then
            MessageBox.Show("Please enter Amount.")
            AmountBox.Focus()
            Exit Sub
        End If
        ' When OverpaymentBox holds this marker text, the user is only asked to confirm, and the
        ' text changes on Yes. This path skips every remaining check, the database step and the
        ' dialog.
        If OverpaymentBox.Text = "ဒုံးယမုန်းထ်" Then
            If MessageBox.Show("Overpayment?", "Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                OverpaymentBox.Text = "ဒုံးယမုန်းထ်↿"
            End If
        Else
            If LoanBalanceBox.Text = "ဒုံးယမုန်းထ်" Then
                MessageBox.Show("Enter Loan Balance.")
                LoanBalanceBox.Focus()
                Exit Sub
            End If
            If PrincipalBox.Text = "ဒုံးယမုန်းထ်" Then
                MessageBox.Show("Enter Principal Amount.")
                PrincipalBox.Focus()
                Exit Sub
            End If
            If InterestBox.Text = "" Then
                MessageBox.Show("Enter Interest Amount.")
                InterestBox.Focus()
                Exit Sub
            End If
            If CashBalanceBox.Text = "" Then
                MessageBox.Show("Enter Cash on Hand Balance.")
                CashBalanceBox.Focus()
                Exit Sub
            End If
            If LastBalanceBox.Text = "ဒုံးယမုန်းထ်↿" Then
                MessageBox.Show("Enter Last Balance Amount.")
                LastBalanceBox.Focus()
                Exit Sub
            End If
            If GlCollectionBox.Text = "ဒုံးယမုန်းထ်" Then
                MessageBox.Show("Enter GLMSTR Col. Amount.")
                GlCollectionBox.Focus()
                Exit Sub
            End If
            If FinalBalanceBox.Text = "ဒုံးယမုန်းထ်" Then
                MessageBox.Show("Enter Final Balance on Acct.")
                FinalBalanceBox.Focus()
                Exit Sub
            End If

            ' The client number is the two boxes joined. With FilterBox "12" and ReportBox "34" it
            ' becomes "1234", and a blank box adds nothing.
            Dim clientNo As String = FilterBox.Text + ReportBox.Text
            Dim myConnection As New MySqlConnection
            Dim myCommand As New MySqlCommand
            Dim myAdapter As New MySqlDataAdapter
            Dim myTable As New DataTable

            Dim querySuffix As String = ")"
            Dim savestructure As String = "INSERT INTO `clients`(`clientno`)VALUES ( "
            savestructure = savestructure & "@clientno" & querySuffix
            ' Credentials come from the last values typed on LoginForm, so an empty login box
            ' yields an empty part in this string.
            myConnection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text _
                                            & ";user id=" & App.Controls.LoginForm._lastUserBox.Text _
                                            & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text _
                                            & ";database=clientdb"
            Dim loopCount As Integer
            ' The outer Try catches a failure to open the connection, and the inner one catches
            ' failures of the command. The Finally closes the connection on every way out,
            ' including the Exit Sub calls inside the Try.
            Try
                myConnection.Open()
                Try
                    myCommand.Connection = myConnection
                    myCommand.CommandText = savestructure
                    myCommand.Parameters.AddWithValue("@clientno", clientNo)
                    myAdapter.SelectCommand = myCommand
                    ' Only a count above zero stops here. A MySqlException is shown and the method
                    ' stops without opening the dialog.
                    loopCount = CInt(myCommand.ExecuteScalar())
                    If (loopCount > 0) Then
                        MessageBox.Show("Record " & clientNo & " Found. Record Entry should be unique for every client.")
                        Exit Sub
                    End If

                Catch myerror As MySqlException
                    MsgBox("Error : " & myerror.Message)
                    Exit Sub
                End Try

            Catch myerror As MySqlException
                MessageBox.Show("Error : " & myerror.Message)
                Exit Sub

            Finally
                If myConnection.State <> ConnectionState.Closed Then
                    myConnection.Close()
                End If
            End Try
            ' SharedRadioButton1 receives RadioButton2 and SharedRadioButton2 receives
            ' RadioButton1. Both are set before the dialog opens, so anything reading them while
            ' it is shown sees these controls.
            SharedRadioButton1 = RadioButton2
            SharedRadioButton2 = RadioButton1

            ' ShowDialog blocks until the dialog closes, so Dispose runs only after the user is
            ' done with it.
            Dim cp As New DataContext()
            cp.ShowInTaskbar = False
            cp.ShowDialog()
            cp.Dispose()

        End If

    End Sub
    
    ''' <summary>
    ''' StartTimer is not stopped here. While QueryBox reads "Single Payment", every tick hides the
    ''' two controls again and restarts RefreshTimer.
    ''' </summary>
    Private Sub OnStatusTimerTick(sender As Object, e As EventArgs) Handles StartTimer.Tick
        If QueryBox.Text = "Single Payment" Then
            OptionControl1.Visible = False
            OptionControl2.Visible = False
            RefreshTimer.Start()
        End If
    End Sub
End Class
End Namespace
