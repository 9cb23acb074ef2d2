Namespace App.Dialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cv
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents PHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents STATUSBOX As System.Windows.Forms.TextBox
    Friend WithEvents LASTNOTEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PHONETYPEBOX As System.Windows.Forms.TextBox
    Friend WithEvents DISPODATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(cv))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.IDBOX = New System.Windows.Forms.TextBox
        Me.PHONEBOX = New System.Windows.Forms.TextBox
        Me.STATUSBOX = New System.Windows.Forms.TextBox
        Me.LASTNOTEBOX = New System.Windows.Forms.TextBox
        Me.PHONETYPEBOX = New System.Windows.Forms.TextBox
        Me.DISPODATEBOX = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(488, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Choose the CSV file from contact.csv.  The program will populate the Phonebook.  " & _
            "Please be sure to save your Active contact excel file as 'contact.csv'.  Please " & _
            "only do this once.  Clicking On the Choose CSV File will only populate the Phoneb" & _
            "ook list once."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.GhostWhite
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(176, 240)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(144, 24)
        Me.Button3.TabIndex = 220
        Me.Button3.Text = "Choose CSV File"
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(24, 48)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(456, 136)
        Me.DataGrid1.TabIndex = 269
        Me.DataGrid1.TabStop = False
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(200, 312)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchToControlSize
        Me.ImageButton1.TabIndex = 270
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(144, 272)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(216, 24)
        Me.Button1.TabIndex = 271
        Me.Button1.Text = "No Numbers to Dial"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'IDBOX
        '
        Me.IDBOX.Location = New System.Drawing.Point(8, 264)
        Me.IDBOX.Name = "IDBOX"
        Me.IDBOX.Size = New System.Drawing.Size(8, 20)
        Me.IDBOX.TabIndex = 272
        Me.IDBOX.Text = ""
        '
        'PHONEBOX
        '
        Me.PHONEBOX.Location = New System.Drawing.Point(16, 264)
        Me.PHONEBOX.Name = "PHONEBOX"
        Me.PHONEBOX.Size = New System.Drawing.Size(8, 20)
        Me.PHONEBOX.TabIndex = 273
        Me.PHONEBOX.Text = ""
        '
        'STATUSBOX
        '
        Me.STATUSBOX.Location = New System.Drawing.Point(24, 264)
        Me.STATUSBOX.Name = "STATUSBOX"
        Me.STATUSBOX.Size = New System.Drawing.Size(8, 20)
        Me.STATUSBOX.TabIndex = 274
        Me.STATUSBOX.Text = ""
        '
        'LASTNOTEBOX
        '
        Me.LASTNOTEBOX.Location = New System.Drawing.Point(32, 264)
        Me.LASTNOTEBOX.Name = "LASTNOTEBOX"
        Me.LASTNOTEBOX.Size = New System.Drawing.Size(8, 20)
        Me.LASTNOTEBOX.TabIndex = 275
        Me.LASTNOTEBOX.Text = ""
        '
        'PHONETYPEBOX
        '
        Me.PHONETYPEBOX.Location = New System.Drawing.Point(40, 264)
        Me.PHONETYPEBOX.Name = "PHONETYPEBOX"
        Me.PHONETYPEBOX.Size = New System.Drawing.Size(8, 20)
        Me.PHONETYPEBOX.TabIndex = 276
        Me.PHONETYPEBOX.Text = ""
        '
        'DISPODATEBOX
        '
        Me.DISPODATEBOX.Location = New System.Drawing.Point(56, 264)
        Me.DISPODATEBOX.Name = "DISPODATEBOX"
        Me.DISPODATEBOX.Size = New System.Drawing.Size(32, 20)
        Me.DISPODATEBOX.TabIndex = 277
        Me.DISPODATEBOX.Text = ""
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(24, 192)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(456, 24)
        Me.ProgressBar1.TabIndex = 278
        '
        'Timer2
        '
        Me.Timer2.Interval = 2000
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lime
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(32, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(440, 48)
        Me.Panel1.TabIndex = 279
        Me.Panel1.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(424, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Now dialing the Modem!  You can monitor the dialing via your LOG or CDR screen."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(8, 248)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(96, 48)
        Me.Panel2.TabIndex = 280
        '
        'cv
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(506, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.DISPODATEBOX)
        Me.Controls.Add(Me.PHONETYPEBOX)
        Me.Controls.Add(Me.LASTNOTEBOX)
        Me.Controls.Add(Me.STATUSBOX)
        Me.Controls.Add(Me.PHONEBOX)
        Me.Controls.Add(Me.IDBOX)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "cv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CSV Phonebook Creation Utility"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IDBOX As System.Windows.Forms.TextBox
End Class
End Namespace
