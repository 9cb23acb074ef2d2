Namespace App.Export
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcessKillerForm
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
    Friend WithEvents YesButton As VbPowerPack.ImageButton
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents NoButton As VbPowerPack.ImageButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProcessKillerForm))
        Me.YesButton = New VbPowerPack.ImageButton
        Me.NoButton = New VbPowerPack.ImageButton
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ImageButton2
        '
        Me.YesButton.BackColor = System.Drawing.Color.Transparent
        Me.YesButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YesButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.YesButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.YesButton.Location = New System.Drawing.Point(184, 168)
        Me.YesButton.Name = "ImageButton2"
        Me.YesButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.YesButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.YesButton.Size = New System.Drawing.Size(100, 32)
        Me.YesButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.YesButton.TabIndex = 51
        Me.YesButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.NoButton.BackColor = System.Drawing.Color.Transparent
        Me.NoButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NoButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.NoButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.NoButton.Location = New System.Drawing.Point(72, 168)
        Me.NoButton.Name = "ImageButton1"
        Me.NoButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.NoButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.NoButton.Size = New System.Drawing.Size(100, 32)
        Me.NoButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.NoButton.TabIndex = 50
        Me.NoButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.Red
        Me.MessageLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.Color.White
        Me.MessageLabel.Location = New System.Drawing.Point(0, 0)
        Me.MessageLabel.Name = "Label1"
        Me.MessageLabel.Size = New System.Drawing.Size(360, 152)
        Me.MessageLabel.TabIndex = 52
        Me.MessageLabel.Text = "Please make sure to exit out of QuickBooks. This may take some time on a slower " & _
            "connection."
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(362, 208)
        Me.ControlBox = False
        Me.Controls.Add(Me.YesButton)
        Me.Controls.Add(Me.NoButton)
        Me.Controls.Add(Me.MessageLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Sync"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
