Namespace Activation
Partial Public NotInheritable Class RecordLookupForm
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ConfirmButton As VbPowerPack.ImageButton
    Friend WithEvents MainPanel As VbPowerPack.BlendPanel
    Friend WithEvents MethodBox As System.Windows.Forms.TextBox
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents ActionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RemoveRowButton As System.Windows.Forms.Button
    Friend WithEvents ShowResultsButton As System.Windows.Forms.Button
    Friend WithEvents DateRangeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AdvancedSearchCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FromLabel As System.Windows.Forms.Label
    Friend WithEvents ToDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents FromDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGrid
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents NoResultsLabel As System.Windows.Forms.Label
    Friend WithEvents MicrNumberBox As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecordLookupForm))
        Me.ConfirmButton = New VbPowerPack.ImageButton
        Me.MainPanel = New VbPowerPack.BlendPanel
        Me.MicrNumberBox = New System.Windows.Forms.TextBox
        Me.MethodBox = New System.Windows.Forms.TextBox
        Me.NoResultsLabel = New System.Windows.Forms.Label
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.ActionGroup = New System.Windows.Forms.GroupBox
        Me.RemoveRowButton = New System.Windows.Forms.Button
        Me.ShowResultsButton = New System.Windows.Forms.Button
        Me.DateRangeGroup = New System.Windows.Forms.GroupBox
        Me.AdvancedSearchCheckBox = New System.Windows.Forms.CheckBox
        Me.FromLabel = New System.Windows.Forms.Label
        Me.ToDatePicker = New System.Windows.Forms.DateTimePicker
        Me.ToLabel = New System.Windows.Forms.Label
        Me.FromDatePicker = New System.Windows.Forms.DateTimePicker
        Me.SearchButton = New System.Windows.Forms.Button
        Me.ResultsGrid = New System.Windows.Forms.DataGrid
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FooterPanel = New System.Windows.Forms.Panel
        Me.MainPanel.SuspendLayout()
        Me.ActionGroup.SuspendLayout()
        Me.DateRangeGroup.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConfirmButton
        '
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ConfirmButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ConfirmButton.Location = New System.Drawing.Point(728, 40)
        Me.ConfirmButton.Name = "ImageButton1"
        Me.ConfirmButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ConfirmButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ConfirmButton.Size = New System.Drawing.Size(100, 32)
        Me.ConfirmButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ConfirmButton.TabIndex = 35
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MainPanel
        '
        Me.MainPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SteelBlue, System.Drawing.SystemColors.Window)
        Me.MainPanel.Controls.Add(Me.FooterPanel)
        Me.MainPanel.Controls.Add(Me.MicrNumberBox)
        Me.MainPanel.Controls.Add(Me.MethodBox)
        Me.MainPanel.Controls.Add(Me.NoResultsLabel)
        Me.MainPanel.Controls.Add(Me.IdBox)
        Me.MainPanel.Controls.Add(Me.ActionGroup)
        Me.MainPanel.Controls.Add(Me.DateRangeGroup)
        Me.MainPanel.Controls.Add(Me.ResultsGrid)
        Me.MainPanel.Controls.Add(Me.ConfirmButton)
        Me.MainPanel.Location = New System.Drawing.Point(-8, 0)
        Me.MainPanel.Name = "BlendPanel1"
        Me.MainPanel.Size = New System.Drawing.Size(856, 752)
        Me.MainPanel.TabIndex = 36
        '
        'MicrNumberBox
        '
        Me.MicrNumberBox.Location = New System.Drawing.Point(696, 664)
        Me.MicrNumberBox.Name = "MICRNUMBERSBOX"
        Me.MicrNumberBox.Size = New System.Drawing.Size(48, 20)
        Me.MicrNumberBox.TabIndex = 50
        Me.MicrNumberBox.Text = ""
        '
        'MethodBox
        '
        Me.MethodBox.Location = New System.Drawing.Point(640, 664)
        Me.MethodBox.Name = "METHODBOX"
        Me.MethodBox.Size = New System.Drawing.Size(48, 20)
        Me.MethodBox.TabIndex = 49
        Me.MethodBox.Text = ""
        '
        'NoResultsLabel
        '
        Me.NoResultsLabel.BackColor = System.Drawing.Color.Red
        Me.NoResultsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoResultsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoResultsLabel.Location = New System.Drawing.Point(184, 304)
        Me.NoResultsLabel.Name = "Label1"
        Me.NoResultsLabel.Size = New System.Drawing.Size(272, 144)
        Me.NoResultsLabel.TabIndex = 48
        Me.NoResultsLabel.Text = "Database is being updated: some methods are locked out until complete "
        Me.NoResultsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoResultsLabel.Visible = False
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(592, 664)
        Me.IdBox.Name = "IDBOX"
        Me.IdBox.Size = New System.Drawing.Size(40, 20)
        Me.IdBox.TabIndex = 47
        Me.IdBox.Text = ""
        '
        'ActionGroup
        '
        Me.ActionGroup.BackColor = System.Drawing.Color.Transparent
        Me.ActionGroup.Controls.Add(Me.RemoveRowButton)
        Me.ActionGroup.Controls.Add(Me.ShowResultsButton)
        Me.ActionGroup.Location = New System.Drawing.Point(616, 272)
        Me.ActionGroup.Name = "GroupBox2"
        Me.ActionGroup.Size = New System.Drawing.Size(224, 144)
        Me.ActionGroup.TabIndex = 46
        Me.ActionGroup.TabStop = False
        Me.ActionGroup.Text = "ADD METHOD"
        '
        'RemoveRowButton
        '
        Me.RemoveRowButton.BackColor = System.Drawing.Color.Fuchsia
        Me.RemoveRowButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RemoveRowButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveRowButton.Location = New System.Drawing.Point(40, 32)
        Me.RemoveRowButton.Name = "Button6"
        Me.RemoveRowButton.Size = New System.Drawing.Size(152, 40)
        Me.RemoveRowButton.TabIndex = 45
        Me.RemoveRowButton.Text = "Delete"
        '
        'ShowResultsButton
        '
        Me.ShowResultsButton.BackColor = System.Drawing.Color.Lime
        Me.ShowResultsButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ShowResultsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowResultsButton.Location = New System.Drawing.Point(40, 88)
        Me.ShowResultsButton.Name = "Button5"
        Me.ShowResultsButton.Size = New System.Drawing.Size(152, 40)
        Me.ShowResultsButton.TabIndex = 41
        Me.ShowResultsButton.Text = "Add"
        '
        'DateRangeGroup
        '
        Me.DateRangeGroup.BackColor = System.Drawing.Color.Transparent
        Me.DateRangeGroup.Controls.Add(Me.AdvancedSearchCheckBox)
        Me.DateRangeGroup.Controls.Add(Me.FromLabel)
        Me.DateRangeGroup.Controls.Add(Me.ToDatePicker)
        Me.DateRangeGroup.Controls.Add(Me.ToLabel)
        Me.DateRangeGroup.Controls.Add(Me.FromDatePicker)
        Me.DateRangeGroup.Controls.Add(Me.SearchButton)
        Me.DateRangeGroup.Location = New System.Drawing.Point(616, 88)
        Me.DateRangeGroup.Name = "GroupBox1"
        Me.DateRangeGroup.Size = New System.Drawing.Size(224, 168)
        Me.DateRangeGroup.TabIndex = 40
        Me.DateRangeGroup.TabStop = False
        Me.DateRangeGroup.Text = "WEEKLY REPORT"
        '
        'AdvancedSearchCheckBox
        '
        Me.AdvancedSearchCheckBox.Location = New System.Drawing.Point(48, 88)
        Me.AdvancedSearchCheckBox.Name = "CheckBox1"
        Me.AdvancedSearchCheckBox.Size = New System.Drawing.Size(160, 32)
        Me.AdvancedSearchCheckBox.TabIndex = 47
        Me.AdvancedSearchCheckBox.Text = "SHOW ALL HISTORY"
        '
        'FromLabel
        '
        Me.FromLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromLabel.Location = New System.Drawing.Point(16, 40)
        Me.FromLabel.Name = "Label7"
        Me.FromLabel.Size = New System.Drawing.Size(72, 24)
        Me.FromLabel.TabIndex = 46
        Me.FromLabel.Text = "Begin Date :"
        '
        'ToDatePicker
        '
        Me.ToDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDatePicker.Location = New System.Drawing.Point(104, 64)
        Me.ToDatePicker.Name = "DateTimePicker2"
        Me.ToDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.ToDatePicker.TabIndex = 45
        '
        'ToLabel
        '
        Me.ToLabel.Font = New System.Drawing.Font("Montserrat", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLabel.Location = New System.Drawing.Point(32, 64)
        Me.ToLabel.Name = "Label6"
        Me.ToLabel.Size = New System.Drawing.Size(40, 24)
        Me.ToLabel.TabIndex = 44
        Me.ToLabel.Text = "End :"
        '
        'FromDatePicker
        '
        Me.FromDatePicker.Font = New System.Drawing.Font("Montserrat", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromDatePicker.Location = New System.Drawing.Point(104, 40)
        Me.FromDatePicker.Name = "DateTimePicker3"
        Me.FromDatePicker.Size = New System.Drawing.Size(104, 20)
        Me.FromDatePicker.TabIndex = 43
        '
        'SearchButton
        '
        Me.SearchButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SearchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Location = New System.Drawing.Point(16, 128)
        Me.SearchButton.Name = "Button1"
        Me.SearchButton.Size = New System.Drawing.Size(200, 32)
        Me.SearchButton.TabIndex = 41
        Me.SearchButton.Text = "GENERATE"
        '
        'ResultsGrid
        '
        Me.ResultsGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ResultsGrid.CaptionBackColor = System.Drawing.Color.Black
        Me.ResultsGrid.CaptionFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.ResultsGrid.CaptionText = "DateAddedHistory"
        Me.ResultsGrid.DataMember = ""
        Me.ResultsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultsGrid.Location = New System.Drawing.Point(24, 80)
        Me.ResultsGrid.Name = "DataGrid1"
        Me.ResultsGrid.ReadOnly = True
        Me.ResultsGrid.Size = New System.Drawing.Size(584, 560)
        Me.ResultsGrid.TabIndex = 36
        Me.ResultsGrid.TabStop = False
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 3000
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.Transparent
        Me.FooterPanel.Location = New System.Drawing.Point(576, 648)
        Me.FooterPanel.Name = "Panel1"
        Me.FooterPanel.Size = New System.Drawing.Size(184, 48)
        Me.FooterPanel.TabIndex = 51
        '
        'RecordLookupForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(180, 28)
        Me.Name = "FILEMAINTENANCE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.MainPanel.ResumeLayout(False)
        Me.ActionGroup.ResumeLayout(False)
        Me.DateRangeGroup.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
