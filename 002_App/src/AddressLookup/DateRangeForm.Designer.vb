Namespace AddressLookup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DateRangeForm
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

    Friend WithEvents ToDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents FromDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DateRangeForm))
        Me.ToDatePicker = New System.Windows.Forms.DateTimePicker
        Me.SeparatorLabel = New System.Windows.Forms.Label
        Me.FromDatePicker = New System.Windows.Forms.DateTimePicker
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.OkButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'ToDatePicker
        '
        Me.ToDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDatePicker.Location = New System.Drawing.Point(232, 54)
        Me.ToDatePicker.Name = "ToDatePicker"
        Me.ToDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.ToDatePicker.TabIndex = 24
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.Location = New System.Drawing.Point(176, 54)
        Me.SeparatorLabel.Name = "SeparatorLabel"
        Me.SeparatorLabel.Size = New System.Drawing.Size(40, 16)
        Me.SeparatorLabel.TabIndex = 23
        Me.SeparatorLabel.Text = "End Date"
        Me.SeparatorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FromDatePicker
        '
        Me.FromDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromDatePicker.Location = New System.Drawing.Point(64, 54)
        Me.FromDatePicker.Name = "FromDatePicker"
        Me.FromDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.FromDatePicker.TabIndex = 22
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(24, 14)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(384, 24)
        Me.TitleLabel.TabIndex = 21
        Me.TitleLabel.Text = "Please select a start and end date."
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(152, 96)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretched
        Me.OkButton.TabIndex = 408
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DateRangeForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(414, 134)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.ToDatePicker)
        Me.Controls.Add(Me.SeparatorLabel)
        Me.Controls.Add(Me.FromDatePicker)
        Me.Controls.Add(Me.TitleLabel)
        Me.Name = "DateRangeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Date Range"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
