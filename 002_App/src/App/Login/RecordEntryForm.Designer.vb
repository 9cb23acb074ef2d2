Namespace App.Login
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordEntryForm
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

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents PrimaryLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ItemCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SaveButton As VbPowerPack.ImageButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecordEntryForm))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.PrimaryLabel = New System.Windows.Forms.Label
        Me.DetailLabel = New System.Windows.Forms.Label
        Me.ValueLabel = New System.Windows.Forms.Label
        Me.ItemCombo = New System.Windows.Forms.ComboBox
        Me.CategoryCombo = New System.Windows.Forms.ComboBox
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(160, 16)
        Me.TitleLabel.Name = "Label2"
        Me.TitleLabel.Size = New System.Drawing.Size(208, 16)
        Me.TitleLabel.TabIndex = 58
        '
        'PrimaryLabel
        '
        Me.PrimaryLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryLabel.Location = New System.Drawing.Point(40, 16)
        Me.PrimaryLabel.Name = "Label1"
        Me.PrimaryLabel.Size = New System.Drawing.Size(112, 16)
        Me.PrimaryLabel.TabIndex = 57
        Me.PrimaryLabel.Text = "Created By:"
        '
        'DetailLabel
        '
        Me.DetailLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailLabel.ForeColor = System.Drawing.Color.Blue
        Me.DetailLabel.Location = New System.Drawing.Point(160, 40)
        Me.DetailLabel.Name = "Label4"
        Me.DetailLabel.Size = New System.Drawing.Size(208, 16)
        Me.DetailLabel.TabIndex = 66
        '
        'ValueLabel
        '
        Me.ValueLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.Location = New System.Drawing.Point(40, 40)
        Me.ValueLabel.Name = "Label5"
        Me.ValueLabel.Size = New System.Drawing.Size(112, 16)
        Me.ValueLabel.TabIndex = 65
        Me.ValueLabel.Text = "Created"
        '
        'ItemCombo
        '
        Me.ItemCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemCombo.Location = New System.Drawing.Point(128, 128)
        Me.ItemCombo.Name = "ComboBox4"
        Me.ItemCombo.Size = New System.Drawing.Size(240, 24)
        Me.ItemCombo.TabIndex = 68
        '
        'CategoryCombo
        '
        Me.CategoryCombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryCombo.Location = New System.Drawing.Point(128, 96)
        Me.CategoryCombo.Name = "ComboBox3"
        Me.CategoryCombo.Size = New System.Drawing.Size(240, 24)
        Me.CategoryCombo.TabIndex = 67
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(192, 72)
        Me.CaptionLabel.Name = "Label3"
        Me.CaptionLabel.Size = New System.Drawing.Size(112, 16)
        Me.CaptionLabel.TabIndex = 69
        Me.CaptionLabel.Text = "XX:XX:XX"
        Me.CaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoteLabel
        '
        Me.NoteLabel.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(56, 99)
        Me.NoteLabel.Name = "Label6"
        Me.NoteLabel.Size = New System.Drawing.Size(56, 16)
        Me.NoteLabel.TabIndex = 70
        Me.NoteLabel.Text = "Account"
        '
        'FooterLabel
        '
        Me.FooterLabel.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.Location = New System.Drawing.Point(56, 128)
        Me.FooterLabel.Name = "Label7"
        Me.FooterLabel.Size = New System.Drawing.Size(56, 16)
        Me.FooterLabel.TabIndex = 71
        Me.FooterLabel.Text = "Method"
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 400
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(208, 176)
        Me.CloseButton.Name = "ImageButton2"
        Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseButton.TabIndex = 435
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(96, 176)
        Me.SaveButton.Name = "ImageButton1"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.SaveButton.TabIndex = 434
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RecordEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(408, 216)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.ItemCombo)
        Me.Controls.Add(Me.CategoryCombo)
        Me.Controls.Add(Me.DetailLabel)
        Me.Controls.Add(Me.ValueLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.PrimaryLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "RecordEntryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resume Automatic Recurring Billing"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
