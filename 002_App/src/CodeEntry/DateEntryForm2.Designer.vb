Namespace CodeEntry
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DateEntryForm2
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DateEntryForm2))
        Me.PrimaryLabel = New System.Windows.Forms.Label
        Me.SecondaryLabel = New System.Windows.Forms.Label
        Me.TrailingLabel = New System.Windows.Forms.Label
        Me.SeparatorLabelA = New System.Windows.Forms.Label
        Me.SeparatorLabelB = New System.Windows.Forms.Label
        Me.ThirdPartBox = New System.Windows.Forms.TextBox
        Me.SecondPartBox = New System.Windows.Forms.TextBox
        Me.FirstPartBox = New System.Windows.Forms.TextBox
        Me.CancelButton = New VbPowerPack.ImageButton
        Me.ConfirmButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'PrimaryLabel
        '
        Me.PrimaryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryLabel.Location = New System.Drawing.Point(160, 32)
        Me.PrimaryLabel.Name = "PrimaryLabel"
        Me.PrimaryLabel.Size = New System.Drawing.Size(8, 24)
        Me.PrimaryLabel.TabIndex = 264
        Me.PrimaryLabel.Text = ""
        '
        'SecondaryLabel
        '
        Me.SecondaryLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondaryLabel.Location = New System.Drawing.Point(112, 32)
        Me.SecondaryLabel.Name = "SecondaryLabel"
        Me.SecondaryLabel.Size = New System.Drawing.Size(8, 24)
        Me.SecondaryLabel.TabIndex = 263
        Me.SecondaryLabel.Text = ""
        '
        'TrailingLabel
        '
        Me.TrailingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrailingLabel.Location = New System.Drawing.Point(-8, 32)
        Me.TrailingLabel.Name = "TrailingLabel"
        Me.TrailingLabel.Size = New System.Drawing.Size(120, 24)
        Me.TrailingLabel.TabIndex = 262
        Me.TrailingLabel.Text = "Expiry Date"
        Me.TrailingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorLabelA
        '
        Me.SeparatorLabelA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorLabelA.Location = New System.Drawing.Point(232, 24)
        Me.SeparatorLabelA.Name = "SeparatorLabelA"
        Me.SeparatorLabelA.Size = New System.Drawing.Size(16, 24)
        Me.SeparatorLabelA.TabIndex = 261
        Me.SeparatorLabelA.Text = "-"
        Me.SeparatorLabelA.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SeparatorLabelB
        '
        Me.SeparatorLabelB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorLabelB.Location = New System.Drawing.Point(176, 24)
        Me.SeparatorLabelB.Name = "SeparatorLabelB"
        Me.SeparatorLabelB.Size = New System.Drawing.Size(16, 24)
        Me.SeparatorLabelB.TabIndex = 260
        Me.SeparatorLabelB.Text = "-"
        Me.SeparatorLabelB.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ThirdPartBox
        '
        Me.ThirdPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirdPartBox.Location = New System.Drawing.Point(248, 32)
        Me.ThirdPartBox.MaxLength = 4
        Me.ThirdPartBox.Name = "ThirdPartBox"
        Me.ThirdPartBox.Size = New System.Drawing.Size(32, 20)
        Me.ThirdPartBox.TabIndex = 259
        Me.ThirdPartBox.Text = ""
        '
        'SecondPartBox
        '
        Me.SecondPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondPartBox.Location = New System.Drawing.Point(192, 32)
        Me.SecondPartBox.MaxLength = 3
        Me.SecondPartBox.Name = "SecondPartBox"
        Me.SecondPartBox.Size = New System.Drawing.Size(32, 20)
        Me.SecondPartBox.TabIndex = 258
        Me.SecondPartBox.Text = ""
        '
        'FirstPartBox
        '
        Me.FirstPartBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstPartBox.Location = New System.Drawing.Point(128, 32)
        Me.FirstPartBox.MaxLength = 4
        Me.FirstPartBox.Name = "FirstPartBox"
        Me.FirstPartBox.Size = New System.Drawing.Size(32, 20)
        Me.FirstPartBox.TabIndex = 257
        Me.FirstPartBox.Text = ""
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("CancelButton.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(168, 88)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.NormalImage = CType(resources.GetObject("CancelButton.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("CancelButton.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelButton.TabIndex = 432
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ConfirmButton
        '
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ConfirmButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ConfirmButton.HoverImage = CType(resources.GetObject("ConfirmButton.HoverImage"), System.Drawing.Image)
        Me.ConfirmButton.Location = New System.Drawing.Point(56, 88)
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.NormalImage = CType(resources.GetObject("ConfirmButton.NormalImage"), System.Drawing.Image)
        Me.ConfirmButton.PressedImage = CType(resources.GetObject("ConfirmButton.PressedImage"), System.Drawing.Image)
        Me.ConfirmButton.Size = New System.Drawing.Size(100, 32)
        Me.ConfirmButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ConfirmButton.TabIndex = 431
        Me.ConfirmButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DateEntryForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(314, 128)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.ConfirmButton)
        Me.Controls.Add(Me.PrimaryLabel)
        Me.Controls.Add(Me.SecondaryLabel)
        Me.Controls.Add(Me.TrailingLabel)
        Me.Controls.Add(Me.SeparatorLabelA)
        Me.Controls.Add(Me.SeparatorLabelB)
        Me.Controls.Add(Me.ThirdPartBox)
        Me.Controls.Add(Me.SecondPartBox)
        Me.Controls.Add(Me.FirstPartBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "expirydate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expiry Date"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SecondaryLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorLabelB As System.Windows.Forms.Label
    Friend WithEvents ThirdPartBox As System.Windows.Forms.TextBox
    Friend WithEvents SeparatorLabelA As System.Windows.Forms.Label
    Friend WithEvents FirstPartBox As System.Windows.Forms.TextBox
    Friend WithEvents TrailingLabel As System.Windows.Forms.Label
    Friend WithEvents ConfirmButton As VbPowerPack.ImageButton
    Friend WithEvents SecondPartBox As System.Windows.Forms.TextBox
    Friend WithEvents PrimaryLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
End Class
End Namespace
