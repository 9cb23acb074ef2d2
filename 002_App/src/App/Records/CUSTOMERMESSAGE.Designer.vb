Namespace App.Records
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class CUSTOMERMESSAGE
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

        Friend WithEvents Button1 As System.Windows.Forms.Button
        Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
        Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
        Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
        Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents PATHBOX As System.Windows.Forms.TextBox
        Friend WithEvents SKIPBOX As System.Windows.Forms.TextBox
        Friend WithEvents DESCRIPTIONBOX As System.Windows.Forms.TextBox
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CUSTOMERMESSAGE))
            Me.SKIPBOX = New System.Windows.Forms.TextBox
            Me.ImageButton2 = New VbPowerPack.ImageButton
            Me.ImageButton1 = New VbPowerPack.ImageButton
            Me.DESCRIPTIONBOX = New System.Windows.Forms.TextBox
            Me.Label1 = New System.Windows.Forms.Label
            Me.Button1 = New System.Windows.Forms.Button
            Me.PATHBOX = New System.Windows.Forms.TextBox
            Me.CheckBox1 = New System.Windows.Forms.CheckBox
            Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
            Me.SuspendLayout()
            '
            'SKIPBOX
            '
            Me.SKIPBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.SKIPBOX.Location = New System.Drawing.Point(8, 88)
            Me.SKIPBOX.Multiline = True
            Me.SKIPBOX.Name = "AboutWebLabel"
            Me.SKIPBOX.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.SKIPBOX.Size = New System.Drawing.Size(472, 272)
            Me.SKIPBOX.TabIndex = 0
            Me.SKIPBOX.TabStop = False
            Me.SKIPBOX.Text = "John Smith "
            '
            'ImageButton2
            '
            Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
            Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ImageButton2.HoverImage = CType(resources.GetObject("cmdOK_hover"), System.Drawing.Image)
            Me.ImageButton2.Location = New System.Drawing.Point(256, 456)
            Me.ImageButton2.Name = "cmdOK"
            Me.ImageButton2.NormalImage = CType(resources.GetObject("cmdOK_norm"), System.Drawing.Image)
            Me.ImageButton2.PressedImage = CType(resources.GetObject("cmdOK_press"), System.Drawing.Image)
            Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
            Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
            Me.ImageButton2.TabIndex = 47
            Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'ImageButton1
            '
            Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
            Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ImageButton1.HoverImage = CType(resources.GetObject("cmdsave_hover"), System.Drawing.Image)
            Me.ImageButton1.Location = New System.Drawing.Point(136, 456)
            Me.ImageButton1.Name = "cmdsave"
            Me.ImageButton1.NormalImage = CType(resources.GetObject("cmdsave_norm"), System.Drawing.Image)
            Me.ImageButton1.PressedImage = CType(resources.GetObject("cmdsave_press"), System.Drawing.Image)
            Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
            Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
            Me.ImageButton1.TabIndex = 46
            Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'DESCRIPTIONBOX
            '
            Me.DESCRIPTIONBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.DESCRIPTIONBOX.Location = New System.Drawing.Point(112, 40)
            Me.DESCRIPTIONBOX.Name = "CATEGORYBOX"
            Me.DESCRIPTIONBOX.Size = New System.Drawing.Size(312, 20)
            Me.DESCRIPTIONBOX.TabIndex = 347
            Me.DESCRIPTIONBOX.Text = ""
            '
            'Label1
            '
            Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1.ForeColor = System.Drawing.Color.Black
            Me.Label1.Location = New System.Drawing.Point(24, 40)
            Me.Label1.Name = "Label15"
            Me.Label1.Size = New System.Drawing.Size(88, 24)
            Me.Label1.TabIndex = 346
            Me.Label1.Text = "عنوان الرساله"
            Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Button1
            '
            Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
            Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Button1.Enabled = False
            Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button1.Location = New System.Drawing.Point(376, 408)
            Me.Button1.Name = "Button4"
            Me.Button1.Size = New System.Drawing.Size(48, 24)
            Me.Button1.TabIndex = 353
            Me.Button1.Text = "..."
            '
            'PATHBOX
            '
            Me.PATHBOX.Enabled = False
            Me.PATHBOX.Location = New System.Drawing.Point(88, 408)
            Me.PATHBOX.Name = "PATHBOX"
            Me.PATHBOX.Size = New System.Drawing.Size(280, 20)
            Me.PATHBOX.TabIndex = 352
            Me.PATHBOX.Text = ""
            '
            'CheckBox1
            '
            Me.CheckBox1.Location = New System.Drawing.Point(88, 376)
            Me.CheckBox1.Name = "CheckBox2"
            Me.CheckBox1.Size = New System.Drawing.Size(160, 24)
            Me.CheckBox1.TabIndex = 351
            Me.CheckBox1.Text = "ارفاق ملف PDF"
            '
            'CUSTOMERMESSAGE
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.BackColor = System.Drawing.Color.SteelBlue
            Me.ClientSize = New System.Drawing.Size(488, 496)
            Me.ControlBox = False
            Me.Controls.Add(Me.Button1)
            Me.Controls.Add(Me.PATHBOX)
            Me.Controls.Add(Me.CheckBox1)
            Me.Controls.Add(Me.DESCRIPTIONBOX)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.ImageButton2)
            Me.Controls.Add(Me.ImageButton1)
            Me.Controls.Add(Me.SKIPBOX)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "CUSTOMERMESSAGE"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "John Smith "
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
