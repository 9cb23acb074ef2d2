Namespace ClientManagement
    ''' <summary>
    ''' Written from its callers (App.Dialogs.ManagerForm): the list of managers (maumaudb.maumaurp)
    ''' from which one is chosen. It shows ManagerTable, filled as ManagerForm refills it after a save;
    ''' LogNameBox holds the chosen row's logname, whose row ManagerForm reads and updates. Super
    ''' Admin's "User Permissions" opens it, and its button opens ManagerForm for that manager.
    ''' </summary>
    Public NotInheritable Class ManagerData
        Inherits System.Windows.Forms.Form

        Public Shared ManagerTable As New DataTable
        Public Shared LogNameBox As New TextBox

        Friend WithEvents ChangeButton As System.Windows.Forms.Button
        Friend WithEvents LogNameField As System.Windows.Forms.TextBox
        Friend WithEvents ManagerGrid As System.Windows.Forms.DataGrid

        Public Sub New()
            Me.ChangeButton = New System.Windows.Forms.Button
            Me.LogNameField = New System.Windows.Forms.TextBox
            Me.ManagerGrid = New System.Windows.Forms.DataGrid
            Me.ChangeButton.Location = New System.Drawing.Point(16, 16)
            Me.ChangeButton.Size = New System.Drawing.Size(200, 24)
            Me.ChangeButton.Name = "ChangeButton"
            Me.ChangeButton.TabIndex = 0
            Me.ChangeButton.Text = "Change Bonus Percentage Rate"
            Me.LogNameField.Location = New System.Drawing.Point(232, 18)
            Me.LogNameField.Size = New System.Drawing.Size(160, 20)
            Me.LogNameField.Name = "LogNameField"
            Me.LogNameField.ReadOnly = True
            Me.LogNameField.TabIndex = 1
            Me.ManagerGrid.Location = New System.Drawing.Point(16, 56)
            Me.ManagerGrid.Size = New System.Drawing.Size(560, 300)
            Me.ManagerGrid.Name = "ManagerGrid"
            Me.ManagerGrid.ReadOnly = True
            Me.ManagerGrid.TabIndex = 2
            Me.ClientSize = New System.Drawing.Size(592, 372)
            Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ChangeButton, Me.LogNameField, Me.ManagerGrid})
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.MaximizeBox = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Name = "ManagerData"
            Me.Text = "User Permissions"
        End Sub

        Private Sub ManagerData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            App.Dialogs.ManagerForm.fulllist()
            LogNameBox = LogNameField
            ShowManagers()
        End Sub

        ' The box shares the grid's current row, so choosing a row puts its logname there. Bound anew
        ' after ManagerForm, whose save refills the table; the grid marks the row the box holds.
        Private Sub ShowManagers()
            ManagerGrid.DataSource = ManagerTable
            If ManagerTable.Rows.Count > 0 Then ManagerGrid.CurrentRowIndex = BindingContext(ManagerTable).Position
            LogNameField.DataBindings.Clear()
            LogNameField.DataBindings.Add(New Binding("Text", ManagerTable, "logname"))
        End Sub

        Private Sub ChangeButton_Click() Handles ChangeButton.Click
            Dim ul As New App.Dialogs.ManagerForm()
            ul.ShowInTaskbar = False
            ' The grid lets go of the table while ManagerForm may refill it: Mono's DataGrid, moved by the
            ' fill, fails inside its CurrentCell and from then on ignores every change of row and the close.
            ManagerGrid.DataSource = Nothing
            ul.ShowDialog()
            ShowManagers()
        End Sub
    End Class
End Namespace
