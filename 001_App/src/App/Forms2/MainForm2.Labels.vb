' Declares thirty-seven Label fields as one part of the partial MainForm2 form class, for the rest
' of the class to fill, lay out and update. Each field is WithEvents, so Handles clauses anywhere
' in the class bind to whichever Label object a field currently holds. No field is created here,
' so each stays Nothing until assigned.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning a new Label to a WithEvents field moves its handlers from the old object to the
    ''' new one, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents TitleLabel As System.Windows.Forms.Label

    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label

    Friend WithEvents HeaderLabel As System.Windows.Forms.Label

    Friend WithEvents FooterLabel As System.Windows.Forms.Label

    Friend WithEvents SidebarLabel As System.Windows.Forms.Label

    Friend WithEvents StatusLabel As System.Windows.Forms.Label

    Friend WithEvents TooltipLabel As System.Windows.Forms.Label

    Friend WithEvents CaptionLabel As System.Windows.Forms.Label

    Friend WithEvents HintLabel As System.Windows.Forms.Label

    Friend WithEvents NoticeLabel As System.Windows.Forms.Label

    Friend WithEvents ErrorLabel As System.Windows.Forms.Label

    Friend WithEvents WarningLabel As System.Windows.Forms.Label

    Friend WithEvents InfoLabel As System.Windows.Forms.Label

    Friend WithEvents SummaryLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Friend access lets other code in the same assembly read or replace these labels, not only
    ''' the form itself.
    ''' </summary>
    Friend WithEvents DetailLabel2 As System.Windows.Forms.Label

    Friend WithEvents CounterLabel As System.Windows.Forms.Label

    Friend WithEvents ClockLabel As System.Windows.Forms.Label

    Friend WithEvents ValueLabel As System.Windows.Forms.Label

    Friend WithEvents NameLabel2 As System.Windows.Forms.Label

    Friend WithEvents AddressLabel2 As System.Windows.Forms.Label

    Friend WithEvents PhoneLabel2 As System.Windows.Forms.Label

    Friend WithEvents EmailLabel2 As System.Windows.Forms.Label

    Friend WithEvents ZipLabel As System.Windows.Forms.Label

    Friend WithEvents CityLabel2 As System.Windows.Forms.Label

    Friend WithEvents RegionLabel2 As System.Windows.Forms.Label

    Friend WithEvents CountryLabel2 As System.Windows.Forms.Label

    Friend WithEvents DateLabel As System.Windows.Forms.Label

    Friend WithEvents TimeLabel As System.Windows.Forms.Label

    Friend WithEvents TotalLabel As System.Windows.Forms.Label

    Friend WithEvents QuantityLabel As System.Windows.Forms.Label

    Friend WithEvents PriceLabel As System.Windows.Forms.Label

    Friend WithEvents DiscountLabel As System.Windows.Forms.Label

    Friend WithEvents TaxLabel As System.Windows.Forms.Label

    Friend WithEvents ShippingLabel As System.Windows.Forms.Label

    Friend WithEvents HandlingLabel As System.Windows.Forms.Label

    Friend WithEvents ReferenceLabel2 As System.Windows.Forms.Label

    ''' <summary>
    ''' A Label added here is drawn only once it is created and added to the form's Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents ReceiptLabel As System.Windows.Forms.Label

End Class
End Namespace
