Namespace App.Export
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerGridForm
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
    Friend WithEvents CustomerGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents OkButton As VbPowerPack.ImageButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CustomerGridForm))
        Me.CustomerGrid = New System.Windows.Forms.DataGrid()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.OkButton = New VbPowerPack.ImageButton()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomerGrid
        '
        Me.CustomerGrid.AllowSorting = False
        Me.CustomerGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.CustomerGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerGrid.CaptionBackColor = System.Drawing.Color.Black
        Me.CustomerGrid.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerGrid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.CustomerGrid.DataMember = ""
        Me.CustomerGrid.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.CustomerGrid.Location = New System.Drawing.Point(0, 0)
        Me.CustomerGrid.Name = "CustomerGrid"
        Me.CustomerGrid.ReadOnly = True
        Me.CustomerGrid.Size = New System.Drawing.Size(512, 376)
        Me.CustomerGrid.TabIndex = 29
        Me.CustomerGrid.TabStop = False
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeleteButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Location = New System.Drawing.Point(128, 400)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(112, 32)
        Me.DeleteButton.TabIndex = 30
        Me.DeleteButton.Text = "REFRESH"
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(264, 400)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Strech
        Me.OkButton.TabIndex = 263
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CustomerGridForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(512, 446)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.CustomerGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CustomerGridForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View"
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
