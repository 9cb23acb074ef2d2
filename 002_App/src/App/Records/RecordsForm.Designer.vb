Namespace App.Records
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents RecordGrid As System.Windows.Forms.DataGrid
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecordsForm))
        Me.RecordTabs = New System.Windows.Forms.TabControl
        Me.RecordsPage = New System.Windows.Forms.TabPage
        Me.ConfirmButton = New VbPowerPack.ImageButton
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.SwitchUserButton = New System.Windows.Forms.Button
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.RecordGrid = New System.Windows.Forms.DataGrid
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RecordTabs.SuspendLayout()
        Me.RecordsPage.SuspendLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RecordTabs
        '
        Me.RecordTabs.Controls.Add(Me.RecordsPage)
        Me.RecordTabs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordTabs.Location = New System.Drawing.Point(0, 0)
        Me.RecordTabs.Name = "RecordTabs"
        Me.RecordTabs.SelectedIndex = 0
        Me.RecordTabs.Size = New System.Drawing.Size(632, 440)
        Me.RecordTabs.TabIndex = 0
        '
        'RecordsPage
        '
        Me.RecordsPage.Controls.Add(Me.ConfirmButton)
        Me.RecordsPage.Controls.Add(Me.MainPanel)
        Me.RecordsPage.Controls.Add(Me.IdBox)
        Me.RecordsPage.Controls.Add(Me.SwitchUserButton)
        Me.RecordsPage.Controls.Add(Me.StatusLabel)
        Me.RecordsPage.Controls.Add(Me.HeaderLabel)
        Me.RecordsPage.Controls.Add(Me.RefreshButton)
        Me.RecordsPage.Controls.Add(Me.RecordGrid)
        Me.RecordsPage.Location = New System.Drawing.Point(4, 24)
        Me.RecordsPage.Name = "RecordsPage"
        Me.RecordsPage.Size = New System.Drawing.Size(624, 412)
        Me.RecordsPage.TabIndex = 0
        Me.RecordsPage.Text = "Price Breaks"
        '
        'ConfirmButton
        '
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ConfirmButton.HoverImage = CType(resources.GetObject("ImageButton13.HoverImage"), System.Drawing.Image)
        Me.ConfirmButton.Location = New System.Drawing.Point(248, 104)
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.NormalImage = CType(resources.GetObject("ImageButton13.NormalImage"), System.Drawing.Image)
        Me.ConfirmButton.PressedImage = CType(resources.GetObject("ImageButton13.PressedImage"), System.Drawing.Image)
        Me.ConfirmButton.Size = New System.Drawing.Size(100, 32)
        Me.ConfirmButton.SizeMode = VbPowerPack.ImageButtonSizeMode.MaintainRatio
        Me.ConfirmButton.TabIndex = 182
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MainPanel
        '
        Me.MainPanel.Location = New System.Drawing.Point(8, 88)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(32, 40)
        Me.MainPanel.TabIndex = 139
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(16, 96)
        Me.IdBox.Name = "IdBox"
        Me.IdBox.Size = New System.Drawing.Size(8, 23)
        Me.IdBox.TabIndex = 138
        Me.IdBox.Text = ""
        '
        'SwitchUserButton
        '
        Me.SwitchUserButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SwitchUserButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SwitchUserButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SwitchUserButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwitchUserButton.Location = New System.Drawing.Point(360, 104)
        Me.SwitchUserButton.Name = "SwitchUserButton"
        Me.SwitchUserButton.Size = New System.Drawing.Size(120, 32)
        Me.SwitchUserButton.TabIndex = 137
        Me.SwitchUserButton.Text = "CHANGE PRICE"
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel.Location = New System.Drawing.Point(248, 40)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(168, 24)
        Me.StatusLabel.TabIndex = 136
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(160, 40)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(80, 16)
        Me.HeaderLabel.TabIndex = 135
        Me.HeaderLabel.Text = "ITEM NUMBER"
        '
        'RefreshButton
        '
        Me.RefreshButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RefreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RefreshButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Location = New System.Drawing.Point(112, 104)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(120, 32)
        Me.RefreshButton.TabIndex = 134
        Me.RefreshButton.Text = "REFRESH"
        '
        'RecordGrid
        '
        Me.RecordGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.RecordGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecordGrid.CaptionVisible = False
        Me.RecordGrid.DataMember = ""
        Me.RecordGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.RecordGrid.Location = New System.Drawing.Point(8, 144)
        Me.RecordGrid.Name = "RecordGrid"
        Me.RecordGrid.ReadOnly = True
        Me.RecordGrid.Size = New System.Drawing.Size(608, 256)
        Me.RecordGrid.TabIndex = 129
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 2000
        '
        'RecordsForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(626, 432)
        Me.ControlBox = False
        Me.Controls.Add(Me.RecordTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "RecordsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PriceBreaks"
        Me.RecordTabs.ResumeLayout(False)
        Me.RecordsPage.ResumeLayout(False)
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RecordTabs As System.Windows.Forms.TabControl
    Friend WithEvents RecordsPage As System.Windows.Forms.TabPage


    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As VbPowerPack.ImageButton

    Friend WithEvents SwitchUserButton As System.Windows.Forms.Button
End Class
End Namespace
