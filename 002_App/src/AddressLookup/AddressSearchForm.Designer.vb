Namespace AddressLookup
Partial Class AddressSearchForm
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents ImageButton13 As VbPowerPack.ImageButton
    Friend WithEvents ADDRESS2BOX As System.Windows.Forms.TextBox
    Friend WithEvents STATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents ZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents ADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AddressSearchForm))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.ImageButton13 = New VbPowerPack.ImageButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ADDRESSBOX = New System.Windows.Forms.TextBox
        Me.ADDRESS2BOX = New System.Windows.Forms.TextBox
        Me.CITYBOX = New System.Windows.Forms.TextBox
        Me.STATEBOX = New System.Windows.Forms.TextBox
        Me.ZIPBOX = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(512, 240)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 192
        Me.CheckBox1.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "CLICK HERE TO SEARCH")
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(336, 232)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(152, 32)
        Me.Button1.TabIndex = 190
        Me.Button1.Text = "ACCEPT ADDRESS"
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataGrid1.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(12, 11)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(812, 208)
        Me.DataGrid1.TabIndex = 189
        Me.DataGrid1.TabStop = False
        '
        'ImageButton13
        '
        Me.ImageButton13.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton13.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton13.HoverImage = CType(resources.GetObject("ImageButton13.HoverImage"), System.Drawing.Image)
        Me.ImageButton13.Location = New System.Drawing.Point(360, 280)
        Me.ImageButton13.Name = "ImageButton13"
        Me.ImageButton13.NormalImage = CType(resources.GetObject("ImageButton13.NormalImage"), System.Drawing.Image)
        Me.ImageButton13.PressedImage = CType(resources.GetObject("ImageButton13.PressedImage"), System.Drawing.Image)
        Me.ImageButton13.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton13.SizeMode = VbPowerPack.ImageButtonSizeMode.FitToContainer
        Me.ImageButton13.TabIndex = 188
        Me.ImageButton13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ADDRESSBOX
        '
        Me.ADDRESSBOX.Location = New System.Drawing.Point(32, 232)
        Me.ADDRESSBOX.Name = "ADDRESSBOX"
        Me.ADDRESSBOX.Size = New System.Drawing.Size(8, 20)
        Me.ADDRESSBOX.TabIndex = 193
        Me.ADDRESSBOX.Text = "ADDRESS"
        '
        'ADDRESS2BOX
        '
        Me.ADDRESS2BOX.Location = New System.Drawing.Point(40, 232)
        Me.ADDRESS2BOX.Name = "ADDRESS2BOX"
        Me.ADDRESS2BOX.Size = New System.Drawing.Size(8, 20)
        Me.ADDRESS2BOX.TabIndex = 194
        Me.ADDRESS2BOX.Text = "ADDRESS2"
        '
        'CITYBOX
        '
        Me.CITYBOX.Location = New System.Drawing.Point(48, 232)
        Me.CITYBOX.Name = "CITYBOX"
        Me.CITYBOX.Size = New System.Drawing.Size(8, 20)
        Me.CITYBOX.TabIndex = 195
        Me.CITYBOX.Text = "CITY"
        '
        'STATEBOX
        '
        Me.STATEBOX.Location = New System.Drawing.Point(56, 232)
        Me.STATEBOX.Name = "STATEBOX"
        Me.STATEBOX.Size = New System.Drawing.Size(8, 20)
        Me.STATEBOX.TabIndex = 196
        Me.STATEBOX.Text = "STATE"
        '
        'ZIPBOX
        '
        Me.ZIPBOX.Location = New System.Drawing.Point(64, 232)
        Me.ZIPBOX.Name = "ZIPBOX"
        Me.ZIPBOX.Size = New System.Drawing.Size(8, 20)
        Me.ZIPBOX.TabIndex = 197
        Me.ZIPBOX.Text = "ZIP"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(16, 224)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(72, 32)
        Me.Panel2.TabIndex = 198
        '
        'AddressSearchForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(834, 318)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ZIPBOX)
        Me.Controls.Add(Me.STATEBOX)
        Me.Controls.Add(Me.CITYBOX)
        Me.Controls.Add(Me.ADDRESS2BOX)
        Me.Controls.Add(Me.ADDRESSBOX)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.ImageButton13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "AddressSearchForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
End Namespace
