Namespace AttorneyDialer
Partial Friend NotInheritable Class CallPromptForm
    Inherits System.Windows.Forms.Form
#Region "Código generado por el Diseñador de Windows Forms "
    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ImageButton6 As VbPowerPack.ImageButton
    Friend WithEvents ImageButton5 As VbPowerPack.ImageButton
    Friend WithEvents ImageButton4 As VbPowerPack.ImageButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CallPromptForm))
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ImageButton1 = New VbPowerPack.ImageButton
        Me.ImageButton4 = New VbPowerPack.ImageButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.ImageButton5 = New VbPowerPack.ImageButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ImageButton6 = New VbPowerPack.ImageButton
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Controls.Add(Me.Label1)
        Me.HeaderPanel.Controls.Add(Me.Label2)
        Me.HeaderPanel.Location = New System.Drawing.Point(8, 8)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(464, 96)
        Me.HeaderPanel.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Courier New", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(472, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "INBOUND CALL"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label3"
        Me.Label2.Size = New System.Drawing.Size(424, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(216, 120)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(48, 48)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 1
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ImageButton4
        '
        Me.ImageButton4.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton4.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton4.HoverImage = CType(resources.GetObject("ImageButton5.HoverImage"), System.Drawing.Image)
        Me.ImageButton4.Location = New System.Drawing.Point(112, 120)
        Me.ImageButton4.Name = "ImageButton5"
        Me.ImageButton4.NormalImage = CType(resources.GetObject("ImageButton5.NormalImage"), System.Drawing.Image)
        Me.ImageButton4.PressedImage = CType(resources.GetObject("ImageButton5.PressedImage"), System.Drawing.Image)
        Me.ImageButton4.Size = New System.Drawing.Size(48, 48)
        Me.ImageButton4.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton4.TabIndex = 4
        Me.ImageButton4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(96, 176)
        Me.Label3.Name = "Label5"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Answer"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageButton5
        '
        Me.ImageButton5.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton5.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton5.HoverImage = CType(resources.GetObject("ImageButton4.HoverImage"), System.Drawing.Image)
        Me.ImageButton5.Location = New System.Drawing.Point(312, 120)
        Me.ImageButton5.Name = "ImageButton4"
        Me.ImageButton5.NormalImage = CType(resources.GetObject("ImageButton4.NormalImage"), System.Drawing.Image)
        Me.ImageButton5.PressedImage = CType(resources.GetObject("ImageButton4.PressedImage"), System.Drawing.Image)
        Me.ImageButton5.Size = New System.Drawing.Size(48, 48)
        Me.ImageButton5.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton5.TabIndex = 7
        Me.ImageButton5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(200, 176)
        Me.Label5.Name = "Label2"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Divert"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(296, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Busy"
        '
        'ImageButton6
        '
        Me.ImageButton6.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton6.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton6.HoverImage = CType(resources.GetObject("ImageButton6.HoverImage"), System.Drawing.Image)
        Me.ImageButton6.Location = New System.Drawing.Point(192, 208)
        Me.ImageButton6.Name = "ImageButton6"
        Me.ImageButton6.NormalImage = CType(resources.GetObject("ImageButton6.NormalImage"), System.Drawing.Image)
        Me.ImageButton6.PressedImage = CType(resources.GetObject("ImageButton6.PressedImage"), System.Drawing.Image)
        Me.ImageButton6.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton6.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton6.TabIndex = 37
        Me.ImageButton6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CallPromptForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(486, 254)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ImageButton5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ImageButton4)
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.HeaderPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
End Namespace
