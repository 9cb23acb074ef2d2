Imports App.Lookup
Namespace App.Forms
Partial Class UpdaterForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UpdaterForm))
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SplashPictureBox = New System.Windows.Forms.PictureBox
        Me.CloseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'UpdateTimer
        '
        Me.UpdateTimer.Interval = 500
        '
        'SplashPictureBox
        '
        Me.SplashPictureBox.Image = CType(resources.GetObject(LookupTables3.Ⴃ(393197488)), System.Drawing.Image)
        Me.SplashPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.SplashPictureBox.Name = StringTable.Ⴃ(393197497)
        Me.SplashPictureBox.Size = New System.Drawing.Size(456, 272)
        Me.SplashPictureBox.TabIndex = 0
        Me.SplashPictureBox.TabStop = False
        '
        'CloseTimer
        '
        Me.CloseTimer.Interval = 500
        '
        'UpdaterForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(358, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplashPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = LookupTables3.Ⴃ(393197495)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents SplashPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CloseTimer As System.Windows.Forms.Timer
End Class
End Namespace
