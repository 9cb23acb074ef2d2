Namespace Payments
Partial Class LetterForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LetterForm))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.LetterGrid = New System.Windows.Forms.DataGrid
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.OpenButton = New System.Windows.Forms.Button
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.LetterTypeBox = New System.Windows.Forms.TextBox
        Me.StatusTypeBox = New System.Windows.Forms.TextBox
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.LetterDateBox = New System.Windows.Forms.TextBox
        Me.LogoPanel = New System.Windows.Forms.Panel
        Me.ExitImageButton = New VbPowerPack.ImageButton
        CType(Me.LetterGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Black
        Me.TitleLabel.Font = New System.Drawing.Font(My.Resources.Hebrew_Font, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Yellow
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "Label19"
        Me.TitleLabel.Size = New System.Drawing.Size(1032, 32)
        Me.TitleLabel.TabIndex = 214
        Me.TitleLabel.Text = "First Letters"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LetterGrid
        '
        Me.LetterGrid.AlternatingBackColor = System.Drawing.Color.AliceBlue
        Me.LetterGrid.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        Me.LetterGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LetterGrid.CaptionVisible = False
        Me.LetterGrid.DataMember = ""
        Me.LetterGrid.Font = New System.Drawing.Font(My.Resources.hadassah_2, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LetterGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.LetterGrid.Location = New System.Drawing.Point(16, 56)
        Me.LetterGrid.Name = "DataGrid1"
        Me.LetterGrid.ReadOnly = True
        Me.LetterGrid.Size = New System.Drawing.Size(760, 256)
        Me.LetterGrid.TabIndex = 213
        Me.LetterGrid.TabStop = False
        '
        'DeleteButton
        '
        Me.DeleteButton.BackColor = System.Drawing.Color.Red
        Me.DeleteButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteButton.Font = New System.Drawing.Font(My.Resources.Central_Font, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Location = New System.Drawing.Point(832, 176)
        Me.DeleteButton.Name = "Button5"
        Me.DeleteButton.Size = New System.Drawing.Size(168, 40)
        Me.DeleteButton.TabIndex = 219
        Me.DeleteButton.Text = "סגור"
        '
        'OpenButton
        '
        Me.OpenButton.BackColor = System.Drawing.Color.LimeGreen
        Me.OpenButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenButton.Font = New System.Drawing.Font(My.Resources.Adobe_Hebrew, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenButton.Location = New System.Drawing.Point(832, 120)
        Me.OpenButton.Name = "Button6"
        Me.OpenButton.Size = New System.Drawing.Size(168, 40)
        Me.OpenButton.TabIndex = 218
        Me.OpenButton.Text = "מחיקה"
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(808, 296)
        Me.IdBox.Name = "IDBOX"
        Me.IdBox.Size = New System.Drawing.Size(16, 20)
        Me.IdBox.TabIndex = 223
        Me.IdBox.Text = "123456"
        '
        'LetterTypeBox
        '
        Me.LetterTypeBox.Location = New System.Drawing.Point(808, 320)
        Me.LetterTypeBox.Name = "LETTERTYPEBOX"
        Me.LetterTypeBox.Size = New System.Drawing.Size(16, 20)
        Me.LetterTypeBox.TabIndex = 224
        Me.LetterTypeBox.Text = "123456"
        '
        'StatusTypeBox
        '
        Me.StatusTypeBox.Location = New System.Drawing.Point(832, 296)
        Me.StatusTypeBox.Name = "STATUSTYPEBOX"
        Me.StatusTypeBox.Size = New System.Drawing.Size(16, 20)
        Me.StatusTypeBox.TabIndex = 225
        Me.StatusTypeBox.Text = "123456"
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(832, 320)
        Me.AddressBox.Name = "ADDRESSBOX"
        Me.AddressBox.Size = New System.Drawing.Size(16, 20)
        Me.AddressBox.TabIndex = 226
        Me.AddressBox.Text = "123456"
        '
        'LetterDateBox
        '
        Me.LetterDateBox.Location = New System.Drawing.Point(856, 296)
        Me.LetterDateBox.Name = "LETTERDATEBOX"
        Me.LetterDateBox.Size = New System.Drawing.Size(16, 20)
        Me.LetterDateBox.TabIndex = 227
        Me.LetterDateBox.Text = "123456"
        '
        'LogoPanel
        '
        Me.LogoPanel.Location = New System.Drawing.Point(792, 288)
        Me.LogoPanel.Name = "Panel1"
        Me.LogoPanel.Size = New System.Drawing.Size(96, 64)
        Me.LogoPanel.TabIndex = 228
        '
        'ExitImageButton
        '
        Me.ExitImageButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExitImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ExitImageButton.HoverImage = CType(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ExitImageButton.Location = New System.Drawing.Point(904, 48)
        Me.ExitImageButton.Name = "ImageButton1"
        Me.ExitImageButton.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ExitImageButton.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ExitImageButton.Size = New System.Drawing.Size(100, 32)
        Me.ExitImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.Normal
        Me.ExitImageButton.TabIndex = 357
        Me.ExitImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LetterForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1022, 368)
        Me.ControlBox = False
        Me.Controls.Add(Me.ExitImageButton)
        Me.Controls.Add(Me.LogoPanel)
        Me.Controls.Add(Me.LetterDateBox)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.StatusTypeBox)
        Me.Controls.Add(Me.LetterTypeBox)
        Me.Controls.Add(Me.IdBox)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.OpenButton)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.LetterGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(0, 415)
        Me.Name = "LetterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.LetterGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents LetterGrid As System.Windows.Forms.DataGrid
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents LogoPanel As System.Windows.Forms.Panel
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents ExitImageButton As VbPowerPack.ImageButton
    Friend WithEvents LetterDateBox As System.Windows.Forms.TextBox
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents StatusTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents LetterTypeBox As System.Windows.Forms.TextBox
End Class
End Namespace
