Namespace App.Ui
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentReportForm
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
    Friend WithEvents FinishTimer2 As System.Windows.Forms.Timer
    Friend WithEvents Grid As System.Windows.Forms.DataGrid
    Friend WithEvents ResetButton2 As System.Windows.Forms.Button
    Friend WithEvents DeleteRowButton2 As System.Windows.Forms.Button
    Friend WithEvents BrowseButton2 As System.Windows.Forms.Button
    Friend WithEvents IdBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ConfirmButton2 As System.Windows.Forms.Button
    Friend WithEvents CloseButton2 As VbPowerPack.ImageButton
    Friend WithEvents AutoRefreshCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents RefreshTimer2 As System.Windows.Forms.Timer
    Friend WithEvents PrintAllCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents StatusBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ExportProgress2 As System.Windows.Forms.ProgressBar
    Friend WithEvents PrintedBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LeftPanel2 As System.Windows.Forms.Panel
    Friend WithEvents RightPanel2 As System.Windows.Forms.Panel
    Friend WithEvents ExcelExportTimer2 As System.Windows.Forms.Timer
    Friend WithEvents PaymentMethodBox As System.Windows.Forms.TextBox
    Friend WithEvents PostExportCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ManualReferenceCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents MarkPaidButton2 As System.Windows.Forms.Button
    Friend WithEvents SettingsBox2 As System.Windows.Forms.TextBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentReportForm))
        Me.Grid = New System.Windows.Forms.DataGrid
        Me.CloseButton2 = New VbPowerPack.ImageButton
        Me.ExcelExportTimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.FinishTimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ExportProgress2 = New System.Windows.Forms.ProgressBar
        Me.MarkPaidButton2 = New System.Windows.Forms.Button
        Me.ConfirmButton2 = New System.Windows.Forms.Button
        Me.AutoRefreshCheckBox2 = New System.Windows.Forms.CheckBox
        Me.PostExportCheckBox2 = New System.Windows.Forms.CheckBox
        Me.BrowseButton2 = New System.Windows.Forms.Button
        Me.DeleteRowButton2 = New System.Windows.Forms.Button
        Me.PrintedBox2 = New System.Windows.Forms.TextBox
        Me.IdBox2 = New System.Windows.Forms.TextBox
        Me.PaymentMethodBox = New System.Windows.Forms.TextBox
        Me.ResetButton2 = New System.Windows.Forms.Button
        Me.StatusBox2 = New System.Windows.Forms.TextBox
        Me.RefreshTimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintAllCheckBox2 = New System.Windows.Forms.CheckBox
        Me.SettingsBox2 = New System.Windows.Forms.TextBox
        Me.LeftPanel2 = New System.Windows.Forms.Panel
        Me.RightPanel2 = New System.Windows.Forms.Panel
        Me.ReferenceBox2 = New System.Windows.Forms.TextBox
        Me.ManualReferenceCheckBox2 = New System.Windows.Forms.CheckBox
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid
        '
        Me.Grid.AllowSorting = False
        Me.Grid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Grid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Grid.CaptionBackColor = System.Drawing.Color.Black
        Me.Grid.CaptionFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.Grid.CaptionText = "E-Pay Cash Payments"
        Me.Grid.DataMember = ""
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid.Location = New System.Drawing.Point(0, 0)
        Me.Grid.Name = "DataGrid1"
        Me.Grid.ReadOnly = True
        Me.Grid.Size = New System.Drawing.Size(728, 256)
        Me.Grid.TabIndex = 29
        Me.Grid.TabStop = False
        '
        'CloseButton2
        '
        Me.CloseButton2.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton2.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CloseButton2.Location = New System.Drawing.Point(312, 440)
        Me.CloseButton2.Name = "ImageButton1"
        Me.CloseButton2.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CloseButton2.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CloseButton2.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton2.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.CloseButton2.TabIndex = 263
        Me.CloseButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ExcelExportTimer2
        '
        Me.ExcelExportTimer2.Interval = 3000
        '
        'FinishTimer2
        '
        Me.FinishTimer2.Interval = 8000
        '
        'ExportProgress2
        '
        Me.ExportProgress2.Location = New System.Drawing.Point(0, 408)
        Me.ExportProgress2.Name = "ProgressBar1"
        Me.ExportProgress2.Size = New System.Drawing.Size(728, 24)
        Me.ExportProgress2.TabIndex = 264
        '
        'MarkPaidButton2
        '
        Me.MarkPaidButton2.BackColor = System.Drawing.Color.Gainsboro
        Me.MarkPaidButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MarkPaidButton2.Location = New System.Drawing.Point(152, 320)
        Me.MarkPaidButton2.Name = "Button4"
        Me.MarkPaidButton2.Size = New System.Drawing.Size(136, 24)
        Me.MarkPaidButton2.TabIndex = 278
        Me.MarkPaidButton2.Text = "Refresh Screen"
        '
        'ConfirmButton2
        '
        Me.ConfirmButton2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ConfirmButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ConfirmButton2.Location = New System.Drawing.Point(152, 344)
        Me.ConfirmButton2.Name = "Button3"
        Me.ConfirmButton2.Size = New System.Drawing.Size(136, 24)
        Me.ConfirmButton2.TabIndex = 277
        Me.ConfirmButton2.Text = "START IMPORT"
        '
        'AutoRefreshCheckBox2
        '
        Me.AutoRefreshCheckBox2.Location = New System.Drawing.Point(312, 344)
        Me.AutoRefreshCheckBox2.Name = "CheckBox2"
        Me.AutoRefreshCheckBox2.Size = New System.Drawing.Size(280, 24)
        Me.AutoRefreshCheckBox2.TabIndex = 276
        Me.AutoRefreshCheckBox2.Text = "AUTO-PROCESS PAYMENTS"
        '
        'PostExportCheckBox2
        '
        Me.PostExportCheckBox2.Checked = True
        Me.PostExportCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PostExportCheckBox2.Location = New System.Drawing.Point(312, 320)
        Me.PostExportCheckBox2.Name = "CheckBox1"
        Me.PostExportCheckBox2.Size = New System.Drawing.Size(288, 24)
        Me.PostExportCheckBox2.TabIndex = 275
        Me.PostExportCheckBox2.Text = App.Lookup.LookupTables7.GetString(393197304)
        '
        'BrowseButton2
        '
        Me.BrowseButton2.BackColor = System.Drawing.Color.Lime
        Me.BrowseButton2.Enabled = False
        Me.BrowseButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrowseButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton2.Location = New System.Drawing.Point(152, 272)
        Me.BrowseButton2.Name = "Button1"
        Me.BrowseButton2.Size = New System.Drawing.Size(192, 32)
        Me.BrowseButton2.TabIndex = 274
        Me.BrowseButton2.Text = "Finished Import"
        '
        'DeleteRowButton2
        '
        Me.DeleteRowButton2.BackColor = System.Drawing.Color.Fuchsia
        Me.DeleteRowButton2.Enabled = False
        Me.DeleteRowButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteRowButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteRowButton2.Location = New System.Drawing.Point(360, 272)
        Me.DeleteRowButton2.Name = "Button6"
        Me.DeleteRowButton2.Size = New System.Drawing.Size(192, 32)
        Me.DeleteRowButton2.TabIndex = 273
        Me.DeleteRowButton2.Text = "Finished Processing"
        '
        'PrintedBox2
        '
        Me.PrintedBox2.Location = New System.Drawing.Point(632, 272)
        Me.PrintedBox2.Name = "PRINTEDBOX"
        Me.PrintedBox2.Size = New System.Drawing.Size(8, 20)
        Me.PrintedBox2.TabIndex = 281
        Me.PrintedBox2.Text = ""
        '
        'IdBox2
        '
        Me.IdBox2.Location = New System.Drawing.Point(624, 272)
        Me.IdBox2.Name = "IDBOX"
        Me.IdBox2.Size = New System.Drawing.Size(8, 20)
        Me.IdBox2.TabIndex = 280
        Me.IdBox2.Text = ""
        '
        'PaymentMethodBox
        '
        Me.PaymentMethodBox.Location = New System.Drawing.Point(616, 272)
        Me.PaymentMethodBox.Name = "PAYMENTMETHODBOX"
        Me.PaymentMethodBox.Size = New System.Drawing.Size(8, 20)
        Me.PaymentMethodBox.TabIndex = 279
        Me.PaymentMethodBox.Text = ""
        '
        'ResetButton2
        '
        Me.ResetButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ResetButton2.Location = New System.Drawing.Point(592, 344)
        Me.ResetButton2.Name = "Button2"
        Me.ResetButton2.Size = New System.Drawing.Size(64, 24)
        Me.ResetButton2.TabIndex = 282
        Me.ResetButton2.Text = "REMOVE"
        '
        'StatusBox2
        '
        Me.StatusBox2.Location = New System.Drawing.Point(640, 272)
        Me.StatusBox2.Name = "PAYMENTSTATUSBOX"
        Me.StatusBox2.Size = New System.Drawing.Size(24, 20)
        Me.StatusBox2.TabIndex = 283
        Me.StatusBox2.Text = ""
        '
        'RefreshTimer2
        '
        Me.RefreshTimer2.Interval = 500
        '
        'PrintAllCheckBox2
        '
        Me.PrintAllCheckBox2.Location = New System.Drawing.Point(8, 344)
        Me.PrintAllCheckBox2.Name = "CheckBox3"
        Me.PrintAllCheckBox2.Size = New System.Drawing.Size(136, 24)
        Me.PrintAllCheckBox2.TabIndex = 284
        Me.PrintAllCheckBox2.Text = ""
        '
        'SettingsBox2
        '
        Me.SettingsBox2.Location = New System.Drawing.Point(40, 280)
        Me.SettingsBox2.Name = "SETTINGSBOX"
        Me.SettingsBox2.Size = New System.Drawing.Size(8, 20)
        Me.SettingsBox2.TabIndex = 285
        Me.SettingsBox2.Text = "CheckBox4"
        '
        'LeftPanel2
        '
        Me.LeftPanel2.Location = New System.Drawing.Point(16, 264)
        Me.LeftPanel2.Name = "Panel1"
        Me.LeftPanel2.Size = New System.Drawing.Size(48, 40)
        Me.LeftPanel2.TabIndex = 286
        '
        'RightPanel2
        '
        Me.RightPanel2.Location = New System.Drawing.Point(600, 264)
        Me.RightPanel2.Name = "Panel2"
        Me.RightPanel2.Size = New System.Drawing.Size(80, 32)
        Me.RightPanel2.TabIndex = 287
        '
        'ReferenceBox2
        '
        Me.ReferenceBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferenceBox2.Enabled = False
        Me.ReferenceBox2.Location = New System.Drawing.Point(456, 376)
        Me.ReferenceBox2.Name = "TextBox1"
        Me.ReferenceBox2.Size = New System.Drawing.Size(48, 20)
        Me.ReferenceBox2.TabIndex = 289
        Me.ReferenceBox2.Text = ""
        '
        'ManualReferenceCheckBox2
        '
        Me.ManualReferenceCheckBox2.Location = New System.Drawing.Point(312, 376)
        Me.ManualReferenceCheckBox2.Name = "CheckBox4"
        Me.ManualReferenceCheckBox2.Size = New System.Drawing.Size(168, 24)
        Me.ManualReferenceCheckBox2.TabIndex = 288
        Me.ManualReferenceCheckBox2.Text = "SAVE PDF FILES"
        '
        'PaymentReportForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.ReferenceBox2)
        Me.Controls.Add(Me.ManualReferenceCheckBox2)
        Me.Controls.Add(Me.RightPanel2)
        Me.Controls.Add(Me.LeftPanel2)
        Me.Controls.Add(Me.SettingsBox2)
        Me.Controls.Add(Me.PrintAllCheckBox2)
        Me.Controls.Add(Me.StatusBox2)
        Me.Controls.Add(Me.ResetButton2)
        Me.Controls.Add(Me.PrintedBox2)
        Me.Controls.Add(Me.IdBox2)
        Me.Controls.Add(Me.PaymentMethodBox)
        Me.Controls.Add(Me.MarkPaidButton2)
        Me.Controls.Add(Me.ConfirmButton2)
        Me.Controls.Add(Me.AutoRefreshCheckBox2)
        Me.Controls.Add(Me.PostExportCheckBox2)
        Me.Controls.Add(Me.BrowseButton2)
        Me.Controls.Add(Me.DeleteRowButton2)
        Me.Controls.Add(Me.ExportProgress2)
        Me.Controls.Add(Me.CloseButton2)
        Me.Controls.Add(Me.Grid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ImportCASHPAYMENTS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import CASH Payments"
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
