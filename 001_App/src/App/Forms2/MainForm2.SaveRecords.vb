' Writes receipt rows into the Import_PD_Log table of the clientdb MySQL database for the record
' identified by RecordKey, one save method per receipt type. Each save method first rewrites
' CheckAmountBox as a two-decimal figure. It then opens its own connection from the credentials
' held on LoginForm, runs one parameterized INSERT and closes the connection in a Finally block.
' The save methods differ only in the receipt type text and in which form value goes into the
' TimeStamp column. Small gate methods test shared form values to decide whether a save runs, and
' ValidateAndSaveFields calls SaveContactEntry only when four input boxes all hold text.
Imports MySql.Data.MySqlClient
Imports App.Controls
Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits Form


    ''' <summary>
    ''' Logs a "Maintenance Charge" receipt and stores ReferenceCode in the TimeStamp column. The
    ''' member number comes from DataContext and the amount comes from ReceiptAmountBox exactly as
    ''' typed.
    ''' </summary>
    Private Sub SaveRecordOne()

        Dim Client_Name As String
        Dim Processed As String
        Dim Recp_Type As String
        Dim str As Double

        Client_Name = ""
        Processed = ""
        Recp_Type = "Maintenance Charge"


        ' A blank or whitespace-only box becomes "0.00". Otherwise the text is parsed and
        ' reformatted with at least one integer digit and exactly two decimals, so "12.5" becomes
        ' "12.50", ".5" becomes "0.50" and "1234.567" rounds to "1234.57". If CDbl cannot convert
        ' the text, the exception is raised here, before the Try, so it goes to the caller and no
        ' row is inserted.
        If CheckAmountBox.Text.Trim = "" Then

            CheckAmountBox.Text = "0.00"

        Else
            str = CDbl(CheckAmountBox.Text)
            CheckAmountBox.Text = Format(str, "#####0.00")

        End If

        Dim credit_sql2 As New MySqlConnection
        Dim credit_cmd2 As New MySqlCommand
        Dim credit_da2 As New MySqlDataAdapter
        Dim d2 As DateTime = DateTime.Now
        Dim T2 As String = d2.ToShortTimeString()
        Dim D3 As String = DateTime.Now.ToShortDateString()
        Dim Value_sql As String
        Value_sql = "SELECT * FROM client"

        ' Uses whatever server, user and password text LoginForm's shared boxes hold at the moment
        ' of the call. Every call builds and opens a new connection, so no connection state
        ' carries over between saves.
        credit_sql2.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";database=clientdb"
        credit_cmd2.Connection = credit_sql2

        Try
            credit_sql2.Open()


            ' Column values are bound to the @ names as parameters instead of being concatenated
            ' into the statement text. RecordKey fills Client_Name and DataContext.MemberNumber
            ' fills Member_No.
            credit_cmd2.CommandText = "INSERT INTO Import_PD_Log(Client_Name, Member_No, TimeStamp, Rcpt_Type, Rcpt_Amt) VALUES (@Client_Name, @Member_No, @TimeStamp, @Rcpt_Type, @Rcpt_Amt)"
            credit_cmd2.Prepare()
            credit_cmd2.Parameters.Add("@Client_Name", RecordKey)
            credit_cmd2.Parameters.Add("@TimeStamp", ReferenceCode)
            credit_cmd2.Parameters.Add("@Member_No", DataContext.MemberNumber)
            credit_cmd2.Parameters.Add("@Rcpt_Type", Recp_Type)
            ' The receipt amount is passed through as raw text, unlike CheckAmountBox, which was
            ' normalized above. How that text is stored depends on the database column.
            credit_cmd2.Parameters.Add("@Rcpt_Amt", ReceiptAmountBox.Text)
            credit_cmd2.Parameters.Add("@Check_Date", InputBox05.Text)
            credit_cmd2.Parameters.Add("@Check_Number", CheckAmountBox.Text)
            credit_cmd2.Parameters.Add("@Reference_Number", ReferenceNumberBox.Text)
            credit_cmd2.ExecuteNonQuery()
        Catch myerror As MySqlException
            ' A database error is shown to the user in a message box and the method returns. The
            ' Finally block still runs first and closes the connection. Exceptions of other types
            ' are not caught here, so they leave the method after the same cleanup.
            MsgBox("Error adding records" + myerror.Message)
            Exit Sub
        Finally
            ' Runs after success, after the Exit Sub above, and after uncaught errors. Checking
            ' the state skips Close when Open never got the connection open.
            If credit_sql2.State <> ConnectionState.Closed Then
                credit_sql2.Close()
            End If
        End Try

    End Sub
    
    ''' <summary>
    ''' Follows the same flow as SaveRecordOne for a "Special Assessment" receipt, storing
    ''' FirstCategory in the TimeStamp column.
    ''' </summary>
    Private Sub SaveRecordTwo()

        Dim Client_Name As String
        Dim Processed As String
        Dim Recp_Type As String
        Dim str As Double

        Client_Name = ""
        Processed = ""
        Recp_Type = "Special Assessment"


        ' Applies the same CheckAmountBox normalization as SaveRecordOne. The formatted text is
        ' written back into the box, so the user sees the change on screen.
        If CheckAmountBox.Text.Trim = "" Then

            CheckAmountBox.Text = "0.00"

        Else
            str = CDbl(CheckAmountBox.Text)
            CheckAmountBox.Text = Format(str, "#####0.00")

        End If

        Dim credit_sql2 As New MySqlConnection
        Dim credit_cmd2 As New MySqlCommand
        Dim credit_da2 As New MySqlDataAdapter
        Dim d2 As DateTime = DateTime.Now
        Dim T2 As String = d2.ToShortTimeString()
        Dim D3 As String = DateTime.Now.ToShortDateString()
        Dim Value_sql As String
        Value_sql = "SELECT * FROM client"

        credit_sql2.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";database=clientdb"
        credit_cmd2.Connection = credit_sql2

        Try
            credit_sql2.Open()


            credit_cmd2.CommandText = "INSERT INTO Import_PD_Log(Client_Name, Member_No, TimeStamp, Rcpt_Type, Rcpt_Amt) VALUES (@Client_Name, @Member_No, @TimeStamp, @Rcpt_Type, @Rcpt_Amt)"
            credit_cmd2.Prepare()
            credit_cmd2.Parameters.Add("@Client_Name", RecordKey)
            ' This value is the only thing that separates these rows from SaveRecordSix's rows,
            ' which carry the same receipt type but store PendingItem instead.
            credit_cmd2.Parameters.Add("@TimeStamp", FirstCategory)
            credit_cmd2.Parameters.Add("@Member_No", DataContext.MemberNumber)
            credit_cmd2.Parameters.Add("@Rcpt_Type", Recp_Type)
            credit_cmd2.Parameters.Add("@Rcpt_Amt", ReceiptAmountBox.Text)
            credit_cmd2.Parameters.Add("@Check_Date", InputBox05.Text)
            credit_cmd2.Parameters.Add("@Check_Number", CheckAmountBox.Text)
            credit_cmd2.Parameters.Add("@Reference_Number", ReferenceNumberBox.Text)
            credit_cmd2.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error adding records" + myerror.Message)
            Exit Sub
        Finally
            If credit_sql2.State <> ConnectionState.Closed Then
                credit_sql2.Close()
            End If
        End Try

    End Sub
    
    ''' <summary>
    ''' Follows the same flow for a "Generic" receipt, storing NoteText in the TimeStamp column.
    ''' </summary>
    Private Sub SaveRecordThree()

        Dim Client_Name As String
        Dim Processed As String
        Dim Recp_Type As String
        Dim str As Double

        Client_Name = ""
        Processed = ""
        Recp_Type = "Generic"

        ' Blank becomes "0.00" and numeric text is rounded to two decimals, as in SaveRecordOne.
        If CheckAmountBox.Text.Trim = "" Then

            CheckAmountBox.Text = "0.00"

        Else
            str = CDbl(CheckAmountBox.Text)
            CheckAmountBox.Text = Format(str, "#####0.00")

        End If

        Dim credit_sql2 As New MySqlConnection
        Dim credit_cmd2 As New MySqlCommand
        Dim credit_da2 As New MySqlDataAdapter
        Dim d2 As DateTime = DateTime.Now
        Dim T2 As String = d2.ToShortTimeString()
        Dim D3 As String = DateTime.Now.ToShortDateString()
        Dim Value_sql As String
        Value_sql = "SELECT * FROM client"

        ' Builds a fresh connection per call from the LoginForm credentials, like the other save
        ' methods.
        credit_sql2.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";database=clientdb"
        credit_cmd2.Connection = credit_sql2

        Try
            credit_sql2.Open()


            credit_cmd2.CommandText = "INSERT INTO Import_PD_Log(Client_Name, Member_No, TimeStamp, Rcpt_Type, Rcpt_Amt) VALUES (@Client_Name, @Member_No, @TimeStamp, @Rcpt_Type, @Rcpt_Amt)"
            credit_cmd2.Prepare()
            credit_cmd2.Parameters.Add("@Client_Name", RecordKey)
            credit_cmd2.Parameters.Add("@TimeStamp", NoteText)
            credit_cmd2.Parameters.Add("@Member_No", DataContext.MemberNumber)
            credit_cmd2.Parameters.Add("@Rcpt_Type", Recp_Type)
            credit_cmd2.Parameters.Add("@Rcpt_Amt", ReceiptAmountBox.Text)
            credit_cmd2.Parameters.Add("@Check_Date", InputBox05.Text)
            credit_cmd2.Parameters.Add("@Check_Number", CheckAmountBox.Text)
            credit_cmd2.Parameters.Add("@Reference_Number", ReferenceNumberBox.Text)
            credit_cmd2.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error adding records" + myerror.Message)
            Exit Sub
        Finally
            If credit_sql2.State <> ConnectionState.Closed Then
                credit_sql2.Close()
            End If
        End Try

    End Sub
    
    ''' <summary>
    ''' Calls SaveRecordFour unless ActiveRegion equals "Generic". In VB, a Nothing string compares
    ''' equal to "", so Nothing also triggers the save. The value tested here is the same one
    ''' SaveRecordFour then stores in TimeStamp.
    ''' </summary>
    Private Sub RunSaveWhenReady()

        If MainForm2.ActiveRegion <> "Generic" Then
            SaveRecordFour()
        End If

    End Sub
    
    ''' <summary>
    ''' Calls SaveRecordFive unless CurrentStep is "Generic", and Nothing also triggers the save.
    ''' CurrentStep is also the value SaveRecordFive writes into TimeStamp.
    ''' </summary>
    Private Sub SaveRecordFiveUnlessGeneric()

        If MainForm2.CurrentStep <> "Generic" Then

            Call SaveRecordFive()

        End If

    End Sub
    

    ''' <summary>
    ''' Runs SaveRecordSix at most once. For PendingItem "Special Assessment" the states go 0 then 1
    ''' and nothing is saved. For any other value, Nothing included, they go 0, 2, then 1, with one
    ''' save in state 2.
    ''' </summary>
    Private Sub ProcessStateMachineOne()

        Dim state As Integer = 0
        Do

            ' Each case either is state 1 or moves to it, so the loop ends within three passes. A
            ' new state value needs its own move toward 1, because a state with no matching Case
            ' would repeat forever.
            Select Case state
                Case 0
                    If MainForm2.PendingItem = "Special Assessment" Then
                        state = 1
                    Else
                        state = 2
                    End If
                Case 1
                    Exit Do
                Case 2
                    Call SaveRecordSix()
                    state = 1
            End Select

        Loop

    End Sub
    
    ''' <summary>
    ''' Runs SaveScanEntry once when ScanState is anything other than "Maintenance Charge",
    ''' including Nothing.
    ''' </summary>
    Private Sub SaveScanEntryUnlessMaintenance()

        If MainForm2.ScanState <> "Maintenance Charge" Then
            Call SaveScanEntry()
        End If

    End Sub
    
    ''' <summary>
    ''' Runs SaveManagerEntry once when SharedValue2 is anything other than "Generic", including
    ''' Nothing.
    ''' </summary>
    Private Sub SaveManagerEntryUnlessGeneric()
        If MainForm2.SharedValue2 <> "Generic" Then
            Call SaveManagerEntry()
        End If


    End Sub
    
    ''' <summary>
    ''' Calls SaveContactEntry only when FilteredInputBox04, InputBox02, InputBox01 and InputBox03
    ''' all contain non-whitespace text. Otherwise it returns without any message to the user.
    ''' </summary>
    Private Sub ValidateAndSaveFields()


        ' Or evaluates all four tests every time, and any single blank box is enough to skip the
        ' save.
        If FilteredInputBox04.Text.Trim = "" Or InputBox02.Text.Trim = "" Or InputBox01.Text.Trim = "" Or InputBox03.Text.Trim = "" Then
            Exit Sub
        Else
            Call SaveContactEntry()
        End If


    End Sub
    
    ''' <summary>
    ''' Logs an "Other" receipt and stores ActiveRegion in TimeStamp. RunSaveWhenReady reaches it
    ''' only when ActiveRegion is not "Generic".
    ''' </summary>
    Private Sub SaveRecordFour()

        Dim Client_Name As String
        Dim Processed As String
        Dim Recp_Type As String
        Dim str As Double

            Client_Name = ""
            Processed = ""
            Recp_Type = "Other"

        ' Applies the shared CheckAmountBox rule: empty becomes "0.00", and "7" becomes "7.00".
        If CheckAmountBox.Text.Trim = "" Then

            CheckAmountBox.Text = "0.00"

        Else
            str = CDbl(CheckAmountBox.Text)
            CheckAmountBox.Text = Format(str, "#####0.00")

        End If

        Dim credit_sql2 As New MySqlConnection
        Dim credit_cmd2 As New MySqlCommand
        Dim credit_da2 As New MySqlDataAdapter
        Dim d2 As DateTime = DateTime.Now
        Dim T2 As String = d2.ToShortTimeString()
        Dim D3 As String = DateTime.Now.ToShortDateString()
        Dim Value_sql As String
        Value_sql = "SELECT * FROM client"

        credit_sql2.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";database=clientdb"
        credit_cmd2.Connection = credit_sql2

        Try
            credit_sql2.Open()


            credit_cmd2.CommandText = "INSERT INTO Import_PD_Log(Client_Name, Member_No, TimeStamp, Rcpt_Type, Rcpt_Amt) VALUES (@Client_Name, @Member_No, @TimeStamp, @Rcpt_Type, @Rcpt_Amt)"
            credit_cmd2.Prepare()
            credit_cmd2.Parameters.Add("@Client_Name", RecordKey)
            ' ActiveRegion doubles as the gate value in RunSaveWhenReady, so when reached through
            ' that gate the stored text is never "Generic".
            credit_cmd2.Parameters.Add("@TimeStamp", ActiveRegion)
            credit_cmd2.Parameters.Add("@Member_No", DataContext.MemberNumber)
            credit_cmd2.Parameters.Add("@Rcpt_Type", Recp_Type)
            credit_cmd2.Parameters.Add("@Rcpt_Amt", ReceiptAmountBox.Text)
            credit_cmd2.Parameters.Add("@Check_Date", InputBox05.Text)
            credit_cmd2.Parameters.Add("@Check_Number", CheckAmountBox.Text)
            credit_cmd2.Parameters.Add("@Reference_Number", ReferenceNumberBox.Text)
            credit_cmd2.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error adding records" + myerror.Message)
            Exit Sub
        Finally
            If credit_sql2.State <> ConnectionState.Closed Then
                credit_sql2.Close()
            End If
        End Try

    End Sub
    
    ''' <summary>
    ''' Logs a second "Maintenance Charge" receipt, this time with CurrentStep in TimeStamp. Rows
    ''' from this method and from SaveRecordOne can be told apart only by that column.
    ''' </summary>
    Private Sub SaveRecordFive()

        Dim Client_Name As String
        Dim Processed As String
        Dim Recp_Type As String
        Dim str As Double

        Client_Name = ""
        Processed = ""
        Recp_Type = "Maintenance Charge"


        ' Performs the same normalization as the other save methods. A parse failure here also
        ' stops the save before any connection opens.
        If CheckAmountBox.Text.Trim = "" Then

            CheckAmountBox.Text = "0.00"

        Else
            str = CDbl(CheckAmountBox.Text)
            CheckAmountBox.Text = Format(str, "#####0.00")

        End If

        Dim credit_sql2 As New MySqlConnection
        Dim credit_cmd2 As New MySqlCommand
        Dim credit_da2 As New MySqlDataAdapter
        Dim d2 As DateTime = DateTime.Now
        Dim T2 As String = d2.ToShortTimeString()
        Dim D3 As String = DateTime.Now.ToShortDateString()
        Dim Value_sql As String
        Value_sql = "SELECT * FROM client"

        credit_sql2.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";database=clientdb"
        credit_cmd2.Connection = credit_sql2

        Try
            credit_sql2.Open()


            credit_cmd2.CommandText = "INSERT INTO Import_PD_Log(Client_Name, Member_No, TimeStamp, Rcpt_Type, Rcpt_Amt) VALUES (@Client_Name, @Member_No, @TimeStamp, @Rcpt_Type, @Rcpt_Amt)"
            credit_cmd2.Prepare()
            credit_cmd2.Parameters.Add("@Client_Name", RecordKey)
            ' When reached through SaveRecordFiveUnlessGeneric, this value is never "Generic".
            credit_cmd2.Parameters.Add("@TimeStamp", CurrentStep)
            credit_cmd2.Parameters.Add("@Member_No", DataContext.MemberNumber)
            credit_cmd2.Parameters.Add("@Rcpt_Type", Recp_Type)
            credit_cmd2.Parameters.Add("@Rcpt_Amt", ReceiptAmountBox.Text)
            credit_cmd2.Parameters.Add("@Check_Date", InputBox05.Text)
            credit_cmd2.Parameters.Add("@Check_Number", CheckAmountBox.Text)
            credit_cmd2.Parameters.Add("@Reference_Number", ReferenceNumberBox.Text)
            credit_cmd2.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error adding records" + myerror.Message)
            Exit Sub
        Finally
            If credit_sql2.State <> ConnectionState.Closed Then
                credit_sql2.Close()
            End If
        End Try

    End Sub
    
    ''' <summary>
    ''' Logs a "Special Assessment" receipt with PendingItem in TimeStamp. When reached through
    ''' ProcessStateMachineOne, PendingItem is not "Special Assessment" at this point.
    ''' </summary>
    Private Sub SaveRecordSix()

        Dim Client_Name As String
        Dim Processed As String
        Dim Recp_Type As String
        Dim str As Double

        Client_Name = ""
        Processed = ""
        Recp_Type = "Special Assessment"

        ' "0.00" replaces a blank box, and numbers such as "3.456" become "3.46".
        If CheckAmountBox.Text.Trim = "" Then

            CheckAmountBox.Text = "0.00"

        Else
            str = CDbl(CheckAmountBox.Text)
            CheckAmountBox.Text = Format(str, "#####0.00")

        End If

        Dim credit_sql2 As New MySqlConnection
        Dim credit_cmd2 As New MySqlCommand
        Dim credit_da2 As New MySqlDataAdapter
        Dim d2 As DateTime = DateTime.Now
        Dim T2 As String = d2.ToShortTimeString()
        Dim D3 As String = DateTime.Now.ToShortDateString()
        Dim Value_sql As String
        Value_sql = "SELECT * FROM client"

        credit_sql2.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";database=clientdb"
        credit_cmd2.Connection = credit_sql2

        Try
            ' Opening is inside the Try, so a MySqlException from a failed open is reported by the
            ' same message box as a failed insert.
            credit_sql2.Open()


            credit_cmd2.CommandText = "INSERT INTO Import_PD_Log(Client_Name, Member_No, TimeStamp, Rcpt_Type, Rcpt_Amt) VALUES (@Client_Name, @Member_No, @TimeStamp, @Rcpt_Type, @Rcpt_Amt)"
            credit_cmd2.Prepare()
            credit_cmd2.Parameters.Add("@Client_Name", RecordKey)
            credit_cmd2.Parameters.Add("@TimeStamp", PendingItem)
            credit_cmd2.Parameters.Add("@Member_No", DataContext.MemberNumber)
            credit_cmd2.Parameters.Add("@Rcpt_Type", Recp_Type)
            credit_cmd2.Parameters.Add("@Rcpt_Amt", ReceiptAmountBox.Text)
            credit_cmd2.Parameters.Add("@Check_Date", InputBox05.Text)
            credit_cmd2.Parameters.Add("@Check_Number", CheckAmountBox.Text)
            credit_cmd2.Parameters.Add("@Reference_Number", ReferenceNumberBox.Text)
            credit_cmd2.ExecuteNonQuery()
        Catch myerror As MySqlException
            ' The error text shown is the fixed prefix followed directly by the driver's message,
            ' with no separator.
            MsgBox("Error adding records" + myerror.Message)
            Exit Sub
        Finally
            If credit_sql2.State <> ConnectionState.Closed Then
                credit_sql2.Close()
            End If
        End Try

    End Sub

End Class
End Namespace
