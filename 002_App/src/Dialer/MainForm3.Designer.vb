Namespace Dialer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm3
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

    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents Grid As System.Windows.Forms.DataGrid
    Friend WithEvents LoginButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As VbPowerPack.ImageButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm3))
        Me.Grid = New System.Windows.Forms.DataGrid
        Me.ExitButton = New VbPowerPack.ImageButton
        Me.LoginButton = New System.Windows.Forms.Button
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.TopPanel = New System.Windows.Forms.Panel
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid
        '
        Me.Grid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Grid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Grid.CaptionFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.CaptionVisible = False
        Me.Grid.DataMember = ""
        Me.Grid.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid.Location = New System.Drawing.Point(16, 56)
        Me.Grid.Name = "DataGrid1"
        Me.Grid.Size = New System.Drawing.Size(976, 616)
        Me.Grid.TabIndex = 0
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ExitButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ExitButton.Location = New System.Drawing.Point(904, 8)
        Me.ExitButton.Name = "ImageButton2"
        Me.ExitButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ExitButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ExitButton.Size = New System.Drawing.Size(100, 32)
        Me.ExitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ExitButton.TabIndex = 175
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LoginButton
        '
        Me.LoginButton.BackColor = System.Drawing.Color.Red
        Me.LoginButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LoginButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginButton.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LoginButton.Location = New System.Drawing.Point(256, 8)
        Me.LoginButton.Name = "Button2"
        Me.LoginButton.Size = New System.Drawing.Size(168, 40)
        Me.LoginButton.TabIndex = 176
        Me.LoginButton.Text = "DELETE COMMENT"
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.Orange
        Me.DeleteButton.Enabled = False
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DeleteButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.ForeColor = System.Drawing.Color.Black
        Me.DeleteButton.Location = New System.Drawing.Point(528, 8)
        Me.DeleteButton.Name = "Button1"
        Me.DeleteButton.Size = New System.Drawing.Size(136, 40)
        Me.DeleteButton.TabIndex = 177
        Me.DeleteButton.Text = "EDIT COMMENT"
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(32, 16)
        Me.IdBox.Name = "IDBOX"
        Me.IdBox.Size = New System.Drawing.Size(24, 20)
        Me.IdBox.TabIndex = 178
        Me.IdBox.Text = "4"
        '
        'TopPanel
        '
        Me.TopPanel.Location = New System.Drawing.Point(24, 8)
        Me.TopPanel.Name = "Panel1"
        Me.TopPanel.Size = New System.Drawing.Size(48, 32)
        Me.TopPanel.TabIndex = 179
        '
        'MainForm3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.ControlBox = False
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.IdBox)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.LoginButton)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.Grid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "EDIT_COMMENT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ASSIGNED COMMENTS"
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
