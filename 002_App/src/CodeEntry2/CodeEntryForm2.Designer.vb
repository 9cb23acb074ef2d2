Namespace CodeEntry2
Partial Class CodeEntryForm2
#Region " Windows Form Designer generated code "
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents FirstCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents PrefixLabel As System.Windows.Forms.Label
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Friend WithEvents SecondCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CodeEntryForm2))
        Me.ThirdLabel = New System.Windows.Forms.Label
        Me.SecondLabel = New System.Windows.Forms.Label
        Me.PrefixLabel = New System.Windows.Forms.Label
        Me.FifthLabel = New System.Windows.Forms.Label
        Me.FourthLabel = New System.Windows.Forms.Label
        Me.ThirdCodeBox = New System.Windows.Forms.TextBox
        Me.SecondCodeBox = New System.Windows.Forms.TextBox
        Me.FirstCodeBox = New System.Windows.Forms.TextBox
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'ThirdLabel
        '
        Me.ThirdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdLabel.Location = New System.Drawing.Point(176, 32)
        Me.ThirdLabel.Name = "Label1"
        Me.ThirdLabel.Size = New System.Drawing.Size(8, 24)
        Me.ThirdLabel.TabIndex = 204
        Me.ThirdLabel.Text = ""
        '
        'SecondLabel
        '
        Me.SecondLabel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondLabel.Location = New System.Drawing.Point(128, 32)
        Me.SecondLabel.Name = "Label4"
        Me.SecondLabel.Size = New System.Drawing.Size(8, 24)
        Me.SecondLabel.TabIndex = 203
        Me.SecondLabel.Text = ""
        '
        'PrefixLabel
        '
        Me.PrefixLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrefixLabel.Location = New System.Drawing.Point(0, 32)
        Me.PrefixLabel.Name = "Label2"
        Me.PrefixLabel.Size = New System.Drawing.Size(120, 24)
        Me.PrefixLabel.TabIndex = 202
        Me.PrefixLabel.Text = "Expiry Date"
        Me.PrefixLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FifthLabel
        '
        Me.FifthLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthLabel.Location = New System.Drawing.Point(248, 24)
        Me.FifthLabel.Name = "Label5"
        Me.FifthLabel.Size = New System.Drawing.Size(16, 24)
        Me.FifthLabel.TabIndex = 201
        Me.FifthLabel.Text = "/"
        Me.FifthLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'FourthLabel
        '
        Me.FourthLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthLabel.Location = New System.Drawing.Point(192, 24)
        Me.FourthLabel.Name = "Label3"
        Me.FourthLabel.Size = New System.Drawing.Size(16, 24)
        Me.FourthLabel.TabIndex = 200
        Me.FourthLabel.Text = "/"
        Me.FourthLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ThirdCodeBox
        '
        Me.ThirdCodeBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirdCodeBox.Location = New System.Drawing.Point(264, 32)
        Me.ThirdCodeBox.MaxLength = 4
        Me.ThirdCodeBox.Name = "TextBox3"
        Me.ThirdCodeBox.Size = New System.Drawing.Size(32, 20)
        Me.ThirdCodeBox.TabIndex = 199
        Me.ThirdCodeBox.Text = "YYYY"
        '
        'SecondCodeBox
        '
        Me.SecondCodeBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondCodeBox.Location = New System.Drawing.Point(208, 32)
        Me.SecondCodeBox.MaxLength = 3
        Me.SecondCodeBox.Name = "TextBox2"
        Me.SecondCodeBox.Size = New System.Drawing.Size(32, 20)
        Me.SecondCodeBox.TabIndex = 198
        Me.SecondCodeBox.Text = "MM"
        '
        'FirstCodeBox
        '
        Me.FirstCodeBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstCodeBox.Location = New System.Drawing.Point(144, 32)
        Me.FirstCodeBox.MaxLength = 4
        Me.FirstCodeBox.Name = "TextBox1"
        Me.FirstCodeBox.Size = New System.Drawing.Size(32, 20)
        Me.FirstCodeBox.TabIndex = 197
        Me.FirstCodeBox.Text = "MMYYYY"
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(160, 96)
        Me.CancelButton.Name = "ImageButton1"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelButton.TabIndex = 373
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(48, 96)
        Me.SubmitButton.Name = "ImageButton2"
        Me.SubmitButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SubmitButton.TabIndex = 372
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CodeEntryForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(314, 136)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.ThirdLabel)
        Me.Controls.Add(Me.SecondLabel)
        Me.Controls.Add(Me.PrefixLabel)
        Me.Controls.Add(Me.FifthLabel)
        Me.Controls.Add(Me.FourthLabel)
        Me.Controls.Add(Me.ThirdCodeBox)
        Me.Controls.Add(Me.SecondCodeBox)
        Me.Controls.Add(Me.FirstCodeBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "CodeEntryForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Expiry Date"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
End Namespace
