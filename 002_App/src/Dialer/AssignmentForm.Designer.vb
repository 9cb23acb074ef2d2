Namespace Dialer
    Partial Class AssignmentForm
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

        Friend WithEvents counterlabel As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents ImageButton13 As VbPowerPack.ImageButton
        Friend WithEvents Button3 As System.Windows.Forms.Button
        Friend WithEvents Timer2 As System.Windows.Forms.Timer
        Friend WithEvents IDBOX As System.Windows.Forms.TextBox
        Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
        Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
        Friend WithEvents Button4 As System.Windows.Forms.Button
        Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
        Friend WithEvents Timer1 As System.Windows.Forms.Timer
        Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
        Friend WithEvents Button1 As System.Windows.Forms.Button
        Friend WithEvents ASSIGNEDTOBOX As System.Windows.Forms.TextBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
        Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
        Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
        Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
        Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AssignmentForm))
            Me.DataGrid1 = New System.Windows.Forms.DataGrid
            Me.ImageButton13 = New VbPowerPack.ImageButton
            Me.ComboBox1 = New System.Windows.Forms.ComboBox
            Me.Label1 = New System.Windows.Forms.Label
            Me.CheckBox1 = New System.Windows.Forms.CheckBox
            Me.CheckBox2 = New System.Windows.Forms.CheckBox
            Me.PictureBox2 = New System.Windows.Forms.PictureBox
            Me.Button3 = New System.Windows.Forms.Button
            Me.Button4 = New System.Windows.Forms.Button
            Me.ComboBox2 = New System.Windows.Forms.ComboBox
            Me.Label2 = New System.Windows.Forms.Label
            Me.Button1 = New System.Windows.Forms.Button
            Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
            Me.ASSIGNEDTOBOX = New System.Windows.Forms.TextBox
            Me.CheckBox3 = New System.Windows.Forms.CheckBox
            Me.CheckBox4 = New System.Windows.Forms.CheckBox
            Me.CheckBox5 = New System.Windows.Forms.CheckBox
            Me.IDBOX = New System.Windows.Forms.TextBox
            Me.Panel1 = New System.Windows.Forms.Panel
            Me.counterlabel = New System.Windows.Forms.Label
            Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
            CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'DataGrid1
            '
            Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.ScrollBar
            Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.DataGrid1.CaptionFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DataGrid1.CaptionVisible = False
            Me.DataGrid1.DataMember = ""
            Me.DataGrid1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.DataGrid1.Location = New System.Drawing.Point(0, 0)
            Me.DataGrid1.Name = "DataGrid1"
            Me.DataGrid1.ReadOnly = True
            Me.DataGrid1.Size = New System.Drawing.Size(812, 376)
            Me.DataGrid1.TabIndex = 190
            Me.DataGrid1.TabStop = False
            '
            'ImageButton13
            '
            Me.ImageButton13.BackColor = System.Drawing.Color.Transparent
            Me.ImageButton13.Cursor = System.Windows.Forms.Cursors.Hand
            Me.ImageButton13.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ImageButton13.HoverImage = CType(resources.GetObject("ImageButton13.HoverImage"), System.Drawing.Image)
            Me.ImageButton13.Location = New System.Drawing.Point(352, 528)
            Me.ImageButton13.Name = "ImageButton13"
            Me.ImageButton13.NormalImage = CType(resources.GetObject("ImageButton13.NormalImage"), System.Drawing.Image)
            Me.ImageButton13.PressedImage = CType(resources.GetObject("ImageButton13.PressedImage"), System.Drawing.Image)
            Me.ImageButton13.Size = New System.Drawing.Size(100, 32)
            Me.ImageButton13.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
            Me.ImageButton13.TabIndex = 191
            Me.ImageButton13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'ComboBox1
            '
            Me.ComboBox1.Items.AddRange(New Object() {"ORDER", "SHIPPING", "PAYMENTS", "CUSTOMERS", "FACILITIES", "ORDER LINE", "SHIPPING", "PAYMENTS ", "CUSTOMERS ", "FACILITIES ", "ADMIN", "ERRORS"})
            Me.ComboBox1.Location = New System.Drawing.Point(632, 408)
            Me.ComboBox1.Name = "ComboBox1"
            Me.ComboBox1.Size = New System.Drawing.Size(152, 21)
            Me.ComboBox1.TabIndex = 192
            '
            'Label1
            '
            Me.Label1.Font = New System.Drawing.Font("Comfortaa", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1.Location = New System.Drawing.Point(512, 408)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(112, 24)
            Me.Label1.TabIndex = 193
            Me.Label1.Text = "Search"
            Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'CheckBox1
            '
            Me.CheckBox1.Location = New System.Drawing.Point(632, 440)
            Me.CheckBox1.Name = "CheckBox1"
            Me.CheckBox1.Size = New System.Drawing.Size(152, 24)
            Me.CheckBox1.TabIndex = 194
            Me.CheckBox1.Text = "CHANGE TABLE"
            '
            'CheckBox2
            '
            Me.CheckBox2.Location = New System.Drawing.Point(632, 464)
            Me.CheckBox2.Name = "CheckBox2"
            Me.CheckBox2.Size = New System.Drawing.Size(152, 24)
            Me.CheckBox2.TabIndex = 195
            Me.CheckBox2.Text = "DISPLAY ALL"
            '
            'PictureBox2
            '
            Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
            Me.PictureBox2.Location = New System.Drawing.Point(320, 416)
            Me.PictureBox2.Name = "PictureBox2"
            Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
            Me.PictureBox2.TabIndex = 197
            Me.PictureBox2.TabStop = False
            '
            'Button3
            '
            Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button3.Location = New System.Drawing.Point(312, 408)
            Me.Button3.Name = "Button3"
            Me.Button3.Size = New System.Drawing.Size(176, 32)
            Me.Button3.TabIndex = 196
            Me.Button3.Text = "SEARCH"
            '
            'Button4
            '
            Me.Button4.BackColor = System.Drawing.Color.Red
            Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button4.ForeColor = System.Drawing.Color.WhiteSmoke
            Me.Button4.Location = New System.Drawing.Point(16, 384)
            Me.Button4.Name = "Button4"
            Me.Button4.Size = New System.Drawing.Size(240, 24)
            Me.Button4.TabIndex = 357
            Me.Button4.Text = "FIX ERRORS WITH SELECTED TICKET "
            '
            'ComboBox2
            '
            Me.ComboBox2.Enabled = False
            Me.ComboBox2.Location = New System.Drawing.Point(16, 416)
            Me.ComboBox2.Name = "ComboBox2"
            Me.ComboBox2.Size = New System.Drawing.Size(240, 21)
            Me.ComboBox2.TabIndex = 358
            '
            'Label2
            '
            Me.Label2.Enabled = False
            Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label2.Location = New System.Drawing.Point(72, 440)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(120, 16)
            Me.Label2.TabIndex = 359
            Me.Label2.Text = "ASSIGNED TO :"
            Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Button1
            '
            Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
            Me.Button1.Enabled = False
            Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button1.Location = New System.Drawing.Point(112, 536)
            Me.Button1.Name = "Button1"
            Me.Button1.Size = New System.Drawing.Size(48, 24)
            Me.Button1.TabIndex = 360
            Me.Button1.Text = "APPLY"
            '
            'ASSIGNEDTOBOX
            '
            Me.ASSIGNEDTOBOX.Location = New System.Drawing.Point(288, 504)
            Me.ASSIGNEDTOBOX.Name = "ASSIGNEDTOBOX"
            Me.ASSIGNEDTOBOX.Size = New System.Drawing.Size(8, 20)
            Me.ASSIGNEDTOBOX.TabIndex = 361
            Me.ASSIGNEDTOBOX.Text = "UNASSIGNED"
            '
            'CheckBox3
            '
            Me.CheckBox3.Enabled = False
            Me.CheckBox3.Location = New System.Drawing.Point(16, 456)
            Me.CheckBox3.Name = "CheckBox3"
            Me.CheckBox3.Size = New System.Drawing.Size(232, 24)
            Me.CheckBox3.TabIndex = 362
            Me.CheckBox3.Text = "CHANGE ASSIGNED TABLE"
            '
            'CheckBox4
            '
            Me.CheckBox4.Enabled = False
            Me.CheckBox4.Location = New System.Drawing.Point(16, 480)
            Me.CheckBox4.Name = "CheckBox4"
            Me.CheckBox4.Size = New System.Drawing.Size(232, 24)
            Me.CheckBox4.TabIndex = 363
            Me.CheckBox4.Text = "APPLY TO ALL"
            '
            'CheckBox5
            '
            Me.CheckBox5.Enabled = False
            Me.CheckBox5.Location = New System.Drawing.Point(16, 504)
            Me.CheckBox5.Name = "CheckBox5"
            Me.CheckBox5.Size = New System.Drawing.Size(232, 24)
            Me.CheckBox5.TabIndex = 364
            Me.CheckBox5.Text = "CHANGE PER RECORD"
            '
            'IDBOX
            '
            Me.IDBOX.Location = New System.Drawing.Point(296, 504)
            Me.IDBOX.Name = "IDBOX"
            Me.IDBOX.Size = New System.Drawing.Size(8, 20)
            Me.IDBOX.TabIndex = 365
            Me.IDBOX.Text = "UNASSIGNED"
            '
            'Panel1
            '
            Me.Panel1.Location = New System.Drawing.Point(272, 480)
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(48, 56)
            Me.Panel1.TabIndex = 366
            '
            'counterlabel
            '
            Me.counterlabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.counterlabel.ForeColor = System.Drawing.Color.Black
            Me.counterlabel.Location = New System.Drawing.Point(296, 472)
            Me.counterlabel.Name = "counterlabel"
            Me.counterlabel.Size = New System.Drawing.Size(208, 24)
            Me.counterlabel.TabIndex = 367
            Me.counterlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Timer2
            '
            Me.Timer2.Interval = 2000
            '
            'AssignmentForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(808, 568)
            Me.ControlBox = False
            Me.Controls.Add(Me.counterlabel)
            Me.Controls.Add(Me.Panel1)
            Me.Controls.Add(Me.IDBOX)
            Me.Controls.Add(Me.CheckBox5)
            Me.Controls.Add(Me.CheckBox4)
            Me.Controls.Add(Me.CheckBox3)
            Me.Controls.Add(Me.ASSIGNEDTOBOX)
            Me.Controls.Add(Me.Button1)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.ComboBox2)
            Me.Controls.Add(Me.Button4)
            Me.Controls.Add(Me.PictureBox2)
            Me.Controls.Add(Me.Button3)
            Me.Controls.Add(Me.CheckBox2)
            Me.Controls.Add(Me.CheckBox1)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.ComboBox1)
            Me.Controls.Add(Me.ImageButton13)
            Me.Controls.Add(Me.DataGrid1)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "RECORDS"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "EDIT RECORDS"
            CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
