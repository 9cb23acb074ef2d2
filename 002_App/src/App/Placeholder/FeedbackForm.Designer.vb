Namespace App.Placeholder
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FeedbackForm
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

    Friend WithEvents lblCALLBACKTIME As System.Windows.Forms.Label
    Friend WithEvents lblCALLBACKDATE As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents COMMENTSBOX As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblCOMMENTS As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FeedbackForm))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.lblCALLBACKDATE = New System.Windows.Forms.Label
        Me.lblCALLBACKTIME = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.lblCOMMENTS = New System.Windows.Forms.Label
        Me.COMMENTSBOX = New System.Windows.Forms.TextBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arvo", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(208, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 16)
        Me.Label2.TabIndex = 52
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(80, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "Date/Time:  "
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Arvo", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(192, 16)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(104, 23)
        Me.DateTimePicker1.TabIndex = 47
        '
        'lblCALLBACKDATE
        '
        Me.lblCALLBACKDATE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCALLBACKDATE.Location = New System.Drawing.Point(80, 16)
        Me.lblCALLBACKDATE.Name = "lblCALLBACKDATE"
        Me.lblCALLBACKDATE.Size = New System.Drawing.Size(104, 23)
        Me.lblCALLBACKDATE.TabIndex = 43
        Me.lblCALLBACKDATE.Text = "Call Outcome:  "
        '
        'lblCALLBACKTIME
        '
        Me.lblCALLBACKTIME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCALLBACKTIME.Location = New System.Drawing.Point(136, 48)
        Me.lblCALLBACKTIME.Name = "lblCALLBACKTIME"
        Me.lblCALLBACKTIME.Size = New System.Drawing.Size(48, 23)
        Me.lblCALLBACKTIME.TabIndex = 44
        Me.lblCALLBACKTIME.Text = "EasyNotes "
        '
        'ListBox1
        '
        Me.ListBox1.AllowDrop = True
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Items.AddRange(New Object() {resources.GetString("ListBox1.Items"), resources.GetString("ListBox1.Items1"), resources.GetString("ListBox1.Items2"), resources.GetString("ListBox1.Items3"), resources.GetString("ListBox1.Items4"), resources.GetString("ListBox1.Items5"), resources.GetString("ListBox1.Items6"), resources.GetString("ListBox1.Items7"), resources.GetString("ListBox1.Items8"), resources.GetString("ListBox1.Items9"), resources.GetString("ListBox1.Items10"), resources.GetString("ListBox1.Items11"), resources.GetString("ListBox1.Items12"), resources.GetString("ListBox1.Items13"), resources.GetString("ListBox1.Items14"), resources.GetString("ListBox1.Items15"), resources.GetString("ListBox1.Items16"), resources.GetString("ListBox1.Items17"), resources.GetString("ListBox1.Items18"), resources.GetString("ListBox1.Items19"), resources.GetString("ListBox1.Items20"), resources.GetString("ListBox1.Items21"), resources.GetString("ListBox1.Items22"), resources.GetString("ListBox1.Items23"), resources.GetString("ListBox1.Items24"), resources.GetString("ListBox1.Items25"), resources.GetString("ListBox1.Items26"), resources.GetString("ListBox1.Items27"), resources.GetString("ListBox1.Items28"), resources.GetString("ListBox1.Items29"), resources.GetString("ListBox1.Items30"), resources.GetString("ListBox1.Items31"), resources.GetString("ListBox1.Items32"), resources.GetString("ListBox1.Items33"), resources.GetString("ListBox1.Items34"), resources.GetString("ListBox1.Items35"), resources.GetString("ListBox1.Items36"), resources.GetString("ListBox1.Items37"), resources.GetString("ListBox1.Items38"), resources.GetString("ListBox1.Items39"), resources.GetString("ListBox1.Items40"), resources.GetString("ListBox1.Items41"), resources.GetString("ListBox1.Items42"), resources.GetString("ListBox1.Items43"), resources.GetString("ListBox1.Items44"), resources.GetString("ListBox1.Items45"), resources.GetString("ListBox1.Items46"), resources.GetString("ListBox1.Items47"), resources.GetString("ListBox1.Items48"), resources.GetString("ListBox1.Items49"), resources.GetString("ListBox1.Items50"), resources.GetString("ListBox1.Items51"), resources.GetString("ListBox1.Items52"), resources.GetString("ListBox1.Items53"), resources.GetString("ListBox1.Items54"), resources.GetString("ListBox1.Items55"), resources.GetString("ListBox1.Items56"), resources.GetString("ListBox1.Items57"), resources.GetString("ListBox1.Items58"), resources.GetString("ListBox1.Items59"), resources.GetString("ListBox1.Items60"), resources.GetString("ListBox1.Items61"), resources.GetString("ListBox1.Items62"), resources.GetString("ListBox1.Items63"), resources.GetString("ListBox1.Items64"), resources.GetString("ListBox1.Items65"), resources.GetString("ListBox1.Items66"), resources.GetString("ListBox1.Items67"), resources.GetString("ListBox1.Items68"), resources.GetString("ListBox1.Items69"), resources.GetString("ListBox1.Items70"), resources.GetString("ListBox1.Items71"), resources.GetString("ListBox1.Items72"), resources.GetString("ListBox1.Items73"), resources.GetString("ListBox1.Items74"), resources.GetString("ListBox1.Items75"), resources.GetString("ListBox1.Items76"), resources.GetString("ListBox1.Items77"), resources.GetString("ListBox1.Items78"), resources.GetString("ListBox1.Items79"), resources.GetString("ListBox1.Items80"), resources.GetString("ListBox1.Items81"), resources.GetString("ListBox1.Items82"), resources.GetString("ListBox1.Items83"), resources.GetString("ListBox1.Items84"), resources.GetString("ListBox1.Items85"), resources.GetString("ListBox1.Items86"), resources.GetString("ListBox1.Items87"), resources.GetString("ListBox1.Items88"), resources.GetString("ListBox1.Items89"), resources.GetString("ListBox1.Items90"), resources.GetString("ListBox1.Items91"), resources.GetString("ListBox1.Items92"), resources.GetString("ListBox1.Items93"), resources.GetString("ListBox1.Items94"), resources.GetString("ListBox1.Items95")})
        Me.ListBox1.Location = New System.Drawing.Point(192, 48)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(104, 94)
        Me.ListBox1.TabIndex = 48
        '
        'lblCOMMENTS
        '
        Me.lblCOMMENTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOMMENTS.Location = New System.Drawing.Point(16, 152)
        Me.lblCOMMENTS.Name = "lblCOMMENTS"
        Me.lblCOMMENTS.Size = New System.Drawing.Size(80, 23)
        Me.lblCOMMENTS.TabIndex = 45
        Me.lblCOMMENTS.Text = "Comments:"
        '
        'COMMENTSBOX
        '
        Me.COMMENTSBOX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.COMMENTSBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMMENTSBOX.Location = New System.Drawing.Point(96, 152)
        Me.COMMENTSBOX.Multiline = True
        Me.COMMENTSBOX.Name = "COMMENTSBOX"
        Me.COMMENTSBOX.Size = New System.Drawing.Size(256, 64)
        Me.COMMENTSBOX.TabIndex = 46
        Me.COMMENTSBOX.Text = "COMMENTS"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(200, 280)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton2.TabIndex = 432
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(88, 280)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton1.TabIndex = 431
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FeedbackForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(386, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton2)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lblCALLBACKDATE)
        Me.Controls.Add(Me.lblCALLBACKTIME)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.lblCOMMENTS)
        Me.Controls.Add(Me.COMMENTSBOX)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FeedbackForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EasyNotes:"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
