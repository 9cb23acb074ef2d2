' The login path of program 001: server login, start options, sign-in and first sign-up.
Imports System.IO

<Collection("ui")>
Public Class LoginTests

    <Fact>
    Public Sub ServerLoginFailuresShowTheirStatus()
        Assert.Equal("Invalid username.", ServerLogin(Ui.Server, "", Ui.Password).StatusLabel.Text)
        ' MySql.Data 6.9 reports a refused password as error 0, which the code shows as this text.
        Assert.Equal("Cannot Locate Server.Click here to try again?", ServerLogin(Ui.Server, Ui.User, "wrong").StatusLabel.Text)
        Assert.Equal("No server response..click here to try again?", ServerLogin("127.0.0.2", Ui.User, Ui.Password).StatusLabel.Text)
        Assert.Equal("No server response..click here to try again?", ServerLogin("no-such-host.invalid", Ui.User, Ui.Password).StatusLabel.Text)
    End Sub

    <Fact>
    Public Sub ServerLoginRemembersTheBoxesAndOpensSignInOrSignUp()
        Dim login As App.Controls.LoginForm = ServerLogin(Ui.Server, Ui.User, Ui.Password)
        Assert.Equal("SUCCESS! CLICK HERE TO PROCEED.", login.StatusLabel.Text)
        Dim saved() As String = File.ReadAllLines(Path.Combine(Application.StartupPath, "tmp", "user.dll"))
        Assert.Equal({Ui.Server, Ui.User}, saved)
        Ui.Sql("DELETE FROM `ႱႫႣႨ`")
        Dim seen = Ui.Run(Sub() Ui.Invoke(login, "ErrorTimer_Tick", Nothing, EventArgs.Empty), Function(s) s.Count > 0)
        Assert.True(Ui.Opened(seen, "DataEntry.SignUpForm"))
        Ui.Sql("INSERT INTO `ႱႫႣႨ` () VALUES ()")
        seen = Ui.Run(Sub() Ui.Invoke(login, "ErrorTimer_Tick", Nothing, EventArgs.Empty), Function(s) s.Count > 0)
        Ui.Sql("DELETE FROM `ႱႫႣႨ`")
        Assert.True(Ui.Opened(seen, "DataEntry.LoginForm"))
    End Sub

    <Fact>
    Public Sub StartOptionsWriteAndDeleteStartupFile()
        Dim login As New App.Controls.LoginForm
        login.UserNameBox.Text = "a"
        login.PasswordBox.Text = "A"
        Dim seen = Ui.Run(Sub() Ui.Invoke(login, "OkButton_Click"), Function(s) s.Count > 0)
        Dim options = CType(seen.Single(Function(o) o.TypeName = "App.Controls.StartupOptionsForm").Form, App.Controls.StartupOptionsForm)
        Dim startupFile As String = Path.Combine(Application.StartupPath, "Startup.txt")
        options.AutoStartCheckBox.Checked = True
        Ui.Run(Sub() Ui.Invoke(options, "SaveButton_Click"), Function(s) s.Count > 0)
        Assert.True(File.Exists(startupFile))
        options.AutoStartCheckBox.Checked = False
        Ui.Run(Sub() Ui.Invoke(options, "SaveButton_Click"), Function(s) s.Count > 0)
        Assert.False(File.Exists(startupFile))
    End Sub

    Private Shared Sub SetLoginBoxes()
        ServerLogin(Ui.Server, Ui.User, Ui.Password)
    End Sub

    <Fact>
    Public Sub SignUpChecksBoxesThenSetsThePasswordThatSignInAccepts()
        SetLoginBoxes()
        Dim signUp As New DataEntry.SignUpForm
        Dim seen = Ui.Run(Sub() Ui.Invoke(signUp, "SubmitButton_Click"), Function(s) s.Count > 0)
        Assert.Equal("ENTER OLD PASSWORD", seen.Single().Message)
        signUp.UserNameBox.Text = "old"
        signUp.PasswordBox.Text = "new secret"
        signUp.ConfirmPasswordBox.Text = "other"
        seen = Ui.Run(Sub() Ui.Invoke(signUp, "SubmitButton_Click"), Function(s) s.Count > 0)
        Assert.Equal("Mismatch between NEW and RE-ENTER PASSWORD, Please Retype", seen.Single().Message)
        signUp.ConfirmPasswordBox.Text = "new secret"
        seen = Ui.Run(Sub() Ui.Invoke(signUp, "SubmitButton_Click"), Function(s) s.Count > 0)
        Assert.True(Ui.Opened(seen, "App.LinkEditor.MainMenuForm"))

        Dim signIn As New DataEntry.LoginForm
        signIn.TextBox1.Text = "wrong"
        Ui.Run(Sub() Ui.Invoke(signIn, "ImageButton1_Click"))
        Assert.Equal("Incorrect password.", signIn.Label2.Text)
        signIn.TextBox1.Text = "new secret"
        seen = Ui.Run(Sub() Ui.Invoke(signIn, "ImageButton1_Click"), Function(s) s.Count > 0)
        Assert.True(Ui.Opened(seen, "App.LinkEditor.MainMenuForm"))
    End Sub
End Class
