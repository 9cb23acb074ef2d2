' A dialog for changing the amount paid by the customer shown on MainForm. On load it shows the
' previous payment from MainForm.EntryTextBox37 in Label2. Clicking ImageButton1 takes the old
' payment out of the balance in MainForm.ContactBox2 and adds the new amount. It then writes the
' amount and balance to the cms_customer_pay row keyed by MainForm.CodeBox, copies the new figures
' to FeeSummaryForm and MainForm, and hides itself. ImageButton2 hides the form without saving.
Option Explicit On
Imports MySql.Data.MySqlClient
Namespace Billing
Public NotInheritable Class ChangeForm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oldformat As String
        ' A zero or non-numeric amount is shown as plain "0.00"; any other value uses the current culture's
        ' currency format.
        If MainForm.EntryTextBox37.Text.Trim = "0.00" OrElse Not IsNumeric(MainForm.EntryTextBox37.Text) Then
            oldformat = "0.00"
        Else
            Dim newformat As Double = CDbl(MainForm.EntryTextBox37.Text)
            oldformat = Format(newformat, "Currency")
        End If
        Label2.Text = oldformat
        TextBox1.Focus()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Only the digits 0 to 9 (the characters between "/" and ":"), backspace and "." get
        ' through. More than one dot can still be typed, so the IsNumeric check on click is what
        ' rejects such text.
        If Not (e.KeyChar > "/"c And e.KeyChar < ":"c _
            Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c) Then
            e.Handled = True
            MessageBox.Show("Invalid Entry...Please Enter a numeric value", "Entry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        e.Handled = False
    End Sub

    Private Sub ImageButton2_LinkClicked() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_LinkClicked() Handles ImageButton1.Click

        ' The placeholder text or non-numeric text (an empty box included) stops here, before any
        ' parsing or database work.
        If TextBox1.Text.Trim = "Enter Amt Paid" OrElse Not IsNumeric(TextBox1.Text) Then
            MessageBox.Show("Please Enter Amount Paid", "Entry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End If

        Dim myconnect As New MySqlConnection
        Dim mycommand As New MySqlCommand
        Dim mydataadapter As New MySqlDataAdapter


        ' The placeholder or an empty box counts as a zero last payment so the CDbl below can parse it.
        If MainForm.EntryTextBox37.Text.Trim = "Enter Amt Paid" OrElse MainForm.EntryTextBox37.Text.Trim = "" Then MainForm.EntryTextBox37.Text = "0.00"
        Dim dubb As Double = CDbl(MainForm.EntryTextBox37.Text)
        Dim our_double As Double = CDbl(MainForm.ContactBox2.Text)
        Dim our_double2 As Double = CDbl(TextBox1.Text)
        Dim our_balance As Double = our_double - dubb
        ' For example, a balance of 100.00 with an old payment of 20.00 and a new entry of 30
        ' gives 100 - 20 + 30 = 110.00.
        Dim our_new_balance As Double = our_balance + our_double2
        our_new_balance = Math.Round(our_new_balance, 2)
        myconnect.ConnectionString = "SERVER=" & App.Controls.LoginForm._lastServerBox.Text _
    & ";USER ID=" & App.Controls.LoginForm._lastUserBox.Text _
    & ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text _
    & ";DATABASE=" & App.Controls.LoginForm._lastUserBox.Text & ";"

        mycommand.Connection = myconnect
        ' Only the row whose paid_im matches CodeBox changes, and the entered text is stored in
        ' both ast_note and paid_amt_paid.
        mycommand.CommandText = "UPDATE `cms_customer_pay` " _
         & "SET `ast_note`=@ast_note,`paid_amt_paid`=@paid_amt_paid,`ast_bal`=@ast_bal " _
         & "WHERE `paid_im`=@paid_im"

        mycommand.Parameters.Add("@paid_im", MainForm.CodeBox.Text)

        mycommand.Parameters.Add("@ast_note", TextBox1.Text)
        mycommand.Parameters.Add("@paid_amt_paid", TextBox1.Text)
        mycommand.Parameters.Add("@ast_bal", our_new_balance.ToString)

        Try
            myconnect.Open()
            mycommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error: " & myerror.Message)
            Exit Sub

        Finally
            ' Finally runs on success and also after the Exit Sub in Catch, so the connection is
            ' closed on both paths.
            If myconnect.State <> ConnectionState.Closed Then
                myconnect.Close()
            End If
        End Try


        Dim aDubb As Double = CDbl(TextBox1.Text)
        Dim fDubb As String = Format(aDubb, "0.00")
        Dim bDubb As Double = our_new_balance
        Dim cDubbc As String = Format(bDubb, "Currency")
        ' These screen updates run after the Try block only when the update raised no
        ' MySqlException.
        FeeSummaryForm.SharedPenaltyFees.Text = fDubb
        FeeSummaryForm.SharedCurrentBalance.Text = cDubbc

        ' The next time this form loads, it shows this amount as the previous payment.
        MainForm.EntryTextBox37.Text = TextBox1.Text
        ' The Double is stored as its default string, not currency-formatted, so a later CDbl can
        ' still parse it.
        MainForm.ContactBox2.Text = our_new_balance

        Me.Hide()


    End Sub

End Class

End Namespace
