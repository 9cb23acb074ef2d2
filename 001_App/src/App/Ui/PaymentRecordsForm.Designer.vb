Namespace App.Ui
    Partial Class PaymentRecordsForm
        Inherits System.Windows.Forms.Form

        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        Friend WithEvents DeleteRowButton As System.Windows.Forms.Button
        Friend WithEvents PaymentCheckBox As System.Windows.Forms.CheckBox
        Friend WithEvents PrintCheckBox As System.Windows.Forms.CheckBox
        Friend WithEvents SearchCheckBox As System.Windows.Forms.CheckBox
        Friend WithEvents PaymentMethodTextBox As System.Windows.Forms.TextBox
        Friend WithEvents ClearButton As System.Windows.Forms.Button
        Friend WithEvents ReportProgressBar As System.Windows.Forms.ProgressBar
        Friend WithEvents PrintCardButton As System.Windows.Forms.Button
        Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
        Friend WithEvents PaymentStatusTextBox As System.Windows.Forms.TextBox
        Friend WithEvents ReportExportTimer As System.Windows.Forms.Timer
        Friend WithEvents CardPaymentMethodTextBox As System.Windows.Forms.TextBox
        Friend WithEvents SearchButton As System.Windows.Forms.Button
        Friend WithEvents CardPaymentStatusTextBox As System.Windows.Forms.TextBox
        Friend WithEvents ExportButton As System.Windows.Forms.Button
        Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
        Friend WithEvents CardIdTextBox As System.Windows.Forms.TextBox
        Friend WithEvents SearchGrid As System.Windows.Forms.DataGrid
        Friend WithEvents PrintedTextBox As System.Windows.Forms.TextBox
        Friend WithEvents ReportTab As System.Windows.Forms.TabPage
        Friend WithEvents CardPrintedTextBox As System.Windows.Forms.TextBox
        Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
        Friend WithEvents SearchTimer As System.Windows.Forms.Timer
        Friend WithEvents DelayTimer As System.Windows.Forms.Timer
        Friend WithEvents SearchTab As System.Windows.Forms.TabPage
        Friend WithEvents ReportDelayTimer As System.Windows.Forms.Timer
        Friend WithEvents ReportButton As System.Windows.Forms.Button
        Friend WithEvents ReportCheckTimer As System.Windows.Forms.Timer
        Friend WithEvents ReportGrid As System.Windows.Forms.DataGrid
        Friend WithEvents FooterPanel As System.Windows.Forms.Panel
        Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
        Friend WithEvents PrintSearchButton As System.Windows.Forms.Button
        Friend WithEvents ReportTimer As System.Windows.Forms.Timer
        Friend WithEvents FilterButton As System.Windows.Forms.Button
        Friend WithEvents ReportPaymentCheckBox As System.Windows.Forms.CheckBox
        Friend WithEvents ExcelTimer As System.Windows.Forms.Timer
        Friend WithEvents ReportFilterCheckBox As System.Windows.Forms.CheckBox
        Friend WithEvents PrintButton As VbPowerPack.ImageButton
        Friend WithEvents ReportSearchTextBox As System.Windows.Forms.TextBox
        Friend WithEvents ExportCheckBox As System.Windows.Forms.CheckBox
        Friend WithEvents ReportCheckBox As System.Windows.Forms.CheckBox
        Friend WithEvents ProgressTimer As System.Windows.Forms.Timer
        Friend WithEvents ReportProgressTimer As System.Windows.Forms.Timer
        Friend WithEvents ExportSearchButton As System.Windows.Forms.Button
        Friend WithEvents ReportExportButton As System.Windows.Forms.Button
        Friend WithEvents SearchProgressBar As System.Windows.Forms.ProgressBar

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentRecordsForm))
            Me.MainTabControl = New System.Windows.Forms.TabControl
            Me.SearchTab = New System.Windows.Forms.TabPage
            Me.SearchTextBox = New System.Windows.Forms.TextBox
            Me.ReportPaymentCheckBox = New System.Windows.Forms.CheckBox
            Me.PaymentCheckBox = New System.Windows.Forms.CheckBox
            Me.ReportExportButton = New System.Windows.Forms.Button
            Me.ReportButton = New System.Windows.Forms.Button
            Me.ExportSearchButton = New System.Windows.Forms.Button
            Me.ExportCheckBox = New System.Windows.Forms.CheckBox
            Me.CheckBox6 = New System.Windows.Forms.CheckBox
            Me.PrintCardButton = New System.Windows.Forms.Button
            Me.DeleteRowButton = New System.Windows.Forms.Button
            Me.SearchGrid = New System.Windows.Forms.DataGrid
            Me.SearchProgressBar = New System.Windows.Forms.ProgressBar
            Me.ReportTab = New System.Windows.Forms.TabPage
            Me.ReportSearchTextBox = New System.Windows.Forms.TextBox
            Me.ReportFilterCheckBox = New System.Windows.Forms.CheckBox
            Me.ReportCheckBox = New System.Windows.Forms.CheckBox
            Me.ReportProgressBar = New System.Windows.Forms.ProgressBar
            Me.ExportButton = New System.Windows.Forms.Button
            Me.FilterButton = New System.Windows.Forms.Button
            Me.ClearButton = New System.Windows.Forms.Button
            Me.PrintCheckBox = New System.Windows.Forms.CheckBox
            Me.SearchCheckBox = New System.Windows.Forms.CheckBox
            Me.SearchButton = New System.Windows.Forms.Button
            Me.PrintSearchButton = New System.Windows.Forms.Button
            Me.ReportGrid = New System.Windows.Forms.DataGrid
            Me.PrintButton = New VbPowerPack.ImageButton
            Me.SearchTimer = New System.Windows.Forms.Timer(Me.components)
            Me.PaymentMethodTextBox = New System.Windows.Forms.TextBox
            Me.PaymentStatusTextBox = New System.Windows.Forms.TextBox
            Me.ReportTimer = New System.Windows.Forms.Timer(Me.components)
            Me.CardPaymentMethodTextBox = New System.Windows.Forms.TextBox
            Me.CardPaymentStatusTextBox = New System.Windows.Forms.TextBox
            Me.IdTextBox = New System.Windows.Forms.TextBox
            Me.CardIdTextBox = New System.Windows.Forms.TextBox
            Me.PrintedTextBox = New System.Windows.Forms.TextBox
            Me.CardPrintedTextBox = New System.Windows.Forms.TextBox
            Me.ExcelTimer = New System.Windows.Forms.Timer(Me.components)
            Me.ReportExportTimer = New System.Windows.Forms.Timer(Me.components)
            Me.FooterPanel = New System.Windows.Forms.Panel
            Me.ProgressTimer = New System.Windows.Forms.Timer(Me.components)
            Me.ReportProgressTimer = New System.Windows.Forms.Timer(Me.components)
            Me.ReportCheckTimer = New System.Windows.Forms.Timer(Me.components)
            Me.ReportDelayTimer = New System.Windows.Forms.Timer(Me.components)
            Me.DelayTimer = New System.Windows.Forms.Timer(Me.components)
            Me.MainTabControl.SuspendLayout()
            Me.SearchTab.SuspendLayout()
            CType(Me.SearchGrid, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.ReportTab.SuspendLayout()
            CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'MainTabControl
            '
            Me.MainTabControl.Controls.Add(Me.SearchTab)
            Me.MainTabControl.Controls.Add(Me.ReportTab)
            Me.MainTabControl.Location = New System.Drawing.Point(0, 0)
            Me.MainTabControl.Name = "MainTabControl"
            Me.MainTabControl.SelectedIndex = 0
            Me.MainTabControl.Size = New System.Drawing.Size(736, 480)
            Me.MainTabControl.TabIndex = 0
            '
            'SearchTab
            '
            Me.SearchTab.Controls.Add(Me.SearchTextBox)
            Me.SearchTab.Controls.Add(Me.ReportPaymentCheckBox)
            Me.SearchTab.Controls.Add(Me.PaymentCheckBox)
            Me.SearchTab.Controls.Add(Me.ReportExportButton)
            Me.SearchTab.Controls.Add(Me.ReportButton)
            Me.SearchTab.Controls.Add(Me.ExportSearchButton)
            Me.SearchTab.Controls.Add(Me.ExportCheckBox)
            Me.SearchTab.Controls.Add(Me.CheckBox6)
            Me.SearchTab.Controls.Add(Me.PrintCardButton)
            Me.SearchTab.Controls.Add(Me.DeleteRowButton)
            Me.SearchTab.Controls.Add(Me.SearchGrid)
            Me.SearchTab.Controls.Add(Me.SearchProgressBar)
            Me.SearchTab.Location = New System.Drawing.Point(4, 22)
            Me.SearchTab.Name = "SearchTab"
            Me.SearchTab.Size = New System.Drawing.Size(728, 454)
            Me.SearchTab.TabIndex = 0
            Me.SearchTab.Text = "Current Transactions"
            '
            'SearchTextBox
            '
            Me.SearchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.SearchTextBox.Enabled = False
            Me.SearchTextBox.Location = New System.Drawing.Point(480, 392)
            Me.SearchTextBox.Name = "SearchTextBox"
            Me.SearchTextBox.Size = New System.Drawing.Size(48, 20)
            Me.SearchTextBox.TabIndex = 294
            Me.SearchTextBox.Text = "0.00"
            '
            'ReportPaymentCheckBox
            '
            Me.ReportPaymentCheckBox.Location = New System.Drawing.Point(336, 392)
            Me.ReportPaymentCheckBox.Name = "ReportPaymentCheckBox"
            Me.ReportPaymentCheckBox.Size = New System.Drawing.Size(168, 24)
            Me.ReportPaymentCheckBox.TabIndex = 293
            Me.ReportPaymentCheckBox.Text = "Update Amount:"
            '
            'PaymentCheckBox
            '
            Me.PaymentCheckBox.Location = New System.Drawing.Point(8, 320)
            Me.PaymentCheckBox.Name = "PaymentCheckBox"
            Me.PaymentCheckBox.Size = New System.Drawing.Size(160, 24)
            Me.PaymentCheckBox.TabIndex = 292
            Me.PaymentCheckBox.Text = "Show Past Due"
            '
            'ReportExportButton
            '
            Me.ReportExportButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ReportExportButton.Location = New System.Drawing.Point(656, 344)
            Me.ReportExportButton.Name = "ReportExportButton"
            Me.ReportExportButton.Size = New System.Drawing.Size(64, 24)
            Me.ReportExportButton.TabIndex = 291
            Me.ReportExportButton.Text = "Cancel"
            '
            'ReportButton
            '
            Me.ReportButton.BackColor = System.Drawing.Color.Gainsboro
            Me.ReportButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ReportButton.Location = New System.Drawing.Point(176, 336)
            Me.ReportButton.Name = "ReportButton"
            Me.ReportButton.Size = New System.Drawing.Size(136, 24)
            Me.ReportButton.TabIndex = 290
            Me.ReportButton.Text = "Import Transactions"
            '
            'ExportSearchButton
            '
            Me.ExportSearchButton.BackColor = System.Drawing.Color.WhiteSmoke
            Me.ExportSearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ExportSearchButton.Location = New System.Drawing.Point(176, 360)
            Me.ExportSearchButton.Name = "ExportSearchButton"
            Me.ExportSearchButton.Size = New System.Drawing.Size(136, 24)
            Me.ExportSearchButton.TabIndex = 289
            Me.ExportSearchButton.Text = "Export Transactions"
            '
            'ExportCheckBox
            '
            Me.ExportCheckBox.Location = New System.Drawing.Point(336, 360)
            Me.ExportCheckBox.Name = "ExportCheckBox"
            Me.ExportCheckBox.Size = New System.Drawing.Size(280, 24)
            Me.ExportCheckBox.TabIndex = 288
            Me.ExportCheckBox.Text = "Scan with Secure Payments to update to Payments Received"
            '
            'CheckBox6
            '
            Me.CheckBox6.Checked = True
            Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
            Me.CheckBox6.Location = New System.Drawing.Point(336, 336)
            Me.CheckBox6.Name = "CheckBox6"
            Me.CheckBox6.Size = New System.Drawing.Size(288, 24)
            Me.CheckBox6.TabIndex = 287
            Me.CheckBox6.Text = "Scan with Secure Payments for Declined Payments"
            '
            'PrintCardButton
            '
            Me.PrintCardButton.BackColor = System.Drawing.Color.Lime
            Me.PrintCardButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.PrintCardButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.PrintCardButton.Location = New System.Drawing.Point(176, 288)
            Me.PrintCardButton.Name = "PrintCardButton"
            Me.PrintCardButton.Size = New System.Drawing.Size(192, 32)
            Me.PrintCardButton.TabIndex = 286
            Me.PrintCardButton.Text = "Check Payment"
            '
            'DeleteRowButton
            '
            Me.DeleteRowButton.BackColor = System.Drawing.Color.Fuchsia
            Me.DeleteRowButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.DeleteRowButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DeleteRowButton.Location = New System.Drawing.Point(384, 288)
            Me.DeleteRowButton.Name = "DeleteRowButton"
            Me.DeleteRowButton.Size = New System.Drawing.Size(192, 32)
            Me.DeleteRowButton.TabIndex = 285
            Me.DeleteRowButton.Text = "Credit Card Payment"
            '
            'SearchGrid
            '
            Me.SearchGrid.AllowSorting = False
            Me.SearchGrid.BackgroundColor = System.Drawing.SystemColors.Control
            Me.SearchGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.SearchGrid.CaptionBackColor = System.Drawing.Color.Black
            Me.SearchGrid.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.SearchGrid.CaptionForeColor = System.Drawing.Color.Yellow
            Me.SearchGrid.CaptionText = "Current Transactions"
            Me.SearchGrid.DataMember = ""
            Me.SearchGrid.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.SearchGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.SearchGrid.Location = New System.Drawing.Point(0, 0)
            Me.SearchGrid.Name = "SearchGrid"
            Me.SearchGrid.ReadOnly = True
            Me.SearchGrid.Size = New System.Drawing.Size(728, 256)
            Me.SearchGrid.TabIndex = 30
            Me.SearchGrid.TabStop = False
            '
            'SearchProgressBar
            '
            Me.SearchProgressBar.Location = New System.Drawing.Point(0, 424)
            Me.SearchProgressBar.Name = "SearchProgressBar"
            Me.SearchProgressBar.Size = New System.Drawing.Size(712, 23)
            Me.SearchProgressBar.TabIndex = 273
            '
            'ReportTab
            '
            Me.ReportTab.Controls.Add(Me.ReportSearchTextBox)
            Me.ReportTab.Controls.Add(Me.ReportFilterCheckBox)
            Me.ReportTab.Controls.Add(Me.ReportCheckBox)
            Me.ReportTab.Controls.Add(Me.ReportProgressBar)
            Me.ReportTab.Controls.Add(Me.ExportButton)
            Me.ReportTab.Controls.Add(Me.FilterButton)
            Me.ReportTab.Controls.Add(Me.ClearButton)
            Me.ReportTab.Controls.Add(Me.PrintCheckBox)
            Me.ReportTab.Controls.Add(Me.SearchCheckBox)
            Me.ReportTab.Controls.Add(Me.SearchButton)
            Me.ReportTab.Controls.Add(Me.PrintSearchButton)
            Me.ReportTab.Controls.Add(Me.ReportGrid)
            Me.ReportTab.Location = New System.Drawing.Point(4, 22)
            Me.ReportTab.Name = "ReportTab"
            Me.ReportTab.Size = New System.Drawing.Size(728, 454)
            Me.ReportTab.TabIndex = 1
            Me.ReportTab.Text = "Credit Card Leads"
            '
            'ReportSearchTextBox
            '
            Me.ReportSearchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.ReportSearchTextBox.Enabled = False
            Me.ReportSearchTextBox.Location = New System.Drawing.Point(496, 392)
            Me.ReportSearchTextBox.Name = "ReportSearchTextBox"
            Me.ReportSearchTextBox.Size = New System.Drawing.Size(48, 20)
            Me.ReportSearchTextBox.TabIndex = 295
            Me.ReportSearchTextBox.Text = "0.00"
            '
            'ReportFilterCheckBox
            '
            Me.ReportFilterCheckBox.Location = New System.Drawing.Point(352, 392)
            Me.ReportFilterCheckBox.Name = "ReportFilterCheckBox"
            Me.ReportFilterCheckBox.Size = New System.Drawing.Size(168, 24)
            Me.ReportFilterCheckBox.TabIndex = 294
            Me.ReportFilterCheckBox.Text = "Update Amount:"
            '
            'ReportCheckBox
            '
            Me.ReportCheckBox.Location = New System.Drawing.Point(8, 320)
            Me.ReportCheckBox.Name = "ReportCheckBox"
            Me.ReportCheckBox.Size = New System.Drawing.Size(184, 24)
            Me.ReportCheckBox.TabIndex = 293
            Me.ReportCheckBox.Text = "Show Past Due Leads"
            '
            'ReportProgressBar
            '
            Me.ReportProgressBar.Location = New System.Drawing.Point(8, 424)
            Me.ReportProgressBar.Name = "ReportProgressBar"
            Me.ReportProgressBar.Size = New System.Drawing.Size(712, 23)
            Me.ReportProgressBar.TabIndex = 292
            '
            'ExportButton
            '
            Me.ExportButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ExportButton.Location = New System.Drawing.Point(656, 344)
            Me.ExportButton.Name = "ExportButton"
            Me.ExportButton.Size = New System.Drawing.Size(64, 24)
            Me.ExportButton.TabIndex = 291
            Me.ExportButton.Text = "Cancel"
            '
            'FilterButton
            '
            Me.FilterButton.BackColor = System.Drawing.Color.Gainsboro
            Me.FilterButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.FilterButton.Location = New System.Drawing.Point(192, 336)
            Me.FilterButton.Name = "FilterButton"
            Me.FilterButton.Size = New System.Drawing.Size(136, 24)
            Me.FilterButton.TabIndex = 290
            Me.FilterButton.Text = "Import Leads"
            '
            'ClearButton
            '
            Me.ClearButton.BackColor = System.Drawing.Color.WhiteSmoke
            Me.ClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ClearButton.Location = New System.Drawing.Point(192, 360)
            Me.ClearButton.Name = "ClearButton"
            Me.ClearButton.Size = New System.Drawing.Size(136, 24)
            Me.ClearButton.TabIndex = 289
            Me.ClearButton.Text = "Export Leads"
            '
            'PrintCheckBox
            '
            Me.PrintCheckBox.Location = New System.Drawing.Point(352, 360)
            Me.PrintCheckBox.Name = "PrintCheckBox"
            Me.PrintCheckBox.Size = New System.Drawing.Size(280, 24)
            Me.PrintCheckBox.TabIndex = 288
            Me.PrintCheckBox.Text = "Scan with Secure Payments to update to Payments Processed"
            '
            'SearchCheckBox
            '
            Me.SearchCheckBox.Checked = True
            Me.SearchCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
            Me.SearchCheckBox.Location = New System.Drawing.Point(352, 336)
            Me.SearchCheckBox.Name = "SearchCheckBox"
            Me.SearchCheckBox.Size = New System.Drawing.Size(288, 24)
            Me.SearchCheckBox.TabIndex = 287
            Me.SearchCheckBox.Text = "Scan with Secure Payments for Declined Payments"
            '
            'SearchButton
            '
            Me.SearchButton.BackColor = System.Drawing.Color.Lime
            Me.SearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.SearchButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.SearchButton.Location = New System.Drawing.Point(192, 288)
            Me.SearchButton.Name = "SearchButton"
            Me.SearchButton.Size = New System.Drawing.Size(192, 32)
            Me.SearchButton.TabIndex = 286
            Me.SearchButton.Text = "Check Payment"
            '
            'PrintSearchButton
            '
            Me.PrintSearchButton.BackColor = System.Drawing.Color.Fuchsia
            Me.PrintSearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.PrintSearchButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.PrintSearchButton.Location = New System.Drawing.Point(400, 288)
            Me.PrintSearchButton.Name = "PrintSearchButton"
            Me.PrintSearchButton.Size = New System.Drawing.Size(192, 32)
            Me.PrintSearchButton.TabIndex = 285
            Me.PrintSearchButton.Text = "Credit Card Payment"
            '
            'ReportGrid
            '
            Me.ReportGrid.AllowSorting = False
            Me.ReportGrid.BackgroundColor = System.Drawing.SystemColors.Control
            Me.ReportGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.ReportGrid.CaptionBackColor = System.Drawing.Color.Black
            Me.ReportGrid.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ReportGrid.CaptionForeColor = System.Drawing.Color.Yellow
            Me.ReportGrid.CaptionText = "Credit Card Leads"
            Me.ReportGrid.DataMember = ""
            Me.ReportGrid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ReportGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.ReportGrid.Location = New System.Drawing.Point(0, 0)
            Me.ReportGrid.Name = "ReportGrid"
            Me.ReportGrid.ReadOnly = True
            Me.ReportGrid.Size = New System.Drawing.Size(728, 256)
            Me.ReportGrid.TabIndex = 31
            Me.ReportGrid.TabStop = False
            '
            'PrintButton
            '
            Me.PrintButton.BackColor = System.Drawing.Color.Transparent
            Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.PrintButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
            Me.PrintButton.Location = New System.Drawing.Point(320, 520)
            Me.PrintButton.Name = "PrintButton"
            Me.PrintButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
            Me.PrintButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
            Me.PrintButton.Size = New System.Drawing.Size(100, 32)
            Me.PrintButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
            Me.PrintButton.TabIndex = 264
            Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'SearchTimer
            '
            Me.SearchTimer.Interval = 200
            '
            'PaymentMethodTextBox
            '
            Me.PaymentMethodTextBox.Location = New System.Drawing.Point(16, 488)
            Me.PaymentMethodTextBox.Name = "PaymentMethodTextBox"
            Me.PaymentMethodTextBox.Size = New System.Drawing.Size(8, 20)
            Me.PaymentMethodTextBox.TabIndex = 265
            Me.PaymentMethodTextBox.Text = "0.00"
            '
            'PaymentStatusTextBox
            '
            Me.PaymentStatusTextBox.Location = New System.Drawing.Point(24, 488)
            Me.PaymentStatusTextBox.Name = "PaymentStatusTextBox"
            Me.PaymentStatusTextBox.Size = New System.Drawing.Size(8, 20)
            Me.PaymentStatusTextBox.TabIndex = 266
            Me.PaymentStatusTextBox.Text = "20"
            '
            'ReportTimer
            '
            Me.ReportTimer.Interval = 200
            '
            'CardPaymentMethodTextBox
            '
            Me.CardPaymentMethodTextBox.Location = New System.Drawing.Point(176, 488)
            Me.CardPaymentMethodTextBox.Name = "CardPaymentMethodTextBox"
            Me.CardPaymentMethodTextBox.Size = New System.Drawing.Size(8, 20)
            Me.CardPaymentMethodTextBox.TabIndex = 267
            Me.CardPaymentMethodTextBox.Text = "07"
            '
            'CardPaymentStatusTextBox
            '
            Me.CardPaymentStatusTextBox.Location = New System.Drawing.Point(200, 488)
            Me.CardPaymentStatusTextBox.Name = "CardPaymentStatusTextBox"
            Me.CardPaymentStatusTextBox.Size = New System.Drawing.Size(8, 20)
            Me.CardPaymentStatusTextBox.TabIndex = 268
            Me.CardPaymentStatusTextBox.Text = "0.00"
            '
            'IdTextBox
            '
            Me.IdTextBox.Location = New System.Drawing.Point(32, 488)
            Me.IdTextBox.Name = "IdTextBox"
            Me.IdTextBox.Size = New System.Drawing.Size(8, 20)
            Me.IdTextBox.TabIndex = 269
            Me.IdTextBox.Text = "20"
            '
            'CardIdTextBox
            '
            Me.CardIdTextBox.Location = New System.Drawing.Point(184, 488)
            Me.CardIdTextBox.Name = "CardIdTextBox"
            Me.CardIdTextBox.Size = New System.Drawing.Size(8, 20)
            Me.CardIdTextBox.TabIndex = 270
            Me.CardIdTextBox.Text = "0.00"
            '
            'PrintedTextBox
            '
            Me.PrintedTextBox.Location = New System.Drawing.Point(40, 488)
            Me.PrintedTextBox.Name = "PrintedTextBox"
            Me.PrintedTextBox.Size = New System.Drawing.Size(8, 20)
            Me.PrintedTextBox.TabIndex = 271
            Me.PrintedTextBox.Text = "0.00"
            '
            'CardPrintedTextBox
            '
            Me.CardPrintedTextBox.Location = New System.Drawing.Point(192, 488)
            Me.CardPrintedTextBox.Name = "CardPrintedTextBox"
            Me.CardPrintedTextBox.Size = New System.Drawing.Size(8, 20)
            Me.CardPrintedTextBox.TabIndex = 272
            Me.CardPrintedTextBox.Text = "20"
            '
            'ExcelTimer
            '
            Me.ExcelTimer.Interval = 300
            '
            'ReportExportTimer
            '
            Me.ReportExportTimer.Interval = 300
            '
            'FooterPanel
            '
            Me.FooterPanel.Location = New System.Drawing.Point(8, 480)
            Me.FooterPanel.Name = "FooterPanel"
            Me.FooterPanel.Size = New System.Drawing.Size(224, 40)
            Me.FooterPanel.TabIndex = 273
            '
            'ProgressTimer
            '
            Me.ProgressTimer.Interval = 300
            '
            'ReportProgressTimer
            '
            Me.ReportProgressTimer.Interval = 300
            '
            'ReportCheckTimer
            '
            Me.ReportCheckTimer.Interval = 300
            '
            'ReportDelayTimer
            '
            Me.ReportDelayTimer.Interval = 200
            '
            'DelayTimer
            '
            Me.DelayTimer.Interval = 3000
            '
            'PaymentRecordsForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(738, 560)
            Me.ControlBox = False
            Me.Controls.Add(Me.FooterPanel)
            Me.Controls.Add(Me.CardPrintedTextBox)
            Me.Controls.Add(Me.PrintedTextBox)
            Me.Controls.Add(Me.CardIdTextBox)
            Me.Controls.Add(Me.IdTextBox)
            Me.Controls.Add(Me.CardPaymentStatusTextBox)
            Me.Controls.Add(Me.CardPaymentMethodTextBox)
            Me.Controls.Add(Me.PaymentStatusTextBox)
            Me.Controls.Add(Me.PaymentMethodTextBox)
            Me.Controls.Add(Me.PrintButton)
            Me.Controls.Add(Me.MainTabControl)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "PaymentRecordsForm"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "TRANSACTION AND CREDIT CARD LEAD PROCESSOR"
            Me.MainTabControl.ResumeLayout(False)
            Me.SearchTab.ResumeLayout(False)
            CType(Me.SearchGrid, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ReportTab.ResumeLayout(False)
            CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
