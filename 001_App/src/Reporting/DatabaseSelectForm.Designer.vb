Namespace Reporting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatabaseSelectForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DatabaseSelectForm))
        Me.DatabaseComboBox = New System.Windows.Forms.ComboBox
        Me.OkButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'DatabaseComboBox
        '
        Me.DatabaseComboBox.Location = New System.Drawing.Point(16, 24)
        Me.DatabaseComboBox.Name = "DataComboBox"
        Me.DatabaseComboBox.Size = New System.Drawing.Size(248, 21)
        Me.DatabaseComboBox.TabIndex = 72
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.Color.Transparent
        Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.HoverImage = CType(resources.GetObject("CancelButton.HoverImage"), System.Drawing.Image)
        Me.OkButton.Location = New System.Drawing.Point(88, 72)
        Me.OkButton.Name = "CancelButton"
        Me.OkButton.NormalImage = CType(resources.GetObject("CancelButton.NormalImage"), System.Drawing.Image)
        Me.OkButton.PressedImage = CType(resources.GetObject("CancelButton.PressedImage"), System.Drawing.Image)
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.OkButton.TabIndex = 224
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DatabaseSelectForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(280, 120)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.DatabaseComboBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dx"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CHANGE DATABASE"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents DatabaseComboBox As System.Windows.Forms.ComboBox
End Class
End Namespace
