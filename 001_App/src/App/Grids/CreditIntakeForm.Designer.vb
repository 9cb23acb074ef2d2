Namespace App.Grids
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreditIntakeForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CreditIntakeForm))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ResultsGrid = New System.Windows.Forms.DataGrid
        Me.RedPhaseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BlackPhaseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SubtitleLabel = New System.Windows.Forms.Label
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.StateBox = New System.Windows.Forms.TextBox
        Me.ZipBox = New System.Windows.Forms.TextBox
        Me.PrimaryPhoneBox = New System.Windows.Forms.TextBox
        Me.AssignedToBox = New System.Windows.Forms.TextBox
        Me.FirstNameBox = New System.Windows.Forms.TextBox
        Me.LastNameBox = New System.Windows.Forms.TextBox
        Me.OriginalBalanceBox = New System.Windows.Forms.TextBox
        Me.DebtTypeBox = New System.Windows.Forms.TextBox
        Me.WorkPhoneBox = New System.Windows.Forms.TextBox
        Me.SpouseWorkPhoneBox = New System.Windows.Forms.TextBox
        Me.BeeperNumberBox = New System.Windows.Forms.TextBox
        Me.CellPhoneBox = New System.Windows.Forms.TextBox
        Me.Codebtor1PrimaryPhoneBox = New System.Windows.Forms.TextBox
        Me.Codebtor2PrimaryPhoneBox = New System.Windows.Forms.TextBox
        Me.Codebtor1SecondaryPhoneBox = New System.Windows.Forms.TextBox
        Me.Codebtor2SecondaryPhoneBox = New System.Windows.Forms.TextBox
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.LoadProgressBar = New System.Windows.Forms.ProgressBar
        Me.Address2Box = New System.Windows.Forms.TextBox
        Me.BusinessAddress2Box = New System.Windows.Forms.TextBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.DialogTimer = New System.Windows.Forms.Timer(Me.components)
        Me.JointPrimaryPhoneBox = New System.Windows.Forms.TextBox
        Me.JointSecondaryPhoneBox = New System.Windows.Forms.TextBox
        Me.ActionPanel = New System.Windows.Forms.Panel
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.StartTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(8, 16)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(592, 32)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "UPDATE COLLECTIONS DATA"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultsGrid
        '
        Me.ResultsGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ResultsGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultsGrid.CaptionVisible = False
        Me.ResultsGrid.DataMember = ""
        Me.ResultsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultsGrid.Location = New System.Drawing.Point(48, 96)
        Me.ResultsGrid.Name = "ResultsGrid"
        Me.ResultsGrid.Size = New System.Drawing.Size(496, 216)
        Me.ResultsGrid.TabIndex = 1
        Me.ResultsGrid.TabStop = False
        '
        'RedPhaseTimer
        '
        Me.RedPhaseTimer.Interval = 500
        '
        'BlackPhaseTimer
        '
        Me.BlackPhaseTimer.Interval = 500
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Location = New System.Drawing.Point(8, 56)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Size = New System.Drawing.Size(592, 32)
        Me.SubtitleLabel.TabIndex = 2
        Me.SubtitleLabel.Text = "ROW ERROR ADJUSTMENT CLUSTER"
        Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.Fuchsia
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Location = New System.Drawing.Point(200, 360)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(88, 40)
        Me.DeleteButton.TabIndex = 202
        Me.DeleteButton.Text = "DELETE ROW"
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(16, 328)
        Me.IdBox.Name = "IdBox"
        Me.IdBox.Size = New System.Drawing.Size(8, 20)
        Me.IdBox.TabIndex = 203
        Me.IdBox.Text = ""
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(48, 328)
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Size = New System.Drawing.Size(8, 20)
        Me.AddressBox.TabIndex = 204
        Me.AddressBox.Text = ""
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(56, 328)
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Size = New System.Drawing.Size(8, 20)
        Me.CityBox.TabIndex = 205
        Me.CityBox.Text = ""
        '
        'StateBox
        '
        Me.StateBox.Location = New System.Drawing.Point(32, 328)
        Me.StateBox.Name = "StateBox"
        Me.StateBox.Size = New System.Drawing.Size(8, 20)
        Me.StateBox.TabIndex = 206
        Me.StateBox.Text = ""
        '
        'ZipBox
        '
        Me.ZipBox.Location = New System.Drawing.Point(40, 328)
        Me.ZipBox.Name = "ZipBox"
        Me.ZipBox.Size = New System.Drawing.Size(8, 20)
        Me.ZipBox.TabIndex = 207
        Me.ZipBox.Text = ""
        '
        'PrimaryPhoneBox
        '
        Me.PrimaryPhoneBox.Location = New System.Drawing.Point(104, 328)
        Me.PrimaryPhoneBox.Name = "PrimaryPhoneBox"
        Me.PrimaryPhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.PrimaryPhoneBox.TabIndex = 208
        Me.PrimaryPhoneBox.Text = ""
        '
        'AssignedToBox
        '
        Me.AssignedToBox.Location = New System.Drawing.Point(64, 328)
        Me.AssignedToBox.Name = "AssignedToBox"
        Me.AssignedToBox.Size = New System.Drawing.Size(8, 20)
        Me.AssignedToBox.TabIndex = 209
        Me.AssignedToBox.Text = ""
        '
        'FirstNameBox
        '
        Me.FirstNameBox.Location = New System.Drawing.Point(72, 328)
        Me.FirstNameBox.Name = "FirstNameBox"
        Me.FirstNameBox.Size = New System.Drawing.Size(8, 20)
        Me.FirstNameBox.TabIndex = 210
        Me.FirstNameBox.Text = ""
        '
        'LastNameBox
        '
        Me.LastNameBox.Location = New System.Drawing.Point(80, 328)
        Me.LastNameBox.Name = "LastNameBox"
        Me.LastNameBox.Size = New System.Drawing.Size(8, 20)
        Me.LastNameBox.TabIndex = 211
        Me.LastNameBox.Text = ""
        '
        'OriginalBalanceBox
        '
        Me.OriginalBalanceBox.Location = New System.Drawing.Point(88, 328)
        Me.OriginalBalanceBox.Name = "OriginalBalanceBox"
        Me.OriginalBalanceBox.Size = New System.Drawing.Size(8, 20)
        Me.OriginalBalanceBox.TabIndex = 212
        Me.OriginalBalanceBox.Text = ""
        '
        'DebtTypeBox
        '
        Me.DebtTypeBox.Location = New System.Drawing.Point(96, 328)
        Me.DebtTypeBox.Name = "DebtTypeBox"
        Me.DebtTypeBox.Size = New System.Drawing.Size(8, 20)
        Me.DebtTypeBox.TabIndex = 213
        Me.DebtTypeBox.Text = ""
        '
        'WorkPhoneBox
        '
        Me.WorkPhoneBox.Location = New System.Drawing.Point(112, 328)
        Me.WorkPhoneBox.Name = "WorkPhoneBox"
        Me.WorkPhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.WorkPhoneBox.TabIndex = 214
        Me.WorkPhoneBox.Text = ""
        '
        'SpouseWorkPhoneBox
        '
        Me.SpouseWorkPhoneBox.Location = New System.Drawing.Point(120, 328)
        Me.SpouseWorkPhoneBox.Name = "SpouseWorkPhoneBox"
        Me.SpouseWorkPhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.SpouseWorkPhoneBox.TabIndex = 215
        Me.SpouseWorkPhoneBox.Text = ""
        '
        'BeeperNumberBox
        '
        Me.BeeperNumberBox.Location = New System.Drawing.Point(128, 328)
        Me.BeeperNumberBox.Name = "BeeperNumberBox"
        Me.BeeperNumberBox.Size = New System.Drawing.Size(8, 20)
        Me.BeeperNumberBox.TabIndex = 216
        Me.BeeperNumberBox.Text = ""
        '
        'CellPhoneBox
        '
        Me.CellPhoneBox.Location = New System.Drawing.Point(136, 328)
        Me.CellPhoneBox.Name = "CellPhoneBox"
        Me.CellPhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.CellPhoneBox.TabIndex = 217
        Me.CellPhoneBox.Text = ""
        '
        'Codebtor1PrimaryPhoneBox
        '
        Me.Codebtor1PrimaryPhoneBox.Location = New System.Drawing.Point(144, 328)
        Me.Codebtor1PrimaryPhoneBox.Name = "Codebtor1PrimaryPhoneBox"
        Me.Codebtor1PrimaryPhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor1PrimaryPhoneBox.TabIndex = 218
        Me.Codebtor1PrimaryPhoneBox.Text = ""
        '
        'Codebtor2PrimaryPhoneBox
        '
        Me.Codebtor2PrimaryPhoneBox.Location = New System.Drawing.Point(152, 328)
        Me.Codebtor2PrimaryPhoneBox.Name = "Codebtor2PrimaryPhoneBox"
        Me.Codebtor2PrimaryPhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor2PrimaryPhoneBox.TabIndex = 219
        Me.Codebtor2PrimaryPhoneBox.Text = ""
        '
        'Codebtor1SecondaryPhoneBox
        '
        Me.Codebtor1SecondaryPhoneBox.Location = New System.Drawing.Point(160, 328)
        Me.Codebtor1SecondaryPhoneBox.Name = "Codebtor1SecondaryPhoneBox"
        Me.Codebtor1SecondaryPhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor1SecondaryPhoneBox.TabIndex = 220
        Me.Codebtor1SecondaryPhoneBox.Text = ""
        '
        'Codebtor2SecondaryPhoneBox
        '
        Me.Codebtor2SecondaryPhoneBox.Location = New System.Drawing.Point(168, 328)
        Me.Codebtor2SecondaryPhoneBox.Name = "Codebtor2SecondaryPhoneBox"
        Me.Codebtor2SecondaryPhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.Codebtor2SecondaryPhoneBox.TabIndex = 221
        Me.Codebtor2SecondaryPhoneBox.Text = ""
        '
        'RefreshButton
        '
        Me.RefreshButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RefreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RefreshButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Location = New System.Drawing.Point(312, 360)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(104, 40)
        Me.RefreshButton.TabIndex = 229
        Me.RefreshButton.Text = "UPDATE CLIENT"
        '
        'LoadProgressBar
        '
        Me.LoadProgressBar.Location = New System.Drawing.Point(0, 448)
        Me.LoadProgressBar.Name = "LoadProgressBar"
        Me.LoadProgressBar.Size = New System.Drawing.Size(600, 24)
        Me.LoadProgressBar.TabIndex = 230
        '
        'Address2Box
        '
        Me.Address2Box.Location = New System.Drawing.Point(96, 360)
        Me.Address2Box.Name = "Address2Box"
        Me.Address2Box.Size = New System.Drawing.Size(8, 20)
        Me.Address2Box.TabIndex = 231
        Me.Address2Box.Text = ""
        '
        'BusinessAddress2Box
        '
        Me.BusinessAddress2Box.Location = New System.Drawing.Point(104, 360)
        Me.BusinessAddress2Box.Name = "BusinessAddress2Box"
        Me.BusinessAddress2Box.Size = New System.Drawing.Size(8, 20)
        Me.BusinessAddress2Box.TabIndex = 232
        Me.BusinessAddress2Box.Text = ""
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(200, 320)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(216, 32)
        Me.StatusLabel.TabIndex = 235
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DialogTimer
        '
        Me.DialogTimer.Interval = 5000
        '
        'JointPrimaryPhoneBox
        '
        Me.JointPrimaryPhoneBox.Location = New System.Drawing.Point(16, 360)
        Me.JointPrimaryPhoneBox.Name = "JointPrimaryPhoneBox"
        Me.JointPrimaryPhoneBox.Size = New System.Drawing.Size(8, 20)
        Me.JointPrimaryPhoneBox.TabIndex = 236
        Me.JointPrimaryPhoneBox.Text = ""
        '
        'JointSecondaryPhoneBox
        '
        Me.JointSecondaryPhoneBox.Location = New System.Drawing.Point(24, 360)
        Me.JointSecondaryPhoneBox.Name = "JointSecondaryPhoneBox"
        Me.JointSecondaryPhoneBox.Size = New System.Drawing.Size(16, 20)
        Me.JointSecondaryPhoneBox.TabIndex = 237
        Me.JointSecondaryPhoneBox.Text = ""
        '
        'ActionPanel
        '
        Me.ActionPanel.Location = New System.Drawing.Point(8, 320)
        Me.ActionPanel.Name = "ActionPanel"
        Me.ActionPanel.Size = New System.Drawing.Size(168, 64)
        Me.ActionPanel.TabIndex = 238
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(248, 408)
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.SubmitButton.TabIndex = 239
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MessageLabel
        '
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(184, 408)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(232, 32)
        Me.MessageLabel.TabIndex = 240
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartTimer
        '
        Me.StartTimer.Interval = 500
        '
        'CreditIntakeForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(600, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.ActionPanel)
        Me.Controls.Add(Me.JointSecondaryPhoneBox)
        Me.Controls.Add(Me.JointPrimaryPhoneBox)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.BusinessAddress2Box)
        Me.Controls.Add(Me.Address2Box)
        Me.Controls.Add(Me.LoadProgressBar)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.Codebtor2SecondaryPhoneBox)
        Me.Controls.Add(Me.Codebtor1SecondaryPhoneBox)
        Me.Controls.Add(Me.Codebtor2PrimaryPhoneBox)
        Me.Controls.Add(Me.Codebtor1PrimaryPhoneBox)
        Me.Controls.Add(Me.CellPhoneBox)
        Me.Controls.Add(Me.BeeperNumberBox)
        Me.Controls.Add(Me.SpouseWorkPhoneBox)
        Me.Controls.Add(Me.WorkPhoneBox)
        Me.Controls.Add(Me.DebtTypeBox)
        Me.Controls.Add(Me.OriginalBalanceBox)
        Me.Controls.Add(Me.LastNameBox)
        Me.Controls.Add(Me.FirstNameBox)
        Me.Controls.Add(Me.AssignedToBox)
        Me.Controls.Add(Me.PrimaryPhoneBox)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.StateBox)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.IdBox)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.Controls.Add(Me.ResultsGrid)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CreditIntakeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Collections Data Update"
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGrid
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents AssignedToBox As System.Windows.Forms.TextBox
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2PrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents JointPrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents JointSecondaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2SecondaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor1SecondaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents DialogTimer As System.Windows.Forms.Timer
    Friend WithEvents LoadProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents OriginalBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents ActionPanel As System.Windows.Forms.Panel
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents Codebtor1PrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents StartTimer As System.Windows.Forms.Timer
    Friend WithEvents BlackPhaseTimer As System.Windows.Forms.Timer
    Friend WithEvents CellPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents BusinessAddress2Box As System.Windows.Forms.TextBox
    Friend WithEvents PrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents WorkPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseWorkPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents RedPhaseTimer As System.Windows.Forms.Timer
    Friend WithEvents Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents DebtTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents BeeperNumberBox As System.Windows.Forms.TextBox
End Class
End Namespace
