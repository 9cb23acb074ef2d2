' The jobs of App/Forms2 and App/Export.
Imports System.Threading

<Collection("ui")>
Public Class Forms2AndExportTests

    <Fact>
    Public Sub ModuleDeletionRemovesTheNamedServerModule()
        SignIn()
        Ui.Sql("DELETE FROM servermodules", "collections")
        Ui.Sql("INSERT INTO servermodules (Name) VALUES ('billing'), ('letters')", "collections")
        Dim export As New App.Export.ExportForm
        export.Show()
        export.ModuleNameBox.Text = "billing"
        Dim asked = Answer(Sub() Ui.Invoke(export, "ConfirmSave", export, EventArgs.Empty), DialogResult.Yes)
        Assert.Equal({"Delete Parameter"}, asked.ToArray())
        Assert.Equal(0, Count("servermodules", "collections", "Name = 'billing'"))
        Assert.Equal(1, Count("servermodules", "collections"))
        export.Close()
    End Sub

    <Fact>
    Public Sub ModuleDeletionAnsweredNoKeepsTheModule()
        SignIn()
        Ui.Sql("DELETE FROM servermodules", "collections")
        Ui.Sql("INSERT INTO servermodules (Name) VALUES ('billing')", "collections")
        Dim export As New App.Export.ExportForm
        export.Show()
        export.ModuleNameBox.Text = "billing"
        Answer(Sub() Ui.Invoke(export, "ConfirmSave", export, EventArgs.Empty), DialogResult.No)
        Assert.Equal(1, Count("servermodules", "collections"))
        export.Close()
    End Sub

    <Fact>
    Public Sub BrandAndYearSaveACreditRowAndFillTheCommissionForm()
        SignIn()
        Ui.Sql("DELETE FROM Make", "viewdb")
        Ui.Sql("INSERT INTO Make (Brand, Year_start) VALUES ('Ford', '2001'), ('Ford', '2003'), ('Kia', '2010')", "viewdb")
        Ui.Sql("DELETE FROM credit", "weltevia_autos")
        Dim commission As New App.Forms2.MainForm4
        Dim seen = Ui.Run(Sub() Ui.Invoke(commission, "OpenDataSourceForm", commission, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms2.DataSourceForm"))
        Dim source = CType(seen.First(Function(o) o.TypeName = "App.Forms2.DataSourceForm").Form, App.Forms2.DataSourceForm)
        source.Show()
        source.databaseComboBox2.SelectedIndex = 0
        Ui.Run(Sub() source.databaseComboBox2.SelectedValue = "Ford", Function(s) source.tableComboBox2.Items.Count > 0)
        source.tableComboBox2.SelectedIndex = 0
        Ui.Run(Sub() Ui.Invoke(source, "confirmButton2_Click"))
        Assert.Equal(1, Count("credit", "weltevia_autos", "Brand = 'Ford' AND Year = '2001'"))
        Assert.Equal("Ford", App.Forms2.MainForm4.FirstInput.Text)
        Assert.Equal("2001", App.Forms2.MainForm4.SecondInput.Text)
    End Sub

    <Fact>
    Public Sub LetterTemplateAddsALibraryRow()
        SignIn()
        Ui.Sql("DELETE FROM library_template", "maxadmin")
        Ui.Sql("DELETE FROM bkgletters", "maxadmin")
        Ui.Sql("INSERT INTO bkgletters (letttert_name, name) VALUES ('SRC1', 'Reminder')", "maxadmin")
        Dim menu As New App.Export.FirstMenuDialog
        menu.Show()
        App.Export.FirstMenuDialog.svr.Text = "SRC1"
        Dim seen = Ui.Run(Sub() Ui.Invoke(menu, "TemplateButton_Click", menu, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Export.ItemEditForm"))
        Dim editor = CType(seen.First(Function(o) o.TypeName = "App.Export.ItemEditForm").Form, App.Export.ItemEditForm)
        editor.LetterNameBox.Text = "Reminder"
        editor.DescriptionBox.Text = "reminder.doc"
        editor.PathBox.Text = "C:\letters"
        editor.OptionTwo.Checked = True
        editor.ModeFive.Checked = True
        Ui.Run(Sub() Ui.Invoke(editor, "CancelImageButton_Click"))
        Assert.Equal(1, Count("library_template", "maxadmin", "sourcedata = 'SRC1' AND letttert_name = 'Reminder' AND name = 'reminder.doc' AND category = 'Regular' AND description = 'Check'"))
        menu.Close()
    End Sub

    <Fact>
    Public Sub LetterTemplateRefusesAnEmptyName()
        SignIn()
        Ui.Sql("DELETE FROM library_template", "maxadmin")
        Dim editor As New App.Export.ItemEditForm
        editor.LetterNameBox.Text = " "
        Dim seen = Ui.Run(Sub() Ui.Invoke(editor, "CancelImageButton_Click"), Function(s) s.Count > 0)
        Assert.Equal("Library Wizard", seen.Single(Function(o) o.TypeName.Contains("MessageBox")).Caption)
        Assert.Equal(0, Count("library_template", "maxadmin"))
    End Sub

    <Fact>
    Public Sub SavedMappingHoldsTheHeaderAndOneLinePerDropdown()
        Dim tools As New App.Forms2.MainForm
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "tools-mapping.txt")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        tools.SortCombo.Text = "Account"
        tools.SaveDialog.FileName = file
        ' SaveFileAndStart stops at its hidden filter; the timer it starts runs the export.
        Dim seen = Ui.Run(Sub() tools.refreshTimer2.Start(), Function(s) s.Count > 0)
        Dim lines = IO.File.ReadAllLines(file)
        Assert.Equal(165, lines.Length)
        Assert.Equal("393196445", lines(0))
        Assert.Equal("Account", lines(1))
        Assert.False(tools.refreshTimer2.Enabled)
    End Sub

    <Fact>
    Public Sub CsvImportStartPublishesTheDropdownsThenStopsAtTheHiddenFilter()
        Dim tools As New App.Forms2.MainForm
        tools.SortCombo.Items.Add("old")
        Dim ex = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Ui.Invoke(tools, "RunImport", tools, EventArgs.Empty))
        Assert.IsType(Of ArgumentException)(ex.InnerException)
        Assert.Same(tools.SortCombo, App.Forms2.MainForm.ChoiceBox001)
        Assert.Same(tools.StyleComboBox, App.Forms2.MainForm.ChoiceBox164)
        Assert.Same(tools.CountLabel, App.Forms2.MainForm.StatusLabel)
        Assert.Empty(tools.SortCombo.Items)
    End Sub

    ' Billing.MainForm publishes its boxes through shared fields when it opens the ticket texts;
    ' here they are given plain boxes holding the ticket's values.
    Private Shared Sub PublishTicket(ByVal ticket As String)
        For Each f In GetType(Billing.MainForm).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
            If f.FieldType Is GetType(TextBox) Then f.SetValue(Nothing, New TextBox)
            If f.FieldType Is GetType(DataTable) AndAlso f.GetValue(Nothing) Is Nothing Then f.SetValue(Nothing, New DataTable)
        Next
        Billing.MainForm.CodeBox.Text = ticket
        Billing.MainForm.EntryTextBox02.Text = "Transfer"
        Billing.MainForm.EntryTextBox22.Text = "150"
    End Sub

    <Fact>
    Public Sub TicketTextSaveUpdatesTheTicketAndLogsAComment()
        SignIn()
        Ui.Sql("DELETE FROM sTickets", "maxdb2011")
        Ui.Sql("DELETE FROM tComentarios", "maxdb2011")
        Ui.Sql("DELETE FROM tmaxtextos", "maxdb2011")
        Ui.Sql("INSERT INTO sTickets (sTicket) VALUES ('T1'), ('T2')", "maxdb2011")
        Ui.Sql("INSERT INTO tmaxtextos (Texto, Importe, Tipo) VALUES ('Cuota', '10', 'OB'), ('Otro', '5', 'XX')", "maxdb2011")
        PublishTicket("T1")
        Dim entry As New App.Export.EntryForm
        entry.Show()
        Assert.Equal(1, CType(entry.DataGrid1.DataSource, DataTable).Rows.Count)
        entry.RadioButton1.Checked = True
        Dim seen = Ui.Run(Sub() Ui.Invoke(entry, "ImageButton1_Click"))
        Assert.DoesNotContain(seen, Function(o) o.TypeName.Contains("MessageBox"))
        Assert.Equal(1, Count("sTickets", "maxdb2011", "sTicket = 'T1' AND Razon = 'Lote Es' AND `Método` = 'Transfer' AND idTRA = 'Cuota'"))
        Assert.Equal(0, Count("sTickets", "maxdb2011", "sTicket = 'T2' AND Razon IS NOT NULL"))
        Assert.Equal(1, Count("tComentarios", "maxdb2011", "sTicket = 'T1' AND Departamento = 'Compuesto'"))
        Assert.False(entry.Visible)
    End Sub

    <Fact>
    Public Sub MemberRecordRegistersTheClientNumberThenOpensClientSettings()
        SignIn()
        Ui.Sql("DELETE FROM clients", "clientdb")
        Dim member As New App.Forms2.MainForm2
        For Each box In {member.AmountBox, member.InterestBox, member.CashBalanceBox, member.LastBalanceBox, member.GlCollectionBox, member.FinalBalanceBox, member.LoanBalanceBox, member.PrincipalBox}
            box.Text = "1"
        Next
        member.FilterBox.Text = "US"
        member.ReportBox.Text = "123"
        ' Client settings (DataContext) open next and stop at their hidden connection string: their
        ' Load throws, the exception is reported and the window goes on. Their Timer1 (300 ms from when they
        ' are built) stops at the same string; when it ticks before the window is hidden, Mono ends the dialog
        ' with that exception instead of reporting it.
        Dim thrown As Exception = Nothing
        Dim seen = Ui.Run(Sub() thrown = Record.Exception(Sub() Ui.Invoke(member, "ValidateAndRegister")), Function(s) Ui.Opened(s, "App.Forms2.DataContext"))
        If thrown IsNot Nothing Then Assert.Contains("initialization string", thrown.GetBaseException().Message)
        Assert.True(Ui.Opened(seen, "report"))
        Assert.True(Ui.Opened(seen, "App.Forms2.DataContext"))
        CType(seen.First(Function(o) o.TypeName = "App.Forms2.DataContext").Form, App.Forms2.DataContext).Timer1.Stop()
        Assert.Equal(1, Count("clients", "clientdb", "clientno = 'US123'"))
    End Sub

    <Fact>
    Public Sub MemberRecordRefusesABlankAccountNumber()
        SignIn()
        Ui.Sql("DELETE FROM clients", "clientdb")
        Dim member As New App.Forms2.MainForm2
        Dim seen = Ui.Run(Sub() Ui.Invoke(member, "ValidateAndRegister"), Function(s) s.Count > 0)
        Assert.Contains(seen, Function(o) o.Message = "Account No. cannot be blank.")
        Assert.Equal(0, Count("clients", "clientdb"))
    End Sub

    <Fact>
    Public Sub CommissionSettingsLoadTheCntConfigurationIntoTheBoxes()
        SignIn()
        Ui.Sql("DELETE FROM cm_config", "cmmax_a_cm")
        Ui.Sql("DELETE FROM commax", "cmmax_a_cm")
        Ui.Sql("INSERT INTO cm_config (codificacao, mes5) VALUES ('CNT', 'maio'), ('XYZ', 'jan')", "cmmax_a_cm")
        Ui.Sql("INSERT INTO commax (pro, comissaopadrao) VALUES ('P1', '3')", "cmmax_a_cm")
        Dim commission As New App.Forms2.MainForm4
        Record.Exception(Sub() Ui.Invoke(commission, "LoadData", commission, EventArgs.Empty))
        Assert.Equal("P1", commission.Editor15.Text)
        Assert.Equal("maio", commission.GetSecondTextBox.Text)
    End Sub

    <Fact>
    Public Sub ToolsSettingsStopAtTheirHiddenConnectionString()
        SignIn()
        Dim tools As New App.Forms2.MainForm
        Dim ex = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Ui.Invoke(tools, "OnFormLoad", tools, EventArgs.Empty))
        Assert.IsType(Of ArgumentException)(ex.InnerException)
        Assert.Contains("initialization string", ex.InnerException.Message)
    End Sub

    <Fact>
    Public Sub MemberReceiptIsLoggedWithItsType()
        SignIn()
        Ui.Sql("DELETE FROM Import_PD_Log", "clientdb")
        Dim member As New App.Forms2.MainForm2
        App.Forms2.MainForm2.RecordKey = "US123"
        App.Forms2.DataContext.MemberNumber = "M-9"
        member.ReceiptAmountBox.Text = "25.00"
        member.CheckAmountBox.Text = "25"
        Ui.Run(Sub() Ui.Invoke(member, "SaveRecordOne"))
        Assert.Equal(1, Count("Import_PD_Log", "clientdb", "Client_Name = 'US123' AND Member_No = 'M-9' AND Rcpt_Type = 'Maintenance Charge' AND Rcpt_Amt = '25.00'"))
        Assert.Equal("25.00", member.CheckAmountBox.Text)
    End Sub

End Class
