Namespace AttorneyDialer
Partial Class TransferForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TransferForm))
        Me.FriendRadio = New System.Windows.Forms.RadioButton
        Me.PhoneRadio = New System.Windows.Forms.RadioButton
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.TransferButton = New VbPowerPack.ImageButton
        Me.SeparatorLabel = New System.Windows.Forms.Label
        Me.DotLabel = New System.Windows.Forms.Label
        Me.LineBox = New System.Windows.Forms.TextBox
        Me.PrefixBox = New System.Windows.Forms.TextBox
        Me.AreaBox = New System.Windows.Forms.TextBox
        Me.FriendsList = New System.Windows.Forms.ListBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'FriendRadio
        '
        Me.FriendRadio.Checked = True
        Me.FriendRadio.Location = New System.Drawing.Point(16, 40)
        Me.FriendRadio.Name = "FriendRadio"
        Me.FriendRadio.Size = New System.Drawing.Size(184, 24)
        Me.FriendRadio.TabIndex = 0
        Me.FriendRadio.TabStop = True
        Me.FriendRadio.Text = "call a skype friend"
        '
        'PhoneRadio
        '
        Me.PhoneRadio.Location = New System.Drawing.Point(16, 88)
        Me.PhoneRadio.Name = "PhoneRadio"
        Me.PhoneRadio.Size = New System.Drawing.Size(168, 24)
        Me.PhoneRadio.TabIndex = 1
        Me.PhoneRadio.Text = "dial a number"
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(216, 168)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CancelButton.TabIndex = 38
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TransferButton
        '
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.TransferButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.TransferButton.Location = New System.Drawing.Point(104, 168)
        Me.TransferButton.Name = "TransferButton"
        Me.TransferButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.TransferButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.TransferButton.Size = New System.Drawing.Size(100, 32)
        Me.TransferButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.TransferButton.TabIndex = 37
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorLabel.Location = New System.Drawing.Point(304, 80)
        Me.SeparatorLabel.Name = "SeparatorLabel"
        Me.SeparatorLabel.Size = New System.Drawing.Size(16, 24)
        Me.SeparatorLabel.TabIndex = 108
        Me.SeparatorLabel.Text = "_"
        Me.SeparatorLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'DotLabel
        '
        Me.DotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DotLabel.Location = New System.Drawing.Point(248, 80)
        Me.DotLabel.Name = "DotLabel"
        Me.DotLabel.Size = New System.Drawing.Size(16, 24)
        Me.DotLabel.TabIndex = 107
        Me.DotLabel.Text = "-"
        Me.DotLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LineBox
        '
        Me.LineBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineBox.Enabled = False
        Me.LineBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineBox.Location = New System.Drawing.Point(320, 88)
        Me.LineBox.MaxLength = 4
        Me.LineBox.Name = "LineBox"
        Me.LineBox.Size = New System.Drawing.Size(32, 23)
        Me.LineBox.TabIndex = 106
        Me.LineBox.Text = "1111"
        '
        'PrefixBox
        '
        Me.PrefixBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrefixBox.Enabled = False
        Me.PrefixBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrefixBox.Location = New System.Drawing.Point(264, 88)
        Me.PrefixBox.MaxLength = 3
        Me.PrefixBox.Name = "PrefixBox"
        Me.PrefixBox.Size = New System.Drawing.Size(32, 23)
        Me.PrefixBox.TabIndex = 105
        Me.PrefixBox.Text = "111"
        '
        'AreaBox
        '
        Me.AreaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AreaBox.Enabled = False
        Me.AreaBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AreaBox.Location = New System.Drawing.Point(208, 88)
        Me.AreaBox.MaxLength = 4
        Me.AreaBox.Name = "AreaBox"
        Me.AreaBox.Size = New System.Drawing.Size(32, 23)
        Me.AreaBox.TabIndex = 104
        Me.AreaBox.Text = "1111"
        '
        'FriendsList
        '
        Me.FriendsList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FriendsList.Location = New System.Drawing.Point(208, 16)
        Me.FriendsList.Name = "FriendsList"
        Me.FriendsList.ScrollAlwaysVisible = True
        Me.FriendsList.Size = New System.Drawing.Size(192, 54)
        Me.FriendsList.TabIndex = 109
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(48, 128)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(320, 32)
        Me.StatusLabel.TabIndex = 110
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 3000
        '
        'TransferForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(416, 208)
        Me.ControlBox = False
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.FriendsList)
        Me.Controls.Add(Me.SeparatorLabel)
        Me.Controls.Add(Me.DotLabel)
        Me.Controls.Add(Me.LineBox)
        Me.Controls.Add(Me.PrefixBox)
        Me.Controls.Add(Me.AreaBox)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.TransferButton)
        Me.Controls.Add(Me.PhoneRadio)
        Me.Controls.Add(Me.FriendRadio)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "TransferForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Make A Phone Call"
        Me.ResumeLayout(False)

    End Sub

#Region " Windows Form Designer generated code "
    Friend WithEvents PhoneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AreaBox As System.Windows.Forms.TextBox
    Friend WithEvents FriendRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents PrefixBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents TransferButton As VbPowerPack.ImageButton
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents LineBox As System.Windows.Forms.TextBox
    Friend WithEvents FriendsList As System.Windows.Forms.ListBox
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents DotLabel As System.Windows.Forms.Label

#End Region

End Class
End Namespace
