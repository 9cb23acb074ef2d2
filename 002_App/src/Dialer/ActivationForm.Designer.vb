Namespace Dialer
Partial Class ActivationForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LicenseNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As VbPowerPack.ImageButton
    Friend WithEvents LicenseLabel As System.Windows.Forms.Label
    Friend WithEvents InstructionLabel As System.Windows.Forms.Label
    Friend WithEvents DataLoadTimer As System.Windows.Forms.Timer
    Friend WithEvents CheckDelayTimer As System.Windows.Forms.Timer
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents DateActivatedBox As System.Windows.Forms.TextBox
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ActivationForm))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.InstructionLabel = New System.Windows.Forms.Label
        Me.LicenseLabel = New System.Windows.Forms.Label
        Me.DateLabel = New System.Windows.Forms.Label
        Me.ExitButton = New VbPowerPack.ImageButton
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.DataLoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CheckDelayTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LicenseNumberBox = New System.Windows.Forms.TextBox
        Me.DateActivatedBox = New System.Windows.Forms.TextBox
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonPanel = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font(App.Text.LookupTables3.DecodeString(41961808), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 32)
        Me.TitleLabel.Name = App.Text.LookupTables4.Decode(41961964)
        Me.TitleLabel.Size = New System.Drawing.Size(424, 24)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = App.Text.StringDecryptor2.GetString(41962319)
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InstructionLabel
        '
        Me.InstructionLabel.Location = New System.Drawing.Point(8, 72)
        Me.InstructionLabel.Name = App.Text.StringDecoder2.GetString(41961739)
        Me.InstructionLabel.Size = New System.Drawing.Size(416, 32)
        Me.InstructionLabel.TabIndex = 1
        Me.InstructionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LicenseLabel
        '
        Me.LicenseLabel.Font = New System.Drawing.Font(App.Text.LookupTables.Decode(41961807), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenseLabel.Location = New System.Drawing.Point(0, 121)
        Me.LicenseLabel.Name = App.Text.StringDecoder3.DecodeString(41961862)
        Me.LicenseLabel.Size = New System.Drawing.Size(424, 24)
        Me.LicenseLabel.TabIndex = 2
        Me.LicenseLabel.Text = App.Text.StringDecoder.GetString(41962260)
        Me.LicenseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateLabel
        '
        Me.DateLabel.Location = New System.Drawing.Point(0, 160)
        Me.DateLabel.Name = App.Text.StringDecryptor.DecryptString(41961761)
        Me.DateLabel.Size = New System.Drawing.Size(424, 32)
        Me.DateLabel.TabIndex = 3
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ExitButton.HoverImage = CType(resources.GetObject(App.Text.StringDecoder3.DecodeString(41961756)), System.Drawing.Image)
        Me.ExitButton.Location = New System.Drawing.Point(168, 248)
        Me.ExitButton.Name = App.Text.LookupTables2.Decode(41961841)
        Me.ExitButton.NormalImage = CType(resources.GetObject(App.Text.StringDecoder2.GetString(41961733)), System.Drawing.Image)
        Me.ExitButton.PressedImage = CType(resources.GetObject(App.Text.LookupTables.Decode(41961729)), System.Drawing.Image)
        Me.ExitButton.Size = New System.Drawing.Size(100, 32)
        Me.ExitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ExitButton.TabIndex = 312
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Red
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Location = New System.Drawing.Point(0, 208)
        Me.StatusLabel.Name = App.Text.LookupTables.Decode(41961813)
        Me.StatusLabel.Size = New System.Drawing.Size(424, 32)
        Me.StatusLabel.TabIndex = 313
        Me.StatusLabel.Text = App.Text.LookupTables4.Decode(41962315)
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataLoadTimer
        '
        Me.DataLoadTimer.Interval = 2000
        '
        'CheckDelayTimer
        '
        Me.CheckDelayTimer.Interval = 3000
        '
        'LicenseNumberBox
        '
        Me.LicenseNumberBox.Location = New System.Drawing.Point(24, 256)
        Me.LicenseNumberBox.Name = App.Text.StringDecoder.GetString(41962261)
        Me.LicenseNumberBox.Size = New System.Drawing.Size(32, 20)
        Me.LicenseNumberBox.TabIndex = 314
        Me.LicenseNumberBox.Text = App.Text.LookupTables.Decode(41961839)
        '
        'DateActivatedBox
        '
        Me.DateActivatedBox.Location = New System.Drawing.Point(64, 256)
        Me.DateActivatedBox.Name = App.Text.StringDecryptor2.GetString(41962312)
        Me.DateActivatedBox.Size = New System.Drawing.Size(40, 20)
        Me.DateActivatedBox.TabIndex = 315
        Me.DateActivatedBox.Text = App.Text.LookupTables3.DecodeString(41961797)
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 3000
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Location = New System.Drawing.Point(8, 248)
        Me.ButtonPanel.Name = App.Text.StringTable.Decode(41961921)
        Me.ButtonPanel.Size = New System.Drawing.Size(112, 32)
        Me.ButtonPanel.TabIndex = 316
        '
        'ActivationForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(424, 288)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.DateActivatedBox)
        Me.Controls.Add(Me.LicenseNumberBox)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.LicenseLabel)
        Me.Controls.Add(Me.InstructionLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = App.Text.StringDecoder2.GetString(41962246)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Text.StringDecoder3.DecodeString(41962257)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
