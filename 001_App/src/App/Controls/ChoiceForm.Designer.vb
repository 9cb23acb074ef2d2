Namespace App.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoiceForm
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
    Friend WithEvents FirstRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ThirdRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FirstImageButton As VbPowerPack.ImageButton
    Friend WithEvents SecondRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SecondImageButton As VbPowerPack.ImageButton
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents FourthRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FifthRadio As System.Windows.Forms.RadioButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ChoiceForm))
        Me.SecondImageButton = New VbPowerPack.ImageButton
        Me.FirstImageButton = New VbPowerPack.ImageButton
        Me.FirstRadio = New System.Windows.Forms.RadioButton
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.SecondRadio = New System.Windows.Forms.RadioButton
        Me.ThirdRadio = New System.Windows.Forms.RadioButton
        Me.FourthRadio = New System.Windows.Forms.RadioButton
        Me.FifthRadio = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'SecondImageButton
        '
        Me.SecondImageButton.BackColor = System.Drawing.Color.Transparent
        Me.SecondImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SecondImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SecondImageButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.SecondImageButton.Location = New System.Drawing.Point(152, 248)
        Me.SecondImageButton.Name = "SecondImageButton"
        Me.SecondImageButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.SecondImageButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.SecondImageButton.Size = New System.Drawing.Size(100, 32)
        Me.SecondImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SecondImageButton.TabIndex = 257
        Me.SecondImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FirstImageButton
        '
        Me.FirstImageButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FirstImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.FirstImageButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.FirstImageButton.Location = New System.Drawing.Point(40, 248)
        Me.FirstImageButton.Name = "FirstImageButton"
        Me.FirstImageButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.FirstImageButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.FirstImageButton.Size = New System.Drawing.Size(100, 32)
        Me.FirstImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.FirstImageButton.TabIndex = 256
        Me.FirstImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FirstRadio
        '
        Me.FirstRadio.Checked = True
        Me.FirstRadio.Location = New System.Drawing.Point(112, 96)
        Me.FirstRadio.Name = "FirstRadio"
        Me.FirstRadio.Size = New System.Drawing.Size(88, 24)
        Me.FirstRadio.TabIndex = 258
        Me.FirstRadio.TabStop = True
        Me.FirstRadio.Text = "Details"
        '
        'MessageLabel
        '
        Me.MessageLabel.Location = New System.Drawing.Point(24, 16)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(240, 56)
        Me.MessageLabel.TabIndex = 259
        Me.MessageLabel.Text = "Choose which type of report you want for the client"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SecondRadio
        '
        Me.SecondRadio.Location = New System.Drawing.Point(112, 120)
        Me.SecondRadio.Name = "SecondRadio"
        Me.SecondRadio.Size = New System.Drawing.Size(88, 24)
        Me.SecondRadio.TabIndex = 260
        Me.SecondRadio.Text = "Summery"
        '
        'ThirdRadio
        '
        Me.ThirdRadio.Location = New System.Drawing.Point(112, 144)
        Me.ThirdRadio.Name = "ThirdRadio"
        Me.ThirdRadio.Size = New System.Drawing.Size(88, 24)
        Me.ThirdRadio.TabIndex = 261
        Me.ThirdRadio.Text = "Expanded"
        '
        'FourthRadio
        '
        Me.FourthRadio.Location = New System.Drawing.Point(112, 168)
        Me.FourthRadio.Name = "FourthRadio"
        Me.FourthRadio.Size = New System.Drawing.Size(88, 24)
        Me.FourthRadio.TabIndex = 262
        Me.FourthRadio.Text = "Energy"
        '
        'FifthRadio
        '
        Me.FifthRadio.Location = New System.Drawing.Point(112, 208)
        Me.FifthRadio.Name = "FifthRadio"
        Me.FifthRadio.Size = New System.Drawing.Size(128, 24)
        Me.FifthRadio.TabIndex = 263
        Me.FifthRadio.Text = "Premium End"
        '
        'ChoiceForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 286)
        Me.ControlBox = False
        Me.Controls.Add(Me.FifthRadio)
        Me.Controls.Add(Me.FourthRadio)
        Me.Controls.Add(Me.ThirdRadio)
        Me.Controls.Add(Me.SecondRadio)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.FirstRadio)
        Me.Controls.Add(Me.SecondImageButton)
        Me.Controls.Add(Me.FirstImageButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ChoiceForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
