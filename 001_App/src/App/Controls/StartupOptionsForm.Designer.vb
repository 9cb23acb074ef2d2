Imports System.Data.SqlClient
Imports VbPowerPack
Namespace App.Controls
Partial Public NotInheritable Class StartupOptionsForm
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

    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents AutoStartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(StartupOptionsForm))
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.AutoStartCheckBox = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'ImageButton2
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(152, 120)
        Me.CloseButton.Name = "ImageButton2"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.CloseButton.TabIndex = 85
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton1
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(32, 120)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.SaveButton.TabIndex = 84
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Eeex
        '
        Me.AutoStartCheckBox.Location = New System.Drawing.Point(32, 48)
        Me.AutoStartCheckBox.Name = "Eeex"
        Me.AutoStartCheckBox.Size = New System.Drawing.Size(232, 24)
        Me.AutoStartCheckBox.TabIndex = 86
        Me.AutoStartCheckBox.Text = "No mostrar el mensaje de inicio"
        '
        'frmSobreJalbevio
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 168)
        Me.ControlBox = False
        Me.Controls.Add(Me.AutoStartCheckBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSobreJalbevio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JALBEVIO Collections"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
