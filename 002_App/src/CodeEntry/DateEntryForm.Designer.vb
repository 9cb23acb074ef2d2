Namespace CodeEntry
Partial Class DateEntryForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents FirstSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdPartBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents FirstPartBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Friend WithEvents SecondPartBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DateEntryForm))
        Me.SecondSeparatorLabel = New System.Windows.Forms.Label
        Me.FirstSeparatorLabel = New System.Windows.Forms.Label
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.FourthSeparatorLabel = New System.Windows.Forms.Label
        Me.ThirdSeparatorLabel = New System.Windows.Forms.Label
        Me.ThirdPartBox = New System.Windows.Forms.TextBox
        Me.SecondPartBox = New System.Windows.Forms.TextBox
        Me.FirstPartBox = New System.Windows.Forms.TextBox
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'SecondSeparatorLabel
        '
        Me.SecondSeparatorLabel.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondSeparatorLabel.Location = New System.Drawing.Point(160, 32)
        Me.SecondSeparatorLabel.Name = "Label1"
        Me.SecondSeparatorLabel.Size = New System.Drawing.Size(8, 24)
        Me.SecondSeparatorLabel.TabIndex = 264
        Me.SecondSeparatorLabel.Text = "/"
        '
        'FirstSeparatorLabel
        '
        Me.FirstSeparatorLabel.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstSeparatorLabel.Location = New System.Drawing.Point(112, 32)
        Me.FirstSeparatorLabel.Name = "Label4"
        Me.FirstSeparatorLabel.Size = New System.Drawing.Size(8, 24)
        Me.FirstSeparatorLabel.TabIndex = 263
        Me.FirstSeparatorLabel.Text = "="
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(-8, 32)
        Me.CaptionLabel.Name = "Label5"
        Me.CaptionLabel.Size = New System.Drawing.Size(120, 24)
        Me.CaptionLabel.TabIndex = 262
        Me.CaptionLabel.Text = "Expiration Date:"
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FourthSeparatorLabel
        '
        Me.FourthSeparatorLabel.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthSeparatorLabel.Location = New System.Drawing.Point(224, 32)
        Me.FourthSeparatorLabel.Name = "Label2"
        Me.FourthSeparatorLabel.Size = New System.Drawing.Size(16, 24)
        Me.FourthSeparatorLabel.TabIndex = 261
        Me.FourthSeparatorLabel.Text = "-"
        Me.FourthSeparatorLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ThirdSeparatorLabel
        '
        Me.ThirdSeparatorLabel.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdSeparatorLabel.Location = New System.Drawing.Point(176, 24)
        Me.ThirdSeparatorLabel.Name = "Label3"
        Me.ThirdSeparatorLabel.Size = New System.Drawing.Size(16, 24)
        Me.ThirdSeparatorLabel.TabIndex = 260
        Me.ThirdSeparatorLabel.Text = "/"
        Me.ThirdSeparatorLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ThirdPartBox
        '
        Me.ThirdPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirdPartBox.Location = New System.Drawing.Point(240, 32)
        Me.ThirdPartBox.MaxLength = 4
        Me.ThirdPartBox.Name = "TextBox3"
        Me.ThirdPartBox.Size = New System.Drawing.Size(32, 20)
        Me.ThirdPartBox.TabIndex = 259
        Me.ThirdPartBox.Text = ""
        '
        'SecondPartBox
        '
        Me.SecondPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondPartBox.Location = New System.Drawing.Point(192, 32)
        Me.SecondPartBox.MaxLength = 3
        Me.SecondPartBox.Name = "TextBox2"
        Me.SecondPartBox.Size = New System.Drawing.Size(32, 20)
        Me.SecondPartBox.TabIndex = 258
        Me.SecondPartBox.Text = ""
        '
        'FirstPartBox
        '
        Me.FirstPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstPartBox.Location = New System.Drawing.Point(128, 32)
        Me.FirstPartBox.MaxLength = 4
        Me.FirstPartBox.Name = "TextBox1"
        Me.FirstPartBox.Size = New System.Drawing.Size(32, 20)
        Me.FirstPartBox.TabIndex = 257
        Me.FirstPartBox.Text = ""
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(168, 88)
        Me.CloseButton.Name = "ImageButton1"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 426
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(56, 88)
        Me.SubmitButton.Name = "ImageButton2"
        Me.SubmitButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SubmitButton.TabIndex = 425
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DateEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(314, 128)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.SecondSeparatorLabel)
        Me.Controls.Add(Me.FirstSeparatorLabel)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.FourthSeparatorLabel)
        Me.Controls.Add(Me.ThirdSeparatorLabel)
        Me.Controls.Add(Me.ThirdPartBox)
        Me.Controls.Add(Me.SecondPartBox)
        Me.Controls.Add(Me.FirstPartBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Expiration_Date"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expiration Date"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
End Namespace
