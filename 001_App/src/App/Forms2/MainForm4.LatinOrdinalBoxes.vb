Namespace App.Forms2

    Partial Public NotInheritable Class MainForm4
        Inherits Form

#Region "Windows Form Designer Support Declarations"

        ''' <summary>
        ''' Friend lets any code in the same assembly reach these controls directly, and WithEvents
        ''' means that assigning a new control to a field detaches Handles-clause handlers from the
        ''' old control and attaches them to the new one.
        ''' </summary>
        Friend WithEvents PrimaryTextBox As TextBox
        Friend WithEvents SecondaryTextBox As TextBox
        Friend WithEvents TertiaryTextBox As TextBox
        Friend WithEvents QuaternaryTextBox As TextBox
        Friend WithEvents QuinaryTextBox As TextBox
        Friend WithEvents SenaryTextBox As TextBox
        ''' <summary>
        ''' Labels for the first six ordinals share their names' stems with the six text boxes
        ''' above, but nothing in these declarations binds a label to its box.
        ''' </summary>
        Friend WithEvents PrimaryLabel As Label
        Friend WithEvents SecondaryLabel As Label
        Friend WithEvents TertiaryLabel As Label
        Friend WithEvents QuaternaryLabel As Label
        Friend WithEvents QuinaryLabel As Label
        Friend WithEvents SenaryLabel As Label
        ''' <summary>
        ''' Ordinals do not pair labels with text boxes: 1–6 have both, but 7–10, 16–20 and 31 exist
        ''' only as labels, and 11–15 and 21–30 exist only as text boxes.
        ''' </summary>
        Friend WithEvents SeptenaryLabel As Label
        Friend WithEvents OctonaryLabel As Label
        Friend WithEvents NonaryLabel As Label
        Friend WithEvents DenaryLabel As Label
        Friend WithEvents UndenaryTextBox As TextBox
        Friend WithEvents DuodenaryTextBox As TextBox
        Friend WithEvents TredenaryTextBox As TextBox
        Friend WithEvents QuattuordenaryTextBox As TextBox
        Friend WithEvents QuindenaryTextBox As TextBox
        Friend WithEvents SexdenaryLabel As Label
        Friend WithEvents SeptendenaryLabel As Label
        Friend WithEvents OctodenaryLabel As Label
        Friend WithEvents NovendenaryLabel As Label
        ''' <summary>
        ''' From the twentieth ordinal on, names use English ordinals instead of Latin-style forms,
        ''' so a search by one scheme misses the other.
        ''' </summary>
        Friend WithEvents TwentiethLabel As Label
        Friend WithEvents TwentyFirstTextBox As TextBox
        Friend WithEvents TwentySecondTextBox As TextBox
        Friend WithEvents TwentyThirdTextBox As TextBox
        Friend WithEvents TwentyFourthTextBox As TextBox
        Friend WithEvents TwentyFifthTextBox As TextBox
        Friend WithEvents TwentySixthTextBox As TextBox
        Friend WithEvents TwentySeventhTextBox As TextBox
        Friend WithEvents TwentyEighthTextBox As TextBox
        Friend WithEvents TwentyNinthTextBox As TextBox
        Friend WithEvents ThirtiethTextBox As TextBox
        ''' <summary>
        ''' Each field stays Nothing until a control is assigned to it, and a Handles clause on an
        ''' unassigned field receives no events.
        ''' </summary>
        Friend WithEvents ThirtyFirstLabel As Label

#End Region

    End Class
End Namespace
