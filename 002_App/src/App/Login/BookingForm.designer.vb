Namespace App.Login
Partial Class BookingForm
    Inherits System.Windows.Forms.Form

    'Форма переписала Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents SlashLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ActiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents YearBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents PrefixBox As System.Windows.Forms.TextBox
    Friend WithEvents DateSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents PrefixCaption As System.Windows.Forms.Label
    Friend WithEvents CheckDigitsBox As System.Windows.Forms.TextBox

    'Requird by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(BookingForm))
        Me.ActiveCheckBox = New System.Windows.Forms.CheckBox
        Me.SlashLabel = New System.Windows.Forms.Label
        Me.DateSeparatorLabel = New System.Windows.Forms.Label
        Me.YearBox = New System.Windows.Forms.TextBox
        Me.CheckDigitsBox = New System.Windows.Forms.TextBox
        Me.PrefixBox = New System.Windows.Forms.TextBox
        Me.PrefixCaption = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.ActiveCheckBox.Checked = True
        Me.ActiveCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActiveCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveCheckBox.Location = New System.Drawing.Point(120, 93)
        Me.ActiveCheckBox.Name = "CheckBox1"
        Me.ActiveCheckBox.Size = New System.Drawing.Size(160, 40)
        Me.ActiveCheckBox.TabIndex = 127
        Me.ActiveCheckBox.Text = "Записать в отчет?"
        '
        'Label5
        '
        Me.SlashLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlashLabel.Location = New System.Drawing.Point(256, 53)
        Me.SlashLabel.Name = "Label5"
        Me.SlashLabel.Size = New System.Drawing.Size(16, 24)
        Me.SlashLabel.TabIndex = 126
        Me.SlashLabel.Text = ":"
        Me.SlashLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.DateSeparatorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateSeparatorLabel.Location = New System.Drawing.Point(200, 53)
        Me.DateSeparatorLabel.Name = "Label4"
        Me.DateSeparatorLabel.Size = New System.Drawing.Size(16, 24)
        Me.DateSeparatorLabel.TabIndex = 125
        Me.DateSeparatorLabel.Text = ":"
        Me.DateSeparatorLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox3
        '
        Me.YearBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YearBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearBox.Location = New System.Drawing.Point(272, 61)
        Me.YearBox.MaxLength = 4
        Me.YearBox.Name = "TextBox3"
        Me.YearBox.Size = New System.Drawing.Size(32, 23)
        Me.YearBox.TabIndex = 124
        Me.YearBox.Text = "2011"
        '
        'TextBox2
        '
        Me.CheckDigitsBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckDigitsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDigitsBox.Location = New System.Drawing.Point(216, 61)
        Me.CheckDigitsBox.MaxLength = 3
        Me.CheckDigitsBox.Name = "TextBox2"
        Me.CheckDigitsBox.Size = New System.Drawing.Size(32, 23)
        Me.CheckDigitsBox.TabIndex = 123
        Me.CheckDigitsBox.Text = "дек"
        '
        'TextBox1
        '
        Me.PrefixBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrefixBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrefixBox.Location = New System.Drawing.Point(160, 61)
        Me.PrefixBox.MaxLength = 4
        Me.PrefixBox.Name = "TextBox1"
        Me.PrefixBox.Size = New System.Drawing.Size(32, 23)
        Me.PrefixBox.TabIndex = 122
        Me.PrefixBox.Text = "####"
        '
        'Label3
        '
        Me.PrefixCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrefixCaption.Location = New System.Drawing.Point(88, 60)
        Me.PrefixCaption.Name = "Label3"
        Me.PrefixCaption.Size = New System.Drawing.Size(64, 16)
        Me.PrefixCaption.TabIndex = 117
        Me.PrefixCaption.Text = "Забрать    из"
        Me.PrefixCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(160, 20)
        Me.TitleLabel.Name = "Label2"
        Me.TitleLabel.Size = New System.Drawing.Size(208, 16)
        Me.TitleLabel.TabIndex = 116
        '
        'Label1
        '
        Me.CaptionLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(16, 20)
        Me.CaptionLabel.Name = "Label1"
        Me.CaptionLabel.Size = New System.Drawing.Size(128, 16)
        Me.CaptionLabel.TabIndex = 115
        Me.CaptionLabel.Text = "Дата документа : "
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImageButton2
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(200, 144)
        Me.CancelButton.Name = "ImageButton2"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelButton.TabIndex = 433
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(88, 144)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 432
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BalanceMoove
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(392, 184)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.ActiveCheckBox)
        Me.Controls.Add(Me.SlashLabel)
        Me.Controls.Add(Me.DateSeparatorLabel)
        Me.Controls.Add(Me.YearBox)
        Me.Controls.Add(Me.CheckDigitsBox)
        Me.Controls.Add(Me.PrefixBox)
        Me.Controls.Add(Me.PrefixCaption)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.CaptionLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "BalanceMoove"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Перемещение средств на кассу"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
