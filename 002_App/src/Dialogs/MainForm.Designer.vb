' InitializeComponent and the 32 controls the code reaches are written for this project: no part of
' Dialogs.MainForm held them. The layout is plain: the text boxes in a column, the options, the
' result panel and the buttons beside them.
Namespace Dialogs
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
#End Region 
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox As System.Windows.Forms.TextBox
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathBox As System.Windows.Forms.TextBox
    Friend WithEvents DenaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeviceBox As System.Windows.Forms.TextBox
    Friend WithEvents PortBox As System.Windows.Forms.TextBox
    Friend WithEvents QuaternaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeptenaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FullRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CompactRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FastRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SlowRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PrimaryTimer As System.Windows.Forms.Timer
    Friend WithEvents SecondaryTimer As System.Windows.Forms.Timer
    Friend WithEvents TertiaryTimer As System.Windows.Forms.Timer
    Friend WithEvents QuaternaryTimer As System.Windows.Forms.Timer
    Friend WithEvents QuinaryTimer As System.Windows.Forms.Timer
    Friend WithEvents QuaternaryLabel As System.Windows.Forms.Label
    Friend WithEvents QuinaryLabel As System.Windows.Forms.Label
    Friend WithEvents TertiaryLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryPanel As System.Windows.Forms.Panel
    Friend WithEvents QuinaryPanel As System.Windows.Forms.Panel
    Friend WithEvents TertiaryButton As System.Windows.Forms.Button
    ' Opens Dialogs.RecordForm, which reads this form's shared boxes (MainForm.RecordButton.vb).
    Friend WithEvents RecordButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.InputBox = New System.Windows.Forms.TextBox
        Me.InputTextBox = New System.Windows.Forms.TextBox
        Me.SecondaryTextBox = New System.Windows.Forms.TextBox
        Me.PathBox = New System.Windows.Forms.TextBox
        Me.DenaryTextBox = New System.Windows.Forms.TextBox
        Me.DeviceBox = New System.Windows.Forms.TextBox
        Me.PortBox = New System.Windows.Forms.TextBox
        Me.QuaternaryTextBox = New System.Windows.Forms.TextBox
        Me.SeptenaryTextBox = New System.Windows.Forms.TextBox
        Me.FullRadio = New System.Windows.Forms.RadioButton
        Me.CompactRadio = New System.Windows.Forms.RadioButton
        Me.ModeRadio = New System.Windows.Forms.RadioButton
        Me.FastRadio = New System.Windows.Forms.RadioButton
        Me.SlowRadio = New System.Windows.Forms.RadioButton
        Me.PrimaryTimer = New System.Windows.Forms.Timer(Me._components)
        Me.SecondaryTimer = New System.Windows.Forms.Timer(Me._components)
        Me.TertiaryTimer = New System.Windows.Forms.Timer(Me._components)
        Me.QuaternaryTimer = New System.Windows.Forms.Timer(Me._components)
        Me.QuinaryTimer = New System.Windows.Forms.Timer(Me._components)
        Me.QuaternaryLabel = New System.Windows.Forms.Label
        Me.QuinaryLabel = New System.Windows.Forms.Label
        Me.TertiaryLabel = New System.Windows.Forms.Label
        Me.SecondaryPanel = New System.Windows.Forms.Panel
        Me.QuinaryPanel = New System.Windows.Forms.Panel
        Me.TertiaryButton = New System.Windows.Forms.Button
        Me._cancelButton = New System.Windows.Forms.Button
        Me._payButton = New System.Windows.Forms.Button
        Me._saveButton = New System.Windows.Forms.Button
        Me._closeButton = New System.Windows.Forms.Button
        Me._cardTypeCombo = New System.Windows.Forms.ComboBox
        Me._datePicker = New System.Windows.Forms.DateTimePicker
        Me._transactionDateBox = New System.Windows.Forms.TextBox
        Me.RecordButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.TextBox1.SetBounds(8, 8, 200, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox2.SetBounds(8, 34, 200, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox3.SetBounds(8, 60, 200, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox4.SetBounds(8, 86, 200, 20)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox5.SetBounds(8, 112, 200, 20)
        Me.TextBox5.Name = "TextBox5"
        Me.InputBox.SetBounds(8, 138, 200, 20)
        Me.InputBox.Name = "InputBox"
        Me.InputTextBox.SetBounds(8, 164, 200, 20)
        Me.InputTextBox.Name = "InputTextBox"
        Me.SecondaryTextBox.SetBounds(8, 190, 200, 20)
        Me.SecondaryTextBox.Name = "SecondaryTextBox"
        Me.PathBox.SetBounds(8, 216, 200, 20)
        Me.PathBox.Name = "PathBox"
        Me.DenaryTextBox.SetBounds(8, 242, 200, 20)
        Me.DenaryTextBox.Name = "DenaryTextBox"
        Me.DeviceBox.SetBounds(8, 268, 200, 20)
        Me.DeviceBox.Name = "DeviceBox"
        Me.PortBox.SetBounds(8, 294, 200, 20)
        Me.PortBox.Name = "PortBox"
        Me.QuaternaryTextBox.SetBounds(8, 320, 200, 20)
        Me.QuaternaryTextBox.Name = "QuaternaryTextBox"
        Me.SeptenaryTextBox.SetBounds(8, 346, 200, 20)
        Me.SeptenaryTextBox.Name = "SeptenaryTextBox"
        Me._datePicker.SetBounds(8, 372, 200, 20)
        Me._cardTypeCombo.SetBounds(8, 398, 200, 21)
        Me._transactionDateBox.SetBounds(8, 426, 200, 20)
        Me.FullRadio.SetBounds(224, 8, 120, 20)
        Me.FullRadio.Text = "Full"
        Me.CompactRadio.SetBounds(224, 32, 120, 20)
        Me.CompactRadio.Text = "Compact"
        Me.ModeRadio.SetBounds(224, 56, 120, 20)
        Me.ModeRadio.Text = "Mode"
        Me.FastRadio.SetBounds(224, 80, 120, 20)
        Me.FastRadio.Text = "Fast"
        Me.SlowRadio.SetBounds(224, 104, 120, 20)
        Me.SlowRadio.Text = "Slow"
        Me.SecondaryPanel.SetBounds(224, 128, 240, 64)
        Me.SecondaryPanel.Controls.Add(Me.QuaternaryLabel)
        Me.SecondaryPanel.Controls.Add(Me.QuinaryLabel)
        Me.QuaternaryLabel.SetBounds(4, 4, 232, 20)
        Me.QuinaryLabel.SetBounds(4, 28, 232, 20)
        Me.TertiaryLabel.SetBounds(224, 200, 240, 20)
        Me.QuinaryPanel.SetBounds(224, 228, 240, 40)
        Me.QuinaryPanel.Visible = False
        Me.QuinaryPanel.Controls.Add(Me.TertiaryButton)
        Me.TertiaryButton.SetBounds(4, 4, 110, 28)
        Me.TertiaryButton.Text = "Post schedule"
        Me.TertiaryButton.Visible = False
        Me._cancelButton.SetBounds(224, 276, 110, 28)
        Me._cancelButton.Text = "Pay"
        Me._payButton.SetBounds(224, 308, 110, 28)
        Me._payButton.Text = "Schedule"
        Me._saveButton.SetBounds(224, 340, 110, 28)
        Me._saveButton.Text = "Save"
        Me._closeButton.SetBounds(224, 372, 110, 28)
        Me._closeButton.Text = "Back"
        Me.RecordButton.SetBounds(344, 276, 120, 28)
        Me.RecordButton.Text = App.Text.StringDecoder3.DecodeString(41961562)
        Me.TertiaryTimer.Enabled = True
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.InputBox, Me.InputTextBox, Me.SecondaryTextBox, Me.PathBox, Me.DenaryTextBox, Me.DeviceBox, Me.PortBox, Me.QuaternaryTextBox, Me.SeptenaryTextBox, Me.FullRadio, Me.CompactRadio, Me.ModeRadio, Me.FastRadio, Me.SlowRadio, Me.SecondaryPanel, Me.TertiaryLabel, Me.QuinaryPanel, Me._cancelButton, Me._payButton, Me._saveButton, Me._closeButton, Me._cardTypeCombo, Me._datePicker, Me._transactionDateBox, Me.RecordButton})
        Me.ClientSize = New System.Drawing.Size(480, 456)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "MainForm"
        Me.Text = "Card Payment"
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
