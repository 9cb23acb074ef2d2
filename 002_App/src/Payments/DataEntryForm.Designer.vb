Namespace Payments
Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataEntryForm))
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.DataGrid = New System.Windows.Forms.DataGrid()
        Me.BackgroundPanel = New VbPowerPack.BlendPanel()
        Me.CloseButton = New VbPowerPack.ImageButton()
        Me.SaveButton = New VbPowerPack.ImageButton()
        Me.EnableDateCheckBox = New System.Windows.Forms.CheckBox()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackgroundPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(240, 240)
        Me.TitleLabel.Name = "Label4"
        Me.TitleLabel.Size = New System.Drawing.Size(208, 24)
        Me.TitleLabel.TabIndex = 64
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(104, 240)
        Me.NameLabel.Name = "Label3"
        Me.NameLabel.Size = New System.Drawing.Size(120, 24)
        Me.NameLabel.TabIndex = 63
        Me.NameLabel.Text = "Number of Users:"
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BackColor = System.Drawing.Color.Transparent
        Me.StartDateLabel.Font = New System.Drawing.Font("Garamond", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(120, 272)
        Me.StartDateLabel.Name = "Label2"
        Me.StartDateLabel.Size = New System.Drawing.Size(120, 24)
        Me.StartDateLabel.TabIndex = 62
        Me.StartDateLabel.Text = "COMMISION_DATE:"
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(240, 272)
        Me.StartDatePicker.Name = "DateTimePicker1"
        Me.StartDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.StartDatePicker.TabIndex = 61
        Me.StartDatePicker.TabStop = False
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubtitleLabel.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.ForeColor = System.Drawing.Color.Black
        Me.SubtitleLabel.Location = New System.Drawing.Point(104, 200)
        Me.SubtitleLabel.Name = "Label1"
        Me.SubtitleLabel.Size = New System.Drawing.Size(296, 24)
        Me.SubtitleLabel.TabIndex = 60
        Me.SubtitleLabel.Text = "Choose the User you would like to delete.  "
        Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGrid
        '
        Me.DataGrid.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataGrid.CaptionVisible = False
        Me.DataGrid.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid.Name = "DataGrid1"
        Me.DataGrid.ReadOnly = True
        Me.DataGrid.Size = New System.Drawing.Size(520, 184)
        Me.DataGrid.TabIndex = 59
        Me.DataGrid.TabStop = False
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SlateGray, System.Drawing.SystemColors.Window)
        Me.BackgroundPanel.Controls.Add(Me.CloseButton)
        Me.BackgroundPanel.Controls.Add(Me.SaveButton)
        Me.BackgroundPanel.Controls.Add(Me.EnableDateCheckBox)
        Me.BackgroundPanel.Controls.Add(Me.EndDatePicker)
        Me.BackgroundPanel.Controls.Add(Me.InputPanel)
        Me.BackgroundPanel.Controls.Add(Me.TypeTextBox)
        Me.BackgroundPanel.Controls.Add(Me.StartDateLabel)
        Me.BackgroundPanel.Controls.Add(Me.NameLabel)
        Me.BackgroundPanel.Controls.Add(Me.TitleLabel)
        Me.BackgroundPanel.Controls.Add(Me.SubtitleLabel)
        Me.BackgroundPanel.Controls.Add(Me.StartDatePicker)
        Me.BackgroundPanel.Location = New System.Drawing.Point(0, -8)
        Me.BackgroundPanel.Name = "Panel4"
        Me.BackgroundPanel.Size = New System.Drawing.Size(536, 416)
        Me.BackgroundPanel.TabIndex = 69
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(264, 344)
        Me.CloseButton.Name = "ImageButton2"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 429
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(152, 344)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 428
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'EnableDateCheckBox
        '
        Me.EnableDateCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.EnableDateCheckBox.Location = New System.Drawing.Point(128, 304)
        Me.EnableDateCheckBox.Name = "CheckBox1"
        Me.EnableDateCheckBox.TabIndex = 67
        Me.EnableDateCheckBox.Text = "HOLD UNTIL:"
        '
        'EndDatePicker
        '
        Me.EndDatePicker.Enabled = False
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDatePicker.Location = New System.Drawing.Point(240, 304)
        Me.EndDatePicker.Name = "DateTimePicker2"
        Me.EndDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.EndDatePicker.TabIndex = 68
        Me.EndDatePicker.TabStop = False
        '
        'InputPanel
        '
        Me.InputPanel.BackColor = System.Drawing.Color.Transparent
        Me.InputPanel.Location = New System.Drawing.Point(392, 280)
        Me.InputPanel.Name = "Panel1"
        Me.InputPanel.Size = New System.Drawing.Size(40, 32)
        Me.InputPanel.TabIndex = 66
        '
        'TypeTextBox
        '
        Me.TypeTextBox.Location = New System.Drawing.Point(400, 288)
        Me.TypeTextBox.Name = "TYPEBOX"
        Me.TypeTextBox.Size = New System.Drawing.Size(8, 20)
        Me.TypeTextBox.TabIndex = 65
        Me.TypeTextBox.Text = ""
        '
        'DataEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(522, 376)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGrid)
        Me.Controls.Add(Me.BackgroundPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "bb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Web Design"
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackgroundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents BackgroundPanel As VbPowerPack.BlendPanel
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents EnableDateCheckBox As System.Windows.Forms.CheckBox
#End Region
End Class
End Namespace
