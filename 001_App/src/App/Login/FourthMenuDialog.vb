Namespace App.Login
''' <summary>
''' The daily run module of the main window (its fourth button). It only
''' opens its windows: the letters generation library, the daily entry screens of App.Login,
''' the collections reports, the portfolios (which open the client and debt edit windows of
''' ClientManagement), the contact calls and the dockets.
''' </summary>
Public NotInheritable Class FourthMenuDialog

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub LettersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LettersButton.Click
        Dim dialog As New Reporting.ReportForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub BilledEventsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BilledEventsButton.Click
        Dim dialog As New MainMenuForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub InvestigatorButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvestigatorButton.Click
        Dim dialog As New SalesEntryForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub ReportsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsButton.Click
        Dim dialog As New DataEntryApp.MainForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub PortfoliosButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortfoliosButton.Click
        Dim dialog As New PortfolioApp.PortfolioForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub ContactsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactsButton.Click
        Dim dialog As New App.Dialogs.cv
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub DocketsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocketsButton.Click
        Dim dialog As New DataEntry.DataEntryForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Hide()
    End Sub

End Class
End Namespace
