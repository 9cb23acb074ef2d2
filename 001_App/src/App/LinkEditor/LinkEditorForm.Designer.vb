Namespace App.LinkEditor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinkEditorForm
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

    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents UrlBox As System.Windows.Forms.TextBox
    Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
    Friend WithEvents UrlLabel As System.Windows.Forms.Label
    Friend WithEvents BlendPanel As VbPowerPack.BlendPanel
    Friend WithEvents OpenButton As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LinkEditorForm))
        Me.BlendPanel = New VbPowerPack.BlendPanel()
        Me.OpenButton = New System.Windows.Forms.Button()
        Me.DescriptionBox = New System.Windows.Forms.TextBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.UrlBox = New System.Windows.Forms.TextBox()
        Me.UrlLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New VbPowerPack.ImageButton()
        Me.SaveButton = New VbPowerPack.ImageButton()
        Me.BlendPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BlendPanel
        '
        Me.BlendPanel.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.LeftToRight, System.Drawing.Color.SlateGray, System.Drawing.SystemColors.Window)
        Me.BlendPanel.Controls.Add(Me.OpenButton)
        Me.BlendPanel.Controls.Add(Me.DescriptionBox)
        Me.BlendPanel.Controls.Add(Me.DescriptionLabel)
        Me.BlendPanel.Controls.Add(Me.UrlBox)
        Me.BlendPanel.Controls.Add(Me.UrlLabel)
        Me.BlendPanel.Controls.Add(Me.CancelButton)
        Me.BlendPanel.Controls.Add(Me.SaveButton)
        Me.BlendPanel.Location = New System.Drawing.Point(0, 0)
        Me.BlendPanel.Name = "BlendPanel1"
        Me.BlendPanel.Size = New System.Drawing.Size(464, 264)
        Me.BlendPanel.TabIndex = 0
        '
        'OpenButton
        '
        Me.OpenButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OpenButton.Location = New System.Drawing.Point(64, 136)
        Me.OpenButton.Name = "Button1"
        Me.OpenButton.Size = New System.Drawing.Size(336, 40)
        Me.OpenButton.TabIndex = 226
        Me.OpenButton.Text = "BROWSE...CLICK HERE AND SELECT A LOGO TO LOAD IN DATABASE"
        '
        'DescriptionBox
        '
        Me.DescriptionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionBox.Location = New System.Drawing.Point(188, 80)
        Me.DescriptionBox.Name = "DESCRIPTIONBOX"
        Me.DescriptionBox.Size = New System.Drawing.Size(216, 23)
        Me.DescriptionBox.TabIndex = 225
        Me.DescriptionBox.Text = ""
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(60, 80)
        Me.DescriptionLabel.Name = "Label10"
        Me.DescriptionLabel.Size = New System.Drawing.Size(128, 23)
        Me.DescriptionLabel.TabIndex = 224
        Me.DescriptionLabel.Text = "DESCRIPTION:"
        '
        'UrlBox
        '
        Me.UrlBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrlBox.Location = New System.Drawing.Point(188, 40)
        Me.UrlBox.Name = "URLBOX"
        Me.UrlBox.Size = New System.Drawing.Size(216, 23)
        Me.UrlBox.TabIndex = 223
        Me.UrlBox.Text = ""
        '
        'UrlLabel
        '
        Me.UrlLabel.BackColor = System.Drawing.Color.Yellow
        Me.UrlLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UrlLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrlLabel.Location = New System.Drawing.Point(60, 40)
        Me.UrlLabel.Name = "Label2"
        Me.UrlLabel.Size = New System.Drawing.Size(128, 23)
        Me.UrlLabel.TabIndex = 222
        Me.UrlLabel.Text = "IMAGE PATH:"
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.CancelButton.Location = New System.Drawing.Point(240, 216)
        Me.CancelButton.Name = "ImageButton1"
        Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutomaticSize
        Me.CancelButton.TabIndex = 229
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(128, 216)
        Me.SaveButton.Name = "ImageButton2"
        Me.SaveButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutomaticSize
        Me.SaveButton.TabIndex = 230
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkEditorForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(456, 256)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "THEMES"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LOGO MANAGER"
        Me.BlendPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
