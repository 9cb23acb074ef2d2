Namespace AddressLookup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistrationForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RegistrationForm))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioOption12 = New System.Windows.Forms.RadioButton
        Me.RadioOption10 = New System.Windows.Forms.RadioButton
        Me.RadioOption8 = New System.Windows.Forms.RadioButton
        Me.RadioOption7 = New System.Windows.Forms.RadioButton
        Me.RadioOption6 = New System.Windows.Forms.RadioButton
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.LblPhoneNumber = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioOption11 = New System.Windows.Forms.RadioButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RadioOption5 = New System.Windows.Forms.RadioButton
        Me.RadioOption4 = New System.Windows.Forms.RadioButton
        Me.RadioOption3 = New System.Windows.Forms.RadioButton
        Me.RadioOption2 = New System.Windows.Forms.RadioButton
        Me.RadioOption1 = New System.Windows.Forms.RadioButton
        Me.RadioOption9 = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioOption12)
        Me.GroupBox2.Controls.Add(Me.RadioOption10)
        Me.GroupBox2.Controls.Add(Me.RadioOption8)
        Me.GroupBox2.Controls.Add(Me.RadioOption7)
        Me.GroupBox2.Controls.Add(Me.RadioOption6)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(233, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 200)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "MONEY"
        '
        'RadioOption12
        '
        Me.RadioOption12.Location = New System.Drawing.Point(16, 120)
        Me.RadioOption12.Name = "RadioOption12"
        Me.RadioOption12.Size = New System.Drawing.Size(136, 24)
        Me.RadioOption12.TabIndex = 7
        Me.RadioOption12.Text = "PAY ON DISPATCH"
        '
        'RadioOption10
        '
        Me.RadioOption10.Location = New System.Drawing.Point(16, 152)
        Me.RadioOption10.Name = "RadioOption10"
        Me.RadioOption10.Size = New System.Drawing.Size(64, 24)
        Me.RadioOption10.TabIndex = 4
        Me.RadioOption10.Text = "CARD"
        '
        'RadioOption8
        '
        Me.RadioOption8.Location = New System.Drawing.Point(16, 88)
        Me.RadioOption8.Name = "RadioOption8"
        Me.RadioOption8.Size = New System.Drawing.Size(152, 24)
        Me.RadioOption8.TabIndex = 2
        Me.RadioOption8.Text = "DEBIT/DIGI-CASH"
        '
        'RadioOption7
        '
        Me.RadioOption7.Location = New System.Drawing.Point(16, 56)
        Me.RadioOption7.Name = "RadioOption7"
        Me.RadioOption7.Size = New System.Drawing.Size(144, 24)
        Me.RadioOption7.TabIndex = 1
        Me.RadioOption7.Text = "GOLD"
        '
        'RadioOption6
        '
        Me.RadioOption6.Checked = True
        Me.RadioOption6.Location = New System.Drawing.Point(16, 24)
        Me.RadioOption6.Name = "RadioOption6"
        Me.RadioOption6.Size = New System.Drawing.Size(160, 24)
        Me.RadioOption6.TabIndex = 0
        Me.RadioOption6.TabStop = True
        Me.RadioOption6.Text = "CASH ON DROP"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(88, 152)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 26)
        Me.TextBox2.TabIndex = 6
        Me.TextBox2.Text = ""
        '
        'LblPhoneNumber
        '
        Me.LblPhoneNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPhoneNumber.Location = New System.Drawing.Point(88, 32)
        Me.LblPhoneNumber.Name = "LblPhoneNumber"
        Me.LblPhoneNumber.Size = New System.Drawing.Size(120, 23)
        Me.LblPhoneNumber.TabIndex = 43
        Me.LblPhoneNumber.Text = "CARD NUMBER"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioOption11)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.RadioOption5)
        Me.GroupBox1.Controls.Add(Me.RadioOption4)
        Me.GroupBox1.Controls.Add(Me.RadioOption3)
        Me.GroupBox1.Controls.Add(Me.RadioOption2)
        Me.GroupBox1.Controls.Add(Me.RadioOption1)
        Me.GroupBox1.Controls.Add(Me.RadioOption9)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 200)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PAYMENT"
        '
        'RadioOption11
        '
        Me.RadioOption11.Location = New System.Drawing.Point(128, 56)
        Me.RadioOption11.Name = "RadioOption11"
        Me.RadioOption11.Size = New System.Drawing.Size(80, 24)
        Me.RadioOption11.TabIndex = 6
        Me.RadioOption11.Text = "MEMBER"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(80, 152)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 26)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.Text = ""
        '
        'RadioOption5
        '
        Me.RadioOption5.Location = New System.Drawing.Point(8, 152)
        Me.RadioOption5.Name = "RadioOption5"
        Me.RadioOption5.Size = New System.Drawing.Size(64, 24)
        Me.RadioOption5.TabIndex = 4
        Me.RadioOption5.Text = "CARD"
        '
        'RadioOption4
        '
        Me.RadioOption4.Location = New System.Drawing.Point(8, 120)
        Me.RadioOption4.Name = "RadioOption4"
        Me.RadioOption4.TabIndex = 3
        Me.RadioOption4.Text = "CHEQUE"
        '
        'RadioOption3
        '
        Me.RadioOption3.Location = New System.Drawing.Point(8, 88)
        Me.RadioOption3.Name = "RadioOption3"
        Me.RadioOption3.Size = New System.Drawing.Size(128, 24)
        Me.RadioOption3.TabIndex = 2
        Me.RadioOption3.Text = "DEBIT/DIGI-CASH"
        '
        'RadioOption2
        '
        Me.RadioOption2.Location = New System.Drawing.Point(8, 56)
        Me.RadioOption2.Name = "RadioOption2"
        Me.RadioOption2.TabIndex = 1
        Me.RadioOption2.Text = "GOLD"
        '
        'RadioOption1
        '
        Me.RadioOption1.Checked = True
        Me.RadioOption1.Location = New System.Drawing.Point(8, 24)
        Me.RadioOption1.Name = "RadioOption1"
        Me.RadioOption1.TabIndex = 0
        Me.RadioOption1.TabStop = True
        Me.RadioOption1.Text = "CASH"
        '
        'RadioOption9
        '
        Me.RadioOption9.Location = New System.Drawing.Point(128, 24)
        Me.RadioOption9.Name = "RadioOption9"
        Me.RadioOption9.Size = New System.Drawing.Size(80, 24)
        Me.RadioOption9.TabIndex = 3
        Me.RadioOption9.Text = "CASH"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(256, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 24)
        Me.Label3.TabIndex = 147
        Me.Label3.Text = "§"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(208, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 24)
        Me.Label1.TabIndex = 146
        Me.Label1.Text = "§"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(328, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 24)
        Me.Label5.TabIndex = 145
        Me.Label5.Text = "/"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(272, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 24)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "CARD NUMBER"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(344, 32)
        Me.TextBox3.MaxLength = 4
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(32, 20)
        Me.TextBox3.TabIndex = 143
        Me.TextBox3.Text = "§"
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Location = New System.Drawing.Point(288, 32)
        Me.TextBox4.MaxLength = 3
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(32, 20)
        Me.TextBox4.TabIndex = 142
        Me.TextBox4.Text = "§"
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Location = New System.Drawing.Point(224, 32)
        Me.TextBox5.MaxLength = 4
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(32, 20)
        Me.TextBox5.TabIndex = 141
        Me.TextBox5.Text = ""
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(232, 320)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton2.TabIndex = 404
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(120, 320)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 403
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RegistrationForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(458, 360)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.LblPhoneNumber)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "RegistrationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add a voucher card...."
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadioOption8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioOption10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioOption12 As System.Windows.Forms.RadioButton
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents RadioOption7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioOption6 As System.Windows.Forms.RadioButton
    Friend WithEvents LblPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioOption11 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents RadioOption9 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RadioOption1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioOption4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioOption3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioOption5 As System.Windows.Forms.RadioButton

End Class
End Namespace
