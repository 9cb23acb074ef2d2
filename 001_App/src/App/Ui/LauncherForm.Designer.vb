Namespace App.Ui
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LauncherForm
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

    Friend WithEvents SavedDatabaseCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DatabaseComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AutoConnectCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReuseCredentialsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents ManualEntryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ConnectButton As VbPowerPack.ImageButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LauncherForm))
        Me.SavedDatabaseCheckBox = New System.Windows.Forms.CheckBox()
        Me.DatabaseComboBox = New System.Windows.Forms.ComboBox()
        Me.AutoConnectCheckBox = New System.Windows.Forms.CheckBox()
        Me.ReuseCredentialsCheckBox = New System.Windows.Forms.CheckBox()
        Me.CloseButton = New VbPowerPack.ImageButton()
        Me.ConnectButton = New VbPowerPack.ImageButton()
        Me.ManualEntryCheckBox = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'SavedDatabaseCheckBox
        '
        Me.SavedDatabaseCheckBox.Location = New System.Drawing.Point(8, 24)
        Me.SavedDatabaseCheckBox.Name = "SavedDatabaseCheckBox"
        Me.SavedDatabaseCheckBox.Size = New System.Drawing.Size(184, 24)
        Me.SavedDatabaseCheckBox.TabIndex = 0
        Me.SavedDatabaseCheckBox.Text = "Specific Company Name"
        '
        'DatabaseComboBox
        '
        Me.DatabaseComboBox.Enabled = False
        Me.DatabaseComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatabaseComboBox.Location = New System.Drawing.Point(192, 24)
        Me.DatabaseComboBox.Name = "DatabaseComboBox"
        Me.DatabaseComboBox.Size = New System.Drawing.Size(152, 23)
        Me.DatabaseComboBox.TabIndex = 12
        '
        'AutoConnectCheckBox
        '
        Me.AutoConnectCheckBox.Location = New System.Drawing.Point(8, 64)
        Me.AutoConnectCheckBox.Name = "AutoConnectCheckBox"
        Me.AutoConnectCheckBox.Size = New System.Drawing.Size(160, 24)
        Me.AutoConnectCheckBox.TabIndex = 13
        Me.AutoConnectCheckBox.Text = "Sort Alphabetically"
        '
        'ReuseCredentialsCheckBox
        '
        Me.ReuseCredentialsCheckBox.Location = New System.Drawing.Point(8, 104)
        Me.ReuseCredentialsCheckBox.Name = "ReuseCredentialsCheckBox"
        Me.ReuseCredentialsCheckBox.Size = New System.Drawing.Size(256, 24)
        Me.ReuseCredentialsCheckBox.TabIndex = 14
        Me.ReuseCredentialsCheckBox.Text = "Sort by Date Created"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("CloseButton.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(191, 216)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.NormalImage = CType(resources.GetObject("CloseButton.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("CloseButton.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Strech
        Me.CloseButton.TabIndex = 83
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ConnectButton
        '
        Me.ConnectButton.BackColor = System.Drawing.Color.Transparent
        Me.ConnectButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ConnectButton.HoverImage = CType(resources.GetObject("ConnectButton.HoverImage"), System.Drawing.Image)
        Me.ConnectButton.Location = New System.Drawing.Point(71, 216)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.NormalImage = CType(resources.GetObject("ConnectButton.NormalImage"), System.Drawing.Image)
        Me.ConnectButton.PressedImage = CType(resources.GetObject("ConnectButton.PressedImage"), System.Drawing.Image)
        Me.ConnectButton.Size = New System.Drawing.Size(100, 32)
        Me.ConnectButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Strech
        Me.ConnectButton.TabIndex = 82
        Me.ConnectButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ManualEntryCheckBox
        '
        Me.ManualEntryCheckBox.Location = New System.Drawing.Point(8, 168)
        Me.ManualEntryCheckBox.Name = "ManualEntryCheckBox"
        Me.ManualEntryCheckBox.Size = New System.Drawing.Size(304, 24)
        Me.ManualEntryCheckBox.TabIndex = 84
        Me.ManualEntryCheckBox.Text = "Set as Default"
        '
        'LauncherForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(362, 256)
        Me.ControlBox = False
        Me.Controls.Add(Me.ManualEntryCheckBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ConnectButton)
        Me.Controls.Add(Me.ReuseCredentialsCheckBox)
        Me.Controls.Add(Me.AutoConnectCheckBox)
        Me.Controls.Add(Me.DatabaseComboBox)
        Me.Controls.Add(Me.SavedDatabaseCheckBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "LauncherForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Display Options"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
