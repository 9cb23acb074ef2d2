Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits Form

    ''' <summary>
    ''' WithEvents lets MainForm handlers attach with Handles clauses, and assigning a new control
    ''' to a field moves those handlers to it. Each field is Nothing until assigned, so using one
    ''' earlier throws NullReferenceException.
    ''' </summary>
    Friend WithEvents SearchBox As TextBox
    Friend WithEvents NoteBox As TextBox
    Friend WithEvents PathBox As TextBox
    Friend WithEvents UserBox As TextBox
    Friend WithEvents EmailBox3 As TextBox
    Friend WithEvents PasswordBox As TextBox
    Friend WithEvents PhoneBox As TextBox
    Friend WithEvents CityBox3 As TextBox
    Friend WithEvents CountryBox As TextBox
    Friend WithEvents ZipBox As TextBox
    Friend WithEvents StreetBox As TextBox
    Friend WithEvents RegionBox As TextBox
    Friend WithEvents CompanyBox As TextBox
    Friend WithEvents WebsiteBox As TextBox
    Friend WithEvents SaveButton2 As Button
    Friend WithEvents CancelButton2 As Button
    Friend WithEvents RefreshTimer As Timer
    Friend WithEvents BrowseButton As Button
    Friend WithEvents FilterBox As TextBox
    Friend WithEvents AmountBox2 As TextBox
    Friend WithEvents QuantityBox As TextBox
    Friend WithEvents DiscountBox2 As TextBox
    Friend WithEvents TotalBox As TextBox
    Friend WithEvents TaxBox As TextBox
    Friend WithEvents ShippingBox As TextBox
    Friend WithEvents CommentBox As TextBox
    Friend WithEvents ReferenceBox As TextBox
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents StatusLabel4 As Label
    Friend WithEvents ApplyButton As Button
    Friend WithEvents HintLabel As Label

End Class
End Namespace
