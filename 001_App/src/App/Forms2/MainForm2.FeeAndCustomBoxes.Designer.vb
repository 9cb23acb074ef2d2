Namespace App.Forms2
Partial NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents CoDebtor1StateBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1CityBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents AdjustmentsFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents AdvancedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents JudgmentFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents NsfFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents PenaltyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents MiscFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents LateFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents CourtFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents CollectionFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents CreditScoreBox As System.Windows.Forms.TextBox
    Friend WithEvents AuthorizedUserBox As System.Windows.Forms.TextBox
    Friend WithEvents StatuteOfLimitDateBox As System.Windows.Forms.TextBox
    Friend WithEvents DatePlacedBox As System.Windows.Forms.TextBox
    Friend WithEvents DateChargedOffBox As System.Windows.Forms.TextBox
    Friend WithEvents DateAccountOpenedBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomField30Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField29Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField28Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField27Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField26Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField25Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField24Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField23Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField22Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField21Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField20Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField19Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField18Box As System.Windows.Forms.TextBox
End Class
End Namespace
