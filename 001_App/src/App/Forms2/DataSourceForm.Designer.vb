Namespace App.Forms2
    Partial NotInheritable Class DataSourceForm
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

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataSourceForm))
            Me.primaryButton2 = New System.Windows.Forms.Button
            Me.secondaryButton2 = New System.Windows.Forms.Button
            Me.tableComboBox2 = New System.Windows.Forms.ComboBox
            Me.databaseComboBox2 = New System.Windows.Forms.ComboBox
            Me.cancelButton2 = New VbPowerPack.ImageButton
            Me.confirmButton2 = New VbPowerPack.ImageButton
            Me.refreshTimer2 = New System.Windows.Forms.Timer(Me.components)
            Me.SuspendLayout()
            '
            'primaryButton2
            '
            Me.primaryButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.primaryButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.primaryButton2.Location = New System.Drawing.Point(8, 63)
            Me.primaryButton2.Name = "_btnCancel"
            Me.primaryButton2.Size = New System.Drawing.Size(72, 24)
            Me.primaryButton2.TabIndex = 16
            Me.primaryButton2.Text = "Cancel"
            '
            'secondaryButton2
            '
            Me.secondaryButton2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
            Me.secondaryButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.secondaryButton2.Location = New System.Drawing.Point(8, 40)
            Me.secondaryButton2.Name = "_btnAddCredit"
            Me.secondaryButton2.Size = New System.Drawing.Size(72, 24)
            Me.secondaryButton2.TabIndex = 15
            Me.secondaryButton2.Text = "Add Credit"
            '
            'tableComboBox2
            '
            Me.tableComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.tableComboBox2.Location = New System.Drawing.Point(82, 63)
            Me.tableComboBox2.Name = "_cmbYear"
            Me.tableComboBox2.Size = New System.Drawing.Size(208, 21)
            Me.tableComboBox2.TabIndex = 14
            '
            'databaseComboBox2
            '
            Me.databaseComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.databaseComboBox2.Location = New System.Drawing.Point(82, 39)
            Me.databaseComboBox2.Name = "_cmbBrand"
            Me.databaseComboBox2.Size = New System.Drawing.Size(208, 21)
            Me.databaseComboBox2.TabIndex = 13
            '
            'cancelButton2
            '
            Me.cancelButton2.BackColor = System.Drawing.Color.Transparent
            Me.cancelButton2.Cursor = System.Windows.Forms.Cursors.Hand
            Me.cancelButton2.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.cancelButton2.HoverImage = CType(resources.GetObject("_btnPropertiesOk.HoverImage"), System.Drawing.Image)
            Me.cancelButton2.Location = New System.Drawing.Point(152, 104)
            Me.cancelButton2.Name = "_btnPropertiesOk"
            Me.cancelButton2.NormalImage = CType(resources.GetObject("_btnPropertiesOk.NormalImage"), System.Drawing.Image)
            Me.cancelButton2.PressedImage = CType(resources.GetObject("_btnPropertiesOk.PressedImage"), System.Drawing.Image)
            Me.cancelButton2.Size = New System.Drawing.Size(100, 32)
            Me.cancelButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.ScaleToFit
            Me.cancelButton2.TabIndex = 50
            Me.cancelButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'confirmButton2
            '
            Me.confirmButton2.BackColor = System.Drawing.Color.Transparent
            Me.confirmButton2.Cursor = System.Windows.Forms.Cursors.Hand
            Me.confirmButton2.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.confirmButton2.HoverImage = CType(resources.GetObject("_btnPropertiesCancel.HoverImage"), System.Drawing.Image)
            Me.confirmButton2.Location = New System.Drawing.Point(40, 104)
            Me.confirmButton2.Name = "_btnPropertiesCancel"
            Me.confirmButton2.NormalImage = CType(resources.GetObject("_btnPropertiesCancel.NormalImage"), System.Drawing.Image)
            Me.confirmButton2.PressedImage = CType(resources.GetObject("_btnPropertiesCancel.PressedImage"), System.Drawing.Image)
            Me.confirmButton2.Size = New System.Drawing.Size(100, 32)
            Me.confirmButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.ScaleToFit
            Me.confirmButton2.TabIndex = 49
            Me.confirmButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
            '
            'refreshTimer2
            '
            Me.refreshTimer2.Interval = 300
            '
            'DataSourceForm
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
            Me.ClientSize = New System.Drawing.Size(296, 150)
            Me.ControlBox = False
            Me.Controls.Add(Me.cancelButton2)
            Me.Controls.Add(Me.confirmButton2)
            Me.Controls.Add(Me.primaryButton2)
            Me.Controls.Add(Me.secondaryButton2)
            Me.Controls.Add(Me.tableComboBox2)
            Me.Controls.Add(Me.databaseComboBox2)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.Name = "EditCredit"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "EditCredit"
            Me.ResumeLayout(False)

        End Sub

        Friend WithEvents refreshTimer2 As System.Windows.Forms.Timer
        Friend WithEvents databaseComboBox2 As System.Windows.Forms.ComboBox
        Friend WithEvents tableComboBox2 As System.Windows.Forms.ComboBox
        Friend WithEvents primaryButton2 As System.Windows.Forms.Button
        Friend WithEvents secondaryButton2 As System.Windows.Forms.Button
        Friend WithEvents confirmButton2 As VbPowerPack.ImageButton
        Friend WithEvents cancelButton2 As VbPowerPack.ImageButton

    End Class
End Namespace
