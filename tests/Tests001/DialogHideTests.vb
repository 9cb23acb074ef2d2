' Under Mono, the windows under a dialog ended by Me.Hide() take clicks again.

Partial Module Ui
    Private Sub ProgramStart()
        App.Forms.UpdaterForm.KeepWindowsEnabled()
    End Sub
End Module

<Collection("ui")>
Public Class DialogHideTests

    <Fact>
    Public Sub StartOptionsClosedByTheirButtonLeaveTheLogInEnabled()
        Dim login As New App.Controls.LoginForm
        login.Show()
        login.UserNameBox.Text = "A"
        login.PasswordBox.Text = "A"
        ' The start options close by their own button (Me.Hide()) once they show.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each options In Application.OpenForms.OfType(Of App.Controls.StartupOptionsForm)().Where(Function(f) f.Visible).ToList()
                                            options.CloseButton.PerformClick()
                                        Next
                                    End Sub
            closer.Start()
            login.OkButton.PerformClick()
        End Using
        Ui.Run(AddressOf Application.DoEvents)
        Assert.True(login.Enabled)
        login.Hide()
    End Sub
End Class
