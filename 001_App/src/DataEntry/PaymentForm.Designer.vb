Namespace DataEntry
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentForm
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
    Friend WithEvents AmountBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DelayTimer As System.Windows.Forms.Timer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentForm))
        Me.AmountBox = New System.Windows.Forms.TextBox
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.PromptLabel = New System.Windows.Forms.Label
        Me.DelayTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'AmountBox
        '
        Me.AmountBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AmountBox.Location = New System.Drawing.Point(152, 72)
        Me.AmountBox.Name = "TextBox1"
        Me.AmountBox.Size = New System.Drawing.Size(120, 20)
        Me.AmountBox.TabIndex = 88
        Me.AmountBox.Text = ""
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Location = New System.Drawing.Point(80, 72)
        Me.CaptionLabel.Name = "Label3"
        Me.CaptionLabel.Size = New System.Drawing.Size(64, 16)
        Me.CaptionLabel.TabIndex = 87
        Me.CaptionLabel.Text = "00.00"
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalLabel
        '
        Me.TotalLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.Blue
        Me.TotalLabel.Location = New System.Drawing.Point(152, 32)
        Me.TotalLabel.Name = "Label2"
        Me.TotalLabel.Size = New System.Drawing.Size(208, 16)
        Me.TotalLabel.TabIndex = 86
        '
        'PromptLabel
        '
        Me.PromptLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel.Location = New System.Drawing.Point(0, 32)
        Me.PromptLabel.Name = "Label1"
        Me.PromptLabel.Size = New System.Drawing.Size(144, 16)
        Me.PromptLabel.TabIndex = 85
        Me.PromptLabel.Text = "ENVIAR A UNA CUENTA"
        Me.PromptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DelayTimer
        '
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(192, 128)
        Me.CancelButton.Name = "ImageButton2"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CancelButton.TabIndex = 90
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(80, 128)
        Me.SubmitButton.Name = "ImageButton1"
        Me.SubmitButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.SubmitButton.TabIndex = 89
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PaymentForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(376, 168)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.AmountBox)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.PromptLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "PaymentForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DE92A919-8716-4586-BA08-57DE8BB9E6720"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
