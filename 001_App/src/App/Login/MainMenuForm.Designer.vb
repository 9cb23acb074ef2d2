Namespace App.Login
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class MainMenuForm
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

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
    Friend WithEvents ImageActionButton As VbPowerPack.ImageButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainMenuForm))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.PrimaryButton = New System.Windows.Forms.Button
        Me.SecondaryButton = New System.Windows.Forms.Button
        Me.ImageActionButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(16, 8)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(256, 32)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Are you sure you want to update the billing status  of  all the selected events o" & _
            "n the current page to ""Billed"" ?"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrimaryButton
        '
        Me.PrimaryButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PrimaryButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrimaryButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrimaryButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryButton.Location = New System.Drawing.Point(0, 40)
        Me.PrimaryButton.Name = "Button1"
        Me.PrimaryButton.Size = New System.Drawing.Size(304, 40)
        Me.PrimaryButton.TabIndex = 1
        Me.PrimaryButton.Text = "Yes, Update the billing status for all the selected events on the current page to" & _
            " ""Billed"" "
        '
        'SecondaryButton
        '
        Me.SecondaryButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondaryButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SecondaryButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SecondaryButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondaryButton.Location = New System.Drawing.Point(0, 88)
        Me.SecondaryButton.Name = "Button2"
        Me.SecondaryButton.Size = New System.Drawing.Size(304, 40)
        Me.SecondaryButton.TabIndex = 2
        Me.SecondaryButton.Text = "No, Do not update the billing status for all the selected events on the current p" & _
            "age to ""Billed"" "
        '
        'ImageActionButton
        '
        Me.ImageActionButton.BackColor = System.Drawing.Color.Transparent
        Me.ImageActionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageActionButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageActionButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageActionButton.Location = New System.Drawing.Point(96, 144)
        Me.ImageActionButton.Name = "ImageButton2"
        Me.ImageActionButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageActionButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageActionButton.Size = New System.Drawing.Size(100, 32)
        Me.ImageActionButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Normal
        Me.ImageActionButton.TabIndex = 50
        Me.ImageActionButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MainMenuForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(292, 184)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageActionButton)
        Me.Controls.Add(Me.SecondaryButton)
        Me.Controls.Add(Me.PrimaryButton)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "UpdateBilledEvents"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
