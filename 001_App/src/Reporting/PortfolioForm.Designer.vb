Namespace Reporting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PortfolioForm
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
    Friend WithEvents PortfolioGrid As System.Windows.Forms.DataGrid
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PortfolioBox As System.Windows.Forms.TextBox
    Friend WithEvents ConfirmButton As VbPowerPack.ImageButton
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents ClientBox As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PortfolioForm))
        Me.PortfolioGrid = New System.Windows.Forms.DataGrid()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.PortfolioBox = New System.Windows.Forms.TextBox()
        Me.ClientBox = New System.Windows.Forms.TextBox()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.ConfirmButton = New VbPowerPack.ImageButton()
        CType(Me.PortfolioGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PortfolioGrid
        '
        Me.PortfolioGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.PortfolioGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortfolioGrid.CaptionVisible = False
        Me.PortfolioGrid.DataMember = "ASSIGNED_LOANS"
        Me.PortfolioGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.PortfolioGrid.Location = New System.Drawing.Point(16, 40)
        Me.PortfolioGrid.Name = "DataGrid2"
        Me.PortfolioGrid.ReadOnly = True
        Me.PortfolioGrid.Size = New System.Drawing.Size(496, 184)
        Me.PortfolioGrid.TabIndex = 30
        Me.PortfolioGrid.TabStop = False
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.Black
        Me.HeaderPanel.Controls.Add(Me.TitleLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(16, 8)
        Me.HeaderPanel.Name = "Panel3"
        Me.HeaderPanel.Size = New System.Drawing.Size(496, 32)
        Me.HeaderPanel.TabIndex = 31
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Yellow
        Me.TitleLabel.Location = New System.Drawing.Point(192, 8)
        Me.TitleLabel.Name = "Label2"
        Me.TitleLabel.Size = New System.Drawing.Size(104, 16)
        Me.TitleLabel.TabIndex = 35
        Me.TitleLabel.Text = "ASSIGN CLIENT"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortfolioBox
        '
        Me.PortfolioBox.Location = New System.Drawing.Point(352, 264)
        Me.PortfolioBox.Name = "PORTFOLIOBOX"
        Me.PortfolioBox.Size = New System.Drawing.Size(8, 20)
        Me.PortfolioBox.TabIndex = 70
        Me.PortfolioBox.Text = ""
        '
        'ClientBox
        '
        Me.ClientBox.Location = New System.Drawing.Point(344, 264)
        Me.ClientBox.Name = "CLIENTBOX"
        Me.ClientBox.Size = New System.Drawing.Size(8, 20)
        Me.ClientBox.TabIndex = 71
        Me.ClientBox.Text = ""
        '
        'FooterPanel
        '
        Me.FooterPanel.Location = New System.Drawing.Point(336, 256)
        Me.FooterPanel.Name = "Panel1"
        Me.FooterPanel.Size = New System.Drawing.Size(32, 32)
        Me.FooterPanel.TabIndex = 72
        '
        'ConfirmButton
        '
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ConfirmButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ConfirmButton.Location = New System.Drawing.Point(216, 256)
        Me.ConfirmButton.Name = "ImageButton1"
        Me.ConfirmButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ConfirmButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ConfirmButton.Size = New System.Drawing.Size(100, 32)
        Me.ConfirmButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ConfirmButton.TabIndex = 223
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PortfolioForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(530, 296)
        Me.ControlBox = False
        Me.Controls.Add(Me.ConfirmButton)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.ClientBox)
        Me.Controls.Add(Me.PortfolioBox)
        Me.Controls.Add(Me.PortfolioGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "CHOOSEPORTFOLIO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ASSIGN CLIENT"
        CType(Me.PortfolioGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
