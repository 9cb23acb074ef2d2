' The login path of program 002: Dialer.LoginForm's checks, the connection and the two special codes.
<Collection("ui")>
Public Class LoginTests

    <Fact>
    Public Sub LoginChecksTheBoxesAndTheServer()
        Assert.Equal("Wrong IP Address format", Login("server.example", Ui.User, Ui.Password).StatusLabel.Text)
        Assert.Equal("Please enter a username", Login(Ui.Server, "", Ui.Password).StatusLabel.Text)
        Assert.Equal("Please enter a password", Login(Ui.Server, Ui.User, "").StatusLabel.Text)
        Assert.Equal("Host System Actively Refusing", Login("127.0.0.2", Ui.User, Ui.Password).StatusLabel.Text)
        ' MySql.Data 6.9 reports a refused password as error number 0, which the code shows as this text.
        Assert.Equal("Unknown Host Name", Login(Ui.Server, Ui.User, "wrong").StatusLabel.Text)
    End Sub

    <Fact>
    Public Sub LoginConnectsAndOpensTheMainWindow()
        Dim form As Dialer.LoginForm = Login(Ui.Server, Ui.User, Ui.Password)
        Assert.Equal("Connection Successful", form.StatusLabel.Text)
        Assert.Same(form.ServerTextBox, Dialer.LoginForm.SavedServerBox)
        Dim seen = Ui.Run(Sub() Ui.Invoke(form, "OpenMainTimer_Tick", Nothing, EventArgs.Empty), Function(s) Ui.Opened(s, "Dialer.MainForm"), 30000)
        Assert.True(Ui.Opened(seen, "Dialer.MainForm"))
    End Sub

    <Fact>
    Public Sub LoginTakesTheDefaultServerAndLocal()
        ' The server box starts as "localhost"; "(local)" stands for the loopback address.
        Dim server As String = New Dialer.LoginForm().ServerTextBox.Text
        Assert.Equal("Connection Successful", Login(server, Ui.User, Ui.Password).StatusLabel.Text)
        Assert.Equal("Connection Successful", Login("(local)", Ui.User, Ui.Password).StatusLabel.Text)
    End Sub

    <Fact>
    Public Sub SpecialCodesOpenStartupAndActivation()
        Dim form As New Dialer.LoginForm
        form.UsernameTextBox.Text = "setup_code_placeholder"
        form.PasswordTextBox.Text = "SETUP_CODE_PLACEHOLDER"
        Assert.True(Ui.Opened(Ui.Run(Sub() Ui.Invoke(form, "LoginButton_Click"), Function(s) s.Count > 0), "Dialer.StartupForm"))
        form.UsernameTextBox.Text = "ACTIVATION_CODE_PLACEHOLDER"
        form.PasswordTextBox.Text = "activation_code_placeholder"
        Dim seen = Ui.Run(Sub() Ui.Invoke(form, "LoginButton_Click"), Function(s) s.Count > 0)
        Dim activation = CType(seen.Single(Function(o) o.TypeName = "Dialer.ActivationForm").Form, Dialer.ActivationForm)
        activation.DataLoadTimer.Stop()
    End Sub
End Class
