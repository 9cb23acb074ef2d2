' Declares text-box and label fields for the MainForm2 partial class. Every part of the partial
' class shares these fields. Declaring a field creates no control, so each field stays Nothing
' until some code assigns it, and it must be assigned before its members are used.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the field is WithEvents, assigning it goes through a hidden property. Each time the
    ''' field is set, any Handles clause naming it detaches from the old control and attaches to the
    ''' new one. Friend access lets any code in the same assembly read or replace the field.
    ''' </summary>
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CityBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RegionBox As System.Windows.Forms.TextBox
    Friend WithEvents PostalBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CompanyBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents UserBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The label fields follow the same WithEvents and Friend rules as the text boxes above. Like
    ''' the text boxes, each label field is Nothing until assigned.
    ''' </summary>
    Friend WithEvents HeaderLabel2 As System.Windows.Forms.Label
    Friend WithEvents FooterLabel2 As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents RegionLabel As System.Windows.Forms.Label
    Friend WithEvents PostalLabel As System.Windows.Forms.Label
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel2 As System.Windows.Forms.Label
    Friend WithEvents CompanyLabel As System.Windows.Forms.Label
    Friend WithEvents SearchLabel As System.Windows.Forms.Label
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents DetailLabel As System.Windows.Forms.Label

End Class
End Namespace
