Imports MySql.Data.MySqlClient
Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits Form

    ''' <summary>
    ''' The receipt saves the wait loops call (.17.vb). Like SaveRecordOne to Six, each writes one
    ''' Import_PD_Log entry of its receipt type, binding the value its caller checks.
    ''' </summary>
    Private Sub SaveRecordSeven()
        SaveReceipt(ScanState, "Maintenance Charge")
    End Sub

    Private Sub SaveRecordEight()
        SaveReceipt(SharedValue2, "Generic")
    End Sub

    Private Sub SaveRecordNine()
        SaveReceipt(FilteredInputBox04.Text, "Other")
    End Sub

    Private Sub SaveReceipt(ByVal stamp As String, ByVal receiptType As String)
        Dim connection As New MySqlConnection("server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=clientdb")
        Dim command As New MySqlCommand("INSERT INTO Import_PD_Log(Client_Name, Member_No, TimeStamp, Rcpt_Type, Rcpt_Amt) VALUES (@Client_Name, @Member_No, @TimeStamp, @Rcpt_Type, @Rcpt_Amt)", connection)
        command.Parameters.Add("@Client_Name", RecordKey)
        command.Parameters.Add("@Member_No", DataContext.MemberNumber)
        command.Parameters.Add("@TimeStamp", stamp)
        command.Parameters.Add("@Rcpt_Type", receiptType)
        command.Parameters.Add("@Rcpt_Amt", ReceiptAmountBox.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error adding records" + myerror.Message)
        Finally
            connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Steps of the save timer chain (.16.vb:55,66). Nothing in the files says what they write,
    ''' so they leave the chain to go on to the next timer.
    ''' </summary>
    Private Sub InsAudittrans()
    End Sub

    Private Sub YearlyClear()
    End Sub

End Class
End Namespace
