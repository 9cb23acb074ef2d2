Namespace Activation
Partial Class SelectionForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstRadio As System.Windows.Forms.RadioButton
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SelectionForm))
    Me.FirstCombo = New System.Windows.Forms.ComboBox
    Me.SecondRadio = New System.Windows.Forms.RadioButton
    Me.FirstRadio = New System.Windows.Forms.RadioButton
    Me.SecondCombo = New System.Windows.Forms.ComboBox
    Me.CloseButton = New VbPowerPack.ImageButton
    Me.OkButton = New VbPowerPack.ImageButton
    Me.SuspendLayout()
    '
    'FirstCombo
    '
    Me.FirstCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.FirstCombo.Location = New System.Drawing.Point(144, 40)
    Me.FirstCombo.Name = "ComboBox1"
    Me.FirstCombo.Size = New System.Drawing.Size(200, 21)
    Me.FirstCombo.TabIndex = 24
    '
    'SecondRadio
    '
    Me.SecondRadio.Location = New System.Drawing.Point(24, 40)
    Me.SecondRadio.Name = "RadioButton1"
    Me.SecondRadio.TabIndex = 23
    Me.SecondRadio.Text = "Abog."
    '
    'FirstRadio
    '
    Me.FirstRadio.Location = New System.Drawing.Point(24, 80)
    Me.FirstRadio.Name = "RadioButton2"
    Me.FirstRadio.TabIndex = 25
    Me.FirstRadio.Text = "Colect."
    '
    'SecondCombo
    '
    Me.SecondCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.SecondCombo.Location = New System.Drawing.Point(144, 80)
    Me.SecondCombo.Name = "ComboBox2"
    Me.SecondCombo.Size = New System.Drawing.Size(200, 21)
    Me.SecondCombo.TabIndex = 26
    '
    'CloseButton
    '
    Me.CloseButton.BackColor = System.Drawing.Color.Transparent
    Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.CloseButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
    Me.CloseButton.Location = New System.Drawing.Point(184, 128)
    Me.CloseButton.Name = "ImageButton2"
    Me.CloseButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
    Me.CloseButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
    Me.CloseButton.Size = New System.Drawing.Size(100, 32)
    Me.CloseButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
    Me.CloseButton.TabIndex = 130
    Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    '
    'OkButton
    '
    Me.OkButton.BackColor = System.Drawing.Color.Transparent
    Me.OkButton.Cursor = System.Windows.Forms.Cursors.Hand
    Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.OkButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
    Me.OkButton.Location = New System.Drawing.Point(72, 128)
    Me.OkButton.Name = "ImageButton1"
    Me.OkButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
    Me.OkButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
    Me.OkButton.Size = New System.Drawing.Size(100, 32)
    Me.OkButton.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
    Me.OkButton.TabIndex = 129
    Me.OkButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    '
    'SelectionForm
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(360, 168)
    Me.ControlBox = False
    Me.Controls.Add(Me.CloseButton)
    Me.Controls.Add(Me.OkButton)
    Me.Controls.Add(Me.SecondCombo)
    Me.Controls.Add(Me.FirstRadio)
    Me.Controls.Add(Me.FirstCombo)
    Me.Controls.Add(Me.SecondRadio)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Name = "linkindivcuenta"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Selección Tipo Cliente"
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents FirstCombo As System.Windows.Forms.ComboBox
  Friend WithEvents CloseButton As VbPowerPack.ImageButton
  Friend WithEvents OkButton As VbPowerPack.ImageButton
    Friend WithEvents SecondCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondRadio As System.Windows.Forms.RadioButton
End Class
End Namespace
