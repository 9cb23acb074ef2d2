Namespace Billing
Partial Class FeeSummaryForm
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FeeSummaryForm))
        Me.NsfFees = New System.Windows.Forms.TextBox
        Me.Caption18 = New System.Windows.Forms.Label
        Me.PenaltyFees = New System.Windows.Forms.TextBox
        Me.Caption17 = New System.Windows.Forms.Label
        Me.MiscFees = New System.Windows.Forms.TextBox
        Me.Caption16 = New System.Windows.Forms.Label
        Me.Caption15 = New System.Windows.Forms.Label
        Me.CourtFees = New System.Windows.Forms.TextBox
        Me.Caption14 = New System.Windows.Forms.Label
        Me.CollectionFees = New System.Windows.Forms.TextBox
        Me.Caption13 = New System.Windows.Forms.Label
        Me.CurrentBalance = New System.Windows.Forms.TextBox
        Me.Caption12 = New System.Windows.Forms.Label
        Me.Adjustments = New System.Windows.Forms.TextBox
        Me.Caption11 = New System.Windows.Forms.Label
        Me.AttorneyFees = New System.Windows.Forms.TextBox
        Me.Caption10 = New System.Windows.Forms.Label
        Me.ActionButton3 = New System.Windows.Forms.Button
        Me.ActionButton4 = New System.Windows.Forms.Button
        Me.ActionButton5 = New System.Windows.Forms.Button
        Me.ActionButton6 = New System.Windows.Forms.Button
        Me.ActionButton7 = New System.Windows.Forms.Button
        Me.ActionButton8 = New System.Windows.Forms.Button
        Me.ActionButton9 = New System.Windows.Forms.Button
        Me.ActionButton10 = New System.Windows.Forms.Button
        Me.ActionButton11 = New System.Windows.Forms.Button
        Me.JudgementFees = New System.Windows.Forms.TextBox
        Me.Caption1 = New System.Windows.Forms.Label
        Me.ActionButton12 = New System.Windows.Forms.Button
        Me.AdvancedFees = New System.Windows.Forms.TextBox
        Me.Caption2 = New System.Windows.Forms.Label
        Me.LateFees = New System.Windows.Forms.TextBox
        Me.ActionButton13 = New System.Windows.Forms.Button
        Me.ReimbursedFees = New System.Windows.Forms.TextBox
        Me.Caption3 = New System.Windows.Forms.Label
        Me.CloseImageButton = New VbPowerPack.ImageButton
        Me.CancelImageButton = New VbPowerPack.ImageButton
        Me.SuspendLayout()
        '
        'NsfFees
        '
        Me.NsfFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NsfFees.ForeColor = System.Drawing.Color.Black
        Me.NsfFees.Location = New System.Drawing.Point(152, 232)
        Me.NsfFees.Name = "NsfFees"
        Me.NsfFees.ReadOnly = True
        Me.NsfFees.Size = New System.Drawing.Size(120, 23)
        Me.NsfFees.TabIndex = 195
        Me.NsfFees.TabStop = False
        Me.NsfFees.Text = "0.00"
        '
        'Caption18
        '
        Me.Caption18.BackColor = System.Drawing.Color.LightGray
        Me.Caption18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption18.Location = New System.Drawing.Point(8, 232)
        Me.Caption18.Name = "Caption18"
        Me.Caption18.Size = New System.Drawing.Size(144, 23)
        Me.Caption18.TabIndex = 196
        Me.Caption18.Text = "Collection Fees:"
        '
        'PenaltyFees
        '
        Me.PenaltyFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PenaltyFees.ForeColor = System.Drawing.Color.Black
        Me.PenaltyFees.Location = New System.Drawing.Point(152, 200)
        Me.PenaltyFees.Name = "PenaltyFees"
        Me.PenaltyFees.ReadOnly = True
        Me.PenaltyFees.Size = New System.Drawing.Size(120, 23)
        Me.PenaltyFees.TabIndex = 193
        Me.PenaltyFees.TabStop = False
        Me.PenaltyFees.Text = "0.00"
        '
        'Caption17
        '
        Me.Caption17.BackColor = System.Drawing.Color.LightGray
        Me.Caption17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption17.Location = New System.Drawing.Point(8, 200)
        Me.Caption17.Name = "Caption17"
        Me.Caption17.Size = New System.Drawing.Size(144, 23)
        Me.Caption17.TabIndex = 194
        Me.Caption17.Text = "Nsf Fees:"
        '
        'MiscFees
        '
        Me.MiscFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiscFees.ForeColor = System.Drawing.Color.Black
        Me.MiscFees.Location = New System.Drawing.Point(152, 168)
        Me.MiscFees.Name = "MiscFees"
        Me.MiscFees.ReadOnly = True
        Me.MiscFees.Size = New System.Drawing.Size(120, 23)
        Me.MiscFees.TabIndex = 191
        Me.MiscFees.TabStop = False
        Me.MiscFees.Text = "0.00"
        '
        'Caption16
        '
        Me.Caption16.BackColor = System.Drawing.Color.LightGray
        Me.Caption16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption16.Location = New System.Drawing.Point(8, 168)
        Me.Caption16.Name = "Caption16"
        Me.Caption16.Size = New System.Drawing.Size(144, 23)
        Me.Caption16.TabIndex = 192
        Me.Caption16.Text = "Misc. Fees:"
        '
        'Caption15
        '
        Me.Caption15.BackColor = System.Drawing.Color.LightGray
        Me.Caption15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption15.Location = New System.Drawing.Point(8, 136)
        Me.Caption15.Name = "Caption15"
        Me.Caption15.Size = New System.Drawing.Size(144, 23)
        Me.Caption15.TabIndex = 190
        Me.Caption15.Text = "Court Fees:"
        '
        'CourtFees
        '
        Me.CourtFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CourtFees.ForeColor = System.Drawing.Color.Black
        Me.CourtFees.Location = New System.Drawing.Point(152, 72)
        Me.CourtFees.Name = "CourtFees"
        Me.CourtFees.ReadOnly = True
        Me.CourtFees.Size = New System.Drawing.Size(120, 23)
        Me.CourtFees.TabIndex = 187
        Me.CourtFees.TabStop = False
        Me.CourtFees.Text = "0.00"
        '
        'Caption14
        '
        Me.Caption14.BackColor = System.Drawing.Color.LightGray
        Me.Caption14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption14.Location = New System.Drawing.Point(8, 72)
        Me.Caption14.Name = "Caption14"
        Me.Caption14.Size = New System.Drawing.Size(144, 23)
        Me.Caption14.TabIndex = 188
        Me.Caption14.Text = "Judgment Fees:"
        '
        'CollectionFees
        '
        Me.CollectionFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectionFees.ForeColor = System.Drawing.Color.Black
        Me.CollectionFees.Location = New System.Drawing.Point(152, 40)
        Me.CollectionFees.Name = "CollectionFees"
        Me.CollectionFees.ReadOnly = True
        Me.CollectionFees.Size = New System.Drawing.Size(120, 23)
        Me.CollectionFees.TabIndex = 185
        Me.CollectionFees.TabStop = False
        Me.CollectionFees.Text = "0.00"
        '
        'Caption13
        '
        Me.Caption13.BackColor = System.Drawing.Color.LightGray
        Me.Caption13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption13.Location = New System.Drawing.Point(8, 40)
        Me.Caption13.Name = "Caption13"
        Me.Caption13.Size = New System.Drawing.Size(144, 23)
        Me.Caption13.TabIndex = 186
        Me.Caption13.Text = "Advanced Fees:"
        '
        'CurrentBalance
        '
        Me.CurrentBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentBalance.ForeColor = System.Drawing.Color.Black
        Me.CurrentBalance.Location = New System.Drawing.Point(152, 408)
        Me.CurrentBalance.Name = "CurrentBalance"
        Me.CurrentBalance.ReadOnly = True
        Me.CurrentBalance.Size = New System.Drawing.Size(120, 23)
        Me.CurrentBalance.TabIndex = 183
        Me.CurrentBalance.TabStop = False
        Me.CurrentBalance.Text = "0.00"
        '
        'Caption12
        '
        Me.Caption12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Caption12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption12.Location = New System.Drawing.Point(8, 408)
        Me.Caption12.Name = "Caption12"
        Me.Caption12.Size = New System.Drawing.Size(144, 23)
        Me.Caption12.TabIndex = 184
        Me.Caption12.Text = "Reimbursed Fees:"
        '
        'Adjustments
        '
        Me.Adjustments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adjustments.ForeColor = System.Drawing.Color.Black
        Me.Adjustments.Location = New System.Drawing.Point(152, 344)
        Me.Adjustments.Name = "Adjustments"
        Me.Adjustments.ReadOnly = True
        Me.Adjustments.Size = New System.Drawing.Size(120, 23)
        Me.Adjustments.TabIndex = 181
        Me.Adjustments.TabStop = False
        Me.Adjustments.Text = "0.00"
        '
        'Caption11
        '
        Me.Caption11.BackColor = System.Drawing.Color.LightGray
        Me.Caption11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption11.Location = New System.Drawing.Point(8, 344)
        Me.Caption11.Name = "Caption11"
        Me.Caption11.Size = New System.Drawing.Size(144, 23)
        Me.Caption11.TabIndex = 182
        Me.Caption11.Text = "Attorney Fees:"
        '
        'AttorneyFees
        '
        Me.AttorneyFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttorneyFees.ForeColor = System.Drawing.Color.Black
        Me.AttorneyFees.Location = New System.Drawing.Point(152, 8)
        Me.AttorneyFees.Name = "AttorneyFees"
        Me.AttorneyFees.ReadOnly = True
        Me.AttorneyFees.Size = New System.Drawing.Size(120, 23)
        Me.AttorneyFees.TabIndex = 179
        Me.AttorneyFees.TabStop = False
        Me.AttorneyFees.Text = "0.00"
        '
        'Caption10
        '
        Me.Caption10.BackColor = System.Drawing.Color.LightGray
        Me.Caption10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption10.Location = New System.Drawing.Point(8, 8)
        Me.Caption10.Name = "Caption10"
        Me.Caption10.Size = New System.Drawing.Size(144, 23)
        Me.Caption10.TabIndex = 180
        Me.Caption10.Text = "Adjustments:"
        '
        'ActionButton3
        '
        Me.ActionButton3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton3.Location = New System.Drawing.Point(280, 8)
        Me.ActionButton3.Name = "ActionButton3"
        Me.ActionButton3.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton3.TabIndex = 201
        Me.ActionButton3.Text = "Edit"
        '
        'ActionButton4
        '
        Me.ActionButton4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton4.Location = New System.Drawing.Point(280, 40)
        Me.ActionButton4.Name = "ActionButton4"
        Me.ActionButton4.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton4.TabIndex = 202
        Me.ActionButton4.Text = "Edit"
        '
        'ActionButton5
        '
        Me.ActionButton5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton5.Location = New System.Drawing.Point(280, 72)
        Me.ActionButton5.Name = "ActionButton5"
        Me.ActionButton5.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton5.TabIndex = 203
        Me.ActionButton5.Text = "Edit"
        '
        'ActionButton6
        '
        Me.ActionButton6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton6.Location = New System.Drawing.Point(280, 136)
        Me.ActionButton6.Name = "ActionButton6"
        Me.ActionButton6.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton6.TabIndex = 204
        Me.ActionButton6.Text = "Edit"
        '
        'ActionButton7
        '
        Me.ActionButton7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton7.Location = New System.Drawing.Point(280, 168)
        Me.ActionButton7.Name = "ActionButton7"
        Me.ActionButton7.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton7.TabIndex = 205
        Me.ActionButton7.Text = "Edit"
        '
        'ActionButton8
        '
        Me.ActionButton8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton8.Location = New System.Drawing.Point(280, 200)
        Me.ActionButton8.Name = "ActionButton8"
        Me.ActionButton8.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton8.TabIndex = 206
        Me.ActionButton8.Text = "Edit"
        '
        'ActionButton9
        '
        Me.ActionButton9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton9.Location = New System.Drawing.Point(280, 232)
        Me.ActionButton9.Name = "ActionButton9"
        Me.ActionButton9.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton9.TabIndex = 207
        Me.ActionButton9.Text = "Edit"
        '
        'ActionButton10
        '
        Me.ActionButton10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton10.Location = New System.Drawing.Point(280, 344)
        Me.ActionButton10.Name = "ActionButton10"
        Me.ActionButton10.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton10.TabIndex = 208
        Me.ActionButton10.Text = "Edit"
        '
        'ActionButton11
        '
        Me.ActionButton11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton11.Location = New System.Drawing.Point(280, 104)
        Me.ActionButton11.Name = "ActionButton11"
        Me.ActionButton11.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton11.TabIndex = 211
        Me.ActionButton11.Text = "Edit"
        '
        'JudgementFees
        '
        Me.JudgementFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudgementFees.ForeColor = System.Drawing.Color.Black
        Me.JudgementFees.Location = New System.Drawing.Point(152, 104)
        Me.JudgementFees.Name = "JudgementFees"
        Me.JudgementFees.ReadOnly = True
        Me.JudgementFees.Size = New System.Drawing.Size(120, 23)
        Me.JudgementFees.TabIndex = 209
        Me.JudgementFees.TabStop = False
        Me.JudgementFees.Text = "0.00"
        '
        'Caption1
        '
        Me.Caption1.BackColor = System.Drawing.Color.LightGray
        Me.Caption1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption1.Location = New System.Drawing.Point(8, 104)
        Me.Caption1.Name = "Caption1"
        Me.Caption1.Size = New System.Drawing.Size(144, 23)
        Me.Caption1.TabIndex = 210
        Me.Caption1.Text = "Penalty Fees:"
        '
        'ActionButton12
        '
        Me.ActionButton12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton12.Location = New System.Drawing.Point(280, 272)
        Me.ActionButton12.Name = "ActionButton12"
        Me.ActionButton12.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton12.TabIndex = 214
        Me.ActionButton12.Text = "Edit"
        '
        'AdvancedFees
        '
        Me.AdvancedFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvancedFees.ForeColor = System.Drawing.Color.Black
        Me.AdvancedFees.Location = New System.Drawing.Point(152, 272)
        Me.AdvancedFees.Name = "AdvancedFees"
        Me.AdvancedFees.ReadOnly = True
        Me.AdvancedFees.Size = New System.Drawing.Size(120, 23)
        Me.AdvancedFees.TabIndex = 212
        Me.AdvancedFees.TabStop = False
        Me.AdvancedFees.Text = "0.00"
        '
        'Caption2
        '
        Me.Caption2.BackColor = System.Drawing.Color.LightGray
        Me.Caption2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption2.Location = New System.Drawing.Point(8, 272)
        Me.Caption2.Name = "Caption2"
        Me.Caption2.Size = New System.Drawing.Size(144, 23)
        Me.Caption2.TabIndex = 213
        Me.Caption2.Text = "Late Fees:"
        '
        'LateFees
        '
        Me.LateFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LateFees.ForeColor = System.Drawing.Color.Black
        Me.LateFees.Location = New System.Drawing.Point(152, 136)
        Me.LateFees.Name = "LateFees"
        Me.LateFees.ReadOnly = True
        Me.LateFees.Size = New System.Drawing.Size(120, 23)
        Me.LateFees.TabIndex = 215
        Me.LateFees.TabStop = False
        Me.LateFees.Text = "0.00"
        '
        'ActionButton13
        '
        Me.ActionButton13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ActionButton13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton13.Location = New System.Drawing.Point(281, 304)
        Me.ActionButton13.Name = "ActionButton13"
        Me.ActionButton13.Size = New System.Drawing.Size(64, 24)
        Me.ActionButton13.TabIndex = 218
        Me.ActionButton13.Text = "Edit"
        '
        'ReimbursedFees
        '
        Me.ReimbursedFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReimbursedFees.ForeColor = System.Drawing.Color.Black
        Me.ReimbursedFees.Location = New System.Drawing.Point(153, 304)
        Me.ReimbursedFees.Name = "ReimbursedFees"
        Me.ReimbursedFees.ReadOnly = True
        Me.ReimbursedFees.Size = New System.Drawing.Size(120, 23)
        Me.ReimbursedFees.TabIndex = 216
        Me.ReimbursedFees.TabStop = False
        Me.ReimbursedFees.Text = "0.00"
        '
        'Caption3
        '
        Me.Caption3.BackColor = System.Drawing.Color.LightGray
        Me.Caption3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Caption3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caption3.Location = New System.Drawing.Point(9, 304)
        Me.Caption3.Name = "Caption3"
        Me.Caption3.Size = New System.Drawing.Size(144, 23)
        Me.Caption3.TabIndex = 217
        Me.Caption3.Text = "Legal Fees:"
        '
        'CloseImageButton
        '
        Me.CloseImageButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseImageButton.HoverImage = CType(resources.GetObject("CloseImageButton.HoverImage"), System.Drawing.Image)
        Me.CloseImageButton.Location = New System.Drawing.Point(184, 464)
        Me.CloseImageButton.Name = "CloseImageButton"
        Me.CloseImageButton.NormalImage = CType(resources.GetObject("CloseImageButton.NormalImage"), System.Drawing.Image)
        Me.CloseImageButton.PressedImage = CType(resources.GetObject("CloseImageButton.PressedImage"), System.Drawing.Image)
        Me.CloseImageButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CloseImageButton.TabIndex = 220
        Me.CloseImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CancelImageButton
        '
        Me.CancelImageButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelImageButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelImageButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CancelImageButton.HoverImage = CType(resources.GetObject("CancelImageButton.HoverImage"), System.Drawing.Image)
        Me.CancelImageButton.Location = New System.Drawing.Point(72, 464)
        Me.CancelImageButton.Name = "CancelImageButton"
        Me.CancelImageButton.NormalImage = CType(resources.GetObject("CancelImageButton.NormalImage"), System.Drawing.Image)
        Me.CancelImageButton.PressedImage = CType(resources.GetObject("CancelImageButton.PressedImage"), System.Drawing.Image)
        Me.CancelImageButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelImageButton.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.CancelImageButton.TabIndex = 219
        Me.CancelImageButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'FeeSummaryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(354, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseImageButton)
        Me.Controls.Add(Me.CancelImageButton)
        Me.Controls.Add(Me.ActionButton13)
        Me.Controls.Add(Me.ReimbursedFees)
        Me.Controls.Add(Me.Caption3)
        Me.Controls.Add(Me.LateFees)
        Me.Controls.Add(Me.ActionButton12)
        Me.Controls.Add(Me.AdvancedFees)
        Me.Controls.Add(Me.Caption2)
        Me.Controls.Add(Me.ActionButton11)
        Me.Controls.Add(Me.JudgementFees)
        Me.Controls.Add(Me.Caption1)
        Me.Controls.Add(Me.ActionButton10)
        Me.Controls.Add(Me.ActionButton9)
        Me.Controls.Add(Me.ActionButton8)
        Me.Controls.Add(Me.ActionButton7)
        Me.Controls.Add(Me.ActionButton6)
        Me.Controls.Add(Me.ActionButton5)
        Me.Controls.Add(Me.ActionButton4)
        Me.Controls.Add(Me.ActionButton3)
        Me.Controls.Add(Me.NsfFees)
        Me.Controls.Add(Me.Caption18)
        Me.Controls.Add(Me.PenaltyFees)
        Me.Controls.Add(Me.Caption17)
        Me.Controls.Add(Me.MiscFees)
        Me.Controls.Add(Me.Caption16)
        Me.Controls.Add(Me.Caption15)
        Me.Controls.Add(Me.CourtFees)
        Me.Controls.Add(Me.Caption14)
        Me.Controls.Add(Me.CollectionFees)
        Me.Controls.Add(Me.Caption13)
        Me.Controls.Add(Me.CurrentBalance)
        Me.Controls.Add(Me.Caption12)
        Me.Controls.Add(Me.Adjustments)
        Me.Controls.Add(Me.Caption11)
        Me.Controls.Add(Me.AttorneyFees)
        Me.Controls.Add(Me.Caption10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FeeSummaryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Fees"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Caption1 As System.Windows.Forms.Label
    Friend WithEvents ActionButton11 As System.Windows.Forms.Button
    Friend WithEvents Caption10 As System.Windows.Forms.Label
    Friend WithEvents ActionButton10 As System.Windows.Forms.Button
    Friend WithEvents ActionButton12 As System.Windows.Forms.Button
    Friend WithEvents ActionButton9 As System.Windows.Forms.Button
    Friend WithEvents Caption12 As System.Windows.Forms.Label
    Friend WithEvents Caption3 As System.Windows.Forms.Label
    Friend WithEvents NsfFees As System.Windows.Forms.TextBox
    Friend WithEvents Caption13 As System.Windows.Forms.Label
    Friend WithEvents ActionButton7 As System.Windows.Forms.Button
    Friend WithEvents PenaltyFees As System.Windows.Forms.TextBox
    Friend WithEvents ActionButton13 As System.Windows.Forms.Button
    Friend WithEvents MiscFees As System.Windows.Forms.TextBox
    Friend WithEvents Caption14 As System.Windows.Forms.Label
    Friend WithEvents ActionButton8 As System.Windows.Forms.Button
    Friend WithEvents CourtFees As System.Windows.Forms.TextBox
    Friend WithEvents CollectionFees As System.Windows.Forms.TextBox
    Friend WithEvents Caption15 As System.Windows.Forms.Label
    Friend WithEvents CurrentBalance As System.Windows.Forms.TextBox
    Friend WithEvents Caption16 As System.Windows.Forms.Label
    Friend WithEvents ActionButton6 As System.Windows.Forms.Button
    Friend WithEvents ActionButton4 As System.Windows.Forms.Button
    Friend WithEvents Adjustments As System.Windows.Forms.TextBox
    Friend WithEvents ActionButton3 As System.Windows.Forms.Button
    Friend WithEvents AttorneyFees As System.Windows.Forms.TextBox
    Friend WithEvents Caption2 As System.Windows.Forms.Label
    Friend WithEvents JudgementFees As System.Windows.Forms.TextBox
    Friend WithEvents Caption17 As System.Windows.Forms.Label
    Friend WithEvents AdvancedFees As System.Windows.Forms.TextBox
    Friend WithEvents CancelImageButton As VbPowerPack.ImageButton
    Friend WithEvents Caption18 As System.Windows.Forms.Label
    Friend WithEvents LateFees As System.Windows.Forms.TextBox
    Friend WithEvents CloseImageButton As VbPowerPack.ImageButton
    Friend WithEvents ReimbursedFees As System.Windows.Forms.TextBox
    Friend WithEvents ActionButton5 As System.Windows.Forms.Button
    Friend WithEvents Caption11 As System.Windows.Forms.Label
End Class
End Namespace
