Namespace App.Login
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesEntryForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents CellPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SalesmanNameBox As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SalesEntryForm))
        Me.NotesBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ZipBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.StateBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SalesmanNameBox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.CellPhoneBox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'NotesBox
        '
        Me.NotesBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesBox.Font = New System.Drawing.Font(ChrW(3648).ToString & ChrW(3612).ToString & ChrW(3612).ToString & ChrW(3614).ToString & ChrW(3611).ToString & ChrW(3618).ToString & ChrW(3594).ToString & ChrW(3618).ToString & ChrW(3648).ToString & ChrW(3617).ToString & ChrW(3585).ToString & ChrW(3634).ToString & ChrW(3656).ToString & ChrW(3657).ToString & ChrW(3604).ToString & _
                ChrW(3611).ToString & ChrW(3655).ToString & ChrW(3651).ToString, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesBox.Location = New System.Drawing.Point(320, 136)
        Me.NotesBox.Multiline = True
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesBox.Size = New System.Drawing.Size(240, 64)
        Me.NotesBox.TabIndex = 202
        Me.NotesBox.Text = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font(ChrW(3619).ToString & ChrW(3634).ToString & ChrW(3618).ToString & ChrW(3648).ToString & ChrW(3629).ToString & ChrW(3637).ToString & ChrW(3618).ToString & ChrW(3604).ToString, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(376, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 23)
        Me.Label7.TabIndex = 209
        Me.Label7.Text = "เบอร์ถือ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PhoneBox
        '
        Me.PhoneBox.Font = New System.Drawing.Font(ChrW(3650).ToString & ChrW(3607).ToString & ChrW(3619).ToString, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneBox.ForeColor = System.Drawing.Color.Black
        Me.PhoneBox.Location = New System.Drawing.Point(408, 21)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Size = New System.Drawing.Size(152, 23)
        Me.PhoneBox.TabIndex = 201
        Me.PhoneBox.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font(ChrW(3610).ToString & ChrW(3619).ToString & ChrW(3636).ToString & ChrW(3625).ToString & ChrW(3633).ToString & ChrW(3607).ToString, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(320, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 23)
        Me.Label5.TabIndex = 208
        Me.Label5.Text = "บริษัท"
        '
        'ZipBox
        '
        Me.ZipBox.Font = New System.Drawing.Font(ChrW(3610).ToString & ChrW(3657).ToString & ChrW(3634).ToString & ChrW(3609).ToString, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipBox.ForeColor = System.Drawing.Color.Black
        Me.ZipBox.Location = New System.Drawing.Point(136, 176)
        Me.ZipBox.Name = "ZipBox"
        Me.ZipBox.Size = New System.Drawing.Size(104, 23)
        Me.ZipBox.TabIndex = 200
        Me.ZipBox.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font(ChrW(3623).ToString & ChrW(3636).ToString & ChrW(3609).ToString, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 23)
        Me.Label4.TabIndex = 207
        Me.Label4.Text = "การเงิน"
        '
        'StateBox
        '
        Me.StateBox.Font = New System.Drawing.Font(ChrW(3626).ToString & ChrW(3634).ToString & ChrW(3586).ToString & ChrW(3634).ToString, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateBox.ForeColor = System.Drawing.Color.Black
        Me.StateBox.Location = New System.Drawing.Point(136, 136)
        Me.StateBox.Name = "StateBox"
        Me.StateBox.Size = New System.Drawing.Size(168, 23)
        Me.StateBox.TabIndex = 199
        Me.StateBox.Text = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font(ChrW(3610).ToString & ChrW(3629).ToString, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 23)
        Me.Label3.TabIndex = 206
        Me.Label3.Text = "ภาค"
        '
        'CityBox
        '
        Me.CityBox.Font = New System.Drawing.Font(ChrW(3626).ToString & ChrW(3634).ToString & ChrW(3618).ToString, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityBox.ForeColor = System.Drawing.Color.Black
        Me.CityBox.Location = New System.Drawing.Point(136, 96)
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Size = New System.Drawing.Size(168, 23)
        Me.CityBox.TabIndex = 198
        Me.CityBox.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font(ChrW(3648).ToString & ChrW(3614).ToString & ChrW(3637).ToString & ChrW(3618).ToString & ChrW(3591).ToString, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 23)
        Me.Label2.TabIndex = 205
        Me.Label2.Text = "เซลล์"
        '
        'AddressBox
        '
        Me.AddressBox.Font = New System.Drawing.Font(ChrW(3626).ToString & ChrW(3634).ToString & ChrW(3618).ToString & ChrW(3607).ToString & ChrW(3634).ToString & ChrW(3591).ToString, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressBox.ForeColor = System.Drawing.Color.Black
        Me.AddressBox.Location = New System.Drawing.Point(136, 56)
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Size = New System.Drawing.Size(168, 23)
        Me.AddressBox.TabIndex = 197
        Me.AddressBox.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font(ChrW(3626).ToString & ChrW(3634).ToString & ChrW(3618).ToString, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 23)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "สาย"
        '
        'SalesmanNameBox
        '
        Me.SalesmanNameBox.Font = New System.Drawing.Font(ChrW(3650).ToString & ChrW(3607).ToString & ChrW(3619).ToString, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesmanNameBox.ForeColor = System.Drawing.Color.Black
        Me.SalesmanNameBox.Location = New System.Drawing.Point(136, 21)
        Me.SalesmanNameBox.Name = "SalesmanNameBox"
        Me.SalesmanNameBox.Size = New System.Drawing.Size(168, 23)
        Me.SalesmanNameBox.TabIndex = 196
        Me.SalesmanNameBox.Text = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Yellow
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font(ChrW(3594).ToString & ChrW(3637).ToString & ChrW(3656).ToString & ChrW(3629).ToString, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 23)
        Me.Label10.TabIndex = 203
        Me.Label10.Text = "ชื่อ"
        '
        'CellPhoneBox
        '
        Me.CellPhoneBox.Font = New System.Drawing.Font(ChrW(3592).ToString & ChrW(3633).ToString & ChrW(3591).ToString & ChrW(3627).ToString & ChrW(3623).ToString & ChrW(3633).ToString, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellPhoneBox.ForeColor = System.Drawing.Color.Black
        Me.CellPhoneBox.Location = New System.Drawing.Point(408, 56)
        Me.CellPhoneBox.Name = "CellPhoneBox"
        Me.CellPhoneBox.Size = New System.Drawing.Size(152, 23)
        Me.CellPhoneBox.TabIndex = 210
        Me.CellPhoneBox.Text = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGray
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font(ChrW(3610).ToString & ChrW(3619).ToString & ChrW(3619).ToString & ChrW(3604).ToString & ChrW(3633).ToString, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(320, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 23)
        Me.Label6.TabIndex = 211
        Me.Label6.Text = "จังหวัด"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(176, 224)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton2.TabIndex = 213
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(296, 224)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ImageButton1.TabIndex = 212
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SalesEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(576, 266)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.CellPhoneBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NotesBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PhoneBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StateBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SalesmanNameBox)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SalesEntryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Investigator"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
