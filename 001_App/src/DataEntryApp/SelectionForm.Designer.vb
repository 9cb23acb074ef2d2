Namespace DataEntryApp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionForm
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
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGrid
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents SelectButton As VbPowerPack.ImageButton
    Friend WithEvents ClientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SelectionForm))
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ResultGrid = New System.Windows.Forms.DataGrid
        Me.OkButton = New VbPowerPack.ImageButton
        Me.SelectButton = New VbPowerPack.ImageButton
        Me.ClientTextBox = New System.Windows.Forms.TextBox
        Me.FooterPanel = New System.Windows.Forms.Panel
        Me.HeaderPanel.SuspendLayout()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.Black
        Me.HeaderPanel.Controls.Add(Me.TitleLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(16, 8)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(272, 32)
        Me.HeaderPanel.TabIndex = 31
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Yellow
        Me.TitleLabel.Location = New System.Drawing.Point(8, 8)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(264, 16)
        Me.TitleLabel.TabIndex = 28
        Me.TitleLabel.Text = "Select Client"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultGrid
        '
        Me.ResultGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ResultGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultGrid.CaptionVisible = False
        Me.ResultGrid.DataMember = ""
        Me.ResultGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultGrid.Location = New System.Drawing.Point(16, 40)
        Me.ResultGrid.Name = "DataGrid1"
        Me.ResultGrid.ReadOnly = True
        Me.ResultGrid.Size = New System.Drawing.Size(272, 216)
        Me.ResultGrid.TabIndex = 30
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(160, 272)
        Me.OkButton.Name = "ImageButton1"
        Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.OkButton.TabIndex = 244
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SelectButton
        '
        Me.SelectButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SelectButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.SelectButton.Location = New System.Drawing.Point(48, 272)
        Me.SelectButton.Name = "ImageButton2"
        Me.SelectButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.SelectButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.SelectButton.Size = New System.Drawing.Size(100, 32)
        Me.SelectButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SelectButton.TabIndex = 243
        Me.SelectButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ClientTextBox
        '
        Me.ClientTextBox.Location = New System.Drawing.Point(16, 272)
        Me.ClientTextBox.Name = "CLIENTBOX"
        Me.ClientTextBox.Size = New System.Drawing.Size(8, 20)
        Me.ClientTextBox.TabIndex = 245
        Me.ClientTextBox.Text = "TextBox1"
        '
        'FooterPanel
        '
        Me.FooterPanel.Location = New System.Drawing.Point(8, 264)
        Me.FooterPanel.Name = "Panel2"
        Me.FooterPanel.Size = New System.Drawing.Size(24, 32)
        Me.FooterPanel.TabIndex = 246
        '
        'SelectionForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(306, 318)
        Me.ControlBox = False
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.ClientTextBox)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.SelectButton)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.ResultGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SelectionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Navigator"
        Me.HeaderPanel.ResumeLayout(False)
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
