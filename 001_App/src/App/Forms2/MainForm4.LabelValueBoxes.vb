' Declares, as part of the MainForm4 partial class, the form's text box, date picker, panel and
' tab page fields, each WithEvents so that handlers marked with Handles on a field attach to
' whatever control that field holds.
Namespace App.Forms2
    Partial Public NotInheritable Class MainForm4
        Inherits Form

        ''' <summary>
        ''' The label value boxes are declared out of numeric order, but field order in a class has
        ''' no effect on tab order, layout or event wiring.
        ''' </summary>
        Friend WithEvents labelValueBox12 As TextBox
        Friend WithEvents labelValueBox13 As TextBox
        Friend WithEvents labelValueBox14 As TextBox
        Friend WithEvents labelValueBox11 As TextBox
        Friend WithEvents labelValueBox15 As TextBox
        Friend WithEvents labelValueBox10 As TextBox
        Friend WithEvents labelValueBox9 As TextBox
        Friend WithEvents labelValueBox8 As TextBox
        Friend WithEvents labelValueBox7 As TextBox
        Friend WithEvents labelValueBox6 As TextBox
        Friend WithEvents labelValueBox5 As TextBox
        Friend WithEvents labelValueBox4 As TextBox
        Friend WithEvents labelValueBox3 As TextBox
        Friend WithEvents labelValueBox2 As TextBox
        Friend WithEvents labelValueBox1 As TextBox
        ''' <summary>
        ''' Because these fields are WithEvents, assigning a new control to one detaches its
        ''' Handles-based handlers from the old control and attaches them to the new one; a field
        ''' that is Nothing raises no events.
        ''' </summary>
        Friend WithEvents panel1 As Panel
        Friend WithEvents codebtor1SecondaryPhoneBox As TextBox
        Friend WithEvents codebtor1PrimaryPhoneBox As TextBox
        Friend WithEvents codebtor1ZipBox As TextBox
        Friend WithEvents codebtor1StateBox As TextBox
        Friend WithEvents codebtor1CityBox As TextBox
        Friend WithEvents codebtor1Address2Box As TextBox
        Friend WithEvents codebtor1AddressBox As TextBox
        Friend WithEvents codebtor1LastNameBox As TextBox
        Friend WithEvents codebtor1MiddleNameBox As TextBox
        Friend WithEvents codebtor1FirstNameBox As TextBox
        Friend WithEvents codebtor1SocialSecurityNumberBox As TextBox
        Friend WithEvents fileNumberBox As TextBox
        Friend WithEvents beeperNumberBox As TextBox
        Friend WithEvents cellPhoneBox As TextBox
        Friend WithEvents workPhoneBox As TextBox
        Friend WithEvents primaryPhoneBox As TextBox
        Friend WithEvents spouseWorkPhoneBox As TextBox
        ''' <summary>
        ''' Unlike the neighbouring text boxes, this picker always holds a DateTime value rather
        ''' than free text.
        ''' </summary>
        Friend WithEvents soldDateBox As DateTimePicker
        Friend WithEvents jointSecondaryPhoneBox As TextBox
        Friend WithEvents jointPrimaryPhoneBox As TextBox
        Friend WithEvents tabPage9 As TabPage
        Friend WithEvents codebtor2SecondaryPhoneBox As TextBox
        Friend WithEvents codebtor2PrimaryPhoneBox As TextBox
    End Class
End Namespace
