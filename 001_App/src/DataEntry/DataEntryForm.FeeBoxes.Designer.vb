Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents label49 As System.Windows.Forms.Label
    Friend WithEvents label50 As System.Windows.Forms.Label
    Friend WithEvents label51 As System.Windows.Forms.Label
    Friend WithEvents label52 As System.Windows.Forms.Label
    Friend WithEvents label53 As System.Windows.Forms.Label
    Friend WithEvents label54 As System.Windows.Forms.Label
    Friend WithEvents label55 As System.Windows.Forms.Label
    Friend WithEvents label56 As System.Windows.Forms.Label
    Friend WithEvents button6 As System.Windows.Forms.Button
    Friend WithEvents checkBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents reimbursedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents advancedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents judgementFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents nsfFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents penaltyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents miscFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents lateFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents courtFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents collectionFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents adjustmentsBox As System.Windows.Forms.TextBox
    Friend WithEvents attorneyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents principalBox As System.Windows.Forms.TextBox
    Friend WithEvents accruedInterestBox As System.Windows.Forms.TextBox
    Friend WithEvents newReimbursedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newAdvancedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newNsfFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newPenaltyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newMiscFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newLateFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newJudgementFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newCourtFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newCollectionFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newAttorneyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents newPrincipalBox As System.Windows.Forms.TextBox
    Friend WithEvents accruedInterestBox2 As System.Windows.Forms.TextBox
End Class
End Namespace
