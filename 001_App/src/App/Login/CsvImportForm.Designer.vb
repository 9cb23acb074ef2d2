Namespace App.Login
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CsvImportForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents TitleLabel As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CsvImportForm))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.StartButton = New VbPowerPack.ImageButton
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(16, 8)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(304, 24)
        Me.TitleLabel.TabIndex = 2
        Me.TitleLabel.Text = "Importing and synchronizing database with server..."
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(48, 48)
        Me.CancelButton.Name = "ImageButton2"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelButton.TabIndex = 49
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'StartButton
        '
        Me.StartButton.BackColor = System.Drawing.Color.Transparent
        Me.StartButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.StartButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.StartButton.Location = New System.Drawing.Point(160, 48)
        Me.StartButton.Name = "ImageButton1"
        Me.StartButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.StartButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.StartButton.Size = New System.Drawing.Size(100, 32)
        Me.StartButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.StartButton.TabIndex = 48
        Me.StartButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 300
        '
        'CsvImportForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(320, 88)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "CsvImportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents LoadTimer As System.Windows.Forms.Timer
    Friend WithEvents StartButton As VbPowerPack.ImageButton
End Class
End Namespace
