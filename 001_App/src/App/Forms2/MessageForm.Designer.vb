Namespace App.Forms2
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageForm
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

    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MessageForm))
        Me.OkButton = New VbPowerPack.ImageButton
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.DetailLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ImageButton2
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("ႣႭႣ.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(240, 192)
        Me.OkButton.Name = "ImageButton2"
        Me.OkButton.NormalImage = CType(resources.GetObject("ႣႭႣ.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("ႣႭႣ.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.OkButton.TabIndex = 247
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Yellow
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(592, 56)
        Me.TitleLabel.TabIndex = 248
        Me.TitleLabel.Text = "Resource Not Available!"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.DetailLabel.BackColor = System.Drawing.Color.White
        Me.DetailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailLabel.Location = New System.Drawing.Point(8, 72)
        Me.DetailLabel.Name = "Label2"
        Me.DetailLabel.Size = New System.Drawing.Size(576, 104)
        Me.DetailLabel.TabIndex = 249
        Me.DetailLabel.Text = "Your Computer does not have permission to access this resource, please contact yo" & _
            "ur Administrator for this resource"
        Me.DetailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Permissions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(590, 230)
        Me.ControlBox = False
        Me.Controls.Add(Me.DetailLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Permissions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
