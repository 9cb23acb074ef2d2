Namespace Activation
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
    Friend WithEvents ProgressPanel As System.Windows.Forms.Panel
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGrid
    Friend WithEvents ImportTimer As System.Windows.Forms.Timer
    Friend WithEvents SecondModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AlarmTimer As System.Windows.Forms.Timer
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogListBox As System.Windows.Forms.ListBox
    Friend WithEvents DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvoiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents CheckDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents IhidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TransStatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ThirdModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Private components As System.ComponentModel.IContainer
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CounterLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents ExportTimer As System.Windows.Forms.Timer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.FirstModeRadio = New System.Windows.Forms.RadioButton()
        Me.SecondModeRadio = New System.Windows.Forms.RadioButton()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.CloseButton = New VbPowerPack.ImageButton()
        Me.ImportTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CounterLabel = New System.Windows.Forms.Label()
        Me.ResultGrid = New System.Windows.Forms.DataGrid()
        Me.DateTextBox = New System.Windows.Forms.TextBox()
        Me.InvoiceTextBox = New System.Windows.Forms.TextBox()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ExportTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CheckDateTextBox = New System.Windows.Forms.TextBox()
        Me.IhidTextBox = New System.Windows.Forms.TextBox()
        Me.TransStatusTextBox = New System.Windows.Forms.TextBox()
        Me.AlarmTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressPanel = New System.Windows.Forms.Panel()
        Me.OptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.ThirdModeRadio = New System.Windows.Forms.RadioButton()
        Me.FourthModeRadio = New System.Windows.Forms.RadioButton()
        Me.NoteLabel = New System.Windows.Forms.Label()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroupBox.SuspendLayout()
        Me.SuspendLayout()
        Me.TitleLabel.BackColor = System.Drawing.Color.Yellow
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(8, 8)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(392, 24)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Client Export"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FirstModeRadio.Location = New System.Drawing.Point(8, 104)
        Me.FirstModeRadio.Name = "FirstModeRadio"
        Me.FirstModeRadio.Size = New System.Drawing.Size(168, 24)
        Me.FirstModeRadio.TabIndex = 1
        Me.FirstModeRadio.Text = "RadioButton1"
        Me.SecondModeRadio.Checked = True
        Me.SecondModeRadio.Location = New System.Drawing.Point(8, 80)
        Me.SecondModeRadio.Name = "SecondModeRadio"
        Me.SecondModeRadio.Size = New System.Drawing.Size(168, 24)
        Me.SecondModeRadio.TabIndex = 2
        Me.SecondModeRadio.TabStop = True
        Me.SecondModeRadio.Text = "RadioButton2"
        Me.BrowseButton.BackColor = System.Drawing.Color.GhostWhite
        Me.BrowseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(128, 144)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(144, 24)
        Me.BrowseButton.TabIndex = 219
        Me.BrowseButton.Text = "Export Data"
        Me.StartButton.BackColor = System.Drawing.Color.Lime
        Me.StartButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Location = New System.Drawing.Point(248, 360)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(208, 40)
        Me.StartButton.TabIndex = 221
        Me.StartButton.Text = "Camera"
        Me.StartButton.Visible = False
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(304, 416)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.CloseButton.TabIndex = 266
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ImportTimer.Interval = 3000
        Me.CounterLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterLabel.Location = New System.Drawing.Point(416, 320)
        Me.CounterLabel.Name = "CounterLabel"
        Me.CounterLabel.Size = New System.Drawing.Size(280, 24)
        Me.CounterLabel.TabIndex = 267
        Me.CounterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResultGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ResultGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultGrid.CaptionVisible = False
        Me.ResultGrid.DataMember = ""
        Me.ResultGrid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultGrid.Location = New System.Drawing.Point(408, 8)
        Me.ResultGrid.Name = "ResultGrid"
        Me.ResultGrid.Size = New System.Drawing.Size(296, 296)
        Me.ResultGrid.TabIndex = 268
        Me.DateTextBox.Location = New System.Drawing.Point(192, 40)
        Me.DateTextBox.Name = "DateTextBox"
        Me.DateTextBox.Size = New System.Drawing.Size(8, 20)
        Me.DateTextBox.TabIndex = 269
        Me.DateTextBox.Text = ""
        Me.InvoiceTextBox.Location = New System.Drawing.Point(200, 40)
        Me.InvoiceTextBox.Name = "InvoiceTextBox"
        Me.InvoiceTextBox.Size = New System.Drawing.Size(8, 20)
        Me.InvoiceTextBox.TabIndex = 270
        Me.InvoiceTextBox.Text = ""
        Me.LogListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogListBox.HorizontalScrollbar = True
        Me.LogListBox.Location = New System.Drawing.Point(8, 200)
        Me.LogListBox.Name = "LogListBox"
        Me.LogListBox.ScrollAlwaysVisible = True
        Me.LogListBox.Size = New System.Drawing.Size(392, 106)
        Me.LogListBox.TabIndex = 271
        Me.HeaderLabel.Location = New System.Drawing.Point(8, 176)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(376, 16)
        Me.HeaderLabel.TabIndex = 272
        Me.HeaderLabel.Text = "Label1"
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(128, 312)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(152, 32)
        Me.SaveButton.TabIndex = 373
        Me.SaveButton.Text = "Export to Text"
        Me.StatusTextBox.Location = New System.Drawing.Point(208, 40)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(8, 20)
        Me.StatusTextBox.TabIndex = 374
        Me.StatusTextBox.Text = ""
        Me.ExportTimer.Interval = 3000
        Me.CheckDateTextBox.Location = New System.Drawing.Point(232, 40)
        Me.CheckDateTextBox.Name = "CheckDateTextBox"
        Me.CheckDateTextBox.Size = New System.Drawing.Size(24, 20)
        Me.CheckDateTextBox.TabIndex = 375
        Me.CheckDateTextBox.Text = ""
        Me.IhidTextBox.Location = New System.Drawing.Point(272, 40)
        Me.IhidTextBox.Name = "IhidTextBox"
        Me.IhidTextBox.Size = New System.Drawing.Size(40, 20)
        Me.IhidTextBox.TabIndex = 376
        Me.IhidTextBox.Text = ""
        Me.TransStatusTextBox.Location = New System.Drawing.Point(336, 40)
        Me.TransStatusTextBox.Name = "TransStatusTextBox"
        Me.TransStatusTextBox.Size = New System.Drawing.Size(48, 20)
        Me.TransStatusTextBox.TabIndex = 377
        Me.TransStatusTextBox.Text = ""
        Me.AlarmTimer.Interval = 1000
        Me.ProgressPanel.Location = New System.Drawing.Point(168, 32)
        Me.ProgressPanel.Name = "ProgressPanel"
        Me.ProgressPanel.Size = New System.Drawing.Size(224, 32)
        Me.ProgressPanel.TabIndex = 378
        Me.OptionsGroupBox.Controls.Add(Me.FourthModeRadio)
        Me.OptionsGroupBox.Controls.Add(Me.ThirdModeRadio)
        Me.OptionsGroupBox.Location = New System.Drawing.Point(240, 64)
        Me.OptionsGroupBox.Name = "OptionsGroupBox"
        Me.OptionsGroupBox.Size = New System.Drawing.Size(160, 72)
        Me.OptionsGroupBox.TabIndex = 379
        Me.OptionsGroupBox.TabStop = False
        Me.OptionsGroupBox.Text = "GroupBox1"
        Me.ThirdModeRadio.Location = New System.Drawing.Point(8, 40)
        Me.ThirdModeRadio.Name = "ThirdModeRadio"
        Me.ThirdModeRadio.Size = New System.Drawing.Size(144, 24)
        Me.ThirdModeRadio.TabIndex = 0
        Me.ThirdModeRadio.Text = "by Client ID"
        Me.FourthModeRadio.Checked = True
        Me.FourthModeRadio.Location = New System.Drawing.Point(8, 16)
        Me.FourthModeRadio.Name = "FourthModeRadio"
        Me.FourthModeRadio.Size = New System.Drawing.Size(144, 24)
        Me.FourthModeRadio.TabIndex = 1
        Me.FourthModeRadio.TabStop = True
        Me.FourthModeRadio.Text = "by Trans ID"
        Me.NoteLabel.BackColor = System.Drawing.Color.Yellow
        Me.NoteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabel.Location = New System.Drawing.Point(472, 352)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(232, 104)
        Me.NoteLabel.TabIndex = 380
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(712, 462)
        Me.ControlBox = False
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.OptionsGroupBox)
        Me.Controls.Add(Me.ProgressPanel)
        Me.Controls.Add(Me.TransStatusTextBox)
        Me.Controls.Add(Me.IhidTextBox)
        Me.Controls.Add(Me.CheckDateTextBox)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.LogListBox)
        Me.Controls.Add(Me.InvoiceTextBox)
        Me.Controls.Add(Me.DateTextBox)
        Me.Controls.Add(Me.ResultGrid)
        Me.Controls.Add(Me.CounterLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.SecondModeRadio)
        Me.Controls.Add(Me.FirstModeRadio)
        Me.Controls.Add(Me.TitleLabel)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transaction Processing"
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
