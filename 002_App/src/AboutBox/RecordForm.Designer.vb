Namespace AboutBox
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
Friend WithEvents InputBox As System.Windows.Forms.TextBox
Friend WithEvents NameLabel As System.Windows.Forms.Label
Friend WithEvents StatusLabel As System.Windows.Forms.Label
Friend WithEvents SaveButton As VbPowerPack.ImageButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecordForm))
        Me.InputBox = New System.Windows.Forms.TextBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.ValueLabel = New System.Windows.Forms.Label
        Me.NameLabel = New System.Windows.Forms.Label
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'InputBox
        '
        Me.InputBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InputBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.InputBox.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox.Location = New System.Drawing.Point(152, 63)
        Me.InputBox.Name = "TextBox1"
        Me.InputBox.Size = New System.Drawing.Size(200, 23)
        Me.InputBox.TabIndex = 76
        Me.InputBox.Text = ""
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(80, 63)
        Me.StatusLabel.Name = "Label3"
        Me.StatusLabel.Size = New System.Drawing.Size(64, 16)
        Me.StatusLabel.TabIndex = 75
        Me.StatusLabel.Text = "Password:"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValueLabel
        '
        Me.ValueLabel.Font = New System.Drawing.Font("tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.ForeColor = System.Drawing.Color.Blue
        Me.ValueLabel.Location = New System.Drawing.Point(152, 23)
        Me.ValueLabel.Name = "Label2"
        Me.ValueLabel.Size = New System.Drawing.Size(208, 16)
        Me.ValueLabel.TabIndex = 74
        '
        'NameLabel
        '
        Me.NameLabel.Font = New System.Drawing.Font("courier new", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(8, 23)
        Me.NameLabel.Name = "Label1"
        Me.NameLabel.Size = New System.Drawing.Size(128, 16)
        Me.NameLabel.TabIndex = 73
        Me.NameLabel.Text = "User:"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(192, 112)
        Me.CloseButton.Name = "ImageButton2"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.ClipImageAndResizeButton
        Me.CloseButton.TabIndex = 467
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(80, 112)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.ClipImageAndResizeButton
        Me.SaveButton.TabIndex = 466
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RecordForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(368, 152)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.InputBox)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.ValueLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "f"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambiar Contraseña"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
