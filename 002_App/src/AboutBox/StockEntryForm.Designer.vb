Namespace AboutBox
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockEntryForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EntryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(StockEntryForm))
        Me.EntryTextBox = New System.Windows.Forms.TextBox
        Me.PromptLabel = New System.Windows.Forms.Label
        Me.ValueLabel = New System.Windows.Forms.Label
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'EntryTextBox
        '
        Me.EntryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EntryTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EntryTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTextBox.Location = New System.Drawing.Point(164, 59)
        Me.EntryTextBox.Name = "TextBox1"
        Me.EntryTextBox.Size = New System.Drawing.Size(200, 23)
        Me.EntryTextBox.TabIndex = 68
        Me.EntryTextBox.Text = "SELECT"
        '
        'PromptLabel
        '
        Me.PromptLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel.Location = New System.Drawing.Point(92, 59)
        Me.PromptLabel.Name = "Label3"
        Me.PromptLabel.Size = New System.Drawing.Size(64, 16)
        Me.PromptLabel.TabIndex = 67
        Me.PromptLabel.Text = "SELECT"
        Me.PromptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValueLabel
        '
        Me.ValueLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.ForeColor = System.Drawing.Color.Blue
        Me.ValueLabel.Location = New System.Drawing.Point(164, 19)
        Me.ValueLabel.Name = "Label2"
        Me.ValueLabel.Size = New System.Drawing.Size(208, 16)
        Me.ValueLabel.TabIndex = 66
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(20, 19)
        Me.CaptionLabel.Name = "Label1"
        Me.CaptionLabel.Size = New System.Drawing.Size(128, 16)
        Me.CaptionLabel.TabIndex = 65
        Me.CaptionLabel.Text = "PATIENT ACCOUNT #"
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(200, 112)
        Me.CancelButton.Name = "ImageButton2"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelButton.TabIndex = 463
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(88, 112)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 462
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'StockEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(392, 152)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.EntryTextBox)
        Me.Controls.Add(Me.PromptLabel)
        Me.Controls.Add(Me.ValueLabel)
        Me.Controls.Add(Me.CaptionLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SkypeEmailDecision"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Notify Patient"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
