Namespace App.LinkEditor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenuForm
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
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents SecondMenuButton As System.Windows.Forms.Button
    Friend WithEvents TwelfthMenuButton As System.Windows.Forms.Button
    Friend WithEvents ThirdMenuButton As System.Windows.Forms.Button
    Friend WithEvents FirstMenuButton As System.Windows.Forms.Button
    Friend WithEvents FourthMenuButton As System.Windows.Forms.Button
    Friend WithEvents EleventhMenuButton As System.Windows.Forms.Button
    Friend WithEvents SeventhMenuButton As System.Windows.Forms.Button
    Friend WithEvents MenuBlendPanel As VbPowerPack.BlendPanel
    Friend WithEvents TenthMenuButton As System.Windows.Forms.Button
    Friend WithEvents SixthMenuButton As System.Windows.Forms.Button
    Friend WithEvents SidebarPanel As System.Windows.Forms.Panel
    Friend WithEvents NinthMenuButton As System.Windows.Forms.Button
    Friend WithEvents EighthMenuButton As System.Windows.Forms.Button
    Friend WithEvents FifthMenuButton As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainMenuForm))
        Me.SidebarPanel = New System.Windows.Forms.Panel
        Me.MenuBlendPanel = New VbPowerPack.BlendPanel
        Me.TwelfthMenuButton = New System.Windows.Forms.Button
        Me.EleventhMenuButton = New System.Windows.Forms.Button
        Me.TenthMenuButton = New System.Windows.Forms.Button
        Me.NinthMenuButton = New System.Windows.Forms.Button
        Me.SeventhMenuButton = New System.Windows.Forms.Button
        Me.EighthMenuButton = New System.Windows.Forms.Button
        Me.SixthMenuButton = New System.Windows.Forms.Button
        Me.FifthMenuButton = New System.Windows.Forms.Button
        Me.FourthMenuButton = New System.Windows.Forms.Button
        Me.ThirdMenuButton = New System.Windows.Forms.Button
        Me.SecondMenuButton = New System.Windows.Forms.Button
        Me.FirstMenuButton = New System.Windows.Forms.Button
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.SidebarPanel.SuspendLayout()
        Me.MenuBlendPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'SidebarPanel
        '
        Me.SidebarPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SidebarPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SidebarPanel.Controls.Add(Me.MenuBlendPanel)
        Me.SidebarPanel.Location = New System.Drawing.Point(0, 0)
        Me.SidebarPanel.Name = "SidebarPanel"
        Me.SidebarPanel.Size = New System.Drawing.Size(176, 736)
        Me.SidebarPanel.TabIndex = 0
        '
        'MenuBlendPanel
        '
        Me.MenuBlendPanel.Blend = New VbPowerPack.BlendFill(CType(0, VbPowerPack.BlendStyle), System.Drawing.SystemColors.ControlLight, System.Drawing.SystemColors.Control)
        Me.MenuBlendPanel.Controls.Add(Me.TwelfthMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.EleventhMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.TenthMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.NinthMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.SeventhMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.EighthMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.SixthMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.FifthMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.FourthMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.ThirdMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.SecondMenuButton)
        Me.MenuBlendPanel.Controls.Add(Me.FirstMenuButton)
        Me.MenuBlendPanel.Location = New System.Drawing.Point(0, 0)
        Me.MenuBlendPanel.Name = "MenuBlendPanel"
        Me.MenuBlendPanel.Size = New System.Drawing.Size(176, 736)
        Me.MenuBlendPanel.TabIndex = 0
        '
        'TwelfthMenuButton
        '
        Me.TwelfthMenuButton.BackColor = System.Drawing.Color.White
        Me.TwelfthMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TwelfthMenuButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwelfthMenuButton.Location = New System.Drawing.Point(8, 648)
        Me.TwelfthMenuButton.Name = "TwelfthMenuButton"
        Me.TwelfthMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.TwelfthMenuButton.TabIndex = 13
        Me.TwelfthMenuButton.Text = "Collection Agencies"
        Me.TwelfthMenuButton.Visible = False
        '
        'EleventhMenuButton
        '
        Me.EleventhMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EleventhMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EleventhMenuButton.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleventhMenuButton.Location = New System.Drawing.Point(8, 592)
        Me.EleventhMenuButton.Name = "EleventhMenuButton"
        Me.EleventhMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.EleventhMenuButton.TabIndex = 12
        Me.EleventhMenuButton.Text = "Admin"
        '
        'TenthMenuButton
        '
        Me.TenthMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TenthMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TenthMenuButton.Font = New System.Drawing.Font("Century Schoolbook", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TenthMenuButton.Location = New System.Drawing.Point(8, 536)
        Me.TenthMenuButton.Name = "TenthMenuButton"
        Me.TenthMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.TenthMenuButton.TabIndex = 11
        Me.TenthMenuButton.Text = "Utilities"
        '
        'NinthMenuButton
        '
        Me.NinthMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NinthMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NinthMenuButton.Font = New System.Drawing.Font("Bell MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NinthMenuButton.Location = New System.Drawing.Point(8, 480)
        Me.NinthMenuButton.Name = "NinthMenuButton"
        Me.NinthMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.NinthMenuButton.TabIndex = 10
        Me.NinthMenuButton.Text = "Shortcuts"
        '
        'SeventhMenuButton
        '
        Me.SeventhMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeventhMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SeventhMenuButton.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhMenuButton.Location = New System.Drawing.Point(8, 368)
        Me.SeventhMenuButton.Name = "SeventhMenuButton"
        Me.SeventhMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.SeventhMenuButton.TabIndex = 9
        Me.SeventhMenuButton.Text = "Tools"
        '
        'EighthMenuButton
        '
        Me.EighthMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EighthMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EighthMenuButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthMenuButton.Location = New System.Drawing.Point(8, 424)
        Me.EighthMenuButton.Name = "EighthMenuButton"
        Me.EighthMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.EighthMenuButton.TabIndex = 7
        Me.EighthMenuButton.Text = "Collections"
        '
        'SixthMenuButton
        '
        Me.SixthMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SixthMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SixthMenuButton.Font = New System.Drawing.Font("Rockwell", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthMenuButton.Location = New System.Drawing.Point(8, 312)
        Me.SixthMenuButton.Name = "SixthMenuButton"
        Me.SixthMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.SixthMenuButton.TabIndex = 6
        Me.SixthMenuButton.Text = "Payments"
        '
        'FifthMenuButton
        '
        Me.FifthMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FifthMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FifthMenuButton.Font = New System.Drawing.Font("Bell MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthMenuButton.Location = New System.Drawing.Point(8, 256)
        Me.FifthMenuButton.Name = "FifthMenuButton"
        Me.FifthMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.FifthMenuButton.TabIndex = 5
        Me.FifthMenuButton.Text = "Biz Partners"
        '
        'FourthMenuButton
        '
        Me.FourthMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FourthMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FourthMenuButton.Font = New System.Drawing.Font("Century Schoolbook", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthMenuButton.Location = New System.Drawing.Point(8, 200)
        Me.FourthMenuButton.Name = "FourthMenuButton"
        Me.FourthMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.FourthMenuButton.TabIndex = 4
        Me.FourthMenuButton.Text = "Daily Run"
        '
        'ThirdMenuButton
        '
        Me.ThirdMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ThirdMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThirdMenuButton.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdMenuButton.Location = New System.Drawing.Point(8, 144)
        Me.ThirdMenuButton.Name = "ThirdMenuButton"
        Me.ThirdMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.ThirdMenuButton.TabIndex = 3
        Me.ThirdMenuButton.Text = "Accounts"
        '
        'SecondMenuButton
        '
        Me.SecondMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecondMenuButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondMenuButton.Location = New System.Drawing.Point(8, 88)
        Me.SecondMenuButton.Name = "SecondMenuButton"
        Me.SecondMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.SecondMenuButton.TabIndex = 1
        Me.SecondMenuButton.Text = "Members"
        '
        'FirstMenuButton
        '
        Me.FirstMenuButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FirstMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstMenuButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstMenuButton.Location = New System.Drawing.Point(8, 32)
        Me.FirstMenuButton.Name = "FirstMenuButton"
        Me.FirstMenuButton.Size = New System.Drawing.Size(152, 40)
        Me.FirstMenuButton.TabIndex = 0
        Me.FirstMenuButton.Text = "New Member"
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.ContentPanel.Location = New System.Drawing.Point(176, 0)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(848, 736)
        Me.ContentPanel.TabIndex = 2
        '
        'MainMenuForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.SidebarPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainMenuForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "COLLECTIONS SYSTEM 3.0 | MAX ADMIN"
        Me.SidebarPanel.ResumeLayout(False)
        Me.MenuBlendPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
