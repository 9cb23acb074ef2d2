Namespace App.Records
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerialKeyForm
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

    Friend WithEvents FirstSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents SecondPartLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdPartBox As System.Windows.Forms.TextBox
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Friend WithEvents ThirdPartLabel As System.Windows.Forms.Label
    Friend WithEvents SecondSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents FirstPartBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents SecondPartBox As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SerialKeyForm))
        Me.PromptLabel = New System.Windows.Forms.Label
        Me.ThirdPartLabel = New System.Windows.Forms.Label
        Me.SecondPartLabel = New System.Windows.Forms.Label
        Me.ThirdPartBox = New System.Windows.Forms.TextBox
        Me.SecondPartBox = New System.Windows.Forms.TextBox
        Me.FirstPartBox = New System.Windows.Forms.TextBox
        Me.FirstSeparatorLabel = New System.Windows.Forms.Label
        Me.SecondSeparatorLabel = New System.Windows.Forms.Label
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'PromptLabel
        '
        Me.PromptLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel.Location = New System.Drawing.Point(40, 40)
        Me.PromptLabel.Name = "Label1"
        Me.PromptLabel.Size = New System.Drawing.Size(88, 24)
        Me.PromptLabel.TabIndex = 134
        Me.PromptLabel.Text = "Expiration Date:"
        Me.PromptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ThirdPartLabel
        '
        Me.ThirdPartLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdPartLabel.Location = New System.Drawing.Point(248, 32)
        Me.ThirdPartLabel.Name = "Label4"
        Me.ThirdPartLabel.Size = New System.Drawing.Size(16, 24)
        Me.ThirdPartLabel.TabIndex = 133
        Me.ThirdPartLabel.Text = "/"
        Me.ThirdPartLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SecondPartLabel
        '
        Me.SecondPartLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondPartLabel.Location = New System.Drawing.Point(192, 32)
        Me.SecondPartLabel.Name = "Label5"
        Me.SecondPartLabel.Size = New System.Drawing.Size(16, 24)
        Me.SecondPartLabel.TabIndex = 132
        Me.SecondPartLabel.Text = "-"
        Me.SecondPartLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ThirdPartBox
        '
        Me.ThirdPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirdPartBox.Location = New System.Drawing.Point(264, 40)
        Me.ThirdPartBox.MaxLength = 4
        Me.ThirdPartBox.Name = "TextBox3"
        Me.ThirdPartBox.Size = New System.Drawing.Size(32, 20)
        Me.ThirdPartBox.TabIndex = 131
        Me.ThirdPartBox.Text = "MM"
        '
        'SecondPartBox
        '
        Me.SecondPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondPartBox.Location = New System.Drawing.Point(208, 40)
        Me.SecondPartBox.MaxLength = 3
        Me.SecondPartBox.Name = "TextBox2"
        Me.SecondPartBox.Size = New System.Drawing.Size(32, 20)
        Me.SecondPartBox.TabIndex = 130
        Me.SecondPartBox.Text = "010"
        '
        'FirstPartBox
        '
        Me.FirstPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstPartBox.Location = New System.Drawing.Point(144, 40)
        Me.FirstPartBox.MaxLength = 4
        Me.FirstPartBox.Name = "TextBox1"
        Me.FirstPartBox.Size = New System.Drawing.Size(32, 20)
        Me.FirstPartBox.TabIndex = 129
        Me.FirstPartBox.Text = "0410"
        '
        'FirstSeparatorLabel
        '
        Me.FirstSeparatorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstSeparatorLabel.Location = New System.Drawing.Point(128, 40)
        Me.FirstSeparatorLabel.Name = "Label3"
        Me.FirstSeparatorLabel.Size = New System.Drawing.Size(8, 24)
        Me.FirstSeparatorLabel.TabIndex = 139
        Me.FirstSeparatorLabel.Text = "4"
        '
        'SecondSeparatorLabel
        '
        Me.SecondSeparatorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondSeparatorLabel.Location = New System.Drawing.Point(176, 40)
        Me.SecondSeparatorLabel.Name = "Label2"
        Me.SecondSeparatorLabel.Size = New System.Drawing.Size(8, 24)
        Me.SecondSeparatorLabel.TabIndex = 140
        Me.SecondSeparatorLabel.Text = "."
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(176, 96)
        Me.CancelButton.Name = "ImageButton2"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Zoom
        Me.CancelButton.TabIndex = 410
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(64, 96)
        Me.SubmitButton.Name = "ImageButton1"
        Me.SubmitButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Zoom
        Me.SubmitButton.TabIndex = 409
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SerialKeyForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(344, 136)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.SecondSeparatorLabel)
        Me.Controls.Add(Me.FirstSeparatorLabel)
        Me.Controls.Add(Me.PromptLabel)
        Me.Controls.Add(Me.ThirdPartLabel)
        Me.Controls.Add(Me.SecondPartLabel)
        Me.Controls.Add(Me.ThirdPartBox)
        Me.Controls.Add(Me.SecondPartBox)
        Me.Controls.Add(Me.FirstPartBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expiration Date"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
