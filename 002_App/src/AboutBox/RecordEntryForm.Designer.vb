Namespace AboutBox
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordEntryForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecordEntryForm))
        Me.TitleLabel2 = New System.Windows.Forms.Label
        Me.StatusLabel2 = New System.Windows.Forms.Label
        Me.UserLabel2 = New System.Windows.Forms.Label
        Me.ColonLabel2 = New System.Windows.Forms.Label
        Me.SlashLabel2 = New System.Windows.Forms.Label
        Me.YearTextBox2 = New System.Windows.Forms.TextBox
        Me.MonthTextBox2 = New System.Windows.Forms.TextBox
        Me.DayTextBox2 = New System.Windows.Forms.TextBox
        Me.ActiveCheckBox2 = New System.Windows.Forms.CheckBox
        Me.CancelButton2 = New VbPowerPack.ImageButton
        Me.SaveButton2 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'TitleLabel2
        '
        Me.TitleLabel2.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel2.Location = New System.Drawing.Point(80, 64)
        Me.TitleLabel2.Name = "Label5"
        Me.TitleLabel2.Size = New System.Drawing.Size(64, 16)
        Me.TitleLabel2.TabIndex = 51
        Me.TitleLabel2.Text = "Payment No"
        Me.TitleLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabel2
        '
        Me.StatusLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel2.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel2.Location = New System.Drawing.Point(160, 24)
        Me.StatusLabel2.Name = "Label1"
        Me.StatusLabel2.Size = New System.Drawing.Size(200, 16)
        Me.StatusLabel2.TabIndex = 50
        '
        'UserLabel2
        '
        Me.UserLabel2.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel2.Location = New System.Drawing.Point(0, 24)
        Me.UserLabel2.Name = "Label4"
        Me.UserLabel2.Size = New System.Drawing.Size(160, 16)
        Me.UserLabel2.TabIndex = 49
        Me.UserLabel2.Text = "Authorization Code"
        '
        'ColonLabel2
        '
        Me.ColonLabel2.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColonLabel2.Location = New System.Drawing.Point(248, 48)
        Me.ColonLabel2.Name = "Label3"
        Me.ColonLabel2.Size = New System.Drawing.Size(16, 24)
        Me.ColonLabel2.TabIndex = 108
        Me.ColonLabel2.Text = "/"
        Me.ColonLabel2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SlashLabel2
        '
        Me.SlashLabel2.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlashLabel2.Location = New System.Drawing.Point(192, 48)
        Me.SlashLabel2.Name = "Label2"
        Me.SlashLabel2.Size = New System.Drawing.Size(16, 24)
        Me.SlashLabel2.TabIndex = 107
        Me.SlashLabel2.Text = "/"
        Me.SlashLabel2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'YearTextBox2
        '
        Me.YearTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YearTextBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearTextBox2.Location = New System.Drawing.Point(264, 56)
        Me.YearTextBox2.MaxLength = 4
        Me.YearTextBox2.Name = "TextBox3"
        Me.YearTextBox2.Size = New System.Drawing.Size(32, 23)
        Me.YearTextBox2.TabIndex = 106
        Me.YearTextBox2.Text = "2012"
        '
        'MonthTextBox2
        '
        Me.MonthTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MonthTextBox2.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthTextBox2.Location = New System.Drawing.Point(208, 56)
        Me.MonthTextBox2.MaxLength = 3
        Me.MonthTextBox2.Name = "TextBox1"
        Me.MonthTextBox2.Size = New System.Drawing.Size(32, 23)
        Me.MonthTextBox2.TabIndex = 105
        Me.MonthTextBox2.Text = "10"
        '
        'DayTextBox2
        '
        Me.DayTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DayTextBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayTextBox2.Location = New System.Drawing.Point(152, 56)
        Me.DayTextBox2.MaxLength = 4
        Me.DayTextBox2.Name = "TextBox2"
        Me.DayTextBox2.Size = New System.Drawing.Size(32, 23)
        Me.DayTextBox2.TabIndex = 104
        Me.DayTextBox2.Text = "2011"
        '
        'ActiveCheckBox2
        '
        Me.ActiveCheckBox2.Checked = True
        Me.ActiveCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActiveCheckBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveCheckBox2.Location = New System.Drawing.Point(120, 88)
        Me.ActiveCheckBox2.Name = "CheckBox1"
        Me.ActiveCheckBox2.Size = New System.Drawing.Size(160, 40)
        Me.ActiveCheckBox2.TabIndex = 109
        Me.ActiveCheckBox2.Text = "Valid"
        '
        'CancelButton2
        '
        Me.CancelButton2.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton2.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CancelButton2.Location = New System.Drawing.Point(200, 136)
        Me.CancelButton2.Name = "ImageButton1"
        Me.CancelButton2.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CancelButton2.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CancelButton2.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.CancelButton2.TabIndex = 465
        Me.CancelButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton2
        '
        Me.SaveButton2.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.SaveButton2.Location = New System.Drawing.Point(88, 136)
        Me.SaveButton2.Name = "ImageButton2"
        Me.SaveButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.SaveButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.SaveButton2.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.SaveButton2.TabIndex = 464
        Me.SaveButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RecordEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(392, 176)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton2)
        Me.Controls.Add(Me.SaveButton2)
        Me.Controls.Add(Me.ActiveCheckBox2)
        Me.Controls.Add(Me.ColonLabel2)
        Me.Controls.Add(Me.SlashLabel2)
        Me.Controls.Add(Me.YearTextBox2)
        Me.Controls.Add(Me.MonthTextBox2)
        Me.Controls.Add(Me.DayTextBox2)
        Me.Controls.Add(Me.TitleLabel2)
        Me.Controls.Add(Me.StatusLabel2)
        Me.Controls.Add(Me.UserLabel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "RecordEntryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Credit Card Information"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColonLabel2 As System.Windows.Forms.Label
    Friend WithEvents UserLabel2 As System.Windows.Forms.Label
    Friend WithEvents ActiveCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents SaveButton2 As VbPowerPack.ImageButton
    Friend WithEvents YearTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents CancelButton2 As VbPowerPack.ImageButton
    Friend WithEvents DayTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SlashLabel2 As System.Windows.Forms.Label
    Friend WithEvents TitleLabel2 As System.Windows.Forms.Label
    Friend WithEvents MonthTextBox2 As System.Windows.Forms.TextBox
End Class
End Namespace
