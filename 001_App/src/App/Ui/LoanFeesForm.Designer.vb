Namespace App.Ui
Partial Class LoanFeesForm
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

    Friend WithEvents StartupTimer As System.Windows.Forms.Timer
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents CloseTimer As System.Windows.Forms.Timer
    Friend WithEvents AmountBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents CollectionFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents CourtFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents LateFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents MiscFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents PenaltyFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents NsfFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents JudgementFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents AdvancedFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedFeesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents AppliedToInterestBox As System.Windows.Forms.TextBox
    Friend WithEvents AppliedToPrincipalBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents CollectionFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents CourtFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents LateFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents MiscFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents PenaltyFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents NsfFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents JudgementFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents AdvancedFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedFeesDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents InterestDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents PrincipalDbaseBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents LoadDataTimer As System.Windows.Forms.Timer
    Friend WithEvents BalanceBeforeBox As System.Windows.Forms.TextBox
    Friend WithEvents BalanceAfterBox As System.Windows.Forms.TextBox
    Friend WithEvents MainPanel As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.StartupTimer = New System.Windows.Forms.Timer(Me.components)
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.CloseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AmountBox = New System.Windows.Forms.TextBox
        Me.AttorneyFeesValueBox = New System.Windows.Forms.TextBox
        Me.CollectionFeesValueBox = New System.Windows.Forms.TextBox
        Me.CourtFeesValueBox = New System.Windows.Forms.TextBox
        Me.LateFeesValueBox = New System.Windows.Forms.TextBox
        Me.MiscFeesValueBox = New System.Windows.Forms.TextBox
        Me.PenaltyFeesValueBox = New System.Windows.Forms.TextBox
        Me.NsfFeesValueBox = New System.Windows.Forms.TextBox
        Me.JudgementFeesValueBox = New System.Windows.Forms.TextBox
        Me.AdvancedFeesValueBox = New System.Windows.Forms.TextBox
        Me.ReimbursedFeesValueBox = New System.Windows.Forms.TextBox
        Me.AppliedToInterestBox = New System.Windows.Forms.TextBox
        Me.AppliedToPrincipalBox = New System.Windows.Forms.TextBox
        Me.AttorneyFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.CollectionFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.CourtFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.LateFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.MiscFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.PenaltyFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.NsfFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.JudgementFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.AdvancedFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.ReimbursedFeesDbaseBox = New System.Windows.Forms.TextBox
        Me.InterestDbaseBox = New System.Windows.Forms.TextBox
        Me.PrincipalDbaseBox = New System.Windows.Forms.TextBox
        Me.DescriptionBox = New System.Windows.Forms.TextBox
        Me.LoadDataTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BalanceBeforeBox = New System.Windows.Forms.TextBox
        Me.BalanceAfterBox = New System.Windows.Forms.TextBox
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'StartupTimer
        '
        Me.StartupTimer.Interval = 5000
        '
        'StatusLabel
        '
        Me.StatusLabel.ForeColor = System.Drawing.Color.Yellow
        Me.StatusLabel.Location = New System.Drawing.Point(16, 32)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(384, 24)
        Me.StatusLabel.TabIndex = 0
        Me.StatusLabel.Text = "SAVING LEDGER ENTRY TO DATABASE..."
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseTimer
        '
        Me.CloseTimer.Interval = 5000
        '
        'AmountBox
        '
        Me.AmountBox.Location = New System.Drawing.Point(104, 64)
        Me.AmountBox.Name = "AmountBox"
        Me.AmountBox.Size = New System.Drawing.Size(8, 20)
        Me.AmountBox.TabIndex = 2
        Me.AmountBox.Text = ""
        '
        'AttorneyFeesValueBox
        '
        Me.AttorneyFeesValueBox.Location = New System.Drawing.Point(8, 64)
        Me.AttorneyFeesValueBox.Name = "AttorneyFeesValueBox"
        Me.AttorneyFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyFeesValueBox.TabIndex = 3
        Me.AttorneyFeesValueBox.Text = ""
        '
        'CollectionFeesValueBox
        '
        Me.CollectionFeesValueBox.Location = New System.Drawing.Point(16, 64)
        Me.CollectionFeesValueBox.Name = "CollectionFeesValueBox"
        Me.CollectionFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.CollectionFeesValueBox.TabIndex = 4
        Me.CollectionFeesValueBox.Text = ""
        '
        'CourtFeesValueBox
        '
        Me.CourtFeesValueBox.Location = New System.Drawing.Point(24, 64)
        Me.CourtFeesValueBox.Name = "CourtFeesValueBox"
        Me.CourtFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.CourtFeesValueBox.TabIndex = 5
        Me.CourtFeesValueBox.Text = ""
        '
        'LateFeesValueBox
        '
        Me.LateFeesValueBox.Location = New System.Drawing.Point(32, 64)
        Me.LateFeesValueBox.Name = "LateFeesValueBox"
        Me.LateFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.LateFeesValueBox.TabIndex = 6
        Me.LateFeesValueBox.Text = ""
        '
        'MiscFeesValueBox
        '
        Me.MiscFeesValueBox.Location = New System.Drawing.Point(40, 64)
        Me.MiscFeesValueBox.Name = "MiscFeesValueBox"
        Me.MiscFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.MiscFeesValueBox.TabIndex = 7
        Me.MiscFeesValueBox.Text = ""
        '
        'PenaltyFeesValueBox
        '
        Me.PenaltyFeesValueBox.Location = New System.Drawing.Point(48, 64)
        Me.PenaltyFeesValueBox.Name = "PenaltyFeesValueBox"
        Me.PenaltyFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.PenaltyFeesValueBox.TabIndex = 8
        Me.PenaltyFeesValueBox.Text = ""
        '
        'NsfFeesValueBox
        '
        Me.NsfFeesValueBox.Location = New System.Drawing.Point(56, 64)
        Me.NsfFeesValueBox.Name = "NsfFeesValueBox"
        Me.NsfFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.NsfFeesValueBox.TabIndex = 9
        Me.NsfFeesValueBox.Text = ""
        '
        'JudgementFeesValueBox
        '
        Me.JudgementFeesValueBox.Location = New System.Drawing.Point(64, 64)
        Me.JudgementFeesValueBox.Name = "JudgementFeesValueBox"
        Me.JudgementFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.JudgementFeesValueBox.TabIndex = 10
        Me.JudgementFeesValueBox.Text = ""
        '
        'AdvancedFeesValueBox
        '
        Me.AdvancedFeesValueBox.Location = New System.Drawing.Point(72, 64)
        Me.AdvancedFeesValueBox.Name = "AdvancedFeesValueBox"
        Me.AdvancedFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.AdvancedFeesValueBox.TabIndex = 11
        Me.AdvancedFeesValueBox.Text = ""
        '
        'ReimbursedFeesValueBox
        '
        Me.ReimbursedFeesValueBox.Location = New System.Drawing.Point(80, 64)
        Me.ReimbursedFeesValueBox.Name = "ReimbursedFeesValueBox"
        Me.ReimbursedFeesValueBox.Size = New System.Drawing.Size(8, 20)
        Me.ReimbursedFeesValueBox.TabIndex = 12
        Me.ReimbursedFeesValueBox.Text = ""
        '
        'AppliedToInterestBox
        '
        Me.AppliedToInterestBox.Location = New System.Drawing.Point(88, 64)
        Me.AppliedToInterestBox.Name = "AppliedToInterestBox"
        Me.AppliedToInterestBox.Size = New System.Drawing.Size(8, 20)
        Me.AppliedToInterestBox.TabIndex = 13
        Me.AppliedToInterestBox.Text = ""
        '
        'AppliedToPrincipalBox
        '
        Me.AppliedToPrincipalBox.Location = New System.Drawing.Point(96, 64)
        Me.AppliedToPrincipalBox.Name = "AppliedToPrincipalBox"
        Me.AppliedToPrincipalBox.Size = New System.Drawing.Size(8, 20)
        Me.AppliedToPrincipalBox.TabIndex = 14
        Me.AppliedToPrincipalBox.Text = ""
        '
        'AttorneyFeesDbaseBox
        '
        Me.AttorneyFeesDbaseBox.Location = New System.Drawing.Point(184, 64)
        Me.AttorneyFeesDbaseBox.Name = "AttorneyFeesDbaseBox"
        Me.AttorneyFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.AttorneyFeesDbaseBox.TabIndex = 15
        Me.AttorneyFeesDbaseBox.Text = ""
        '
        'CollectionFeesDbaseBox
        '
        Me.CollectionFeesDbaseBox.Location = New System.Drawing.Point(192, 64)
        Me.CollectionFeesDbaseBox.Name = "CollectionFeesDbaseBox"
        Me.CollectionFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.CollectionFeesDbaseBox.TabIndex = 16
        Me.CollectionFeesDbaseBox.Text = ""
        '
        'CourtFeesDbaseBox
        '
        Me.CourtFeesDbaseBox.Location = New System.Drawing.Point(200, 64)
        Me.CourtFeesDbaseBox.Name = "CourtFeesDbaseBox"
        Me.CourtFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.CourtFeesDbaseBox.TabIndex = 17
        Me.CourtFeesDbaseBox.Text = ""
        '
        'LateFeesDbaseBox
        '
        Me.LateFeesDbaseBox.Location = New System.Drawing.Point(208, 64)
        Me.LateFeesDbaseBox.Name = "LateFeesDbaseBox"
        Me.LateFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.LateFeesDbaseBox.TabIndex = 18
        Me.LateFeesDbaseBox.Text = ""
        '
        'MiscFeesDbaseBox
        '
        Me.MiscFeesDbaseBox.Location = New System.Drawing.Point(216, 64)
        Me.MiscFeesDbaseBox.Name = "MiscFeesDbaseBox"
        Me.MiscFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.MiscFeesDbaseBox.TabIndex = 19
        Me.MiscFeesDbaseBox.Text = ""
        '
        'PenaltyFeesDbaseBox
        '
        Me.PenaltyFeesDbaseBox.Location = New System.Drawing.Point(224, 64)
        Me.PenaltyFeesDbaseBox.Name = "PenaltyFeesDbaseBox"
        Me.PenaltyFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.PenaltyFeesDbaseBox.TabIndex = 20
        Me.PenaltyFeesDbaseBox.Text = ""
        '
        'NsfFeesDbaseBox
        '
        Me.NsfFeesDbaseBox.Location = New System.Drawing.Point(232, 64)
        Me.NsfFeesDbaseBox.Name = "NsfFeesDbaseBox"
        Me.NsfFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.NsfFeesDbaseBox.TabIndex = 21
        Me.NsfFeesDbaseBox.Text = ""
        '
        'JudgementFeesDbaseBox
        '
        Me.JudgementFeesDbaseBox.Location = New System.Drawing.Point(240, 64)
        Me.JudgementFeesDbaseBox.Name = "JudgementFeesDbaseBox"
        Me.JudgementFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.JudgementFeesDbaseBox.TabIndex = 22
        Me.JudgementFeesDbaseBox.Text = ""
        '
        'AdvancedFeesDbaseBox
        '
        Me.AdvancedFeesDbaseBox.Location = New System.Drawing.Point(248, 64)
        Me.AdvancedFeesDbaseBox.Name = "AdvancedFeesDbaseBox"
        Me.AdvancedFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.AdvancedFeesDbaseBox.TabIndex = 23
        Me.AdvancedFeesDbaseBox.Text = ""
        '
        'ReimbursedFeesDbaseBox
        '
        Me.ReimbursedFeesDbaseBox.Location = New System.Drawing.Point(256, 64)
        Me.ReimbursedFeesDbaseBox.Name = "ReimbursedFeesDbaseBox"
        Me.ReimbursedFeesDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.ReimbursedFeesDbaseBox.TabIndex = 24
        Me.ReimbursedFeesDbaseBox.Text = ""
        '
        'InterestDbaseBox
        '
        Me.InterestDbaseBox.Location = New System.Drawing.Point(264, 64)
        Me.InterestDbaseBox.Name = "InterestDbaseBox"
        Me.InterestDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.InterestDbaseBox.TabIndex = 25
        Me.InterestDbaseBox.Text = ""
        '
        'PrincipalDbaseBox
        '
        Me.PrincipalDbaseBox.Location = New System.Drawing.Point(272, 64)
        Me.PrincipalDbaseBox.Name = "PrincipalDbaseBox"
        Me.PrincipalDbaseBox.Size = New System.Drawing.Size(8, 20)
        Me.PrincipalDbaseBox.TabIndex = 26
        Me.PrincipalDbaseBox.Text = ""
        '
        'DescriptionBox
        '
        Me.DescriptionBox.Location = New System.Drawing.Point(112, 64)
        Me.DescriptionBox.Name = "DescriptionBox"
        Me.DescriptionBox.Size = New System.Drawing.Size(8, 20)
        Me.DescriptionBox.TabIndex = 27
        Me.DescriptionBox.Text = ""
        '
        'LoadDataTimer
        '
        Me.LoadDataTimer.Interval = 5000
        '
        'BalanceBeforeBox
        '
        Me.BalanceBeforeBox.Location = New System.Drawing.Point(120, 64)
        Me.BalanceBeforeBox.Name = "BalanceBeforeBox"
        Me.BalanceBeforeBox.Size = New System.Drawing.Size(8, 20)
        Me.BalanceBeforeBox.TabIndex = 28
        Me.BalanceBeforeBox.Text = ""
        '
        'BalanceAfterBox
        '
        Me.BalanceAfterBox.Location = New System.Drawing.Point(128, 64)
        Me.BalanceAfterBox.Name = "BalanceAfterBox"
        Me.BalanceAfterBox.Size = New System.Drawing.Size(8, 20)
        Me.BalanceAfterBox.TabIndex = 29
        Me.BalanceAfterBox.Text = ""
        '
        'MainPanel
        '
        Me.MainPanel.Location = New System.Drawing.Point(0, 56)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(296, 32)
        Me.MainPanel.TabIndex = 30
        '
        'LoanFeesForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(408, 96)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.BalanceAfterBox)
        Me.Controls.Add(Me.BalanceBeforeBox)
        Me.Controls.Add(Me.DescriptionBox)
        Me.Controls.Add(Me.PrincipalDbaseBox)
        Me.Controls.Add(Me.InterestDbaseBox)
        Me.Controls.Add(Me.ReimbursedFeesDbaseBox)
        Me.Controls.Add(Me.AdvancedFeesDbaseBox)
        Me.Controls.Add(Me.JudgementFeesDbaseBox)
        Me.Controls.Add(Me.NsfFeesDbaseBox)
        Me.Controls.Add(Me.PenaltyFeesDbaseBox)
        Me.Controls.Add(Me.MiscFeesDbaseBox)
        Me.Controls.Add(Me.LateFeesDbaseBox)
        Me.Controls.Add(Me.CourtFeesDbaseBox)
        Me.Controls.Add(Me.CollectionFeesDbaseBox)
        Me.Controls.Add(Me.AttorneyFeesDbaseBox)
        Me.Controls.Add(Me.AppliedToPrincipalBox)
        Me.Controls.Add(Me.AppliedToInterestBox)
        Me.Controls.Add(Me.ReimbursedFeesValueBox)
        Me.Controls.Add(Me.AdvancedFeesValueBox)
        Me.Controls.Add(Me.JudgementFeesValueBox)
        Me.Controls.Add(Me.NsfFeesValueBox)
        Me.Controls.Add(Me.PenaltyFeesValueBox)
        Me.Controls.Add(Me.MiscFeesValueBox)
        Me.Controls.Add(Me.LateFeesValueBox)
        Me.Controls.Add(Me.CourtFeesValueBox)
        Me.Controls.Add(Me.CollectionFeesValueBox)
        Me.Controls.Add(Me.AttorneyFeesValueBox)
        Me.Controls.Add(Me.AmountBox)
        Me.Controls.Add(Me.StatusLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "LoanFeesForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LoanFeesForm"
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
