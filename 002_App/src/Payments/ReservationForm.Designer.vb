Namespace Payments
Partial Class ReservationForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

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

    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DateFilterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MainPanel As VbPowerPack.BlendPanel
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FilterDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReservationForm))
        Me.MainPanel = New VbPowerPack.BlendPanel()
        Me.CancelButton = New VbPowerPack.ImageButton()
        Me.OkButton = New VbPowerPack.ImageButton()
        Me.FilterDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateFilterCheckBox = New System.Windows.Forms.CheckBox()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ResultsGrid = New System.Windows.Forms.DataGrid()
        Me.MainPanel.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.Red, System.Drawing.SystemColors.Window)
        Me.MainPanel.Controls.Add(Me.CancelButton)
        Me.MainPanel.Controls.Add(Me.OkButton)
        Me.MainPanel.Controls.Add(Me.FilterDatePicker)
        Me.MainPanel.Controls.Add(Me.DateFilterCheckBox)
        Me.MainPanel.Controls.Add(Me.SidePanel)
        Me.MainPanel.Controls.Add(Me.TypeTextBox)
        Me.MainPanel.Controls.Add(Me.NoteLabel)
        Me.MainPanel.Controls.Add(Me.DateLabel)
        Me.MainPanel.Controls.Add(Me.SubtitleLabel)
        Me.MainPanel.Controls.Add(Me.DatePicker)
        Me.MainPanel.Controls.Add(Me.TitleLabel)
        Me.MainPanel.Controls.Add(Me.ResultsGrid)
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "BlendPanel1"
        Me.MainPanel.Size = New System.Drawing.Size(520, 464)
        Me.MainPanel.TabIndex = 0
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(264, 352)
        Me.CancelButton.Name = "ImageButton1"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.CancelButton.TabIndex = 431
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("Button1.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(152, 352)
        Me.OkButton.Name = "Button1"
        Me.OkButton.NormalImage = CType(resources.GetObject("Button1.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("Button1.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.CenterImage
        Me.OkButton.TabIndex = 430
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FilterDatePicker
        '
        Me.FilterDatePicker.Enabled = False
        Me.FilterDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FilterDatePicker.Location = New System.Drawing.Point(240, 312)
        Me.FilterDatePicker.Name = "DateTimePicker1"
        Me.FilterDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.FilterDatePicker.TabIndex = 92
        Me.FilterDatePicker.TabStop = False
        '
        'DateFilterCheckBox
        '
        Me.DateFilterCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.DateFilterCheckBox.Location = New System.Drawing.Point(128, 312)
        Me.DateFilterCheckBox.Name = "CheckBox3"
        Me.DateFilterCheckBox.TabIndex = 91
        Me.DateFilterCheckBox.Text = "Reactivation Date"
        '
        'SidePanel
        '
        Me.SidePanel.BackColor = System.Drawing.Color.Transparent
        Me.SidePanel.Location = New System.Drawing.Point(400, 352)
        Me.SidePanel.Name = "Panel2"
        Me.SidePanel.Size = New System.Drawing.Size(24, 32)
        Me.SidePanel.TabIndex = 90
        '
        'TypeTextBox
        '
        Me.TypeTextBox.Location = New System.Drawing.Point(408, 360)
        Me.TypeTextBox.Name = "Textname"
        Me.TypeTextBox.Size = New System.Drawing.Size(8, 20)
        Me.TypeTextBox.TabIndex = 89
        Me.TypeTextBox.Text = "none"
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Blue
        Me.NoteLabel.Location = New System.Drawing.Point(240, 248)
        Me.NoteLabel.Name = "Label1"
        Me.NoteLabel.Size = New System.Drawing.Size(208, 24)
        Me.NoteLabel.TabIndex = 84
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateLabel
        '
        Me.DateLabel.BackColor = System.Drawing.Color.Transparent
        Me.DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(104, 248)
        Me.DateLabel.Name = "Label5"
        Me.DateLabel.Size = New System.Drawing.Size(120, 24)
        Me.DateLabel.TabIndex = 83
        Me.DateLabel.Text = "Patient Name"
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubtitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.Location = New System.Drawing.Point(120, 280)
        Me.SubtitleLabel.Name = "Label3"
        Me.SubtitleLabel.Size = New System.Drawing.Size(120, 24)
        Me.SubtitleLabel.TabIndex = 82
        Me.SubtitleLabel.Text = "Encounter Date"
        '
        'DatePicker
        '
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicker.Location = New System.Drawing.Point(240, 280)
        Me.DatePicker.Name = "DateTimePicker2"
        Me.DatePicker.Size = New System.Drawing.Size(104, 20)
        Me.DatePicker.TabIndex = 81
        Me.DatePicker.TabStop = False
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(104, 208)
        Me.TitleLabel.Name = "Label2"
        Me.TitleLabel.Size = New System.Drawing.Size(296, 24)
        Me.TitleLabel.TabIndex = 80
        Me.TitleLabel.Text = "For which patient do you want to do encounter?"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultsGrid
        '
        Me.ResultsGrid.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        Me.ResultsGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultsGrid.CaptionVisible = False
        Me.ResultsGrid.DataMember = ""
        Me.ResultsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultsGrid.Location = New System.Drawing.Point(0, 0)
        Me.ResultsGrid.Name = "DataGrid1"
        Me.ResultsGrid.ReadOnly = True
        Me.ResultsGrid.Size = New System.Drawing.Size(512, 184)
        Me.ResultsGrid.TabIndex = 79
        Me.ResultsGrid.TabStop = False
        '
        'ReservationForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(514, 392)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Editcollection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add new Collection"
        Me.MainPanel.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
End Namespace
