Namespace Activation
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentForm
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
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.idbox = New System.Windows.Forms.TextBox
        Me.Paymentamountpositivebox = New System.Windows.Forms.TextBox
        Me.paymentdateformatbox = New System.Windows.Forms.TextBox
        Me.PAYMENTMETHODBOX = New System.Windows.Forms.TextBox
        Me.PAYMENTCODEBOX = New System.Windows.Forms.TextBox
        Me.maindatabaseidbox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(24, 80)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(456, 8)
        Me.DataGrid1.TabIndex = 0
        Me.DataGrid1.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(488, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'idbox
        '
        Me.idbox.Location = New System.Drawing.Point(64, 48)
        Me.idbox.Name = "idbox"
        Me.idbox.Size = New System.Drawing.Size(32, 20)
        Me.idbox.TabIndex = 2
        Me.idbox.Text = ""
        '
        'Paymentamountpositivebox
        '
        Me.Paymentamountpositivebox.Location = New System.Drawing.Point(104, 48)
        Me.Paymentamountpositivebox.Name = "Paymentamountpositivebox"
        Me.Paymentamountpositivebox.Size = New System.Drawing.Size(40, 20)
        Me.Paymentamountpositivebox.TabIndex = 3
        Me.Paymentamountpositivebox.Text = ""
        '
        'paymentdateformatbox
        '
        Me.paymentdateformatbox.Location = New System.Drawing.Point(160, 48)
        Me.paymentdateformatbox.Name = "paymentdateformatbox"
        Me.paymentdateformatbox.Size = New System.Drawing.Size(40, 20)
        Me.paymentdateformatbox.TabIndex = 4
        Me.paymentdateformatbox.Text = "2"
        '
        'PAYMENTMETHODBOX
        '
        Me.PAYMENTMETHODBOX.Location = New System.Drawing.Point(208, 48)
        Me.PAYMENTMETHODBOX.Name = "PAYMENTMETHODBOX"
        Me.PAYMENTMETHODBOX.Size = New System.Drawing.Size(48, 20)
        Me.PAYMENTMETHODBOX.TabIndex = 5
        Me.PAYMENTMETHODBOX.Text = "clice"
        '
        'PAYMENTCODEBOX
        '
        Me.PAYMENTCODEBOX.Location = New System.Drawing.Point(264, 48)
        Me.PAYMENTCODEBOX.Name = "PAYMENTCODEBOX"
        Me.PAYMENTCODEBOX.Size = New System.Drawing.Size(48, 20)
        Me.PAYMENTCODEBOX.TabIndex = 6
        Me.PAYMENTCODEBOX.Text = "clic"
        '
        'maindatabaseidbox
        '
        Me.maindatabaseidbox.Location = New System.Drawing.Point(328, 48)
        Me.maindatabaseidbox.Name = "maindatabaseidbox"
        Me.maindatabaseidbox.Size = New System.Drawing.Size(56, 20)
        Me.maindatabaseidbox.TabIndex = 7
        Me.maindatabaseidbox.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(48, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(352, 32)
        Me.Panel1.TabIndex = 8
        '
        'PaymentForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(504, 94)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.maindatabaseidbox)
        Me.Controls.Add(Me.PAYMENTCODEBOX)
        Me.Controls.Add(Me.PAYMENTMETHODBOX)
        Me.Controls.Add(Me.paymentdateformatbox)
        Me.Controls.Add(Me.Paymentamountpositivebox)
        Me.Controls.Add(Me.idbox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGrid1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "WebPaymentVoid"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents idbox As System.Windows.Forms.TextBox
    Friend WithEvents Paymentamountpositivebox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents maindatabaseidbox As System.Windows.Forms.TextBox
    Friend WithEvents PAYMENTCODEBOX As System.Windows.Forms.TextBox
    Friend WithEvents paymentdateformatbox As System.Windows.Forms.TextBox
    Friend WithEvents PAYMENTMETHODBOX As System.Windows.Forms.TextBox
End Class
End Namespace
