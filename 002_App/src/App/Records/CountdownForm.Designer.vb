Namespace App.Records
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class CountdownForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (Me.components Is Nothing) Then
                Me.components.Dispose()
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
        Me.components = New System.ComponentModel.Container
        Me.NoticeLabel = New System.Windows.Forms.Label
        Me.HelpLink = New System.Windows.Forms.LinkLabel
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CountdownLabel = New System.Windows.Forms.Label
        Me.CountdownTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FooterLabel = New System.Windows.Forms.Label
        Me.CloseLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'NoticeLabel
        '
        Me.NoticeLabel.BackColor = System.Drawing.Color.Yellow
        Me.NoticeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoticeLabel.Location = New System.Drawing.Point(48, 144)
        Me.NoticeLabel.Name = "Label5"
        Me.NoticeLabel.Size = New System.Drawing.Size(288, 56)
        Me.NoticeLabel.TabIndex = 162
        Me.NoticeLabel.Text = "Collections Max MySql has expired.  Please download the latest installer from our" & _
            " website and patch your software."
        Me.NoticeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpLink
        '
        Me.HelpLink.Font = New System.Drawing.Font("Garamond", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpLink.Location = New System.Drawing.Point(16, 216)
        Me.HelpLink.Name = "LinkLabel1"
        Me.HelpLink.Size = New System.Drawing.Size(344, 24)
        Me.HelpLink.TabIndex = 161
        Me.HelpLink.TabStop = True
        Me.HelpLink.Text = "http://www.billing-vendor.example"
        Me.HelpLink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MessageLabel
        '
        Me.MessageLabel.Font = New System.Drawing.Font("Book Antiqua", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(24, 56)
        Me.MessageLabel.Name = "Label6"
        Me.MessageLabel.Size = New System.Drawing.Size(328, 80)
        Me.MessageLabel.TabIndex = 159
        Me.MessageLabel.Text = "This is a limited use version of the Collections Max MySql Billing software from" & _
            " Sample Vendor Inc."
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Red
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "Label3"
        Me.TitleLabel.Size = New System.Drawing.Size(384, 40)
        Me.TitleLabel.TabIndex = 163
        Me.TitleLabel.Text = "Version Expired"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CountdownLabel
        '
        Me.CountdownLabel.Font = New System.Drawing.Font("Book Antiqua", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountdownLabel.ForeColor = System.Drawing.Color.Red
        Me.CountdownLabel.Location = New System.Drawing.Point(144, 288)
        Me.CountdownLabel.Name = "Label2"
        Me.CountdownLabel.Size = New System.Drawing.Size(48, 24)
        Me.CountdownLabel.TabIndex = 164
        Me.CountdownLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CountdownTimer
        '
        Me.CountdownTimer.Interval = 1000
        '
        'FooterLabel
        '
        Me.FooterLabel.Location = New System.Drawing.Point(96, 256)
        Me.FooterLabel.Name = "Label1"
        Me.FooterLabel.Size = New System.Drawing.Size(192, 16)
        Me.FooterLabel.TabIndex = 165
        Me.FooterLabel.Text = "This window will autoreset in"
        Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseLabel
        '
        Me.CloseLabel.Font = New System.Drawing.Font("Monotype Corsiva", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseLabel.ForeColor = System.Drawing.Color.Red
        Me.CloseLabel.Location = New System.Drawing.Point(184, 288)
        Me.CloseLabel.Name = "Label4"
        Me.CloseLabel.Size = New System.Drawing.Size(64, 24)
        Me.CloseLabel.TabIndex = 166
        Me.CloseLabel.Text = "seconds."
        Me.CloseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'expired
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 326)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseLabel)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.CountdownLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.NoticeLabel)
        Me.Controls.Add(Me.HelpLink)
        Me.Controls.Add(Me.MessageLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "expired"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NoticeLabel As System.Windows.Forms.Label
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CountdownLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents CloseLabel As System.Windows.Forms.Label
    Friend WithEvents CountdownTimer As System.Windows.Forms.Timer
End Class
End Namespace
