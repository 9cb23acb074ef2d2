Option Explicit On

Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits Form

#Region " Collection Call "
    Private Sub InsertPrimaryRecord()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim dataAdptr As New MySqlDataAdapter

        Dim collFrm = "Collections from " & SearchBox.Text & "."
        Dim Timing As String = DateTime.Now.ToShortTimeString
        Dim CollDate As String = DateTime.Now.ToShortDateString
        Dim CollStats As String = "ACTIVE"
        Dim stmYear As String = CStr(DateTimePicker1.Value.Year)
        Dim stmMonth As String = CStr(DateTimePicker1.Value.Month)
        Dim stmDay As String = CStr(DateTimePicker1.Value.Day)
        Dim dateSep As String = "-"
        Dim collTD As String = stmYear & dateSep & stmMonth & dateSep & stmDay
        Dim stmNote As String = "Pre-Authorization "
        Dim stmDetails As String = PathBox.Text & " " & AccountNumberBox.Text & " PA#:" & UserBox.Text & " " & " $" & EmailBox3.Text & " " & PasswordBox.Text
        Dim resAmt As Double
        Dim resd As String
        Dim XRF As String
        Dim xrfAmt As Double
        If (ZipBox.Text.Trim <> "" AndAlso Not IsNumeric(ZipBox.Text)) OrElse (RegionBox.Text.Trim <> "" AndAlso Not IsNumeric(RegionBox.Text)) OrElse (SearchTextBox.Text.Trim <> "" AndAlso Not IsNumeric(SearchTextBox.Text)) Then
            MsgBox("Invalid amount.")
            Exit Sub
        End If
        If ZipBox.Text.Trim = "" Then

        Else
            resAmt = CDbl(ZipBox.Text)
            resd = Format(resAmt, "0.00")
        End If
        If RegionBox.Text.Trim = "" Then
            XRF = "0"
        Else
            xrfAmt = CDbl(RegionBox.Text)
            XRF = Format(xrfAmt, "0")
        End If
        Dim CollPyMt As String
        Dim stmAmt As Double
        If SearchTextBox.Text.Trim = "" Then
            CollPyMt = "0"
        Else
            stmAmt = CDbl(SearchTextBox.Text)
            CollPyMt = Format(stmAmt, "###.00")
        End If

        '-----------------------
        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" _
       & "user id=" & LoginForm._lastUserBox.Text & ";" _
        & "password=" & LoginForm._lastPasswordBox.Text & ";" _
    & "database=collectionsmaxpro"  ' connection string

        ' sql insert command and parameters
        Dim sqlInsert As String = "INSERT INTO accntsrecv_tb(ClntID,ClntName,Debtor,PayerAmmount,Payer,PayMthd,PayToBe,AccntTitle,AccntNumber,CardNumber,ExpDate,InsurerName,InsurerAddrss,InsurerTel,SpecialCharge,CollDescp,CollDate,CollStatus,StmntDate,StmntDescp,CollCode,StmntYear,StmntMonth,StmntDay,PyerCellphone,PayerEmail,StmtDateCount,PrmSecToken,AccntOrCardType,CardPIN,CollectorName) VALUES(@Code, @Name, @Debt, @Amount, @PayWho, @PayMthd, @PayAcct, @Name2, @AcctNmbr, @CardNmbr, @ExpDte, @CcName, @CcAddress, @CcTel, @SpecialCharge, @Details, @CollDate, @CollStatus, @stmDate, @stmDscrpn, @RefCode, @stmreportYear, @stmreportmonth, @stmreportday, @PayerCtcNmbr, @PayerEmailAdress, @StmtDtCount, @PrmSecToken, @AcountOrCardType, @CardPIN, @CollectorName)"

        ' Create Command Object
        cmd.Connection = conn

        Dim NewID As String = DBNull.Value.ToString
        Try

            ' Open Connection
            conn.Open()

            ' sql command
            cmd.CommandText = "INSERT INTO accntsrecv_tb(ClntID,ClntName,Debtor,PayerAmmount,Payer,PayMthd,PayToBe,AccntTitle,AccntNumber,CardNumber,ExpDate,InsurerName,InsurerAddrss,InsurerTel,SpecialCharge,CollDescp,CollDate,CollStatus,StmntDate,StmntDescp,CollCode,StmntYear,StmntMonth,StmntDay,PyerCellphone,PayerEmail,StmtDateCount,PrmSecToken,AccntOrCardType,CardPIN,CollectorName) VALUES(@Code, @Name, @Debt, @Amount, @PayWho, @PayMthd, @PayAcct, @Name2, @AcctNmbr, @CardNmbr, @ExpDte, @CcName, @CcAddress, @CcTel, @SpecialCharge, @Details, @CollDate, @CollStatus, @stmDate, @stmDscrpn, @RefCode, @stmreportYear, @stmreportmonth, @stmreportday, @PayerCtcNmbr, @PayerEmailAdress, @StmtDtCount, @PrmSecToken, @AcountOrCardType, @CardPIN, @CollectorName)"
            ' prepare command
            cmd.Prepare()
            'parameters
            cmd.Parameters.Add("Code", NameTextBox.Text)
            cmd.Parameters.Add("Name", SearchBox.Text)
            cmd.Parameters.Add("Debtor", SearchTextBox2.Text)
            cmd.Parameters.Add("PayerCtcNmbr", TitleBox.Text)
            cmd.Parameters.Add("PayerEmailAdress", PayerEmailBox.Text)
            cmd.Parameters.Add("StmtDtCount", NoteBox.Text)
            cmd.Parameters.Add("PrmSecToken", SecurityTokenBox.Text)
            cmd.Parameters.Add("Name2", PathBox.Text)
            cmd.Parameters.Add("CollStatus", CollStats)
            cmd.Parameters.Add("AcountOrCardType", NewID)
            cmd.Parameters.Add("AcctNmbr", AccountNumberBox.Text)
            cmd.Parameters.Add("CardNmbr", UserBox.Text)
            cmd.Parameters.Add("ExpDte", Me.EmailBox3.Text)
            cmd.Parameters.Add("CcName", Me.PasswordBox.Text)
            cmd.Parameters.Add("CcAddress", Me.PhoneBox.Text)
            cmd.Parameters.Add("CcTel", InsurerPhoneBox.Text)
            cmd.Parameters.Add("SpecialCharge", Me.CountryBox.Text)
            cmd.Parameters.Add("Amount", Me.ZipBox.Text)
            cmd.Parameters.Add("Debt", resd)
            cmd.Parameters.Add("RefCode", Me.StreetBox.Text)
            cmd.Parameters.Add("PayMthd", Me.RegionBox.Text)
            cmd.Parameters.Add("PayAcct", XRF)
            cmd.Parameters.Add("Details", Me.CompanyBox.Text)
            cmd.Parameters.Add("PayWho", SearchTextBox.Text)
            cmd.Parameters.Add("CardPIN", CollPyMt)
            cmd.Parameters.Add("stmDate", collTD)
            cmd.Parameters.Add("CollDate", CollDate)
            cmd.Parameters.Add("ClntPwd", PostPaymentLetterNameBox.Text)
            cmd.Parameters.Add("Stateid", Me.WebsiteBox.Text)
            cmd.Parameters.Add("stmDscrpn", stmNote)
            cmd.Parameters.Add("stmreportmonth", stmMonth)
            cmd.Parameters.Add("stmreportday", stmDay)
            cmd.Parameters.Add("stmreportYear", stmYear)
            cmd.Parameters.Add("CollCode", stmDetails)
            cmd.Parameters.Add("stmnt1", NewID)
            cmd.Parameters.Add("stmnt2", NewID)
            cmd.Parameters.Add("stmnt3", NewID)
            cmd.Parameters.Add("stmnt4", NewID)
            cmd.Parameters.Add("stmnt5", NewID)
            cmd.Parameters.Add("stmnt6", collFrm)
            cmd.Parameters.Add("stmnt7", sqlInsert)
            cmd.Parameters.Add("stmnt8", NewID)
            cmd.Parameters.Add("stmnt9", NewID)
            cmd.Parameters.Add("stmnt10", NewID)
            cmd.Parameters.Add("stmnt11", NewID)
            cmd.Parameters.Add("stmnt12", NewID)
            cmd.Parameters.Add("stmnt13", NewID)
            cmd.Parameters.Add("stmnt14", NewID)
            cmd.Parameters.Add("stmnt15", NewID)
            cmd.Parameters.Add("CollectorName", NewID)
            cmd.Parameters.Add("Status", NewID)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox("Error" & ex.Message)
        Finally
            ' Close Connection
            If conn.State <> ConnectionState.Closed Then
                Call conn.Close()
            End If
        End Try

    End Sub
    Private Sub InsertSecondaryRecord()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim dataAdptr As New MySqlDataAdapter

        Dim collFrm = "Collection from " & SearchBox.Text & "."
        Dim Timing As String = DateTime.Now.ToShortTimeString
        Dim CollDate As String = DateTime.Now.ToShortDateString
        Dim CollStats As String = "ACTIVE"
        Dim stmYear As String = CStr(DateTimePicker1.Value.Year)
        Dim stmMonth As String = CStr(DateTimePicker1.Value.Month)
        Dim stmDay As String = CStr(DateTimePicker1.Value.Day)
        Dim dateSep As String = "-"
        Dim collTD As String = stmYear & dateSep & stmMonth & dateSep & stmDay
        Dim stmNote As String = "Pre-Authorization "
        Dim stmDetails As String = EmailTextBox.Text & " " & PhoneTextBox.Text & " PA#:" & AddressTextBox.Text & " " & " $" & CityTextBox.Text & " " & ZipTextBox.Text
        Dim resAmt As Double
        Dim resd As String
        Dim XRF As String
        Dim xrfAmt As Double
        If (ZipBox.Text.Trim <> "" AndAlso Not IsNumeric(ZipBox.Text)) OrElse (RegionBox.Text.Trim <> "" AndAlso Not IsNumeric(RegionBox.Text)) OrElse (SearchTextBox.Text.Trim <> "" AndAlso Not IsNumeric(SearchTextBox.Text)) Then
            MsgBox("Invalid amount.")
            Exit Sub
        End If
        If ZipBox.Text.Trim = "" Then

        Else
            resAmt = CDbl(ZipBox.Text)
            resd = Format(resAmt, "0.00")
        End If
        If RegionBox.Text.Trim = "" Then
            XRF = "0"
        Else
            xrfAmt = CDbl(RegionBox.Text)
            XRF = Format(xrfAmt, "0")
        End If
        Dim CollPyMt As String
        Dim stmAmt As Double
        If SearchTextBox.Text.Trim = "" Then
            CollPyMt = "0"
        Else
            stmAmt = CDbl(SearchTextBox.Text)
            CollPyMt = Format(stmAmt, "###.00")
        End If
        '-----------------------
        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" _
       & "user id=" & LoginForm._lastUserBox.Text & ";" _
        & "password=" & LoginForm._lastPasswordBox.Text & ";" _
    & "database=collectionsmaxbus"  ' connection string

        ' sql insert command and parameters
        Dim sqlInsert As String = "INSERT INTO accntsrecv_tb(ClntID,ClntName,Debtor,PayerAmmount,Payer,PayMthd,PayToBe,AccntTitle,AccntNumber,CardNumber,ExpDate,InsurerName,InsurerAddrss,InsurerTel,SpecialCharge,CollDescp,CollDate,CollStatus,StmntDate,StmntDescp,CollCode,StmntYear,StmntMonth,StmntDay,PyerCellphone,PayerEmail,StmtDateCount,PrmSecToken,AccntOrCardType,CardPIN,CollectorName) VALUES(@Code, @Name, @Debt, @Amount, @PayWho, @PayMthd, @PayAcct, @Name2, @AcctNmbr, @CardNmbr, @ExpDte, @CcName, @CcAddress, @CcTel, @SpecialCharge, @Details, @CollDate, @CollStatus, @stmDate, @stmDscrpn, @RefCode, @stmreportYear, @stmreportmonth, @stmreportday, @PayerCtcNmbr, @PayerEmailAdress, @StmtDtCount, @PrmSecToken, @AcountOrCardType, @CardPIN, @CollectorName)"
        ' Create Command Object
        cmd.Connection = conn

        Dim NewID As String = DBNull.Value.ToString
        Try

            ' Open Connection
            conn.Open()

            ' sql command
            cmd.CommandText = "INSERT INTO accntsrecv_tb(ClntID,ClntName,Debtor,PayerAmmount,Payer,PayMthd,PayToBe,AccntTitle,AccntNumber,CardNumber,ExpDate,InsurerName,InsurerAddrss,InsurerTel,SpecialCharge,CollDescp,CollDate,CollStatus,StmntDate,StmntDescp,CollCode,StmntYear,StmntMonth,StmntDay,PyerCellphone,PayerEmail,StmtDateCount,PrmSecToken,AccntOrCardType,CardPIN,CollectorName) VALUES(@Code, @Name,  @Debt, @Amount, @PayWho, @PayMthd, @PayAcct, @Name2, @AcctNmbr, @CardNmbr, @ExpDte, @CcName, @CcAddress, @CcTel, @SpecialCharge, @Details, @CollDate, @CollStatus, @stmDate, @stmDscrpn, @RefCode, @stmreportYear, @stmreportmonth, @stmreportday, @PayerCtcNmbr, @PayerEmailAdress, @StmtDtCount, @PrmSecToken, @AcountOrCardType, @CardPIN, @CollectorName)"
            ' prepare command
            cmd.Prepare()
            'parameters
            cmd.Parameters.Add("Code", NameTextBox.Text)
            cmd.Parameters.Add("Name", SearchBox.Text)
            cmd.Parameters.Add("Debtor", SearchTextBox2.Text)
            cmd.Parameters.Add("PayerCtcNmbr", TitleBox.Text)
            cmd.Parameters.Add("PayerEmailAdress", PayerEmailBox.Text)
            cmd.Parameters.Add("StmtDtCount", NoteBox.Text)
            cmd.Parameters.Add("PrmSecToken", NameTextBox2.Text)
            cmd.Parameters.Add("Name2", EmailTextBox.Text)
            cmd.Parameters.Add("CollStatus", CollStats)
            cmd.Parameters.Add("AcountOrCardType", NewID)
            cmd.Parameters.Add("AcctNmbr", PhoneTextBox.Text)
            cmd.Parameters.Add("CardNmbr", AddressTextBox.Text)
            cmd.Parameters.Add("ExpDte", CityTextBox.Text)
            cmd.Parameters.Add("CcName", ZipTextBox.Text)
            cmd.Parameters.Add("CcAddress", Me.PhoneBox.Text)
            cmd.Parameters.Add("CcTel", InsurerPhoneBox.Text)
            cmd.Parameters.Add("SpecialCharge", Me.CountryBox.Text)
            cmd.Parameters.Add("Amount", Me.ZipBox.Text)
            cmd.Parameters.Add("Debt", resd)
            cmd.Parameters.Add("RefCode", Me.StreetBox.Text)
            cmd.Parameters.Add("PayMthd", Me.RegionBox.Text)
            cmd.Parameters.Add("PayAcct", XRF)
            cmd.Parameters.Add("Details", Me.CompanyBox.Text)
            cmd.Parameters.Add("PayWho", SearchTextBox.Text)
            cmd.Parameters.Add("CardPIN", CollPyMt)
            cmd.Parameters.Add("stmDate", collTD)
            cmd.Parameters.Add("CollDate", CollDate)
            cmd.Parameters.Add("ClntPwd", PostPaymentLetterNameBox.Text)
            cmd.Parameters.Add("Stateid", Me.WebsiteBox.Text)
            cmd.Parameters.Add("stmDscrpn", stmNote)
            cmd.Parameters.Add("stmreportmonth", stmMonth)
            cmd.Parameters.Add("stmreportday", stmDay)
            cmd.Parameters.Add("stmreportYear", stmYear)
            cmd.Parameters.Add("CollCode", stmDetails)
            cmd.Parameters.Add("stmnt1", NewID)
            cmd.Parameters.Add("stmnt2", NewID)
            cmd.Parameters.Add("stmnt3", NewID)
            cmd.Parameters.Add("stmnt4", NewID)
            cmd.Parameters.Add("stmnt5", NewID)
            cmd.Parameters.Add("stmnt6", collFrm)
            cmd.Parameters.Add("stmnt7", sqlInsert)
            cmd.Parameters.Add("stmnt8", NewID)
            cmd.Parameters.Add("stmnt9", NewID)
            cmd.Parameters.Add("stmnt10", NewID)
            cmd.Parameters.Add("stmnt11", NewID)
            cmd.Parameters.Add("stmnt12", NewID)
            cmd.Parameters.Add("stmnt13", NewID)
            cmd.Parameters.Add("stmnt14", NewID)
            cmd.Parameters.Add("stmnt15", NewID)
            cmd.Parameters.Add("CollectorName", NewID)
            cmd.Parameters.Add("Status", NewID)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox("Error" & ex.Message)
        Finally
            ' Close Connection
            If conn.State <> ConnectionState.Closed Then
                Call conn.Close()
            End If
        End Try

    End Sub

#End Region

End Class
End Namespace
