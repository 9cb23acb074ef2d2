Namespace App.Login
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DetailsForm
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

    Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents MessageLabel As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DetailsForm))
        Me.LogoBox = New System.Windows.Forms.PictureBox
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.FirstButton = New System.Windows.Forms.Button
        Me.SecondButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LogoBox
        '
        Me.LogoBox.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.LogoBox.Location = New System.Drawing.Point(16, 64)
        Me.LogoBox.Name = "PictureBox2"
        Me.LogoBox.Size = New System.Drawing.Size(256, 272)
        Me.LogoBox.TabIndex = 2
        Me.LogoBox.TabStop = False
        '
        'MessageLabel
        '
        Me.MessageLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(280, 56)
        Me.MessageLabel.Name = "Label1"
        Me.MessageLabel.Size = New System.Drawing.Size(184, 280)
        Me.MessageLabel.TabIndex = 3
        Me.MessageLabel.Text = "Note: Your current page will be redirected back to the Default page as your event" & _
            "s will be  updated with the status of ""Billed""."
        '
        'FirstButton
        '
        Me.FirstButton.BackColor = System.Drawing.Color.LimeGreen
        Me.FirstButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FirstButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FirstButton.ForeColor = System.Drawing.Color.White
        Me.FirstButton.Location = New System.Drawing.Point(248, 352)
        Me.FirstButton.Name = "Button1"
        Me.FirstButton.Size = New System.Drawing.Size(80, 24)
        Me.FirstButton.TabIndex = 4
        Me.FirstButton.Text = "Yes"
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.Red
        Me.SecondButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SecondButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SecondButton.ForeColor = System.Drawing.Color.White
        Me.SecondButton.Location = New System.Drawing.Point(144, 352)
        Me.SecondButton.Name = "Button2"
        Me.SecondButton.Size = New System.Drawing.Size(80, 24)
        Me.SecondButton.TabIndex = 5
        Me.SecondButton.Text = "No"
        '
        'DetailsForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(472, 390)
        Me.ControlBox = False
        Me.Controls.Add(Me.SecondButton)
        Me.Controls.Add(Me.FirstButton)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.LogoBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "UpdateBilledEventsConfirmation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Billing status of Events"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
