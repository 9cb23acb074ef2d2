Imports MySql.Data.MySqlClient
Namespace Activation
''' <summary>
''' Hidden worker form. On load it reads the matching payments. One timer tick then voids each row
''' in turn through text boxes bound to the current row.
''' </summary>
Public NotInheritable Class PaymentForm
    Inherits System.Windows.Forms.Form

    Public Shared SharedTable As System.Data.DataTable

    Private Sub PaymentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConn As New MySqlConnection
        Dim myCmd As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        Dim ds As System.Data.DataTable = New DataTable
        Dim selectString As String
        selectString = "SELECT * FROM  myonlinepayment WHERE ((((((myonlinepayment.iscomplete  <> AES_ENCRYPT('no','1z3r5t7y') ))) and myonlinepayment.accountnumber =AES_DECRYPT(unhex(@account),'DATABASE_NAME'))   AND (paymentcode =AES_DECRYPT(unhex(@code),'DATABASE_NAME'))   AND (THEINVOICEID = THEINVOICEID))  ) "
        myConn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                        & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
                        & "database=DATABASE_NAME; Allow Zero Datetime=true;Convert Zero Datetime=true; " _
                        & ""
        myCmd.Connection = myConn
        myCmd.Parameters.Add("@code", Billing.MainForm.CodeBox.Text)
        Try
            myCmd.Connection = myConn
            myCmd.CommandText = selectString
            myAdapter.SelectCommand = myCmd


            ' Fill opens and closes the connection itself when it finds it closed.
            myAdapter.Fill(ds)
        Catch ex As MySqlException

            MsgBox("close the stars scan again screwed up" & ex.Message)
        Finally
            If myConn.State <> ConnectionState.Closed Then
                myConn.Close()

            End If
        End Try

        ' The box names do not match their columns: paymentdateformatbox holds accountnumber,
        ' PAYMENTMETHODBOX holds invoicenumber and PAYMENTCODEBOX holds myip. Changing Position
        ' changes what every box shows.
        idbox.DataBindings.Add(New Binding("text", ds, "line"))
        Paymentamountpositivebox.DataBindings.Add(New Binding("text", ds, "amount"))
        paymentdateformatbox.DataBindings.Add(New Binding("text", ds, "accountnumber"))
        PAYMENTMETHODBOX.DataBindings.Add(New Binding("text", ds, "invoicenumber"))
        PAYMENTCODEBOX.DataBindings.Add(New Binding("text", ds, "myip"))
        maindatabaseidbox.DataBindings.Add(New Binding("text", ds, "transactionid"))

        DataGrid1.DataSource = ds
        ' The tick looks up the binding manager by this same table object, so it must be the one
        ' the boxes were bound to.
        SharedTable = ds
        Label1.Text = "Checking for void transactions"


        ' The interval is 3000 ms, so processing starts about three seconds after load.
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first makes the batch run once instead of every three seconds.
        Timer1.Stop()
        Dim lastRow As Integer = BindingContext(SharedTable).Count
        ' Start at the first row so the loop visits each row once.
        DataGrid1.CurrentRowIndex = 0
        DataGrid1.Select(0)

        Dim l As Integer = BindingContext.Item(SharedTable).Count
        Dim k As String = l.ToString

        Dim m As Integer = CInt(k)
        ' The count is taken before the loop. Each row is reported and deleted before the position
        ' moves on. With zero rows the loop is skipped, but the field is still cleared and the
        ' form hidden.
        For i As Integer = 1 To m
            emailmax()

            searchact()

            moverecord()
        Next
        Billing.MainForm.EntryTextBox31.Text = ""
        Me.Hide()
    End Sub


    Private Sub moverecord()
        ' Setting Position past the last row leaves it on the last row.
        Me.BindingContext(SharedTable).Position = Me.BindingContext(SharedTable).Position + 1
    End Sub

    Private Sub emailmax()
        Dim myConn As New MySqlConnection
        Dim myCmd As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter
        Dim mm As String
        mm = System.DateTime.Now.ToShortTimeString
        Dim ddo As String
        ddo = Date.Now.ToShortDateString
        Dim spacer As String = " "
        Dim voidstatus As String = "void"

        ' CDec throws if the box is empty or not numeric. Format then gives two decimals: 12.5
        ' becomes "12.50".
        Dim amount As Decimal = CDec(Paymentamountpositivebox.Text)
        Dim price As String = Format(amount, "0.00")
        Dim message As String = "Web payment for invoice " & PAYMENTMETHODBOX.Text.ToUpper & " from " & PAYMENTCODEBOX.Text.ToUpper & " was voided." & " Amount: " & price & " Account: " & paymentdateformatbox.Text & "."
        myConn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                        & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
                        & "database=DATABASE_NAME; Allow Zero Datetime=true;Convert Zero Datetime=true; " _
                        & ""

        myCmd.Connection = myConn
        Try
            myConn.Open()
            myCmd.CommandText = "insert into webvoidreport (accountnumber,thestatus,thetime,theid,thedate,themessage) values (@bga,@bgb,@bgc,@bgd,@bge,@bgf)"

            myCmd.Prepare()


            myCmd.Parameters.Add("@bga", maindatabaseidbox.Text)
            myCmd.Parameters.Add("@bgb", voidstatus)
            myCmd.Parameters.Add("@bgc", System.DateTime.Now.ToShortTimeString)
            ' Date and time text follow the current culture.
            myCmd.Parameters.Add("@bgd", ddo & spacer & mm)
            myCmd.Parameters.Add("@bge", ddo.ToString)
            myCmd.Parameters.Add("@bgf", message)

            myCmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("close the stars scan again" & ex.Message)
        Finally
            If myConn.State <> ConnectionState.Closed Then
                myConn.Close()
            End If
        End Try
    End Sub

    Private Sub searchact()
        Dim myConn As New MySqlConnection

        Dim myCmd As New MySqlCommand
        Dim myAdapter As New MySqlDataAdapter

        ' This connection goes to the paymentfailed database, not the one that was read.
        myConn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                        & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
                        & "database=paymentfailed; Allow Zero Datetime=true;Convert Zero Datetime=true; " _
                        & ""

        myCmd.Connection = myConn
        myCmd.CommandText = "DELETE FROM failedtransactionsrecord WHERE theid = @sdg"
        myCmd.Parameters.Add("@sdg", idbox.Text)
        Try
            myConn.Open()

            myCmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("close the stars scan again screwed up" & ex.Message)
        Finally
            If myConn.State <> ConnectionState.Closed Then
                myConn.Close()
            End If
        End Try
    End Sub
End Class
End Namespace
