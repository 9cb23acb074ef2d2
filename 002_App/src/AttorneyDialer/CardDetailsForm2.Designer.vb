Namespace AttorneyDialer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardDetailsForm2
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CardDetailsForm2))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.SlashLabel = New System.Windows.Forms.Label
        Me.LeftLabel = New System.Windows.Forms.Label
        Me.DelimiterLabel = New System.Windows.Forms.Label
        Me.MiddleLabel = New System.Windows.Forms.Label
        Me.ThirdTextBox = New System.Windows.Forms.TextBox
        Me.SecondTextBox = New System.Windows.Forms.TextBox
        Me.FirstTextBox = New System.Windows.Forms.TextBox
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SubmitButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font(My.Resources.str41961747, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(152, 32)
        Me.TitleLabel.Name = My.Resources.str41961751
        Me.TitleLabel.Size = New System.Drawing.Size(8, 24)
        Me.TitleLabel.TabIndex = 252
        Me.TitleLabel.Text = My.Resources.str41961968
        '
        'SlashLabel
        '
        Me.SlashLabel.Font = New System.Drawing.Font(My.Resources.str41961796, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlashLabel.Location = New System.Drawing.Point(104, 32)
        Me.SlashLabel.Name = My.Resources.str41961748
        Me.SlashLabel.Size = New System.Drawing.Size(8, 24)
        Me.SlashLabel.TabIndex = 251
        Me.SlashLabel.Text = My.Resources.str41961595
        '
        'LeftLabel
        '
        Me.LeftLabel.Font = New System.Drawing.Font(My.Resources.str41961854, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftLabel.Location = New System.Drawing.Point(-16, 32)
        Me.LeftLabel.Name = My.Resources.str41961581
        Me.LeftLabel.Size = New System.Drawing.Size(120, 24)
        Me.LeftLabel.TabIndex = 250
        Me.LeftLabel.Text = My.Resources.str41962370
        Me.LeftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DelimiterLabel
        '
        Me.DelimiterLabel.Font = New System.Drawing.Font(My.Resources.str41961808, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelimiterLabel.Location = New System.Drawing.Point(224, 24)
        Me.DelimiterLabel.Name = My.Resources.str41961813
        Me.DelimiterLabel.Size = New System.Drawing.Size(16, 24)
        Me.DelimiterLabel.TabIndex = 249
        Me.DelimiterLabel.Text = My.Resources.str41961842
        Me.DelimiterLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'MiddleLabel
        '
        Me.MiddleLabel.Font = New System.Drawing.Font(My.Resources.str41961796, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiddleLabel.Location = New System.Drawing.Point(168, 24)
        Me.MiddleLabel.Name = My.Resources.str41961780
        Me.MiddleLabel.Size = New System.Drawing.Size(16, 24)
        Me.MiddleLabel.TabIndex = 248
        Me.MiddleLabel.Text = My.Resources.str41961744
        Me.MiddleLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ThirdTextBox
        '
        Me.ThirdTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThirdTextBox.Location = New System.Drawing.Point(240, 32)
        Me.ThirdTextBox.MaxLength = 4
        Me.ThirdTextBox.Name = My.Resources.str41961728
        Me.ThirdTextBox.Size = New System.Drawing.Size(32, 20)
        Me.ThirdTextBox.TabIndex = 247
        Me.ThirdTextBox.Text = My.Resources.str41961797
        '
        'SecondTextBox
        '
        Me.SecondTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondTextBox.Location = New System.Drawing.Point(184, 32)
        Me.SecondTextBox.MaxLength = 3
        Me.SecondTextBox.Name = My.Resources.str41961728
        Me.SecondTextBox.Size = New System.Drawing.Size(32, 20)
        Me.SecondTextBox.TabIndex = 246
        Me.SecondTextBox.Text = My.Resources.str41961796
        '
        'FirstTextBox
        '
        Me.FirstTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstTextBox.Location = New System.Drawing.Point(120, 32)
        Me.FirstTextBox.MaxLength = 4
        Me.FirstTextBox.Name = My.Resources.str41961809
        Me.FirstTextBox.Size = New System.Drawing.Size(32, 20)
        Me.FirstTextBox.TabIndex = 245
        Me.FirstTextBox.Text = My.Resources.str41961792
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject(My.Resources.str41961746), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(168, 88)
        Me.CloseButton.Name = My.Resources.str41961834
        Me.CloseButton.NormalImage = CType(resources.GetObject(My.Resources.str41961853), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject(My.Resources.str41961855), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretched
        Me.CloseButton.TabIndex = 418
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Transparent
        Me.SubmitButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SubmitButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SubmitButton.HoverImage = CType(resources.GetObject(My.Resources.str41961840), System.Drawing.Image)
        Me.SubmitButton.Location = New System.Drawing.Point(56, 88)
        Me.SubmitButton.Name = My.Resources.str41961748
        Me.SubmitButton.NormalImage = CType(resources.GetObject(My.Resources.str41961843), System.Drawing.Image)
        Me.SubmitButton.PressedImage = CType(resources.GetObject(My.Resources.str41961845), System.Drawing.Image)
        Me.SubmitButton.Size = New System.Drawing.Size(100, 32)
        Me.SubmitButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretched
        Me.SubmitButton.TabIndex = 417
        Me.SubmitButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CardDetailsForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 136)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.SlashLabel)
        Me.Controls.Add(Me.LeftLabel)
        Me.Controls.Add(Me.DelimiterLabel)
        Me.Controls.Add(Me.MiddleLabel)
        Me.Controls.Add(Me.ThirdTextBox)
        Me.Controls.Add(Me.SecondTextBox)
        Me.Controls.Add(Me.FirstTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = My.Resources.str41962411
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = My.Resources.str41962381
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SlashLabel As System.Windows.Forms.Label
    Friend WithEvents MiddleLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DelimiterLabel As System.Windows.Forms.Label
    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftLabel As System.Windows.Forms.Label
    Friend WithEvents SubmitButton As VbPowerPack.ImageButton
    Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
End Class
End Namespace
