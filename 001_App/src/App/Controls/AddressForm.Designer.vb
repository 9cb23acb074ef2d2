Namespace App.Controls
Partial Class AddressForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents STATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NAMEBOX As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AddressForm))
        Me.NAMEBOX = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ADDRESSBOX = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CITYBOX = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.STATEBOX = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ZIPBOX = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'NAMEBOX
        '
        Me.NAMEBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NAMEBOX.ForeColor = System.Drawing.Color.Black
        Me.NAMEBOX.Location = New System.Drawing.Point(152, 40)
        Me.NAMEBOX.Name = "NAMEBOX"
        Me.NAMEBOX.Size = New System.Drawing.Size(200, 26)
        Me.NAMEBOX.TabIndex = 201
        Me.NAMEBOX.Text = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Yellow
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 23)
        Me.Label10.TabIndex = 202
        Me.Label10.Text = "USER NAME"
        '
        'ADDRESSBOX
        '
        Me.ADDRESSBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADDRESSBOX.ForeColor = System.Drawing.Color.Black
        Me.ADDRESSBOX.Location = New System.Drawing.Point(152, 88)
        Me.ADDRESSBOX.Name = "ADDRESSBOX"
        Me.ADDRESSBOX.Size = New System.Drawing.Size(200, 26)
        Me.ADDRESSBOX.TabIndex = 203
        Me.ADDRESSBOX.Text = "PASSWORD"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 23)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "PASSWORD"
        '
        'CITYBOX
        '
        Me.CITYBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CITYBOX.ForeColor = System.Drawing.Color.Black
        Me.CITYBOX.Location = New System.Drawing.Point(152, 128)
        Me.CITYBOX.Name = "CITYBOX"
        Me.CITYBOX.Size = New System.Drawing.Size(200, 26)
        Me.CITYBOX.TabIndex = 209
        Me.CITYBOX.Text = "LEVEL"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 23)
        Me.Label2.TabIndex = 210
        Me.Label2.Text = "LEVEL"
        '
        'STATEBOX
        '
        Me.STATEBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STATEBOX.ForeColor = System.Drawing.Color.Black
        Me.STATEBOX.Location = New System.Drawing.Point(152, 168)
        Me.STATEBOX.Name = "STATEBOX"
        Me.STATEBOX.Size = New System.Drawing.Size(200, 26)
        Me.STATEBOX.TabIndex = 211
        Me.STATEBOX.Text = "EMAIL"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 23)
        Me.Label3.TabIndex = 212
        Me.Label3.Text = "EMAIL"
        '
        'ZIPBOX
        '
        Me.ZIPBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZIPBOX.ForeColor = System.Drawing.Color.Black
        Me.ZIPBOX.Location = New System.Drawing.Point(152, 208)
        Me.ZIPBOX.Name = "ZIPBOX"
        Me.ZIPBOX.Size = New System.Drawing.Size(104, 26)
        Me.ZIPBOX.TabIndex = 213
        Me.ZIPBOX.Text = "ACTIVE"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 23)
        Me.Label4.TabIndex = 214
        Me.Label4.Text = "ACTIVE"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(190, 256)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton2.TabIndex = 265
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(80, 256)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton1.TabIndex = 264
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'AddressForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(368, 296)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.ZIPBOX)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.STATEBOX)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CITYBOX)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ADDRESSBOX)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NAMEBOX)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "AddUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create User"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
