Namespace App.Dialogs
    Partial Class AmountEntryForm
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

        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <DebuggerStepThrough()> Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AmountEntryForm))
            Me.Label4 = New System.Windows.Forms.Label
            Me.TextBox1 = New System.Windows.Forms.TextBox
            Me.Label3 = New System.Windows.Forms.Label
            Me.Label2 = New System.Windows.Forms.Label
            Me.Label1 = New System.Windows.Forms.Label
            Me.ImageButton2 = New VbPowerPack.ImageButton
            Me.ImageButton1 = New VbPowerPack.ImageButton
            Me.SuspendLayout()
            '
            'Label4
            '
            Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label4.Location = New System.Drawing.Point(108, 67)
            Me.Label4.Name = "Label4"
            Me.Label4.Size = New System.Drawing.Size(24, 16)
            Me.Label4.TabIndex = 74
            Me.Label4.Text = "Fax:"
            Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'TextBox1
            '
            Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
            Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.TextBox1.Location = New System.Drawing.Point(140, 67)
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New System.Drawing.Size(112, 23)
            Me.TextBox1.TabIndex = 69
            Me.TextBox1.Text = ""
            '
            'Label3
            '
            Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label3.Location = New System.Drawing.Point(52, 67)
            Me.Label3.Name = "Label3"
            Me.Label3.Size = New System.Drawing.Size(64, 16)
            Me.Label3.TabIndex = 68
            Me.Label3.Text = "Phone 1:"
            Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Label2
            '
            Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label2.ForeColor = System.Drawing.Color.Blue
            Me.Label2.Location = New System.Drawing.Point(160, 27)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(192, 16)
            Me.Label2.TabIndex = 67
            '
            'Label1
            '
            Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1.Location = New System.Drawing.Point(12, 27)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(140, 16)
            Me.Label1.TabIndex = 66
            Me.Label1.Text = "Notes Regarding -"
            '
            'ImageButton2
            '
            Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
            Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
            Me.ImageButton2.Location = New System.Drawing.Point(192, 112)
            Me.ImageButton2.Name = "ImageButton2"
            Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
            Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
            Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
            Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
            Me.ImageButton2.TabIndex = 447
            Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'ImageButton1
            '
            Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
            Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
            Me.ImageButton1.Location = New System.Drawing.Point(80, 112)
            Me.ImageButton1.Name = "ImageButton1"
            Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
            Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
            Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
            Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
            Me.ImageButton1.TabIndex = 446
            Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'AmountEntryForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.BackColor = System.Drawing.Color.White
            Me.ClientSize = New System.Drawing.Size(368, 152)
            Me.ControlBox = False
            Me.Controls.Add(Me.ImageButton2)
            Me.Controls.Add(Me.ImageButton1)
            Me.Controls.Add(Me.Label4)
            Me.Controls.Add(Me.TextBox1)
            Me.Controls.Add(Me.Label3)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.Label1)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "AmountEntryForm"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Edit Customer"
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
