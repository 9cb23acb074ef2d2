Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    Friend WithEvents _occupationBox As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel100 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel101 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel102 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel112 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel113 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel114 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel117 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel118 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel119 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel120 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel121 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel122 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel123 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel124 As System.Windows.Forms.Label
    Friend WithEvents _creditScoreBox As System.Windows.Forms.TextBox
    Friend WithEvents _authorizedUserBox As System.Windows.Forms.TextBox
    Friend WithEvents _dateChargedOffBox As System.Windows.Forms.TextBox
    Friend WithEvents _dateAccountOpenedBox As System.Windows.Forms.TextBox
    Friend WithEvents _adjustmentsFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _reimbursedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _advancedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _judgmentFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _nsfFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _penaltyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _miscFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _lateFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _courtFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _collectionFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _attorneyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel125 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel145 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel144 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel142 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel141 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel139 As System.Windows.Forms.Label
End Class
End Namespace
