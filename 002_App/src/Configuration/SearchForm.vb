' SearchForm: written for this project from its callers (App/Records/RecordsForm.vb:27,104,255-257,
' SerialKeyForm.vb:80-81, App/Accounts/AccountForm.vb:326); no file of the project held it. It
' shows the two shared boxes those callers fill and read, and opens the two screens that read
' and write them back: the item's price breaks (RecordsForm) and the date entry (SerialKeyForm).
Namespace Configuration
Friend NotInheritable Class SearchForm
    Inherits Form

    ' The mode the caller opens it in ("Update", "MM/DD/YY").
    Public Shared _sharedSearchBox As New TextBox
    ' The item name or date the callers hand on.
    Public Shared _sharedNameBox As New TextBox
    Friend WithEvents PriceBreaksButton As New Button
    Friend WithEvents ExpirationDateButton As New Button

    Public Sub New()
        MyBase.New()
        _sharedSearchBox.SetBounds(16, 16, 200, 20)
        _sharedNameBox.SetBounds(16, 48, 200, 20)
        Me.Controls.Add(_sharedSearchBox)
        Me.Controls.Add(_sharedNameBox)
        PriceBreaksButton.SetBounds(16, 80, 96, 24)
        PriceBreaksButton.Text = "PriceBreaks"
        ExpirationDateButton.SetBounds(120, 80, 96, 24)
        ExpirationDateButton.Text = "Expiration Date"
        Me.Controls.Add(PriceBreaksButton)
        Me.Controls.Add(ExpirationDateButton)
        Me.ClientSize = New System.Drawing.Size(232, 120)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Search"
    End Sub

    Private Sub PriceBreaksButton_Click() Handles PriceBreaksButton.Click
        Dim prices As New App.Records.RecordsForm
        prices.ShowInTaskbar = False
        prices.ShowDialog()
    End Sub

    Private Sub ExpirationDateButton_Click() Handles ExpirationDateButton.Click
        Dim expiration As New App.Records.SerialKeyForm
        expiration.ShowInTaskbar = False
        expiration.ShowDialog()
    End Sub
End Class
End Namespace
