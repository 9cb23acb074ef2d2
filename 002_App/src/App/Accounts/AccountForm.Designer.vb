Namespace App.Accounts
    Partial Friend NotInheritable Class AccountForm
        Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

        'Form overrides dispose to clean up the component list.
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        Private components As System.ComponentModel.IContainer

        Friend WithEvents ReportFileNumberBox As System.Windows.Forms.TextBox
        Friend WithEvents OkButton As VbPowerPack.ImageButton
        Friend WithEvents ActionPanel As System.Windows.Forms.Panel
        Friend WithEvents IdBox As System.Windows.Forms.TextBox
        Friend WithEvents DetailsButton As System.Windows.Forms.Button
        Friend WithEvents LeftPanel As System.Windows.Forms.Panel
        Friend WithEvents FooterPanel As System.Windows.Forms.Panel
        Friend WithEvents AccountNumberBox As System.Windows.Forms.TextBox
        Friend WithEvents AddButton As System.Windows.Forms.Button
        Friend WithEvents FileNumberBox As System.Windows.Forms.TextBox
        Friend WithEvents ReportButton As System.Windows.Forms.Button
        Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
        Friend WithEvents AccountGrid As System.Windows.Forms.DataGrid
        Friend WithEvents LoadButton As System.Windows.Forms.Button

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AccountForm))
            Me.LoadButton = New System.Windows.Forms.Button
            Me.AccountGrid = New System.Windows.Forms.DataGrid
            Me.IdBox = New System.Windows.Forms.TextBox
            Me.LeftPanel = New System.Windows.Forms.Panel
            Me.LogoPictureBox = New System.Windows.Forms.PictureBox
            Me.DetailsButton = New System.Windows.Forms.Button
            Me.AddButton = New System.Windows.Forms.Button
            Me.ReportButton = New System.Windows.Forms.Button
            Me.FileNumberBox = New System.Windows.Forms.TextBox
            Me.ReportFileNumberBox = New System.Windows.Forms.TextBox
            Me.AccountNumberBox = New System.Windows.Forms.TextBox
            Me.OkButton = New VbPowerPack.ImageButton
            Me.ActionPanel = New System.Windows.Forms.Panel
            Me.FooterPanel = New System.Windows.Forms.Panel
            CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'LoadButton
            '
            Me.LoadButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.LoadButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.LoadButton.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961820), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LoadButton.Location = New System.Drawing.Point(248, 256)
            Me.LoadButton.Name = App.Text.StringDecoder3.DecodeString(41961817)
            Me.LoadButton.Size = New System.Drawing.Size(152, 32)
            Me.LoadButton.TabIndex = 47
            Me.LoadButton.Text = App.Text.LookupTables2.Decode(41962258)
            '
            'AccountGrid
            '
            Me.AccountGrid.BackgroundColor = System.Drawing.SystemColors.ScrollBar
            Me.AccountGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.AccountGrid.CaptionVisible = False
            Me.AccountGrid.DataMember = App.Text.StringDecryptor2.GetString(41961846)
            Me.AccountGrid.Font = New System.Drawing.Font(App.Text.LookupTables4.Decode(41961847), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AccountGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.AccountGrid.Location = New System.Drawing.Point(8, 16)
            Me.AccountGrid.Name = App.Text.StringDecoder.GetString(41961917)
            Me.AccountGrid.ReadOnly = True
            Me.AccountGrid.Size = New System.Drawing.Size(808, 216)
            Me.AccountGrid.TabIndex = 48
            '
            'IdBox
            '
            Me.IdBox.Location = New System.Drawing.Point(112, 256)
            Me.IdBox.Name = App.Text.StringDecoder3.DecodeString(41961950)
            Me.IdBox.Size = New System.Drawing.Size(32, 20)
            Me.IdBox.TabIndex = 49
            Me.IdBox.Text = App.Text.StringDecoder2.GetString(41961792)
            '
            'LeftPanel
            '
            Me.LeftPanel.Location = New System.Drawing.Point(152, 248)
            Me.LeftPanel.Name = App.Text.LookupTables4.Decode(41961844)
            Me.LeftPanel.Size = New System.Drawing.Size(64, 40)
            Me.LeftPanel.TabIndex = 50
            '
            'LogoPictureBox
            '
            Me.LogoPictureBox.Image = CType(resources.GetObject(App.Text.StringDecoder3.DecodeString(41962459)), System.Drawing.Image)
            Me.LogoPictureBox.Location = New System.Drawing.Point(256, 264)
            Me.LogoPictureBox.Name = App.Text.LookupTables2.Decode(41962259)
            Me.LogoPictureBox.Size = New System.Drawing.Size(16, 16)
            Me.LogoPictureBox.TabIndex = 352
            Me.LogoPictureBox.TabStop = False
            '
            'DetailsButton
            '
            Me.DetailsButton.BackColor = System.Drawing.Color.Lime
            Me.DetailsButton.Enabled = False
            Me.DetailsButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.DetailsButton.Font = New System.Drawing.Font(App.Text.StringDecoder2.GetString(41961811), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DetailsButton.Location = New System.Drawing.Point(696, 240)
            Me.DetailsButton.Name = App.Text.StringDecoder3.DecodeString(41961933)
            Me.DetailsButton.Size = New System.Drawing.Size(56, 24)
            Me.DetailsButton.TabIndex = 354
            Me.DetailsButton.Text = App.Text.LookupTables2.Decode(41962268)
            '
            'AddButton
            '
            Me.AddButton.BackColor = System.Drawing.Color.Red
            Me.AddButton.Enabled = False
            Me.AddButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.AddButton.Font = New System.Drawing.Font(App.Text.StringDecryptor2.GetString(41961810), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.AddButton.Location = New System.Drawing.Point(760, 240)
            Me.AddButton.Name = App.Text.LookupTables.Decode(41962311)
            Me.AddButton.Size = New System.Drawing.Size(56, 24)
            Me.AddButton.TabIndex = 355
            Me.AddButton.Text = App.Text.StringDecoder.GetString(41962470)
            '
            'ReportButton
            '
            Me.ReportButton.BackColor = System.Drawing.Color.Red
            Me.ReportButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.ReportButton.Font = New System.Drawing.Font(App.Text.StringDecryptor.DecryptString(41961797), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ReportButton.ForeColor = System.Drawing.Color.WhiteSmoke
            Me.ReportButton.Location = New System.Drawing.Point(696, 272)
            Me.ReportButton.Name = App.Text.StringDecoder2.GetString(41961554)
            Me.ReportButton.Size = New System.Drawing.Size(120, 24)
            Me.ReportButton.TabIndex = 356
            Me.ReportButton.Text = App.Text.LookupTables4.Decode(41962261)
            '
            'FileNumberBox
            '
            Me.FileNumberBox.Location = New System.Drawing.Point(8, 256)
            Me.FileNumberBox.Name = App.Text.StringDecryptor.DecryptString(41962442)
            Me.FileNumberBox.Size = New System.Drawing.Size(40, 20)
            Me.FileNumberBox.TabIndex = 357
            Me.FileNumberBox.Text = App.Text.StringTable.Decode(41961797)
            '
            'ReportFileNumberBox
            '
            Me.ReportFileNumberBox.Location = New System.Drawing.Point(56, 256)
            Me.ReportFileNumberBox.Name = App.Text.LookupTables2.Decode(41962269)
            Me.ReportFileNumberBox.Size = New System.Drawing.Size(48, 20)
            Me.ReportFileNumberBox.TabIndex = 358
            Me.ReportFileNumberBox.Text = App.Text.StringDecoder3.DecodeString(41961823)
            '
            'AccountNumberBox
            '
            Me.AccountNumberBox.Location = New System.Drawing.Point(600, 256)
            Me.AccountNumberBox.Name = App.Text.LookupTables2.Decode(41962270)
            Me.AccountNumberBox.Size = New System.Drawing.Size(8, 20)
            Me.AccountNumberBox.TabIndex = 359
            Me.AccountNumberBox.Text = App.Text.LookupTables.Decode(41961839)
            '
            'OkButton
            '
            Me.OkButton.BackColor = System.Drawing.Color.Transparent
            Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.OkButton.HoverImage = CType(resources.GetObject(App.Text.StringDecoder3.DecodeString(41961756)), System.Drawing.Image)
            Me.OkButton.Location = New System.Drawing.Point(416, 256)
            Me.OkButton.Name = App.Text.LookupTables2.Decode(41961841)
            Me.OkButton.NormalImage = CType(resources.GetObject(App.Text.StringDecoder2.GetString(41961733)), System.Drawing.Image)
            Me.OkButton.PressedImage = CType(resources.GetObject(App.Text.LookupTables.Decode(41961729)), System.Drawing.Image)
            Me.OkButton.Size = New System.Drawing.Size(100, 32)
            Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
            Me.OkButton.TabIndex = 360
            Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'ActionPanel
            '
            Me.ActionPanel.Location = New System.Drawing.Point(544, 248)
            Me.ActionPanel.Name = App.Text.StringDecryptor2.GetString(41962247)
            Me.ActionPanel.Size = New System.Drawing.Size(88, 48)
            Me.ActionPanel.TabIndex = 361
            '
            'FooterPanel
            '
            Me.FooterPanel.Location = New System.Drawing.Point(8, 240)
            Me.FooterPanel.Name = App.Text.StringDecryptor2.GetString(41962240)
            Me.FooterPanel.Size = New System.Drawing.Size(144, 48)
            Me.FooterPanel.TabIndex = 362
            '
            'AccountForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(826, 302)
            Me.ControlBox = False
            Me.Controls.Add(Me.FooterPanel)
            Me.Controls.Add(Me.ActionPanel)
            Me.Controls.Add(Me.OkButton)
            Me.Controls.Add(Me.AccountNumberBox)
            Me.Controls.Add(Me.ReportFileNumberBox)
            Me.Controls.Add(Me.FileNumberBox)
            Me.Controls.Add(Me.ReportButton)
            Me.Controls.Add(Me.AddButton)
            Me.Controls.Add(Me.DetailsButton)
            Me.Controls.Add(Me.LogoPictureBox)
            Me.Controls.Add(Me.LeftPanel)
            Me.Controls.Add(Me.IdBox)
            Me.Controls.Add(Me.AccountGrid)
            Me.Controls.Add(Me.LoadButton)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = App.Text.LookupTables4.Decode(41962262)
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = App.Text.LookupTables2.Decode(41962271)
            CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub

#End Region

    End Class
End Namespace
