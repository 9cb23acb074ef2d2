' Lays out a fixed-size report and payment form, with a read-only grid on the left and filter
' controls, two button groups, a progress bar, timers and a menu to its right. InitializeComponent
' creates every control, suspends layout, sets properties, adds children to their containers, then
' resumes layout. A lower panel holds a keyword or date search.
Namespace App.Export
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read-only grid at the form's origin, 672 by 584, with sorting and navigation off.
    ''' </summary>
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Start of the date range; DateTimePicker2, after the "TO" label, is its end.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePicker19 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Checked by default, so the form opens on the agent option rather than RadioButton15's date
    ''' option.
    ''' </summary>
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents cboAgentsX As System.Windows.Forms.ComboBox
    Friend WithEvents ShowScreenReport As System.Windows.Forms.Button
    Friend WithEvents qbForceAccept As System.Windows.Forms.Button
    Friend WithEvents btnSetUpNACHATransfer As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PrintClientCollectionReport As System.Windows.Forms.Button
    Friend WithEvents PrintEnrolledClients As System.Windows.Forms.Button
    Friend WithEvents CollectGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PaidInFullByDate As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Disabled and upper-casing, so it takes no input until code enables it.
    ''' </summary>
    Friend WithEvents CBYear267 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Checked by default among the four Collection Tools options, which form their own group
    ''' inside CollectGroupBox.
    ''' </summary>
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents PaymentReports As System.Windows.Forms.GroupBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents tbEPayAgent As System.Windows.Forms.TextBox
    Friend WithEvents tbSecurity As System.Windows.Forms.TextBox

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me._components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ExportForm))
		Me.DataGrid1 = New System.Windows.Forms.DataGrid
		Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
		Me.Label17 = New System.Windows.Forms.Label
		Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
		Me.RadioButton15 = New System.Windows.Forms.RadioButton
		Me.DateTimePicker19 = New System.Windows.Forms.DateTimePicker
		Me.RadioButton14 = New System.Windows.Forms.RadioButton
		Me.cboAgentsX = New System.Windows.Forms.ComboBox
		Me.ShowScreenReport = New System.Windows.Forms.Button
		Me.qbForceAccept = New System.Windows.Forms.Button
		Me.btnSetUpNACHATransfer = New System.Windows.Forms.Button
		Me.Label18 = New System.Windows.Forms.Label
		Me.PrintClientCollectionReport = New System.Windows.Forms.Button
		Me.PrintEnrolledClients = New System.Windows.Forms.Button
		Me.CollectGroupBox = New System.Windows.Forms.GroupBox
		Me.FirstButton = New System.Windows.Forms.Button
		Me.PaidInFullByDate = New System.Windows.Forms.CheckBox
		Me.CBYear267 = New System.Windows.Forms.TextBox
		Me.RadioButton12 = New System.Windows.Forms.RadioButton
		Me.RadioButton11 = New System.Windows.Forms.RadioButton
		Me.RadioButton10 = New System.Windows.Forms.RadioButton
		Me.RadioButton8 = New System.Windows.Forms.RadioButton
		Me.PaymentReports = New System.Windows.Forms.GroupBox
		Me.EleventhButton = New System.Windows.Forms.Button
		Me.NinthButton = New System.Windows.Forms.Button
		Me.SixthButton = New System.Windows.Forms.Button
		Me.SeventhButton = New System.Windows.Forms.Button
		Me.TenthButton = New System.Windows.Forms.Button
		Me.TwentyThirdButton = New System.Windows.Forms.Button
		Me.tbEPayAgent = New System.Windows.Forms.TextBox
		Me.tbSecurity = New System.Windows.Forms.TextBox
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.CounterLabel = New System.Windows.Forms.Label
		Me.FirstImageButton = New VbPowerPack.ImageButton
		Me.FirstTimer = New System.Windows.Forms.Timer(Me._components)
		Me.SecondTimer = New System.Windows.Forms.Timer(Me._components)
		Me.Progress = New System.Windows.Forms.ProgressBar
		Me.MainMenu = New System.Windows.Forms.MainMenu
		Me.FirstMenuItem = New System.Windows.Forms.MenuItem
		Me.SecondMenuItem = New System.Windows.Forms.MenuItem
		Me.FourthMenuItem = New System.Windows.Forms.MenuItem
		Me.FifthMenuItem = New System.Windows.Forms.MenuItem
		Me.ExcludeNumberBox = New System.Windows.Forms.TextBox
		Me.ExcludeStatusBox = New System.Windows.Forms.TextBox
		Me.SecondPanel = New System.Windows.Forms.Panel
		Me.ThirdTimer = New System.Windows.Forms.Timer(Me._components)
		Me.SortLabel = New System.Windows.Forms.Label
		Me.ThirdPanel = New System.Windows.Forms.Panel
		Me.HeaderLabel = New System.Windows.Forms.Label
		Me.StatusBox = New System.Windows.Forms.TextBox
		Me.FourthTimer = New System.Windows.Forms.Timer(Me._components)
		Me.FirstPanel = New System.Windows.Forms.Panel
		CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.CollectGroupBox.SuspendLayout()
		Me.PaymentReports.SuspendLayout()
		Me.ThirdPanel.SuspendLayout()
		Me.SuspendLayout()
		'
		'DataGrid1
		'
		Me.DataGrid1.AllowNavigation = False
		Me.DataGrid1.AllowSorting = False
		Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.Control
		Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DataGrid1.CaptionVisible = False
		Me.DataGrid1.DataMember = ""
		Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGrid1.Location = New System.Drawing.Point(0, 0)
		Me.DataGrid1.Name = "DataGrid1"
		Me.DataGrid1.ReadOnly = True
		Me.DataGrid1.Size = New System.Drawing.Size(672, 584)
		Me.DataGrid1.TabIndex = 22
		'
		'DateTimePicker2
		'
		Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.DateTimePicker2.Location = New System.Drawing.Point(832, 96)
		Me.DateTimePicker2.Name = "DateTimePicker2"
		Me.DateTimePicker2.Size = New System.Drawing.Size(104, 23)
		Me.DateTimePicker2.TabIndex = 31
		'
		'Label17
		'
		Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.Location = New System.Drawing.Point(760, 96)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(40, 24)
		Me.Label17.TabIndex = 30
		Me.Label17.Text = "TO"
		'
		'DateTimePicker1
		'
		Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.DateTimePicker1.Location = New System.Drawing.Point(832, 72)
		Me.DateTimePicker1.Name = "DateTimePicker1"
		Me.DateTimePicker1.Size = New System.Drawing.Size(104, 23)
		Me.DateTimePicker1.TabIndex = 29
		'
		'RadioButton15
		'
		Me.RadioButton15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButton15.Location = New System.Drawing.Point(744, 72)
		Me.RadioButton15.Name = "RadioButton15"
		Me.RadioButton15.Size = New System.Drawing.Size(88, 24)
		Me.RadioButton15.TabIndex = 28
		Me.RadioButton15.Text = "Date"
		'
		'DateTimePicker19
		'
		Me.DateTimePicker19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DateTimePicker19.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.DateTimePicker19.Location = New System.Drawing.Point(832, 40)
		Me.DateTimePicker19.Name = "DateTimePicker19"
		Me.DateTimePicker19.Size = New System.Drawing.Size(104, 23)
		Me.DateTimePicker19.TabIndex = 27
		'
		'RadioButton14
		'
		Me.RadioButton14.Checked = True
		Me.RadioButton14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButton14.Location = New System.Drawing.Point(744, 40)
		Me.RadioButton14.Name = "RadioButton14"
		Me.RadioButton14.Size = New System.Drawing.Size(64, 24)
		Me.RadioButton14.TabIndex = 26
		Me.RadioButton14.TabStop = True
		Me.RadioButton14.Text = "Agent"
		'
		'cboAgentsX
		'
		Me.cboAgentsX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboAgentsX.Location = New System.Drawing.Point(744, 160)
		Me.cboAgentsX.Name = "cboAgentsX"
		Me.cboAgentsX.Size = New System.Drawing.Size(192, 23)
		Me.cboAgentsX.TabIndex = 33
		Me.cboAgentsX.Text = "  "
		'
		'ShowScreenReport
		'
		Me.ShowScreenReport.BackColor = System.Drawing.Color.White
		Me.ShowScreenReport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ShowScreenReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShowScreenReport.Location = New System.Drawing.Point(952, 64)
		Me.ShowScreenReport.Name = "ShowScreenReport"
		Me.ShowScreenReport.Size = New System.Drawing.Size(48, 32)
		Me.ShowScreenReport.TabIndex = 35
		Me.ShowScreenReport.Text = ">"
		'
		'qbForceAccept
		'
		Me.qbForceAccept.BackColor = System.Drawing.Color.Yellow
		Me.qbForceAccept.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.qbForceAccept.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.qbForceAccept.Location = New System.Drawing.Point(168, 24)
		Me.qbForceAccept.Name = "qbForceAccept"
		Me.qbForceAccept.Size = New System.Drawing.Size(152, 32)
		Me.qbForceAccept.TabIndex = 37
		Me.qbForceAccept.Text = "Set Up Historical"
		'
		'btnSetUpNACHATransfer
		'
		Me.btnSetUpNACHATransfer.BackColor = System.Drawing.Color.White
		Me.btnSetUpNACHATransfer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnSetUpNACHATransfer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSetUpNACHATransfer.Location = New System.Drawing.Point(952, 160)
		Me.btnSetUpNACHATransfer.Name = "btnSetUpNACHATransfer"
		Me.btnSetUpNACHATransfer.Size = New System.Drawing.Size(48, 24)
		Me.btnSetUpNACHATransfer.TabIndex = 38
		Me.btnSetUpNACHATransfer.Text = "Rpt"
		'
		'Label18
		'
		Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.Location = New System.Drawing.Point(672, 160)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(72, 16)
		Me.Label18.TabIndex = 39
		Me.Label18.Text = "Agent"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PrintClientCollectionReport
		'
		Me.PrintClientCollectionReport.BackColor = System.Drawing.Color.GhostWhite
		Me.PrintClientCollectionReport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.PrintClientCollectionReport.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PrintClientCollectionReport.Location = New System.Drawing.Point(64, 160)
		Me.PrintClientCollectionReport.Name = "PrintClientCollectionReport"
		Me.PrintClientCollectionReport.Size = New System.Drawing.Size(232, 32)
		Me.PrintClientCollectionReport.TabIndex = 40
		Me.PrintClientCollectionReport.Text = "PrintClientCollectionReport"
		'
		'PrintEnrolledClients
		'
		Me.PrintEnrolledClients.BackColor = System.Drawing.Color.LightSteelBlue
		Me.PrintEnrolledClients.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.PrintEnrolledClients.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PrintEnrolledClients.Location = New System.Drawing.Point(8, 144)
		Me.PrintEnrolledClients.Name = "PrintEnrolledClients"
		Me.PrintEnrolledClients.Size = New System.Drawing.Size(152, 32)
		Me.PrintEnrolledClients.TabIndex = 43
		Me.PrintEnrolledClients.Text = "Reports"
		'
		'CollectGroupBox
		'
		Me.CollectGroupBox.Controls.Add(Me.FirstButton)
		Me.CollectGroupBox.Controls.Add(Me.PaidInFullByDate)
		Me.CollectGroupBox.Controls.Add(Me.CBYear267)
		Me.CollectGroupBox.Controls.Add(Me.RadioButton12)
		Me.CollectGroupBox.Controls.Add(Me.RadioButton11)
		Me.CollectGroupBox.Controls.Add(Me.RadioButton10)
		Me.CollectGroupBox.Controls.Add(Me.RadioButton8)
		Me.CollectGroupBox.Controls.Add(Me.PrintClientCollectionReport)
		Me.CollectGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CollectGroupBox.Location = New System.Drawing.Point(680, 488)
		Me.CollectGroupBox.Name = "CollectGroupBox"
		Me.CollectGroupBox.Size = New System.Drawing.Size(328, 216)
		Me.CollectGroupBox.TabIndex = 44
		Me.CollectGroupBox.TabStop = False
		Me.CollectGroupBox.Text = "Collection Tools"
		'
		'FirstButton
		'
		Me.FirstButton.BackColor = System.Drawing.Color.Yellow
		Me.FirstButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.FirstButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FirstButton.Location = New System.Drawing.Point(176, 40)
		Me.FirstButton.Name = "ComboBoxClients"
		Me.FirstButton.Size = New System.Drawing.Size(120, 32)
		Me.FirstButton.TabIndex = 47
		Me.FirstButton.Text = "Search"
		'
		'PaidInFullByDate
		'
		Me.PaidInFullByDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PaidInFullByDate.Location = New System.Drawing.Point(72, 128)
		Me.PaidInFullByDate.Name = "PaidInFullByDate"
		Me.PaidInFullByDate.Size = New System.Drawing.Size(224, 24)
		Me.PaidInFullByDate.TabIndex = 46
		Me.PaidInFullByDate.Text = "Pending"
		'
		'CBYear267
		'
		Me.CBYear267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CBYear267.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.CBYear267.Enabled = False
		Me.CBYear267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CBYear267.Location = New System.Drawing.Point(136, 96)
		Me.CBYear267.Name = "CBYear267"
		Me.CBYear267.Size = New System.Drawing.Size(160, 23)
		Me.CBYear267.TabIndex = 45
		Me.CBYear267.Text = ""
		'
		'RadioButton12
		'
		Me.RadioButton12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButton12.Location = New System.Drawing.Point(72, 96)
		Me.RadioButton12.Name = "RadioButton12"
		Me.RadioButton12.Size = New System.Drawing.Size(64, 24)
		Me.RadioButton12.TabIndex = 44
		Me.RadioButton12.Text = "Client"
		'
		'RadioButton11
		'
		Me.RadioButton11.Checked = True
		Me.RadioButton11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButton11.Location = New System.Drawing.Point(72, 24)
		Me.RadioButton11.Name = "RadioButton11"
		Me.RadioButton11.TabIndex = 43
		Me.RadioButton11.TabStop = True
		Me.RadioButton11.Text = "Co"
		'
		'RadioButton10
		'
		Me.RadioButton10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButton10.Location = New System.Drawing.Point(72, 48)
		Me.RadioButton10.Name = "RadioButton10"
		Me.RadioButton10.TabIndex = 42
		Me.RadioButton10.Text = "Agent"
		'
		'RadioButton8
		'
		Me.RadioButton8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioButton8.Location = New System.Drawing.Point(72, 72)
		Me.RadioButton8.Name = "RadioButton8"
		Me.RadioButton8.TabIndex = 41
		Me.RadioButton8.Text = "Year"
		'
		'PaymentReports
		'
		Me.PaymentReports.Controls.Add(Me.EleventhButton)
		Me.PaymentReports.Controls.Add(Me.NinthButton)
		Me.PaymentReports.Controls.Add(Me.SixthButton)
		Me.PaymentReports.Controls.Add(Me.PrintEnrolledClients)
		Me.PaymentReports.Controls.Add(Me.SeventhButton)
		Me.PaymentReports.Controls.Add(Me.qbForceAccept)
		Me.PaymentReports.Controls.Add(Me.TenthButton)
		Me.PaymentReports.Controls.Add(Me.TwentyThirdButton)
		Me.PaymentReports.Location = New System.Drawing.Point(680, 200)
		Me.PaymentReports.Name = "PaymentReports"
		Me.PaymentReports.Size = New System.Drawing.Size(328, 192)
		Me.PaymentReports.TabIndex = 45
		Me.PaymentReports.TabStop = False
		Me.PaymentReports.Text = "Payment Processing"
		'
		'EleventhButton
		'
		Me.EleventhButton.BackColor = System.Drawing.Color.LightYellow
		Me.EleventhButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.EleventhButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EleventhButton.Location = New System.Drawing.Point(168, 144)
		Me.EleventhButton.Name = "Button27"
		Me.EleventhButton.Size = New System.Drawing.Size(152, 32)
		Me.EleventhButton.TabIndex = 50
		Me.EleventhButton.Text = "Callers"
		'
		'NinthButton
		'
		Me.NinthButton.BackColor = System.Drawing.Color.Red
		Me.NinthButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.NinthButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NinthButton.Location = New System.Drawing.Point(8, 104)
		Me.NinthButton.Name = "btnClientPreference"
		Me.NinthButton.Size = New System.Drawing.Size(152, 32)
		Me.NinthButton.TabIndex = 45
		Me.NinthButton.Text = "Decline Report"
		'
		'SixthButton
		'
		Me.SixthButton.BackColor = System.Drawing.Color.Fuchsia
		Me.SixthButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SixthButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SixthButton.Location = New System.Drawing.Point(168, 64)
		Me.SixthButton.Name = "btnAuthorizeCC"
		Me.SixthButton.Size = New System.Drawing.Size(152, 32)
		Me.SixthButton.TabIndex = 44
		Me.SixthButton.Text = "Ledger Report"
		'
		'SeventhButton
		'
		Me.SeventhButton.BackColor = System.Drawing.Color.LightYellow
		Me.SeventhButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SeventhButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SeventhButton.Location = New System.Drawing.Point(8, 24)
		Me.SeventhButton.Name = "ButtonNachaGen"
		Me.SeventhButton.Size = New System.Drawing.Size(152, 32)
		Me.SeventhButton.TabIndex = 42
		Me.SeventhButton.Text = "Agent Report"
		'
		'TenthButton
		'
		Me.TenthButton.BackColor = System.Drawing.Color.Red
		Me.TenthButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.TenthButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TenthButton.Location = New System.Drawing.Point(168, 104)
		Me.TenthButton.Name = "ButtonACH"
		Me.TenthButton.Size = New System.Drawing.Size(152, 32)
		Me.TenthButton.TabIndex = 49
		Me.TenthButton.Text = "NonSufficient"
		'
		'TwentyThirdButton
		'
		Me.TwentyThirdButton.BackColor = System.Drawing.Color.White
		Me.TwentyThirdButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.TwentyThirdButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TwentyThirdButton.Location = New System.Drawing.Point(8, 64)
		Me.TwentyThirdButton.Name = "PrintCollectionReportByAgent"
		Me.TwentyThirdButton.Size = New System.Drawing.Size(152, 32)
		Me.TwentyThirdButton.TabIndex = 274
		Me.TwentyThirdButton.Text = "Client Enrollment"
		'
		'tbEPayAgent
		'
		Me.tbEPayAgent.Location = New System.Drawing.Point(976, 416)
		Me.tbEPayAgent.Name = "tbEPayAgent"
		Me.tbEPayAgent.Size = New System.Drawing.Size(8, 20)
		Me.tbEPayAgent.TabIndex = 46
		Me.tbEPayAgent.Text = ""
		'
		'tbSecurity
		'
		Me.tbSecurity.Location = New System.Drawing.Point(984, 416)
		Me.tbSecurity.Name = "tbSecurity"
		Me.tbSecurity.Size = New System.Drawing.Size(8, 20)
		Me.tbSecurity.TabIndex = 47
		Me.tbSecurity.Text = ""
		'
		'CounterLabel
		'
		Me.CounterLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CounterLabel.ForeColor = System.Drawing.Color.Blue
		Me.CounterLabel.Location = New System.Drawing.Point(744, 416)
		Me.CounterLabel.Name = "Label18"
		Me.CounterLabel.Size = New System.Drawing.Size(200, 16)
		Me.CounterLabel.TabIndex = 134
		Me.CounterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'FirstImageButton
		'
		Me.FirstImageButton.BackColor = System.Drawing.Color.Transparent
		Me.FirstImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.FirstImageButton.HoverImage = CType(resources.GetObject("PictureBoxPreview.HoverImage"), System.Drawing.Image)
		Me.FirstImageButton.Location = New System.Drawing.Point(904, 0)
		Me.FirstImageButton.Name = "PictureBoxPreview"
		Me.FirstImageButton.NormalImage = CType(resources.GetObject("PictureBoxPreview.NormalImage"), System.Drawing.Image)
		Me.FirstImageButton.PressedImage = CType(resources.GetObject("PictureBoxPreview.PressedImage"), System.Drawing.Image)
		Me.FirstImageButton.Size = New System.Drawing.Size(100, 32)
		Me.FirstImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
		Me.FirstImageButton.TabIndex = 135
		Me.FirstImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'FirstTimer
		'
		Me.FirstTimer.Interval = 1000
		'
		'SecondTimer
		'
		Me.SecondTimer.Interval = 3000
		'
		'Progress
		'
		Me.Progress.Location = New System.Drawing.Point(688, 448)
		Me.Progress.Name = "PaymentProgressBar"
		Me.Progress.Size = New System.Drawing.Size(320, 24)
		Me.Progress.TabIndex = 136
		'
		'MainMenu
		'
		Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FirstMenuItem, Me.FourthMenuItem})
		'
		'FirstMenuItem
		'
		Me.FirstMenuItem.Index = 0
		Me.FirstMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SecondMenuItem})
		Me.FirstMenuItem.Text = "Reports"
		'
		'SecondMenuItem
		'
		Me.SecondMenuItem.Index = 0
		Me.SecondMenuItem.Text = "Summary Paid By Agent"
		'
		'FourthMenuItem
		'
		Me.FourthMenuItem.Index = 1
		Me.FourthMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FifthMenuItem})
		Me.FourthMenuItem.Text = "View"
		'
		'FifthMenuItem
		'
		Me.FifthMenuItem.Index = 0
		Me.FifthMenuItem.Text = "Online Query"
		'
		'ExcludeNumberBox
		'
		Me.ExcludeNumberBox.Location = New System.Drawing.Point(696, 16)
		Me.ExcludeNumberBox.Name = "tbSecurity"
		Me.ExcludeNumberBox.Size = New System.Drawing.Size(8, 20)
		Me.ExcludeNumberBox.TabIndex = 137
		Me.ExcludeNumberBox.Text = ""
		'
		'ExcludeStatusBox
		'
		Me.ExcludeStatusBox.Location = New System.Drawing.Point(704, 16)
		Me.ExcludeStatusBox.Name = "tbSecurityDate"
		Me.ExcludeStatusBox.Size = New System.Drawing.Size(8, 20)
		Me.ExcludeStatusBox.TabIndex = 139
		Me.ExcludeStatusBox.Text = ""
		'
		'SecondPanel
		'
		Me.SecondPanel.Location = New System.Drawing.Point(688, 8)
		Me.SecondPanel.Name = "Panel5"
		Me.SecondPanel.Size = New System.Drawing.Size(40, 32)
		Me.SecondPanel.TabIndex = 140
		'
		'ThirdTimer
		'
		Me.ThirdTimer.Interval = 3000
		'
		'SortLabel
		'
		Me.SortLabel.BackColor = System.Drawing.Color.PaleGreen
		Me.SortLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.SortLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SortLabel.ForeColor = System.Drawing.Color.Blue
		Me.SortLabel.Location = New System.Drawing.Point(672, 128)
		Me.SortLabel.Name = "lblInstruction"
		Me.SortLabel.Size = New System.Drawing.Size(352, 24)
		Me.SortLabel.TabIndex = 141
		Me.SortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.SortLabel.Visible = False
		'
		'ThirdPanel
		'
		Me.ThirdPanel.BackColor = System.Drawing.Color.Lime
		Me.ThirdPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ThirdPanel.Controls.Add(Me.HeaderLabel)
		Me.ThirdPanel.Location = New System.Drawing.Point(0, 272)
		Me.ThirdPanel.Name = "PictureBox8"
		Me.ThirdPanel.Size = New System.Drawing.Size(672, 64)
		Me.ThirdPanel.TabIndex = 273
		Me.ThirdPanel.Visible = False
		'
		'HeaderLabel
		'
		Me.HeaderLabel.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HeaderLabel.Location = New System.Drawing.Point(8, 24)
		Me.HeaderLabel.Name = "Label17"
		Me.HeaderLabel.Size = New System.Drawing.Size(600, 24)
		Me.HeaderLabel.TabIndex = 0
		Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'StatusBox
		'
		Me.StatusBox.Location = New System.Drawing.Point(968, 416)
		Me.StatusBox.Name = "tbSecurityDate"
		Me.StatusBox.Size = New System.Drawing.Size(8, 20)
		Me.StatusBox.TabIndex = 274
		Me.StatusBox.Text = ""
		'
		'FourthTimer
		'
		Me.FourthTimer.Interval = 1000
		'
		'FirstPanel
		'
		Me.FirstPanel.Location = New System.Drawing.Point(960, 408)
		Me.FirstPanel.Name = "Panel7"
		Me.FirstPanel.Size = New System.Drawing.Size(40, 32)
		Me.FirstPanel.TabIndex = 275
		'
		'ExportForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(1018, 727)
		Me.ControlBox = False
		Me.Controls.Add(Me.FirstPanel)
		Me.Controls.Add(Me.StatusBox)
		Me.Controls.Add(Me.ThirdPanel)
		Me.Controls.Add(Me.SortLabel)
		Me.Controls.Add(Me.SecondPanel)
		Me.Controls.Add(Me.ExcludeStatusBox)
		Me.Controls.Add(Me.ExcludeNumberBox)
		Me.Controls.Add(Me.Progress)
		Me.Controls.Add(Me.FirstImageButton)
		Me.Controls.Add(Me.CounterLabel)
		Me.Controls.Add(Me.tbSecurity)
		Me.Controls.Add(Me.tbEPayAgent)
		Me.Controls.Add(Me.PaymentReports)
		Me.Controls.Add(Me.CollectGroupBox)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.btnSetUpNACHATransfer)
		Me.Controls.Add(Me.ShowScreenReport)
		Me.Controls.Add(Me.cboAgentsX)
		Me.Controls.Add(Me.DateTimePicker2)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.DateTimePicker1)
		Me.Controls.Add(Me.RadioButton15)
		Me.Controls.Add(Me.DateTimePicker19)
		Me.Controls.Add(Me.RadioButton14)
		Me.Controls.Add(Me.DataGrid1)
		Me.ModulePanel = New System.Windows.Forms.Panel
		Me.ModuleNameBox = New System.Windows.Forms.TextBox
		Me.KeywordOption = New System.Windows.Forms.RadioButton
		Me.DateRangeOption = New System.Windows.Forms.RadioButton
		Me.KeywordBox = New System.Windows.Forms.TextBox
		Me.FromDatePicker = New System.Windows.Forms.DateTimePicker
		Me.ToDatePicker = New System.Windows.Forms.DateTimePicker
		Me.ResultGrid = New System.Windows.Forms.DataGrid
		Me._deleteButton = New System.Windows.Forms.Button
		Me._clearButton = New System.Windows.Forms.Button
		Me.ModuleNameBox.Location = New System.Drawing.Point(8, 8)
		Me.ModuleNameBox.Name = "ModuleNameBox"
		Me.ModuleNameBox.Size = New System.Drawing.Size(152, 20)
		Me.KeywordOption.Location = New System.Drawing.Point(8, 40)
		Me.KeywordOption.Name = "KeywordOption"
		Me.KeywordOption.Size = New System.Drawing.Size(72, 24)
		Me.KeywordOption.Text = "Keyword"
		Me.KeywordBox.Location = New System.Drawing.Point(88, 40)
		Me.KeywordBox.Name = "KeywordBox"
		Me.KeywordBox.Size = New System.Drawing.Size(104, 20)
		Me.DateRangeOption.Location = New System.Drawing.Point(8, 72)
		Me.DateRangeOption.Name = "DateRangeOption"
		Me.DateRangeOption.Size = New System.Drawing.Size(72, 24)
		Me.DateRangeOption.Text = "Date"
		Me.FromDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.FromDatePicker.Location = New System.Drawing.Point(88, 72)
		Me.FromDatePicker.Name = "FromDatePicker"
		Me.FromDatePicker.Size = New System.Drawing.Size(104, 23)
		Me.ToDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.ToDatePicker.Location = New System.Drawing.Point(200, 72)
		Me.ToDatePicker.Name = "ToDatePicker"
		Me.ToDatePicker.Size = New System.Drawing.Size(104, 23)
		Me.ResultGrid.Location = New System.Drawing.Point(344, 8)
		Me.ResultGrid.Name = "ResultGrid"
		Me.ResultGrid.Size = New System.Drawing.Size(320, 104)
		Me.ResultGrid.DataSource = ResultTable
		Me._deleteButton.Location = New System.Drawing.Point(168, 6)
		Me._deleteButton.Name = "_deleteButton"
		Me._deleteButton.Size = New System.Drawing.Size(72, 24)
		Me._deleteButton.Text = "Delete"
		Me._clearButton.Location = New System.Drawing.Point(248, 6)
		Me._clearButton.Name = "_clearButton"
		Me._clearButton.Size = New System.Drawing.Size(72, 24)
		Me._clearButton.Text = "Delete All"
		Me.ModulePanel.Location = New System.Drawing.Point(0, 584)
		Me.ModulePanel.Name = "ModulePanel"
		Me.ModulePanel.Size = New System.Drawing.Size(672, 120)
		Me.ModulePanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.ModuleNameBox, Me.KeywordOption, Me.KeywordBox, Me.DateRangeOption, Me.FromDatePicker, Me.ToDatePicker, Me.ResultGrid, Me._deleteButton, Me._clearButton})
		Me.Controls.Add(Me.ModulePanel)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximumSize = New System.Drawing.Size(1024, 768)
		Me.Menu = Me.MainMenu
		Me.Name = "tbSecurity"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Reports2"
		CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.CollectGroupBox.ResumeLayout(False)
		Me.PaymentReports.ResumeLayout(False)
		Me.ThirdPanel.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
End Namespace
