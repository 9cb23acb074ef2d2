' SearchForm: written for this project from its callers (App/Records/RecordsForm.vb:27,104,255-257,
' SerialKeyForm.vb:80-81, App/Accounts/AccountForm.vb:326); no file of the project held it. It
' shows the two shared boxes those callers fill and read.
Namespace Configuration
Friend NotInheritable Class SearchForm
    Inherits Form

    ' The mode the caller opens it in ("Update", "MM/DD/YY").
    Public Shared _sharedSearchBox As New TextBox
    ' The item name or date the callers hand on.
    Public Shared _sharedNameBox As New TextBox

    Public Sub New()
        MyBase.New()
        _sharedSearchBox.SetBounds(16, 16, 200, 20)
        _sharedNameBox.SetBounds(16, 48, 200, 20)
        Me.Controls.Add(_sharedSearchBox)
        Me.Controls.Add(_sharedNameBox)
        Me.ClientSize = New System.Drawing.Size(232, 84)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Search"
    End Sub
End Class
End Namespace
