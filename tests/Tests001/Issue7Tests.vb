' Issue 7: the jobs of App/Forms, App/Controls, App/Login, App/LinkEditor and Activation.

<Collection("ui")>
Public Class Issue7Tests

    ' The program's server login fills the shared login boxes that every job's connection reads.
    Private Shared Sub SignIn()
        Dim login As New App.Controls.LoginForm
        login.ServerTextBox.Text = Ui.Server
        login.UserNameBox.Text = Ui.User
        login.PasswordBox.Text = Ui.Password
        Ui.Invoke(login, "AttemptLogin")
    End Sub

    Private Shared Function Count(ByVal table As String, ByVal database As String, Optional ByVal where As String = "1") As Integer
        Return CInt(Ui.Sql("SELECT COUNT(*) FROM " & table & " WHERE " & where, database))
    End Function

    <Fact>
    Public Sub SettingsSeedsOneConfigurationRowThenStopsAtTheHiddenBindings()
        SignIn()
        Ui.Sql("DELETE FROM configuration", "DATABASE_NAME")
        Dim settings As New App.Forms.SettingsForm
        Dim seen = Ui.Run(Sub() settings.Show())
        Assert.Equal(1, Count("configuration", "DATABASE_NAME"))
        ' With the row in place Load binds the settings, whose column names are hidden.
        Dim again As New App.Forms.SettingsForm
        Dim shown = Ui.Run(Sub() again.Show(), Function(s) s.Count > 0)
        Assert.NotEmpty(shown)
        Assert.Equal(1, Count("configuration", "DATABASE_NAME"))
        settings.Close() : again.Close()
    End Sub

    ' Opens SettingsForm as the hub does and runs one of its handlers; returns the window it opened.
    Private Shared Function FromSettings(ByVal code As String, ByVal handler As String, ByVal typeName As String) As Form
        Dim settings As New App.Forms.SettingsForm
        Ui.Run(Sub() settings.Show())
        settings.InputBox.Text = code
        Dim seen = Ui.Run(Sub() Ui.Invoke(settings, handler, settings, EventArgs.Empty), Function(s) Ui.Opened(s, typeName))
        settings.Close()
        Return seen.First(Function(o) o.TypeName = typeName).Form
    End Function

    <Fact>
    Public Sub LetterRatesSendUpdatesTheClientsLetterSettingWithTheLookupPick()
        SignIn()
        Ui.Sql("DELETE FROM tblCustomer", "COLLECTIONS")
        Ui.Sql("INSERT INTO tblCustomer VALUES ('acme.example')", "COLLECTIONS")
        Ui.Sql("DELETE FROM lettersetting", "collect")
        Ui.Sql("INSERT INTO lettersetting (CLID) VALUES ('C7')", "collect")
        Dim rate = CType(FromSettings("C7", "OpenDetailDialog", "App.Forms.LetterRateForm"), App.Forms.LetterRateForm)
        rate.PostedCheckBox.Checked = True
        Dim seen = Ui.Run(Sub() Ui.Invoke(rate, "PostedLookupButton_Click", rate, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms.LookupForm"))
        Ui.Invoke(seen.Single().Form, "ChooseButton_Click")
        Assert.Equal("acme.example", rate.PostedLetterBox.Text)
        rate.RateCheckBox.Checked = True
        rate.FirstRateBox.Text = "10"
        rate.SecondRateBox.Text = "20"
        Ui.Run(Sub() Ui.Invoke(rate, "ImageButton2_Click"))
        Assert.Equal(1, Count("lettersetting", "collect", "CLID = 'C7' AND USEPOSTED = '1' AND POSTEDLETTER = 'acme.example' AND FIRSTRATE = '10' AND SECONDRATE = '20'"))
    End Sub

    <Fact>
    Public Sub LetterRatesRefuseATickedRateWithoutItsValue()
        SignIn()
        Ui.Sql("DELETE FROM lettersetting", "collect")
        Ui.Sql("INSERT INTO lettersetting (CLID) VALUES ('C8')", "collect")
        Dim rate = CType(FromSettings("C8", "OpenDetailDialog", "App.Forms.LetterRateForm"), App.Forms.LetterRateForm)
        rate.RateCheckBox.Checked = True
        rate.FirstRateBox.Text = ""
        Dim seen = Ui.Run(Sub() Ui.Invoke(rate, "ImageButton2_Click"), Function(s) s.Count > 0)
        Assert.Equal("SETUP ERROR", seen.Single().Caption)
        Assert.Equal(0, Count("lettersetting", "collect", "USERATE = '1'"))
    End Sub

    <Fact>
    Public Sub LetterHeadSaveInsertsTheNormalForm()
        SignIn()
        Ui.Sql("DELETE FROM normal_form", "collectionsmax2")
        Dim editor = CType(FromSettings("CO1", "OnSummaryButtonClick", "App.Forms.ProductEditorForm"), App.Forms.ProductEditorForm)
        editor.HEADER1.Text = "ACME"
        editor.FONT1.Text = "Arial Black"
        Ui.Run(Sub() Ui.Invoke(editor, "ImageButton2_Click"))
        Assert.Equal(1, Count("normal_form", "collectionsmax2", "Companycode = 'CO1' AND HEADER1 = 'ACME' AND FONT1 = 'Arial Black'"))
    End Sub

    <Fact>
    Public Sub LetterHeadRefusesArialForTheCompanyName()
        SignIn()
        Ui.Sql("DELETE FROM normal_form", "collectionsmax2")
        Dim editor = CType(FromSettings("CO2", "OnSummaryButtonClick", "App.Forms.ProductEditorForm"), App.Forms.ProductEditorForm)
        editor.HEADER1.Text = "ACME"
        editor.FONT1.Text = "Arial"
        Dim seen = Ui.Run(Sub() Ui.Invoke(editor, "ImageButton2_Click"), Function(s) s.Count > 0)
        Assert.Equal("Fuente Diferente", seen.Single().Caption)
        Assert.Equal(0, Count("normal_form", "collectionsmax2"))
    End Sub

    <Fact>
    Public Sub RemindersSaveReplacesTheAgentsPreferences()
        SignIn()
        Ui.Sql("DELETE FROM preference6", "collectors")
        Dim reminder = CType(FromSettings("AG1", "OnReportButtonClick", "App.Forms.ReminderForm"), App.Forms.ReminderForm)
        Ui.Run(Sub() Ui.Invoke(reminder, "ImageButton2_Click"))
        Ui.Run(Sub() Ui.Invoke(reminder, "ImageButton2_Click"))
        Assert.Equal(1, Count("preference6", "collectors", "nameofagent = 'AG1'"))
    End Sub

End Class
