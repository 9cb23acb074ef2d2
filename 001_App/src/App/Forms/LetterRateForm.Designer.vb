Imports MySql.Data.MySqlClient
Namespace App.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class LetterRateForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LetterRateForm))
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.RateCheckBox = New System.Windows.Forms.CheckBox
        Me.ReversedLookupButton = New System.Windows.Forms.Button
        Me.PostedLookupButton = New System.Windows.Forms.Button
        Me.ReversedLetterBox = New System.Windows.Forms.TextBox
        Me.PostedLetterBox = New System.Windows.Forms.TextBox
        Me.ReversedCheckBox = New System.Windows.Forms.CheckBox
        Me.PostedCheckBox = New System.Windows.Forms.CheckBox
        Me.SecondRateBox = New System.Windows.Forms.TextBox
        Me.FirstRateBox = New System.Windows.Forms.TextBox
        Me.ResultLabel = New System.Windows.Forms.Label
        Me.FirstArrowLabel = New System.Windows.Forms.Label
        Me.SecondArrowLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.SendButton = New VbPowerPack.ImageButton
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.PostedLabel = New System.Windows.Forms.Label
        Me.ReversedLabel = New System.Windows.Forms.Label
        Me.RateLabel = New System.Windows.Forms.Label
        Me.OptionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.RateLabel)
        Me.OptionsGroup.Controls.Add(Me.ReversedLabel)
        Me.OptionsGroup.Controls.Add(Me.PostedLabel)
        Me.OptionsGroup.Controls.Add(Me.RateCheckBox)
        Me.OptionsGroup.Controls.Add(Me.ReversedLookupButton)
        Me.OptionsGroup.Controls.Add(Me.PostedLookupButton)
        Me.OptionsGroup.Controls.Add(Me.ReversedLetterBox)
        Me.OptionsGroup.Controls.Add(Me.PostedLetterBox)
        Me.OptionsGroup.Controls.Add(Me.ReversedCheckBox)
        Me.OptionsGroup.Controls.Add(Me.PostedCheckBox)
        Me.OptionsGroup.Controls.Add(Me.SecondRateBox)
        Me.OptionsGroup.Controls.Add(Me.FirstRateBox)
        Me.OptionsGroup.Controls.Add(Me.ResultLabel)
        Me.OptionsGroup.Controls.Add(Me.FirstArrowLabel)
        Me.OptionsGroup.Controls.Add(Me.SecondArrowLabel)
        Me.OptionsGroup.Controls.Add(Me.TitleLabel)
        Me.OptionsGroup.Controls.Add(Me.TotalLabel)
        Me.OptionsGroup.Location = New System.Drawing.Point(32, 24)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(496, 352)
        Me.OptionsGroup.TabIndex = 1
        Me.OptionsGroup.TabStop = False
        '
        'RateCheckBox
        '
        Me.RateCheckBox.Location = New System.Drawing.Point(16, 40)
        Me.RateCheckBox.Name = "RateCheckBox"
        Me.RateCheckBox.Size = New System.Drawing.Size(264, 24)
        Me.RateCheckBox.TabIndex = 54
        Me.RateCheckBox.Text = "USE LETTER RATES"
        '
        'ReversedLookupButton
        '
        Me.ReversedLookupButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReversedLookupButton.Enabled = False
        Me.ReversedLookupButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ReversedLookupButton.Location = New System.Drawing.Point(432, 288)
        Me.ReversedLookupButton.Name = "ReversedLookupButton"
        Me.ReversedLookupButton.Size = New System.Drawing.Size(56, 24)
        Me.ReversedLookupButton.TabIndex = 53
        Me.ReversedLookupButton.Text = "SELECT"
        '
        'PostedLookupButton
        '
        Me.PostedLookupButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PostedLookupButton.Enabled = False
        Me.PostedLookupButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PostedLookupButton.Location = New System.Drawing.Point(432, 256)
        Me.PostedLookupButton.Name = "PostedLookupButton"
        Me.PostedLookupButton.Size = New System.Drawing.Size(56, 24)
        Me.PostedLookupButton.TabIndex = 52
        Me.PostedLookupButton.Text = "SELECT"
        '
        'ReversedLetterBox
        '
        Me.ReversedLetterBox.Location = New System.Drawing.Point(296, 288)
        Me.ReversedLetterBox.Name = "ReversedLetterBox"
        Me.ReversedLetterBox.ReadOnly = True
        Me.ReversedLetterBox.Size = New System.Drawing.Size(136, 20)
        Me.ReversedLetterBox.TabIndex = 51
        Me.ReversedLetterBox.Text = ""
        '
        'PostedLetterBox
        '
        Me.PostedLetterBox.Location = New System.Drawing.Point(296, 256)
        Me.PostedLetterBox.Name = "PostedLetterBox"
        Me.PostedLetterBox.ReadOnly = True
        Me.PostedLetterBox.Size = New System.Drawing.Size(136, 20)
        Me.PostedLetterBox.TabIndex = 50
        Me.PostedLetterBox.Text = ""
        '
        'ReversedCheckBox
        '
        Me.ReversedCheckBox.Location = New System.Drawing.Point(8, 288)
        Me.ReversedCheckBox.Name = "ReversedCheckBox"
        Me.ReversedCheckBox.Size = New System.Drawing.Size(264, 24)
        Me.ReversedCheckBox.TabIndex = 49
        Me.ReversedCheckBox.Text = "SEND LETTER ON REVERSED PAYMENT"
        '
        'PostedCheckBox
        '
        Me.PostedCheckBox.Location = New System.Drawing.Point(8, 256)
        Me.PostedCheckBox.Name = "PostedCheckBox"
        Me.PostedCheckBox.Size = New System.Drawing.Size(248, 24)
        Me.PostedCheckBox.TabIndex = 48
        Me.PostedCheckBox.Text = "SEND LETTER ON POSTED PAYMENT"
        '
        'SecondRateBox
        '
        Me.SecondRateBox.Enabled = False
        Me.SecondRateBox.Location = New System.Drawing.Point(336, 128)
        Me.SecondRateBox.Name = "SecondRateBox"
        Me.SecondRateBox.Size = New System.Drawing.Size(40, 20)
        Me.SecondRateBox.TabIndex = 47
        Me.SecondRateBox.TabStop = False
        Me.SecondRateBox.Text = ""
        '
        'FirstRateBox
        '
        Me.FirstRateBox.Enabled = False
        Me.FirstRateBox.Location = New System.Drawing.Point(336, 80)
        Me.FirstRateBox.Name = "FirstRateBox"
        Me.FirstRateBox.Size = New System.Drawing.Size(40, 20)
        Me.FirstRateBox.TabIndex = 46
        Me.FirstRateBox.TabStop = False
        Me.FirstRateBox.Text = ""
        '
        'ResultLabel
        '
        Me.ResultLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ResultLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultLabel.Location = New System.Drawing.Point(272, 176)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.Size = New System.Drawing.Size(208, 24)
        Me.ResultLabel.TabIndex = 12
        Me.ResultLabel.Text = ""
        Me.ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstArrowLabel
        '
        Me.FirstArrowLabel.Location = New System.Drawing.Point(384, 128)
        Me.FirstArrowLabel.Name = "FirstArrowLabel"
        Me.FirstArrowLabel.Size = New System.Drawing.Size(16, 24)
        Me.FirstArrowLabel.TabIndex = 11
        Me.FirstArrowLabel.Text = "%"
        Me.FirstArrowLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SecondArrowLabel
        '
        Me.SecondArrowLabel.Location = New System.Drawing.Point(384, 80)
        Me.SecondArrowLabel.Name = "SecondArrowLabel"
        Me.SecondArrowLabel.Size = New System.Drawing.Size(16, 24)
        Me.SecondArrowLabel.TabIndex = 9
        Me.SecondArrowLabel.Text = "%"
        Me.SecondArrowLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(328, 32)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(96, 24)
        Me.TitleLabel.TabIndex = 7
        Me.TitleLabel.Text = "RATE"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalLabel
        '
        Me.TotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(304, 224)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(176, 24)
        Me.TotalLabel.TabIndex = 37
        Me.TotalLabel.Text = "LETTERS"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SendButton
        '
        Me.SendButton.BackColor = System.Drawing.Color.Transparent
        Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SendButton.HoverImage = CType(resources.GetObject("SendButton.HoverImage"), System.Drawing.Image)
        Me.SendButton.Location = New System.Drawing.Point(168, 408)
        Me.SendButton.Name = "SendButton"
        Me.SendButton.NormalImage = CType(resources.GetObject("SendButton.NormalImage"), System.Drawing.Image)
        Me.SendButton.PressedImage = CType(resources.GetObject("SendButton.PressedImage"), System.Drawing.Image)
        Me.SendButton.Size = New System.Drawing.Size(100, 32)
        Me.SendButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SendButton.TabIndex = 201
        Me.SendButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("CancelButton.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(288, 408)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.NormalImage = CType(resources.GetObject("CancelButton.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("CancelButton.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelButton.TabIndex = 200
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PostedLabel
        '
        Me.PostedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostedLabel.Location = New System.Drawing.Point(24, 80)
        Me.PostedLabel.Name = "PostedLabel"
        Me.PostedLabel.Size = New System.Drawing.Size(112, 24)
        Me.PostedLabel.TabIndex = 55
        Me.PostedLabel.Text = "FIRST RATE"
        '
        'ReversedLabel
        '
        Me.ReversedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReversedLabel.Location = New System.Drawing.Point(24, 128)
        Me.ReversedLabel.Name = "ReversedLabel"
        Me.ReversedLabel.Size = New System.Drawing.Size(112, 24)
        Me.ReversedLabel.TabIndex = 56
        Me.ReversedLabel.Text = "SECOND RATE"
        '
        'RateLabel
        '
        Me.RateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateLabel.Location = New System.Drawing.Point(24, 176)
        Me.RateLabel.Name = "RateLabel"
        Me.RateLabel.Size = New System.Drawing.Size(112, 24)
        Me.RateLabel.TabIndex = 57
        Me.RateLabel.Text = "RESULT"
        '
        'LetterRateForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(560, 454)
        Me.ControlBox = False
        Me.Controls.Add(Me.SendButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OptionsGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "LetterRateForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LETTER RATES"
        Me.OptionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PostedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReversedLabel As System.Windows.Forms.Label
    Friend WithEvents FirstArrowLabel As System.Windows.Forms.Label
    Friend WithEvents PostedLetterBox As System.Windows.Forms.TextBox
    Friend WithEvents SendButton As VbPowerPack.ImageButton
    Friend WithEvents RateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReversedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReversedLetterBox As System.Windows.Forms.TextBox
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents SecondArrowLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents PostedLabel As System.Windows.Forms.Label
    Friend WithEvents PostedLookupButton As System.Windows.Forms.Button
    Friend WithEvents ReversedLookupButton As System.Windows.Forms.Button
    Friend WithEvents RateLabel As System.Windows.Forms.Label
    Friend WithEvents FirstRateBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondRateBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
End Class
End Namespace
