Namespace App.Export
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NumberInputForm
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
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents NumberBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NumberInputForm))
        Me.PromptLabel = New System.Windows.Forms.Label
        Me.NumberBox = New System.Windows.Forms.TextBox
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.PromptLabel.Location = New System.Drawing.Point(48, 56)
        Me.PromptLabel.Name = "Label1"
        Me.PromptLabel.Size = New System.Drawing.Size(112, 24)
        Me.PromptLabel.TabIndex = 205
        Me.PromptLabel.Text = "Payment Amount:"
        '
        'TextBox1
        '
        Me.NumberBox.Location = New System.Drawing.Point(152, 56)
        Me.NumberBox.Name = "TextBox1"
        Me.NumberBox.Size = New System.Drawing.Size(104, 20)
        Me.NumberBox.TabIndex = 206
        Me.NumberBox.Text = "0.00"
        '
        'ImageButton4
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton4.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(160, 96)
        Me.CloseButton.Name = "ImageButton4"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton4.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton4.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 259
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(48, 96)
        Me.SubmitButton.Name = "ImageButton1"
        Me.SubmitButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SubmitButton.TabIndex = 258
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 136)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.NumberBox)
        Me.Controls.Add(Me.PromptLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form2"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
