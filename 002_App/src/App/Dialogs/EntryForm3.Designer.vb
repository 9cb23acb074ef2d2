Namespace App.Dialogs
Partial Class EntryForm3
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents LastField As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents MiddleField As System.Windows.Forms.TextBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents FirstField As System.Windows.Forms.TextBox
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EntryForm3))
        Me.TimeLabel = New System.Windows.Forms.Label
        Me.DateLabel = New System.Windows.Forms.Label
        Me.LastField = New System.Windows.Forms.TextBox
        Me.MiddleField = New System.Windows.Forms.TextBox
        Me.FirstField = New System.Windows.Forms.TextBox
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.OkButton = New VbPowerPack.ImageButton
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'TimeLabel
        '
        Me.TimeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLabel.Location = New System.Drawing.Point(248, 56)
        Me.TimeLabel.Name = "Label5"
        Me.TimeLabel.Size = New System.Drawing.Size(16, 24)
        Me.TimeLabel.TabIndex = 115
        Me.TimeLabel.Text = "-"
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(192, 56)
        Me.DateLabel.Name = "Label1"
        Me.DateLabel.Size = New System.Drawing.Size(16, 24)
        Me.DateLabel.TabIndex = 114
        Me.DateLabel.Text = "("
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LastField
        '
        Me.LastField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastField.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastField.Location = New System.Drawing.Point(264, 64)
        Me.LastField.MaxLength = 4
        Me.LastField.Name = "TextBox3"
        Me.LastField.Size = New System.Drawing.Size(32, 23)
        Me.LastField.TabIndex = 113
        Me.LastField.Text = "____"
        '
        'MiddleField
        '
        Me.MiddleField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MiddleField.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiddleField.Location = New System.Drawing.Point(208, 64)
        Me.MiddleField.MaxLength = 3
        Me.MiddleField.Name = "TextBox2"
        Me.MiddleField.Size = New System.Drawing.Size(32, 23)
        Me.MiddleField.TabIndex = 112
        Me.MiddleField.Text = "___"
        '
        'FirstField
        '
        Me.FirstField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstField.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstField.Location = New System.Drawing.Point(152, 64)
        Me.FirstField.MaxLength = 4
        Me.FirstField.Name = "TextBox1"
        Me.FirstField.Size = New System.Drawing.Size(32, 23)
        Me.FirstField.TabIndex = 107
        Me.FirstField.Text = "____"
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(80, 64)
        Me.CaptionLabel.Name = "Label3"
        Me.CaptionLabel.Size = New System.Drawing.Size(64, 16)
        Me.CaptionLabel.TabIndex = 106
        Me.CaptionLabel.Text = "Expires:"
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel.Location = New System.Drawing.Point(208, 24)
        Me.StatusLabel.Name = "Label2"
        Me.StatusLabel.Size = New System.Drawing.Size(152, 16)
        Me.StatusLabel.TabIndex = 105
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(16, 24)
        Me.TitleLabel.Name = "Label4"
        Me.TitleLabel.Size = New System.Drawing.Size(184, 16)
        Me.TitleLabel.TabIndex = 104
        Me.TitleLabel.Text = "Your Account is:"
        '
        'RefreshTimer
        '
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(200, 112)
        Me.OkButton.Name = "ImageButton2"
        Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.OkButton.TabIndex = 459
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(88, 112)
        Me.CancelButton.Name = "ImageButton1"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.CancelButton.TabIndex = 458
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EntryForm3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 152)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.TimeLabel)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.LastField)
        Me.Controls.Add(Me.MiddleField)
        Me.Controls.Add(Me.FirstField)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "EntryForm3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Your Account is:"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
