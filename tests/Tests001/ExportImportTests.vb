' Jobs of program 001 that rest on the stand-ins in stubs/: the Excel exports, a report's
' PDF and a CSV import.
Imports System.IO

<Collection("ui")>
Public Class ExportImportTests

    Private Shared Function TempPath(ByVal name As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "export-import")
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, name)
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Return file
    End Function

    Private Shared Function Table(ByVal columns As String(), ParamArray rows As Object()()) As DataTable
        Dim result As New DataTable
        For Each c As String In columns
            result.Columns.Add(c)
        Next
        For Each r As Object() In rows
            result.Rows.Add(r)
        Next
        Return result
    End Function

    Private Shared Function Sheet(ByVal file As String) As NPOI.SS.UserModel.ISheet
        Using stream As FileStream = IO.File.OpenRead(file)
            Return New NPOI.HSSF.UserModel.HSSFWorkbook(stream).GetSheetAt(0)
        End Using
    End Function

    Private Shared Function Bold(ByVal cell As NPOI.SS.UserModel.ICell) As Boolean
        Return cell.CellStyle.GetFont(cell.Sheet.Workbook).IsBold
    End Function

    ' DataEntry.ExportForm: export.xls beside the program holds bold headers and a row per record;
    ' the conversion then writes it as tab-separated text under the chosen name and deletes it.
    <Fact>
    Public Sub ExportWritesTheWorkbookThenItsText()
        DataEntry.ExportForm.MainTable = Table({"Name", "SSN", "DOB", "ACHNumber", "Reference", "Address1", "Address2", "City"},
            {"Smith, Ann", "123-45-6789", "01/02/1970", "A12", "R1", "1 Main St", "", "Springfield"},
            {"Jones, Bob", "987-65-4321", "03/04/1980", "A34", "R2", "2 Oak St", "Apt 5", "Shelbyville"})
        DataEntry.ExportForm.ExportFilePath = TempPath("export.txt")
        Dim form As New DataEntry.ExportForm
        Ui.Invoke(form, "OnStartClick", Nothing, EventArgs.Empty)
        Dim xls As String = Path.Combine(Application.StartupPath, "export.xls")
        Dim s = Sheet(xls)
        Assert.Equal("SSN", s.GetRow(0).GetCell(1).StringCellValue)
        Assert.True(Bold(s.GetRow(0).GetCell(1)))
        Assert.Equal(2, s.LastRowNum)
        Assert.Equal("Jones, Bob", s.GetRow(2).GetCell(0).StringCellValue)

        Dim seen = Ui.Run(Sub() Ui.Invoke(form, "RunComConversion", Nothing, EventArgs.Empty), Function(o) o.Any(Function(w) w.Message IsNot Nothing))
        Assert.Contains(seen, Function(o) o.Message = "Export to Excel is Complete")
        Dim lines As String() = IO.File.ReadAllLines(DataEntry.ExportForm.ExportFilePath)
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("Name:" & vbTab & "SSN" & vbTab & "DOB" & vbTab, lines(0))
        Assert.StartsWith("Smith, Ann" & vbTab & "123-45-6789" & vbTab, lines(1))
        Assert.False(IO.File.Exists(xls))
        form.Close()
    End Sub

    ' App.Ui.PaymentForm: the invoice workbook is written beside the program, then saved as
    ' comma-separated text under the name chosen.
    <Fact>
    Public Sub InvoicesAreSavedAsCommaSeparatedText()
        App.Ui.PaymentForm._recordTable = Table({"ACCOUNTNUMBER", "CUSTOMERNAME", "SERVICEADRESS", "PHONENUMBER", "DAYSPASTDUE", "CORE", "LOCATION", "INVOICEDATE", "DUEDATE", "TOTALAMOUNTDUE", "NOTES"},
            {"A100", "Ann Smith", "1 Main St", "555-0100", "45", "C1", "North", "11/01/2026", "12/01/2026", "12.50", "first notice"})
        App.Ui.PaymentForm._selectedFilePath = TempPath("invoices.csv")
        ' The billing window that opens this form publishes its filter box.
        Billing.MainForm.EntryTextBox31 = New TextBox
        Dim form As New App.Ui.PaymentForm
        form.CheckBox1.Checked = False
        Ui.Invoke(form, "WRITETOEXCEL")
        Dim seen = Ui.Run(Sub() Ui.Invoke(form, "Timer3_Tick", Nothing, EventArgs.Empty), Function(o) o.Any(Function(w) w.Message IsNot Nothing))
        Assert.Contains(seen, Function(o) o.Message = "EXCEL FILE SAVED")
        Dim lines As String() = IO.File.ReadAllLines(App.Ui.PaymentForm._selectedFilePath)
        Assert.StartsWith("COLLECTIONSMAX - UNPAID INVOICE SINCE 30 DAYS AGO", lines(0))
        Assert.StartsWith("A100,Ann Smith,1 Main St,555-0100,45,C1,North, ,11/01/2026,12/01/2026, ,12.5,first notice,", lines(1))
        form.Close()
    End Sub

    ' Reporting.ReportForm's case summary: the report's fields and the case's rows are written as
    ' a PDF into the report folder's ORIGINAL DOCUMENTS (printing stays off: it needs a printer).
    <Fact>
    Public Sub CaseSummaryIsWrittenAsPdf()
        Dim login As New App.Controls.LoginForm
        login.ServerTextBox.Text = Ui.Server
        login.UserNameBox.Text = Ui.User
        login.PasswordBox.Text = Ui.Password
        Ui.Invoke(login, "AttemptLogin")
        login.ErrorTimer.Stop() : login.LoginTimer.Stop() : login.ServerTimer.Stop() : login.PasswordTimer.Stop()
        Ui.Sql("DELETE FROM maxdebt_cases WHERE CaseFileNumber = 'CF-6'", "Customers")
        Ui.Sql("INSERT INTO maxdebt_cases (CaseFileNumber, CaseDescription) VALUES ('CF-6', 'Unpaid rent')", "Customers")

        ' The window's Load stops at its hidden case query, as the program does.
        Dim reports As New Reporting.ReportForm
        Dim handler As System.Threading.ThreadExceptionEventHandler = Sub(o, a)
                                                                       End Sub
        AddHandler Application.ThreadException, handler
        Try
            Ui.Run(Sub() reports.Show(), Function(o) True)
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try
        Dim folder As String = Path.GetDirectoryName(TempPath("reports"))
        Dim seen = Ui.Run(Sub() Ui.Invoke(reports, "OnSettingsClick", Nothing, EventArgs.Empty), Function(o) Ui.Opened(o, "Reporting.ReportSettings"))
        Dim settings = CType(seen.First(Function(o) o.TypeName = "Reporting.ReportSettings").Form, Reporting.ReportSettings)
        settings.TextBox1.Text = Path.Combine(folder, "reports")
        settings.CheckBox9.Checked = False
        Ui.Invoke(settings, "ImageButton1_Click")
        ' The batch it starts reads the hidden case list; here the case is typed instead.
        reports.RefreshTimer.Stop()
        Directory.CreateDirectory(Path.Combine(folder, "reports", "ORIGINAL DOCUMENTS"))
        Dim pdf As String = Path.Combine(folder, "reports", "ORIGINAL DOCUMENTS", "CASE6.PDF")
        If IO.File.Exists(pdf) Then IO.File.Delete(pdf)
        reports.PathBox.Text = "CF-6"
        reports.FilterBox.Text = "CASE6"
        ' This index's report asks for its values first: under a day-first culture its window opens on today.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            seen = Ui.Run(Sub() reports.ItemList2.SelectedIndex = 6, Function(o) o.Any(Function(w) w.Message IsNot Nothing AndAlso w.Message.StartsWith("Error: ")))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.DoesNotContain(seen, Function(o) o.TypeName = "report")
        Assert.Equal(Date.Today, CType(seen.First(Function(o) o.TypeName = "Reporting.FormValues").Form, Reporting.FormValues).DateTimePicker1.Value.Date)
        Ui.Run(Sub() Ui.Invoke(reports, "RenderSummaryReport"), Function(o) True)

        Using doc = UglyToad.PdfPig.PdfDocument.Open(pdf)
            Dim text As String = String.Join(" ", doc.GetPages().Select(Function(p) p.Text))
            Assert.Contains("CF-6", text)
            Assert.Contains("CaseDescription", text)
            Assert.Contains("Unpaid rent", text)
        End Using

        ' The list report of the same case goes into ACCOUNT STATEMENT.
        Directory.CreateDirectory(Path.Combine(folder, "reports", "ACCOUNT STATEMENT"))
        pdf = Path.Combine(folder, "reports", "ACCOUNT STATEMENT", "CASE6.PDF")
        If IO.File.Exists(pdf) Then IO.File.Delete(pdf)
        Ui.Run(Sub() reports.ItemList2.SelectedIndex = 7, Function(o) o.Count > 0)
        Ui.Run(Sub() Ui.Invoke(reports, "RenderListReport"), Function(o) True)
        Using doc = UglyToad.PdfPig.PdfDocument.Open(pdf)
            Assert.Contains("Unpaid rent", String.Join(" ", doc.GetPages().Select(Function(p) p.Text)))
        End Using
        reports.Close()
        settings.Close()
    End Sub

    ' Activation.MainForm: the CSV's column names (quoted ones too) become the schema beside it.
    <Fact>
    Public Sub CsvImportWritesItsColumnNamesIntoTheSchema()
        Dim csv As String = TempPath("checks.csv")
        IO.File.WriteAllLines(csv, {"CheckDate,""IHID"",TransStatus", "12/01/2026,77,OK"})
        Activation.MainForm.OpenDialog.FileName = csv
        Dim form As New Activation.MainForm
        form.SecondModeRadio.Checked = True
        ' The rows are then read through the Windows ODBC text driver, which is not here.
        Try
            Ui.Run(Sub() Ui.Invoke(form, "ImportTimer_Tick", Nothing, EventArgs.Empty), Function(o) o.Count > 0)
        Catch ex As Reflection.TargetInvocationException
        End Try
        Assert.Equal({"[checks.csv]", "ColNameHeader=True", "Format=CSVDelimited", "Col1=CheckDate Text", "Col2=IHID Text", "Col3=TransStatus Text"},
                     IO.File.ReadAllLines(Path.Combine(Path.GetDirectoryName(csv), "schema.ini")))
        form.Close()
    End Sub
End Class
