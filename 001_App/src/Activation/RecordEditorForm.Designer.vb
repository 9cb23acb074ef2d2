Namespace Activation
    Partial Public NotInheritable Class RecordEditorForm
        Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecordEditorForm))
            Me.COMMENTSBOX = New System.Windows.Forms.TextBox
            Me.DataGrid1 = New System.Windows.Forms.DataGrid
            Me.Label1 = New System.Windows.Forms.Label
            Me.ComboBox1 = New System.Windows.Forms.ComboBox
            Me.Button1 = New System.Windows.Forms.Button
            Me.ImageButton1 = New VbPowerPack.ImageButton
            Me.IDBOX = New System.Windows.Forms.TextBox
            Me.Panel1 = New System.Windows.Forms.Panel
            CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'COMMENTSBOX
            '
            Me.COMMENTSBOX.BackColor = System.Drawing.Color.Ivory
            Me.COMMENTSBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.COMMENTSBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.COMMENTSBOX.Location = New System.Drawing.Point(8, 192)
            Me.COMMENTSBOX.Multiline = True
            Me.COMMENTSBOX.Name = "COMMENTSBOX"
            Me.COMMENTSBOX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.COMMENTSBOX.Size = New System.Drawing.Size(656, 56)
            Me.COMMENTSBOX.TabIndex = 64
            Me.COMMENTSBOX.TabStop = False
            Me.COMMENTSBOX.Text = ""
            '
            'DataGrid1
            '
            Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.ScrollBar
            Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.DataGrid1.CaptionVisible = False
            Me.DataGrid1.DataMember = ""
            Me.DataGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
            Me.DataGrid1.Location = New System.Drawing.Point(8, 11)
            Me.DataGrid1.Name = "DataGrid1"
            Me.DataGrid1.ReadOnly = True
            Me.DataGrid1.Size = New System.Drawing.Size(640, 176)
            Me.DataGrid1.TabIndex = 63
            Me.DataGrid1.TabStop = False
            '
            'Label1
            '
            Me.Label1.Location = New System.Drawing.Point(168, 272)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(112, 32)
            Me.Label1.TabIndex = 65
            Me.Label1.Text = "JOB STATUS"
            Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'ComboBox1
            '
            Me.ComboBox1.Items.AddRange(New Object() {"BASIC SUPPORT", "REUNITED", "OTHER"})
            Me.ComboBox1.Location = New System.Drawing.Point(280, 280)
            Me.ComboBox1.Name = "ComboBox1"
            Me.ComboBox1.Size = New System.Drawing.Size(104, 21)
            Me.ComboBox1.TabIndex = 66
            Me.ComboBox1.TabStop = False
            '
            'Button1
            '
            Me.Button1.BackColor = System.Drawing.Color.Lime
            Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Button1.Location = New System.Drawing.Point(392, 272)
            Me.Button1.Name = "Button1"
            Me.Button1.Size = New System.Drawing.Size(88, 32)
            Me.Button1.TabIndex = 67
            Me.Button1.Text = "SET STATUS"
            '
            'ImageButton1
            '
            Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
            Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
            Me.ImageButton1.Location = New System.Drawing.Point(280, 320)
            Me.ImageButton1.Name = "ImageButton1"
            Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
            Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
            Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
            Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
            Me.ImageButton1.TabIndex = 68
            Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'IDBOX
            '
            Me.IDBOX.Location = New System.Drawing.Point(32, 288)
            Me.IDBOX.Name = "IDBOX"
            Me.IDBOX.Size = New System.Drawing.Size(16, 20)
            Me.IDBOX.TabIndex = 249
            Me.IDBOX.Text = "0"
            '
            'Panel1
            '
            Me.Panel1.Location = New System.Drawing.Point(16, 272)
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(48, 48)
            Me.Panel1.TabIndex = 250
            '
            'FORMACTIVE
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(656, 358)
            Me.ControlBox = False
            Me.Controls.Add(Me.Panel1)
            Me.Controls.Add(Me.IDBOX)
            Me.Controls.Add(Me.ImageButton1)
            Me.Controls.Add(Me.Button1)
            Me.Controls.Add(Me.ComboBox1)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.COMMENTSBOX)
            Me.Controls.Add(Me.DataGrid1)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "FORMACTIVE"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "PRIVATE A/C"
            CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub

#End Region

#Region " Dispose "

        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

#End Region

#Region " Variables "

        Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
        Friend WithEvents Button1 As System.Windows.Forms.Button
        Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents COMMENTSBOX As System.Windows.Forms.TextBox
        Private components As System.ComponentModel.IContainer
        Friend WithEvents IDBOX As System.Windows.Forms.TextBox

#End Region

    End Class
End Namespace
