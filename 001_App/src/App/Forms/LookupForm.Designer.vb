Namespace App.Forms
    Partial Public NotInheritable Class LookupForm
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

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        ' NOTE: The following procedure is required by the Windows Form Designer
        ' It can be modified using the Windows Form Designer.  
        ' Do not modify it using the code editor.
        Friend WithEvents ChooseButton As VbPowerPack.ImageButton
        Friend Shadows WithEvents CancelButton As VbPowerPack.ImageButton
        Friend WithEvents SourceCombo As System.Windows.Forms.ComboBox
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LookupForm))
            Me.ChooseButton = New VbPowerPack.ImageButton
            Me.CancelButton = New VbPowerPack.ImageButton
            Me.SourceCombo = New System.Windows.Forms.ComboBox
            Me.SuspendLayout()
            '
            'ChooseButton
            '
            Me.ChooseButton.BackColor = System.Drawing.Color.Transparent
            Me.ChooseButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ChooseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
            Me.ChooseButton.Location = New System.Drawing.Point(32, 96)
            Me.ChooseButton.Name = "ImageButton2"
            Me.ChooseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
            Me.ChooseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
            Me.ChooseButton.Size = New System.Drawing.Size(100, 32)
            Me.ChooseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
            Me.ChooseButton.TabIndex = 199
            Me.ChooseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'CancelButton
            '
            Me.CancelButton.BackColor = System.Drawing.Color.Transparent
            Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.CancelButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
            Me.CancelButton.Location = New System.Drawing.Point(152, 96)
            Me.CancelButton.Name = "ImageButton1"
            Me.CancelButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
            Me.CancelButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
            Me.CancelButton.Size = New System.Drawing.Size(100, 32)
            Me.CancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
            Me.CancelButton.TabIndex = 198
            Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'SourceCombo
            '
            Me.SourceCombo.Location = New System.Drawing.Point(32, 32)
            Me.SourceCombo.Name = "ComboBox1"
            Me.SourceCombo.Size = New System.Drawing.Size(224, 21)
            Me.SourceCombo.TabIndex = 200
            '
            'LookupForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(292, 134)
            Me.ControlBox = False
            Me.Controls.Add(Me.SourceCombo)
            Me.Controls.Add(Me.ChooseButton)
            Me.Controls.Add(Me.CancelButton)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "frmDataSources"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = ""
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
