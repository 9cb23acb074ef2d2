Namespace ClientManagement
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DebtEntryForm2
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

    Friend WithEvents ComboCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CommentsBox As System.Windows.Forms.TextBox
    Friend WithEvents PortfolioCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents PortfolioCombo As System.Windows.Forms.ComboBox
    Friend WithEvents DebtTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents DateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PortfolioBox As System.Windows.Forms.TextBox
    Friend WithEvents DebtTypeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DebtEntryForm2))
        Me.ComboCaptionLabel = New System.Windows.Forms.Label
        Me.PortfolioCombo = New System.Windows.Forms.ComboBox
        Me.PortfolioCaptionLabel = New System.Windows.Forms.Label
        Me.PortfolioBox = New System.Windows.Forms.TextBox
        Me.DateCaptionLabel = New System.Windows.Forms.Label
        Me.DatePicker = New System.Windows.Forms.DateTimePicker
        Me.DebtTypeCaptionLabel = New System.Windows.Forms.Label
        Me.DebtTypeBox = New System.Windows.Forms.TextBox
        Me.CommentsBox = New System.Windows.Forms.TextBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'ComboCaptionLabel
        '
        Me.ComboCaptionLabel.BackColor = System.Drawing.Color.Yellow
        Me.ComboCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComboCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCaptionLabel.Location = New System.Drawing.Point(16, 32)
        Me.ComboCaptionLabel.Name = "Label10"
        Me.ComboCaptionLabel.Size = New System.Drawing.Size(96, 23)
        Me.ComboCaptionLabel.TabIndex = 183
        Me.ComboCaptionLabel.Text = "Portfolio Name:"
        '
        'PortfolioCombo
        '
        Me.PortfolioCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortfolioCombo.Location = New System.Drawing.Point(112, 32)
        Me.PortfolioCombo.Name = "ComboBox1"
        Me.PortfolioCombo.Size = New System.Drawing.Size(224, 23)
        Me.PortfolioCombo.TabIndex = 184
        '
        'PortfolioCaptionLabel
        '
        Me.PortfolioCaptionLabel.BackColor = System.Drawing.Color.LightGray
        Me.PortfolioCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortfolioCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortfolioCaptionLabel.Location = New System.Drawing.Point(16, 80)
        Me.PortfolioCaptionLabel.Name = "Label1"
        Me.PortfolioCaptionLabel.Size = New System.Drawing.Size(120, 23)
        Me.PortfolioCaptionLabel.TabIndex = 185
        Me.PortfolioCaptionLabel.Text = "Payment Amount:"
        '
        'PortfolioBox
        '
        Me.PortfolioBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortfolioBox.Location = New System.Drawing.Point(136, 80)
        Me.PortfolioBox.Name = "PORTFOLIOBOX"
        Me.PortfolioBox.Size = New System.Drawing.Size(200, 23)
        Me.PortfolioBox.TabIndex = 186
        Me.PortfolioBox.Text = ""
        '
        'DateCaptionLabel
        '
        Me.DateCaptionLabel.BackColor = System.Drawing.Color.LightGray
        Me.DateCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(16, 128)
        Me.DateCaptionLabel.Name = "Label2"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(120, 23)
        Me.DateCaptionLabel.TabIndex = 187
        Me.DateCaptionLabel.Text = "Payment Date:"
        '
        'DatePicker
        '
        Me.DatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicker.Location = New System.Drawing.Point(136, 128)
        Me.DatePicker.Name = "DateTimePicker1"
        Me.DatePicker.Size = New System.Drawing.Size(104, 23)
        Me.DatePicker.TabIndex = 188
        '
        'DebtTypeCaptionLabel
        '
        Me.DebtTypeCaptionLabel.BackColor = System.Drawing.Color.LightGray
        Me.DebtTypeCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DebtTypeCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DebtTypeCaptionLabel.Location = New System.Drawing.Point(16, 176)
        Me.DebtTypeCaptionLabel.Name = "Label3"
        Me.DebtTypeCaptionLabel.Size = New System.Drawing.Size(120, 23)
        Me.DebtTypeCaptionLabel.TabIndex = 189
        Me.DebtTypeCaptionLabel.Text = "Payment Method:"
        '
        'DebtTypeBox
        '
        Me.DebtTypeBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DebtTypeBox.Location = New System.Drawing.Point(136, 176)
        Me.DebtTypeBox.Name = "TYPEOFDEBTBOX"
        Me.DebtTypeBox.Size = New System.Drawing.Size(200, 23)
        Me.DebtTypeBox.TabIndex = 190
        Me.DebtTypeBox.Text = ""
        '
        'CommentsBox
        '
        Me.CommentsBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommentsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsBox.Location = New System.Drawing.Point(56, 256)
        Me.CommentsBox.Multiline = True
        Me.CommentsBox.Name = "COMMENTSBOX"
        Me.CommentsBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CommentsBox.Size = New System.Drawing.Size(240, 96)
        Me.CommentsBox.TabIndex = 196
        Me.CommentsBox.Text = ""
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.White
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(120, 224)
        Me.TitleLabel.Name = "Label7"
        Me.TitleLabel.Size = New System.Drawing.Size(112, 23)
        Me.TitleLabel.TabIndex = 197
        Me.TitleLabel.Text = "OPTIONAL"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(184, 384)
        Me.CloseButton.Name = "ImageButton1"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 223
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(64, 384)
        Me.SaveButton.Name = "ImageButton2"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 222
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DebtEntryForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(346, 424)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.CommentsBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.DebtTypeBox)
        Me.Controls.Add(Me.DebtTypeCaptionLabel)
        Me.Controls.Add(Me.DatePicker)
        Me.Controls.Add(Me.DateCaptionLabel)
        Me.Controls.Add(Me.PortfolioBox)
        Me.Controls.Add(Me.PortfolioCaptionLabel)
        Me.Controls.Add(Me.PortfolioCombo)
        Me.Controls.Add(Me.ComboCaptionLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "DebtEntryForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Go To Date"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
