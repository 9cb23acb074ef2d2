Namespace DataEntry
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ExportForm))
        Me.BlendPanel1 = New VbPowerPack.BlendPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ZIP4UPDATEBOX = New System.Windows.Forms.TextBox
        Me.DPVBOX = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.MAILTOZIPBOX = New System.Windows.Forms.TextBox
        Me.MAILTOSTATEBOX = New System.Windows.Forms.TextBox
        Me.MAILTOCITYBOX = New System.Windows.Forms.TextBox
        Me.MAILTO2ADDRESSBOX = New System.Windows.Forms.TextBox
        Me.MAILTO1ADDRESSBOX = New System.Windows.Forms.TextBox
        Me.MRTFLAGBOX = New System.Windows.Forms.TextBox
        Me.NEWADDRESSFLAGBOX = New System.Windows.Forms.TextBox
        Me.DEBTORIDBOX = New System.Windows.Forms.TextBox
        Me.FooterPanel = New System.Windows.Forms.Panel
        Me.SearchTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.TitleTextBox = New System.Windows.Forms.TextBox
        Me.TimeoutTextBox = New System.Windows.Forms.TextBox
        Me.PortTextBox = New System.Windows.Forms.TextBox
        Me.HostTextBox = New System.Windows.Forms.TextBox
        Me.UserNameBox = New System.Windows.Forms.TextBox
        Me.PathTextBox = New System.Windows.Forms.TextBox
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.ZipBox = New System.Windows.Forms.TextBox
        Me.StateBox = New System.Windows.Forms.TextBox
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.Address2Box = New System.Windows.Forms.TextBox
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.LastNameBox = New System.Windows.Forms.TextBox
        Me.FirstNameBox = New System.Windows.Forms.TextBox
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.PortfolioBox = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.SaveButton = New System.Windows.Forms.Button
        Me.ActionButton = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Button6 = New System.Windows.Forms.Button
        Me.CounterLabel = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.SettingsTab = New System.Windows.Forms.TabPage
        Me.FilterTextBox = New System.Windows.Forms.TextBox
        Me.ShowHiddenCheckBox = New System.Windows.Forms.CheckBox
        Me.LogTextBox = New System.Windows.Forms.TextBox
        Me.InfoLabel = New System.Windows.Forms.Label
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox
        Me.SecondaryProgress = New System.Windows.Forms.ProgressBar
        Me.CancelButton = New System.Windows.Forms.Button
        Me.ResetButton = New System.Windows.Forms.Button
        Me.HelpButton = New System.Windows.Forms.Button
        Me.ResultsGrid = New System.Windows.Forms.DataGrid
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.ExecuteRouteButton = New System.Windows.Forms.Button
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.DetailGrid = New System.Windows.Forms.DataGrid
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.ClientBox = New System.Windows.Forms.TextBox
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.IdleTimer = New System.Windows.Forms.Timer(Me._components)
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog
        Me.Timer3 = New System.Windows.Forms.Timer(Me._components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me._components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me._components)
        Me.BlendPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SettingsTab.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BlendPanel1
        '
        Me.BlendPanel1.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.Color.SteelBlue, System.Drawing.SystemColors.Window)
        Me.BlendPanel1.Controls.Add(Me.Panel1)
        Me.BlendPanel1.Controls.Add(Me.ZIP4UPDATEBOX)
        Me.BlendPanel1.Controls.Add(Me.DPVBOX)
        Me.BlendPanel1.Controls.Add(Me.Panel5)
        Me.BlendPanel1.Controls.Add(Me.MAILTOZIPBOX)
        Me.BlendPanel1.Controls.Add(Me.MAILTOSTATEBOX)
        Me.BlendPanel1.Controls.Add(Me.MAILTOCITYBOX)
        Me.BlendPanel1.Controls.Add(Me.MAILTO2ADDRESSBOX)
        Me.BlendPanel1.Controls.Add(Me.MAILTO1ADDRESSBOX)
        Me.BlendPanel1.Controls.Add(Me.MRTFLAGBOX)
        Me.BlendPanel1.Controls.Add(Me.NEWADDRESSFLAGBOX)
        Me.BlendPanel1.Controls.Add(Me.DEBTORIDBOX)
        Me.BlendPanel1.Controls.Add(Me.FooterPanel)
        Me.BlendPanel1.Controls.Add(Me.SearchTextBox)
        Me.BlendPanel1.Controls.Add(Me.EmailTextBox)
        Me.BlendPanel1.Controls.Add(Me.NotesTextBox)
        Me.BlendPanel1.Controls.Add(Me.TitleTextBox)
        Me.BlendPanel1.Controls.Add(Me.TimeoutTextBox)
        Me.BlendPanel1.Controls.Add(Me.PortTextBox)
        Me.BlendPanel1.Controls.Add(Me.HostTextBox)
        Me.BlendPanel1.Controls.Add(Me.UserNameBox)
        Me.BlendPanel1.Controls.Add(Me.PathTextBox)
        Me.BlendPanel1.Controls.Add(Me.ContentPanel)
        Me.BlendPanel1.Controls.Add(Me.ZipBox)
        Me.BlendPanel1.Controls.Add(Me.StateBox)
        Me.BlendPanel1.Controls.Add(Me.CityBox)
        Me.BlendPanel1.Controls.Add(Me.Address2Box)
        Me.BlendPanel1.Controls.Add(Me.AddressBox)
        Me.BlendPanel1.Controls.Add(Me.LastNameBox)
        Me.BlendPanel1.Controls.Add(Me.FirstNameBox)
        Me.BlendPanel1.Controls.Add(Me.IdBox)
        Me.BlendPanel1.Controls.Add(Me.PortfolioBox)
        Me.BlendPanel1.Controls.Add(Me.TabControl1)
        Me.BlendPanel1.Controls.Add(Me.ImageButton1)
        Me.BlendPanel1.Controls.Add(Me.ClientBox)
        Me.BlendPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BlendPanel1.Name = "BlendPanel1"
        Me.BlendPanel1.Size = New System.Drawing.Size(840, 760)
        Me.BlendPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(496, 16)
        Me.Panel1.Name = "Panel12"
        Me.Panel1.Size = New System.Drawing.Size(104, 40)
        Me.Panel1.TabIndex = 218
        '
        'ZIP4UPDATEBOX
        '
        Me.ZIP4UPDATEBOX.Location = New System.Drawing.Point(584, 24)
        Me.ZIP4UPDATEBOX.Name = "TextBox50"
        Me.ZIP4UPDATEBOX.Size = New System.Drawing.Size(8, 20)
        Me.ZIP4UPDATEBOX.TabIndex = 217
        Me.ZIP4UPDATEBOX.Text = "0"
        '
        'DPVBOX
        '
        Me.DPVBOX.Location = New System.Drawing.Point(576, 24)
        Me.DPVBOX.Name = "TextBox49"
        Me.DPVBOX.Size = New System.Drawing.Size(8, 20)
        Me.DPVBOX.TabIndex = 216
        Me.DPVBOX.Text = "4"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Location = New System.Drawing.Point(240, 8)
        Me.Panel5.Name = "Panel11"
        Me.Panel5.Size = New System.Drawing.Size(96, 48)
        Me.Panel5.TabIndex = 215
        '
        'MAILTOZIPBOX
        '
        Me.MAILTOZIPBOX.Location = New System.Drawing.Point(304, 16)
        Me.MAILTOZIPBOX.Name = "TextBox48"
        Me.MAILTOZIPBOX.Size = New System.Drawing.Size(8, 20)
        Me.MAILTOZIPBOX.TabIndex = 214
        Me.MAILTOZIPBOX.Text = "2"
        '
        'MAILTOSTATEBOX
        '
        Me.MAILTOSTATEBOX.Location = New System.Drawing.Point(296, 16)
        Me.MAILTOSTATEBOX.Name = "TextBox47"
        Me.MAILTOSTATEBOX.Size = New System.Drawing.Size(8, 20)
        Me.MAILTOSTATEBOX.TabIndex = 213
        Me.MAILTOSTATEBOX.Text = "0"
        '
        'MAILTOCITYBOX
        '
        Me.MAILTOCITYBOX.Location = New System.Drawing.Point(288, 16)
        Me.MAILTOCITYBOX.Name = "TextBox46"
        Me.MAILTOCITYBOX.Size = New System.Drawing.Size(8, 20)
        Me.MAILTOCITYBOX.TabIndex = 212
        Me.MAILTOCITYBOX.Text = "0"
        '
        'MAILTO2ADDRESSBOX
        '
        Me.MAILTO2ADDRESSBOX.Location = New System.Drawing.Point(280, 16)
        Me.MAILTO2ADDRESSBOX.Name = "TextBox45"
        Me.MAILTO2ADDRESSBOX.Size = New System.Drawing.Size(8, 20)
        Me.MAILTO2ADDRESSBOX.TabIndex = 211
        Me.MAILTO2ADDRESSBOX.Text = "4"
        '
        'MAILTO1ADDRESSBOX
        '
        Me.MAILTO1ADDRESSBOX.Location = New System.Drawing.Point(272, 16)
        Me.MAILTO1ADDRESSBOX.Name = "TextBox44"
        Me.MAILTO1ADDRESSBOX.Size = New System.Drawing.Size(8, 20)
        Me.MAILTO1ADDRESSBOX.TabIndex = 210
        Me.MAILTO1ADDRESSBOX.Text = "0"
        '
        'MRTFLAGBOX
        '
        Me.MRTFLAGBOX.Location = New System.Drawing.Point(264, 16)
        Me.MRTFLAGBOX.Name = "TextBox43"
        Me.MRTFLAGBOX.Size = New System.Drawing.Size(8, 20)
        Me.MRTFLAGBOX.TabIndex = 209
        Me.MRTFLAGBOX.Text = "2"
        '
        'NEWADDRESSFLAGBOX
        '
        Me.NEWADDRESSFLAGBOX.Location = New System.Drawing.Point(256, 16)
        Me.NEWADDRESSFLAGBOX.Name = "TextBox42"
        Me.NEWADDRESSFLAGBOX.Size = New System.Drawing.Size(8, 20)
        Me.NEWADDRESSFLAGBOX.TabIndex = 208
        Me.NEWADDRESSFLAGBOX.Text = "0"
        '
        'DEBTORIDBOX
        '
        Me.DEBTORIDBOX.Location = New System.Drawing.Point(248, 16)
        Me.DEBTORIDBOX.Name = "TextBox41"
        Me.DEBTORIDBOX.Size = New System.Drawing.Size(8, 20)
        Me.DEBTORIDBOX.TabIndex = 207
        Me.DEBTORIDBOX.Text = "0"
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.Transparent
        Me.FooterPanel.Location = New System.Drawing.Point(136, 16)
        Me.FooterPanel.Name = "Panel9"
        Me.FooterPanel.Size = New System.Drawing.Size(96, 40)
        Me.FooterPanel.TabIndex = 206
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Location = New System.Drawing.Point(208, 24)
        Me.SearchTextBox.Name = "TextBox40"
        Me.SearchTextBox.Size = New System.Drawing.Size(8, 20)
        Me.SearchTextBox.TabIndex = 205
        Me.SearchTextBox.Text = "3"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(200, 24)
        Me.EmailTextBox.Name = "TextBox39"
        Me.EmailTextBox.Size = New System.Drawing.Size(8, 20)
        Me.EmailTextBox.TabIndex = 204
        Me.EmailTextBox.Text = "1"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.Location = New System.Drawing.Point(192, 24)
        Me.NotesTextBox.Name = "TextBox38"
        Me.NotesTextBox.Size = New System.Drawing.Size(8, 20)
        Me.NotesTextBox.TabIndex = 203
        Me.NotesTextBox.Text = "0"
        '
        'TitleTextBox
        '
        Me.TitleTextBox.Location = New System.Drawing.Point(184, 24)
        Me.TitleTextBox.Name = "TextBox37"
        Me.TitleTextBox.Size = New System.Drawing.Size(8, 20)
        Me.TitleTextBox.TabIndex = 202
        Me.TitleTextBox.Text = "3"
        '
        'TimeoutTextBox
        '
        Me.TimeoutTextBox.Location = New System.Drawing.Point(176, 24)
        Me.TimeoutTextBox.Name = "TextBox36"
        Me.TimeoutTextBox.Size = New System.Drawing.Size(8, 20)
        Me.TimeoutTextBox.TabIndex = 201
        Me.TimeoutTextBox.Text = "0"
        '
        'PortTextBox
        '
        Me.PortTextBox.Location = New System.Drawing.Point(168, 24)
        Me.PortTextBox.Name = "TextBox35"
        Me.PortTextBox.Size = New System.Drawing.Size(8, 20)
        Me.PortTextBox.TabIndex = 200
        Me.PortTextBox.Text = "2"
        '
        'HostTextBox
        '
        Me.HostTextBox.Location = New System.Drawing.Point(160, 24)
        Me.HostTextBox.Name = "TextBox34"
        Me.HostTextBox.Size = New System.Drawing.Size(8, 20)
        Me.HostTextBox.TabIndex = 199
        Me.HostTextBox.Text = "1"
        '
        'UserNameBox
        '
        Me.UserNameBox.Location = New System.Drawing.Point(152, 24)
        Me.UserNameBox.Name = "TextBox33"
        Me.UserNameBox.Size = New System.Drawing.Size(8, 20)
        Me.UserNameBox.TabIndex = 198
        Me.UserNameBox.Text = "0"
        '
        'PathTextBox
        '
        Me.PathTextBox.Location = New System.Drawing.Point(144, 24)
        Me.PathTextBox.Name = "TextBox32"
        Me.PathTextBox.Size = New System.Drawing.Size(8, 20)
        Me.PathTextBox.TabIndex = 197
        Me.PathTextBox.Text = "3"
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.ContentPanel.Location = New System.Drawing.Point(40, 24)
        Me.ContentPanel.Name = "Panel4"
        Me.ContentPanel.Size = New System.Drawing.Size(64, 40)
        Me.ContentPanel.TabIndex = 196
        '
        'ZipBox
        '
        Me.ZipBox.Location = New System.Drawing.Point(568, 24)
        Me.ZipBox.Name = "TextBox31"
        Me.ZipBox.Size = New System.Drawing.Size(8, 20)
        Me.ZipBox.TabIndex = 194
        Me.ZipBox.Text = "3"
        '
        'StateBox
        '
        Me.StateBox.Location = New System.Drawing.Point(560, 24)
        Me.StateBox.Name = "TextBox30"
        Me.StateBox.Size = New System.Drawing.Size(8, 20)
        Me.StateBox.TabIndex = 193
        Me.StateBox.Text = "0"
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(552, 24)
        Me.CityBox.Name = "TextBox29"
        Me.CityBox.Size = New System.Drawing.Size(8, 20)
        Me.CityBox.TabIndex = 192
        Me.CityBox.Text = "0"
        '
        'Address2Box
        '
        Me.Address2Box.Location = New System.Drawing.Point(544, 24)
        Me.Address2Box.Name = "TextBox28"
        Me.Address2Box.Size = New System.Drawing.Size(8, 20)
        Me.Address2Box.TabIndex = 191
        Me.Address2Box.Text = "3"
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(536, 24)
        Me.AddressBox.Name = "TextBox27"
        Me.AddressBox.Size = New System.Drawing.Size(8, 20)
        Me.AddressBox.TabIndex = 190
        Me.AddressBox.Text = "0"
        '
        'LastNameBox
        '
        Me.LastNameBox.Location = New System.Drawing.Point(528, 24)
        Me.LastNameBox.Name = "TextBox26"
        Me.LastNameBox.Size = New System.Drawing.Size(8, 20)
        Me.LastNameBox.TabIndex = 189
        Me.LastNameBox.Text = "2"
        '
        'FirstNameBox
        '
        Me.FirstNameBox.Location = New System.Drawing.Point(520, 24)
        Me.FirstNameBox.Name = "TextBox25"
        Me.FirstNameBox.Size = New System.Drawing.Size(8, 20)
        Me.FirstNameBox.TabIndex = 188
        Me.FirstNameBox.Text = "1"
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(512, 24)
        Me.IdBox.Name = "TextBox24"
        Me.IdBox.Size = New System.Drawing.Size(8, 20)
        Me.IdBox.TabIndex = 187
        Me.IdBox.Text = "0"
        '
        'PortfolioBox
        '
        Me.PortfolioBox.Location = New System.Drawing.Point(72, 32)
        Me.PortfolioBox.Name = "TextBox23"
        Me.PortfolioBox.Size = New System.Drawing.Size(8, 20)
        Me.PortfolioBox.TabIndex = 186
        Me.PortfolioBox.Text = "4"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.SettingsTab)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(24, 88)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(792, 640)
        Me.TabControl1.TabIndex = 38
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.SaveButton)
        Me.TabPage1.Controls.Add(Me.ActionButton)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.CounterLabel)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.DataGrid2)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.DataGrid1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "AccountInfo"
        Me.TabPage1.Size = New System.Drawing.Size(784, 614)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Account Info"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(232, 576)
        Me.LinkLabel1.Name = "LinkLabel2"
        Me.LinkLabel1.Size = New System.Drawing.Size(336, 16)
        Me.LinkLabel1.TabIndex = 237
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Daily Payment Transaction Maintenance By Brinolor"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Yellow
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(176, 232)
        Me.SaveButton.Name = "Button5"
        Me.SaveButton.Size = New System.Drawing.Size(152, 40)
        Me.SaveButton.TabIndex = 236
        Me.SaveButton.Text = "Get Number of Records"
        '
        'ActionButton
        '
        Me.ActionButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton.Enabled = False
        Me.ActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton.Location = New System.Drawing.Point(512, 232)
        Me.ActionButton.Name = "Button4"
        Me.ActionButton.Size = New System.Drawing.Size(120, 40)
        Me.ActionButton.TabIndex = 235
        Me.ActionButton.Text = "Stop"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(40, 288)
        Me.ProgressBar1.Name = "ProgressBar4"
        Me.ProgressBar1.Size = New System.Drawing.Size(712, 24)
        Me.ProgressBar1.TabIndex = 234
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Fuchsia
        Me.Button6.Enabled = False
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Showcard Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(640, 232)
        Me.Button6.Name = "Button2"
        Me.Button6.Size = New System.Drawing.Size(112, 40)
        Me.Button6.TabIndex = 233
        Me.Button6.Text = "Process"
        '
        'CounterLabel
        '
        Me.CounterLabel.Font = New System.Drawing.Font("Mistral", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterLabel.Location = New System.Drawing.Point(352, 240)
        Me.CounterLabel.Name = "Label4"
        Me.CounterLabel.Size = New System.Drawing.Size(152, 24)
        Me.CounterLabel.TabIndex = 232
        Me.CounterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Showcard Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(48, 232)
        Me.Button4.Name = "Button3"
        Me.Button4.Size = New System.Drawing.Size(120, 40)
        Me.Button4.TabIndex = 184
        Me.Button4.Text = "Get Customers"
        '
        'DataGrid2
        '
        Me.DataGrid2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGrid2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataGrid2.CaptionVisible = False
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.Font = New System.Drawing.Font("Batang", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(40, 320)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.Size = New System.Drawing.Size(712, 240)
        Me.DataGrid2.TabIndex = 183
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Location = New System.Drawing.Point(40, 16)
        Me.Panel2.Name = "Panel7"
        Me.Panel2.Size = New System.Drawing.Size(712, 32)
        Me.Panel2.TabIndex = 182
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Batang", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(232, 8)
        Me.Label14.Name = "Label23"
        Me.Label14.Size = New System.Drawing.Size(248, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "FL2 Customer List Counter"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.Font = New System.Drawing.Font("Showcard Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(40, 48)
        Me.DataGrid1.Name = "DataGrid3"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(712, 176)
        Me.DataGrid1.TabIndex = 181
        '
        'SettingsTab
        '
        Me.SettingsTab.Controls.Add(Me.FilterTextBox)
        Me.SettingsTab.Controls.Add(Me.ShowHiddenCheckBox)
        Me.SettingsTab.Controls.Add(Me.LogTextBox)
        Me.SettingsTab.Controls.Add(Me.InfoLabel)
        Me.SettingsTab.Controls.Add(Me.PasswordTextBox)
        Me.SettingsTab.Controls.Add(Me.EnableCheckBox)
        Me.SettingsTab.Controls.Add(Me.SecondaryProgress)
        Me.SettingsTab.Controls.Add(Me.CancelButton)
        Me.SettingsTab.Controls.Add(Me.ResetButton)
        Me.SettingsTab.Controls.Add(Me.HelpButton)
        Me.SettingsTab.Controls.Add(Me.ResultsGrid)
        Me.SettingsTab.Controls.Add(Me.StatusLabel)
        Me.SettingsTab.Location = New System.Drawing.Point(4, 22)
        Me.SettingsTab.Name = "Convert"
        Me.SettingsTab.Size = New System.Drawing.Size(784, 614)
        Me.SettingsTab.TabIndex = 2
        Me.SettingsTab.Text = "Convert"
        '
        'FilterTextBox
        '
        Me.FilterTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterTextBox.Enabled = False
        Me.FilterTextBox.Location = New System.Drawing.Point(680, 72)
        Me.FilterTextBox.Name = "TextBox22"
        Me.FilterTextBox.Size = New System.Drawing.Size(88, 20)
        Me.FilterTextBox.TabIndex = 246
        Me.FilterTextBox.Text = "100"
        '
        'ShowHiddenCheckBox
        '
        Me.ShowHiddenCheckBox.Location = New System.Drawing.Point(616, 72)
        Me.ShowHiddenCheckBox.Name = "CheckBox9"
        Me.ShowHiddenCheckBox.Size = New System.Drawing.Size(56, 24)
        Me.ShowHiddenCheckBox.TabIndex = 245
        Me.ShowHiddenCheckBox.Text = "Sort"
        '
        'LogTextBox
        '
        Me.LogTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogTextBox.Enabled = False
        Me.LogTextBox.Location = New System.Drawing.Point(712, 40)
        Me.LogTextBox.Name = "TextBox53"
        Me.LogTextBox.Size = New System.Drawing.Size(56, 20)
        Me.LogTextBox.TabIndex = 244
        Me.LogTextBox.Text = "Total"
        '
        'InfoLabel
        '
        Me.InfoLabel.Location = New System.Drawing.Point(680, 40)
        Me.InfoLabel.Name = "Label11"
        Me.InfoLabel.Size = New System.Drawing.Size(24, 16)
        Me.InfoLabel.TabIndex = 243
        Me.InfoLabel.Text = "of"
        Me.InfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordTextBox.Enabled = False
        Me.PasswordTextBox.Location = New System.Drawing.Point(616, 40)
        Me.PasswordTextBox.Name = "TextBox51"
        Me.PasswordTextBox.Size = New System.Drawing.Size(56, 20)
        Me.PasswordTextBox.TabIndex = 242
        Me.PasswordTextBox.Text = "0"
        '
        'EnableCheckBox
        '
        Me.EnableCheckBox.Location = New System.Drawing.Point(616, 8)
        Me.EnableCheckBox.Name = "CheckBox8"
        Me.EnableCheckBox.Size = New System.Drawing.Size(136, 24)
        Me.EnableCheckBox.TabIndex = 240
        Me.EnableCheckBox.Text = "Progress Counter:"
        '
        'SecondaryProgress
        '
        Me.SecondaryProgress.Location = New System.Drawing.Point(40, 112)
        Me.SecondaryProgress.Name = "ProgressBar6"
        Me.SecondaryProgress.Size = New System.Drawing.Size(712, 16)
        Me.SecondaryProgress.TabIndex = 239
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Yellow
        Me.CancelButton.Enabled = False
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton.Font = New System.Drawing.Font("Showcard Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(336, 24)
        Me.CancelButton.Name = "Button8"
        Me.CancelButton.Size = New System.Drawing.Size(120, 40)
        Me.CancelButton.TabIndex = 238
        Me.CancelButton.Text = "Stop"
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.Fuchsia
        Me.ResetButton.Enabled = False
        Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ResetButton.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Location = New System.Drawing.Point(480, 24)
        Me.ResetButton.Name = "Button7"
        Me.ResetButton.Size = New System.Drawing.Size(112, 40)
        Me.ResetButton.TabIndex = 237
        Me.ResetButton.Text = "Process"
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.White
        Me.HelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HelpButton.Font = New System.Drawing.Font("Showcard Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Location = New System.Drawing.Point(168, 24)
        Me.HelpButton.Name = "Button6"
        Me.HelpButton.Size = New System.Drawing.Size(144, 40)
        Me.HelpButton.TabIndex = 236
        Me.HelpButton.Text = "Convert Data"
        '
        'ResultsGrid
        '
        Me.ResultsGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ResultsGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultsGrid.CaptionVisible = False
        Me.ResultsGrid.DataMember = ""
        Me.ResultsGrid.Font = New System.Drawing.Font("Batang", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultsGrid.Location = New System.Drawing.Point(40, 136)
        Me.ResultsGrid.Name = "DataGrid4"
        Me.ResultsGrid.ReadOnly = True
        Me.ResultsGrid.Size = New System.Drawing.Size(712, 456)
        Me.ResultsGrid.TabIndex = 184
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Mistral", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(320, 80)
        Me.StatusLabel.Name = "Label26"
        Me.StatusLabel.Size = New System.Drawing.Size(152, 24)
        Me.StatusLabel.TabIndex = 237
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.ExecuteRouteButton)
        Me.TabPage2.Controls.Add(Me.ProgressBar3)
        Me.TabPage2.Controls.Add(Me.BrowseButton)
        Me.TabPage2.Controls.Add(Me.DetailGrid)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "ExecuteRoutes"
        Me.TabPage2.Size = New System.Drawing.Size(784, 614)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Execute Routes"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.CheckBox5)
        Me.GroupBox7.Controls.Add(Me.CheckBox4)
        Me.GroupBox7.Controls.Add(Me.CheckBox3)
        Me.GroupBox7.Location = New System.Drawing.Point(280, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(464, 136)
        Me.GroupBox7.TabIndex = 189
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Execute From Remote"
        Me.GroupBox7.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(296, 64)
        Me.Label2.Name = "Label16"
        Me.Label2.Size = New System.Drawing.Size(152, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Verify (ID,Time)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox5.Name = "CheckBox6"
        Me.CheckBox5.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox5.TabIndex = 2
        Me.CheckBox5.Text = "Verify Serial and Time"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(16, 40)
        Me.CheckBox4.Name = "CheckBox5"
        Me.CheckBox4.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox4.TabIndex = 1
        Me.CheckBox4.Text = "Get All Routes From Remote"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(16, 16)
        Me.CheckBox3.Name = "CheckBox4"
        Me.CheckBox3.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "Get All Routes"
        '
        'ExecuteRouteButton
        '
        Me.ExecuteRouteButton.BackColor = System.Drawing.Color.Red
        Me.ExecuteRouteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExecuteRouteButton.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExecuteRouteButton.Location = New System.Drawing.Point(32, 80)
        Me.ExecuteRouteButton.Name = "btnExecuteRoute"
        Me.ExecuteRouteButton.Size = New System.Drawing.Size(192, 32)
        Me.ExecuteRouteButton.TabIndex = 188
        Me.ExecuteRouteButton.Text = "Execute Routes"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(40, 168)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(704, 16)
        Me.ProgressBar3.TabIndex = 187
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrowseButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(32, 24)
        Me.BrowseButton.Name = "btnGetRoutes"
        Me.BrowseButton.Size = New System.Drawing.Size(192, 32)
        Me.BrowseButton.TabIndex = 186
        Me.BrowseButton.Text = "Get Routes"
        '
        'DetailGrid
        '
        Me.DetailGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DetailGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailGrid.CaptionVisible = False
        Me.DetailGrid.DataMember = ""
        Me.DetailGrid.Font = New System.Drawing.Font("Showcard Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DetailGrid.Location = New System.Drawing.Point(36, 192)
        Me.DetailGrid.Name = "DataGrid5"
        Me.DetailGrid.ReadOnly = True
        Me.DetailGrid.Size = New System.Drawing.Size(712, 400)
        Me.DetailGrid.TabIndex = 185
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("Button1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(712, 32)
        Me.ImageButton1.Name = "Button1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("Button1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("Button1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton1.TabIndex = 37
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ClientBox
        '
        Me.ClientBox.Location = New System.Drawing.Point(64, 32)
        Me.ClientBox.Name = "TextBox21"
        Me.ClientBox.Size = New System.Drawing.Size(8, 20)
        Me.ClientBox.TabIndex = 185
        Me.ClientBox.Text = "1"
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 5000
        '
        'IdleTimer
        '
        Me.IdleTimer.Interval = 5000
        '
        'Timer3
        '
        Me.Timer3.Interval = 2000
        '
        'Timer4
        '
        Me.Timer4.Interval = 5000
        '
        'Timer5
        '
        Me.Timer5.Interval = 3000
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(840, 759)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(180, 28)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BlendPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SettingsTab.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
