Namespace App.Grids
Partial Public NotInheritable Class OptionsForm2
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
    Friend WithEvents FirstGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FirstRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SecondRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ThirdRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SecondGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents FourthRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ActionButton As VbPowerPack.ImageButton
    Friend WithEvents FifthRadio As System.Windows.Forms.RadioButton

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(OptionsForm2))
        Me.FirstGroup = New System.Windows.Forms.GroupBox
        Me.ThirdRadio = New System.Windows.Forms.RadioButton
        Me.SecondRadio = New System.Windows.Forms.RadioButton
        Me.FirstRadio = New System.Windows.Forms.RadioButton
        Me.SecondGroup = New System.Windows.Forms.GroupBox
        Me.FifthRadio = New System.Windows.Forms.RadioButton
        Me.FourthRadio = New System.Windows.Forms.RadioButton
        Me.OkButton = New VbPowerPack.ImageButton
        Me.ActionButton = New VbPowerPack.ImageButton
        Me.FirstGroup.SuspendLayout()
        Me.SecondGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'FirstGroup
        '
        Me.FirstGroup.Controls.Add(Me.ThirdRadio)
        Me.FirstGroup.Controls.Add(Me.SecondRadio)
        Me.FirstGroup.Controls.Add(Me.FirstRadio)
        Me.FirstGroup.Location = New System.Drawing.Point(16, 24)
        Me.FirstGroup.Name = "GroupBox1"
        Me.FirstGroup.Size = New System.Drawing.Size(120, 160)
        Me.FirstGroup.TabIndex = 0
        Me.FirstGroup.TabStop = False
        Me.FirstGroup.Text = "1. Read From:"
        '
        'ThirdRadio
        '
        Me.ThirdRadio.Location = New System.Drawing.Point(8, 104)
        Me.ThirdRadio.Name = "RadioButton2"
        Me.ThirdRadio.TabIndex = 2
        Me.ThirdRadio.Text = "Scanner"
        Me.ThirdRadio.Visible = False
        '
        'SecondRadio
        '
        Me.SecondRadio.Location = New System.Drawing.Point(8, 72)
        Me.SecondRadio.Name = "RadioButton1"
        Me.SecondRadio.TabIndex = 1
        Me.SecondRadio.Text = "Excel File"
        Me.SecondRadio.Visible = False
        '
        'FirstRadio
        '
        Me.FirstRadio.Checked = True
        Me.FirstRadio.Location = New System.Drawing.Point(8, 40)
        Me.FirstRadio.Name = "RadioButton4"
        Me.FirstRadio.TabIndex = 0
        Me.FirstRadio.TabStop = True
        Me.FirstRadio.Text = "List on Screen"
        '
        'SecondGroup
        '
        Me.SecondGroup.Controls.Add(Me.FifthRadio)
        Me.SecondGroup.Controls.Add(Me.FourthRadio)
        Me.SecondGroup.Location = New System.Drawing.Point(144, 24)
        Me.SecondGroup.Name = "GroupBox2"
        Me.SecondGroup.Size = New System.Drawing.Size(200, 160)
        Me.SecondGroup.TabIndex = 1
        Me.SecondGroup.TabStop = False
        Me.SecondGroup.Text = "2. Write To:"
        '
        'FifthRadio
        '
        Me.FifthRadio.Location = New System.Drawing.Point(16, 68)
        Me.FifthRadio.Name = "RadioButton5"
        Me.FifthRadio.Size = New System.Drawing.Size(160, 24)
        Me.FifthRadio.TabIndex = 1
        Me.FifthRadio.Text = "Excel"
        '
        'FourthRadio
        '
        Me.FourthRadio.Checked = True
        Me.FourthRadio.Location = New System.Drawing.Point(16, 40)
        Me.FourthRadio.Name = "FourthRadio"
        Me.FourthRadio.Size = New System.Drawing.Size(160, 24)
        Me.FourthRadio.TabIndex = 0
        Me.FourthRadio.TabStop = True
        Me.FourthRadio.Text = "List on Screen"
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(184, 208)
        Me.OkButton.Name = "ImageButton2"
        Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.OkButton.TabIndex = 78
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ActionButton
        '
        Me.ActionButton.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ActionButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ActionButton.Location = New System.Drawing.Point(72, 208)
        Me.ActionButton.Name = "ImageButton1"
        Me.ActionButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ActionButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ActionButton.Size = New System.Drawing.Size(100, 32)
        Me.ActionButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.ActionButton.TabIndex = 77
        Me.ActionButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'InputOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(354, 256)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.ActionButton)
        Me.Controls.Add(Me.SecondGroup)
        Me.Controls.Add(Me.FirstGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "InputOutput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Input/Output Device"
        Me.FirstGroup.ResumeLayout(False)
        Me.SecondGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

  End Class
End Namespace
