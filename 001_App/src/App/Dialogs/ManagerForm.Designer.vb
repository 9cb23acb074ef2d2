Namespace App.Dialogs
Partial Class ManagerForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BONUSAFTERBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents MANAGERPASSWORDBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MANAGERLOGINNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MANAGERFULLNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ManagerForm))
        Me.Label45 = New System.Windows.Forms.Label
        Me.BONUSAFTERBOX = New System.Windows.Forms.TextBox
        Me.MANAGERPASSWORDBOX = New System.Windows.Forms.TextBox
        Me.MANAGERFULLNAMEBOX = New System.Windows.Forms.TextBox
        Me.MANAGERLOGINNAMEBOX = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(152, 152)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 24)
        Me.Label45.TabIndex = 241
        Me.Label45.Text = "%"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BONUSAFTERBOX
        '
        Me.BONUSAFTERBOX.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BONUSAFTERBOX.Location = New System.Drawing.Point(168, 152)
        Me.BONUSAFTERBOX.Name = "BONUSAFTERBOX"
        Me.BONUSAFTERBOX.Size = New System.Drawing.Size(184, 26)
        Me.BONUSAFTERBOX.TabIndex = 240
        Me.BONUSAFTERBOX.Text = "NESTVELL"
        '
        'MANAGERPASSWORDBOX
        '
        Me.MANAGERPASSWORDBOX.Font = New System.Drawing.Font("System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MANAGERPASSWORDBOX.Location = New System.Drawing.Point(152, 112)
        Me.MANAGERPASSWORDBOX.Name = "MANAGERPASSWORDBOX"
        Me.MANAGERPASSWORDBOX.Size = New System.Drawing.Size(200, 26)
        Me.MANAGERPASSWORDBOX.TabIndex = 238
        Me.MANAGERPASSWORDBOX.Text = "*******"
        '
        'MANAGERFULLNAMEBOX
        '
        Me.MANAGERFULLNAMEBOX.Font = New System.Drawing.Font("Microsoft Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MANAGERFULLNAMEBOX.Location = New System.Drawing.Point(152, 72)
        Me.MANAGERFULLNAMEBOX.Name = "MANAGERFULLNAMEBOX"
        Me.MANAGERFULLNAMEBOX.Size = New System.Drawing.Size(200, 26)
        Me.MANAGERFULLNAMEBOX.TabIndex = 236
        Me.MANAGERFULLNAMEBOX.Text = ""
        '
        'MANAGERLOGINNAMEBOX
        '
        Me.MANAGERLOGINNAMEBOX.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MANAGERLOGINNAMEBOX.ForeColor = System.Drawing.Color.Black
        Me.MANAGERLOGINNAMEBOX.Location = New System.Drawing.Point(152, 16)
        Me.MANAGERLOGINNAMEBOX.Name = "MANAGERLOGINNAMEBOX"
        Me.MANAGERLOGINNAMEBOX.Size = New System.Drawing.Size(200, 26)
        Me.MANAGERLOGINNAMEBOX.TabIndex = 232
        Me.MANAGERLOGINNAMEBOX.Text = "MANAGERNAME"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGray
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Malgun Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 23)
        Me.Label6.TabIndex = 239
        Me.Label6.Text = "BONUS AFTER"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 23)
        Me.Label3.TabIndex = 237
        Me.Label3.Text = "PASSWORD"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 23)
        Me.Label2.TabIndex = 235
        Me.Label2.Text = "LOGINNAME"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(392, 24)
        Me.Label1.TabIndex = 234
        Me.Label1.Text = "INSTRUCTIONS:             COMPLETE BELOW TO CREATE A NEW MANAGER ACCOUNT"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Yellow
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Malgun Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 23)
        Me.Label10.TabIndex = 233
        Me.Label10.Text = "NAME"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(72, 232)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton2.TabIndex = 243
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(192, 232)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton1.TabIndex = 242
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ManagerForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(368, 272)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.BONUSAFTERBOX)
        Me.Controls.Add(Me.MANAGERPASSWORDBOX)
        Me.Controls.Add(Me.MANAGERFULLNAMEBOX)
        Me.Controls.Add(Me.MANAGERLOGINNAMEBOX)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ManagerForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change Bonus Percentage Rate"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
