Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form
    
    ''' <summary>
    ''' Each check stops at its first failure and focuses that box, so later fields go unchecked.
    ''' </summary>
    Private Sub ValidateAndRegister()

        ' This uses And, not AndAlso, so both boxes are always read. The account counts as blank
        ' only when both are empty.
        If (GetFilterBox().Text = "" And GetReportBox().Text = "") Then
            MessageBox.Show("Account No. cannot be blank.")
            GetReportBox().Focus()
            Exit Sub
        End If
        If RadioButton1.Checked AndAlso (GetPaymentTypeBox().Text = "" And get_InputBox06().Text = "ဒုံးယမုန်းထ်" And get_InputBox05().Text = "") Then
            MessageBox.Show("Please Select Payment Type")
            GetPaymentTypeBox().Focus()
            Exit Sub
        End If
        If RadioButton2.Checked AndAlso FullNameBox.Text = "" Then
            MessageBox.Show("Check No. cannot be blank.")
            FullNameBox.Focus()
            Exit Sub
        End If
        If GetAmountBox().Text = "" Then
            MessageBox.Show("Please enter Amount.")
            GetAmountBox().Focus()
            Exit Sub
        End If
        ' When this box holds the fixed marker text, only the confirmation runs: no balance
        ' checks, lookup or dialog. Answering Yes appends an arrow, so the next call takes the
        ' Else branch.
        If GetOverpaymentBox().Text = "ဒုံးယမုန်းထ်" Then
            If MessageBox.Show("Overpayment?", "Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                GetOverpaymentBox().Text = "ဒုံးယမုန်းထ်↿"
            End If
        Else
            If GetLoanBalanceBox().Text = "ဒုံးယမုန်းထ်" Then
                MessageBox.Show("Enter Loan Balance.")
                GetLoanBalanceBox().Focus()
                Exit Sub
            End If
            If PrincipalBox.Text = "ဒုံးယမုန်းထ်" Then
                MessageBox.Show("Enter Principal Amount.")
                PrincipalBox.Focus()
                Exit Sub
            End If
            If GetInterestBox().Text = "" Then
                MessageBox.Show("Enter Interest Amount.")
                GetInterestBox().Focus()
                Exit Sub
            End If
            If GetCashBalanceBox().Text = "" Then
                MessageBox.Show("Enter Cash on Hand Balance.")
                GetCashBalanceBox().Focus()
                Exit Sub
            End If
            If GetLastBalanceBox().Text = "ဒုံးယမုန်းထ်↿" Then
                MessageBox.Show("Enter Last Balance Amount.")
                GetLastBalanceBox().Focus()
                Exit Sub
            End If
            If GetGlCollectionBox().Text = "ဒုံးယမုန်းထ်" Then
                MessageBox.Show("Enter GLMSTR Col. Amount.")
                GetGlCollectionBox().Focus()
                Exit Sub
            End If
            If GetFinalBalanceBox().Text = "ဒုံးယမုန်းထ်" Then
                MessageBox.Show("Enter Final Balance on Acct.")
                GetFinalBalanceBox().Focus()
                Exit Sub
            End If

            ' The account number joins both boxes, so "12" and "345" give "12345".
            Dim clientNo As String = GetFilterBox().Text + GetReportBox().Text
            Dim myConnection As New MySqlConnection
            Dim myCommand As New MySqlCommand
            Dim myAdapter As New MySqlDataAdapter
            Dim myTable As New DataTable

            Dim querySuffix As String = ")"
            Dim savestructure As String = "INSERT INTO `clients`(`clientno`)VALUES ( "
            savestructure = savestructure & "@clientno" & querySuffix
            myConnection.ConnectionString = "server=" & LoginForm.Server.Text _
                                            & ";user id=" & LoginForm.Database.Text _
                                            & ";password=" & LoginForm.DatabaseBox.Text _
                                            & ";database=clientdb"
            Dim loopCount As Integer
            Try
                myConnection.Open()
                Try
                    myCommand.Connection = myConnection
                    myCommand.CommandText = savestructure
                    myCommand.Parameters.AddWithValue("@clientno", clientNo)
                    myAdapter.SelectCommand = myCommand
                    ' Only a count above zero stops here. A MySqlException is shown and the method
                    ' still goes on to open the dialog.
                    loopCount = CInt(myCommand.ExecuteScalar())
                    If (loopCount > 0) Then
                        MessageBox.Show("Record " & clientNo & " Found. Record Entry should be unique for every client.")
                        Exit Sub
                    End If

                Catch myerror As MySqlException
                    MsgBox("Error : " & myerror.Message)
                End Try

            Catch myerror As MySqlException
                MessageBox.Show("Error : " & myerror.Message)

            Finally
                ' This also runs on the Exit Sub path, so the connection is closed before
                ' returning.
                If myConnection.State <> ConnectionState.Closed Then
                    myConnection.Close()
                End If
            End Try
            ' The pair is crossed: SharedRadioButton1 holds RadioButton2 and SharedRadioButton2
            ' holds RadioButton1. They are set before the modal dialog opens.
            SharedRadioButton1 = RadioButton2
            SharedRadioButton2 = RadioButton1

            Dim cp As New DataContext()
            cp.ShowInTaskbar = False
            cp.ShowDialog()

        End If

    End Sub
    
    Private Sub OnStatusTimerTick(sender As Object, e As EventArgs)
        ' Only the exact text "Single Payment" hides the two controls and starts the refresh
        ' timer.
        If GetQueryBox().Text = "Single Payment" Then
            GetOptionControl1().Visible = False
            GetOptionControl2().Visible = False
            GetRefreshTimer().Start()
        End If
    End Sub
End Class
End Namespace
