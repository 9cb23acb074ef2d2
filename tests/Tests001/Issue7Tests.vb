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

End Class
