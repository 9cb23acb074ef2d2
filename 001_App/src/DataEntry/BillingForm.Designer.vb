Namespace DataEntry
Partial Class BillingForm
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

    Friend WithEvents GetAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents GetSaveButton As VbPowerPack.ImageButton
    Friend WithEvents GetCancelButton As VbPowerPack.ImageButton
    Friend WithEvents GetSummaryLabel As System.Windows.Forms.Label
    Friend WithEvents GetTotalLabel As System.Windows.Forms.Label
    Friend WithEvents GetTitleLabel As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(BillingForm))
        Me.GetAmountBox = New System.Windows.Forms.TextBox
        Me.GetSummaryLabel = New System.Windows.Forms.Label
        Me.GetTotalLabel = New System.Windows.Forms.Label
        Me.GetTitleLabel = New System.Windows.Forms.Label
        Me.GetCancelButton = New VbPowerPack.ImageButton
        Me.GetSaveButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        'GetAmountBox
        Me.GetAmountBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GetAmountBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.GetAmountBox.Location = New System.Drawing.Point(160, 59)
        Me.GetAmountBox.Name = "TextBox1"
        Me.GetAmountBox.Size = New System.Drawing.Size(120, 20)
        Me.GetAmountBox.TabIndex = 120
        Me.GetAmountBox.Text = "0"
        'GetSummaryLabel
        Me.GetSummaryLabel.Location = New System.Drawing.Point(88, 59)
        Me.GetSummaryLabel.Name = "Label1"
        Me.GetSummaryLabel.Size = New System.Drawing.Size(64, 16)
        Me.GetSummaryLabel.TabIndex = 119
        Me.GetSummaryLabel.Text = "NUEVO PAGO"
        Me.GetSummaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'GetTotalLabel
        Me.GetTotalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTotalLabel.ForeColor = System.Drawing.Color.Blue
        Me.GetTotalLabel.Location = New System.Drawing.Point(160, 19)
        Me.GetTotalLabel.Name = "Label3"
        Me.GetTotalLabel.Size = New System.Drawing.Size(208, 16)
        Me.GetTotalLabel.TabIndex = 118
        'GetTitleLabel
        Me.GetTitleLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetTitleLabel.Location = New System.Drawing.Point(8, 19)
        Me.GetTitleLabel.Name = "Label2"
        Me.GetTitleLabel.Size = New System.Drawing.Size(144, 16)
        Me.GetTitleLabel.TabIndex = 117
        Me.GetTitleLabel.Text = "CLIENTE: "
        Me.GetTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'GetCancelButton
        Me.GetCancelButton.BackColor = System.Drawing.Color.Transparent
        Me.GetCancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetCancelButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.GetCancelButton.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.GetCancelButton.Location = New System.Drawing.Point(192, 120)
        Me.GetCancelButton.Name = "ImageButton2"
        Me.GetCancelButton.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.GetCancelButton.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.GetCancelButton.Size = New System.Drawing.Size(100, 32)
        Me.GetCancelButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.GetCancelButton.TabIndex = 122
        Me.GetCancelButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'GetSaveButton
        Me.GetSaveButton.BackColor = System.Drawing.Color.Transparent
        Me.GetSaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetSaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.GetSaveButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.GetSaveButton.Location = New System.Drawing.Point(80, 120)
        Me.GetSaveButton.Name = "ImageButton1"
        Me.GetSaveButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.GetSaveButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.GetSaveButton.Size = New System.Drawing.Size(100, 32)
        Me.GetSaveButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Stretch
        Me.GetSaveButton.TabIndex = 121
        Me.GetSaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'BillingForm
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(376, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.GetCancelButton)
        Me.Controls.Add(Me.GetSaveButton)
        Me.Controls.Add(Me.GetAmountBox)
        Me.Controls.Add(Me.GetSummaryLabel)
        Me.Controls.Add(Me.GetTotalLabel)
        Me.Controls.Add(Me.GetTitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "BillingForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "REGISTRO DE PAGO"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
