' Under Mono, a dialog's click on the window under it right after Me.Hide(),
' and a report of a window's stop that a timer's stop interrupts.
Imports System.Threading

<Collection("ui")>
Public Class ChoiceDialogAndErrorReportTests

    ' The client report's choice (ChoiceForm's OK: Me.Hide(), then Reports2's SharedButton) opens the preview.
    <Fact>
    Public Sub ClientReportChoiceOpensThePreview()
        Jobs.SignIn()
        Dim reports As App.Export.ExportForm = Nothing
        Ui.Run(Sub()
                   reports = New App.Export.ExportForm
                   Dim handle As IntPtr = reports.Handle
                   reports.Show()
               End Sub)
        reports.Show()
        ' The user's OK once the choice window is up (its loop runs, Reports2 disabled under it); the preview it opens is hidden again.
        Dim preview As Form = Nothing
        Dim answer As EventHandler = Sub(o, e)
                                         Dim choice = Application.OpenForms.OfType(Of App.Controls.ChoiceForm)().FirstOrDefault(Function(f) f.Visible)
                                         If choice IsNot Nothing Then Ui.Invoke(choice.FirstImageButton, "OnClick", EventArgs.Empty)
                                         Dim shown = Application.OpenForms.OfType(Of App.Export.PrintPreviewForm)().FirstOrDefault(Function(f) f.Visible)
                                         If shown IsNot Nothing Then preview = shown : shown.Hide()
                                     End Sub
        AddHandler Application.Idle, answer
        reports.PrintClientCollectionReport.PerformClick()
        RemoveHandler Application.Idle, answer
        Assert.NotNull(preview)
        reports.Close()
    End Sub

    ' Register's client settings (DataContext): the start reports their Load's stop, and the stop of their
    ' Timer1 (started as they are built) that ticks while that report is up; each is answered once.
    <Fact>
    Public Sub ClientSettingsLoadStopIsReportedOnceWithTheTimersStop()
        Jobs.SignIn()
        Dim settings As New App.Forms2.DataContext
        settings.ShowInTaskbar = False
        Dim stop1 = Assert.ThrowsAny(Of Exception)(Sub() Ui.Invoke(settings, "DataContext_Load", settings, EventArgs.Empty)).InnerException
        Dim answered As New List(Of ThreadExceptionDialog)
        Using answer As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler answer.Tick, Sub()
                                        If settings.Timer1.Enabled Then Exit Sub
                                        For Each d In Application.OpenForms.OfType(Of ThreadExceptionDialog)().Where(Function(f) f.Visible).ToList()
                                            answered.Add(d)
                                            d.DialogResult = DialogResult.Ignore
                                        Next
                                    End Sub
            answer.Start()
            Try
                Ui.Invoke(GetType(App.Forms.UpdaterForm), "ReportException", Nothing, New ThreadExceptionEventArgs(stop1))
            Finally
                Application.OpenForms.OfType(Of ThreadExceptionDialog)().ToList().ForEach(Sub(d) d.Hide())
            End Try
        End Using
        Assert.Equal(2, answered.Count)
        settings.Dispose()
    End Sub
End Class
