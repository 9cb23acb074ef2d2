Namespace AboutBox
Partial Class DateFilterForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents QueryButton As VbPowerPack.ImageButton
    Friend WithEvents TitleLabel As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DateFilterForm))
        Me.DatePicker = New System.Windows.Forms.DateTimePicker
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.QueryButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'DatePicker
        '
        Me.DatePicker.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicker.Location = New System.Drawing.Point(98, 72)
        Me.DatePicker.Name = "DateTimePicker1"
        Me.DatePicker.Size = New System.Drawing.Size(96, 22)
        Me.DatePicker.TabIndex = 83
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(40, 24)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(208, 32)
        Me.TitleLabel.TabIndex = 82
        Me.TitleLabel.Text = "Historial de Créditos de :"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(152, 120)
        Me.CloseButton.Name = "ImageButton2"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 81
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'QueryButton
        '
        Me.QueryButton.BackColor = System.Drawing.Color.Transparent
        Me.QueryButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QueryButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.QueryButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.QueryButton.Location = New System.Drawing.Point(40, 120)
        Me.QueryButton.Name = "ImageButton1"
        Me.QueryButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.QueryButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.QueryButton.Size = New System.Drawing.Size(100, 32)
        Me.QueryButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.QueryButton.TabIndex = 80
        Me.QueryButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DateFilterForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(292, 158)
        Me.ControlBox = False
        Me.Controls.Add(Me.DatePicker)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.QueryButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "DateFilterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consultar Créditos"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
