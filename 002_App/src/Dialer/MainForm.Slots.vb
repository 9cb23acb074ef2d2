' Declares MainForm's buttons, labels and text boxes as Friend WithEvents fields. None of them is
' created here, so each one is Nothing until it is assigned.
Namespace Dialer
    Partial Friend NotInheritable Class MainForm
        Inherits Form

        ''' <summary>
        ''' Because these fields are WithEvents, assigning a new control to one detaches any
        ''' Handles-clause handlers from the old instance and attaches them to the new one.
        ''' </summary>
        Friend WithEvents ButtonSlot01 As Button
        Friend WithEvents ButtonSlot02 As Button
        Friend WithEvents ButtonSlot03 As Button
        Friend WithEvents ButtonSlot04 As Button
        Friend WithEvents ButtonSlot05 As Button
        Friend WithEvents ButtonSlot06 As Button
        Friend WithEvents ButtonSlot07 As Button
        Friend WithEvents ButtonSlot08 As Button
        Friend WithEvents ButtonSlot09 As Button
        ''' <summary>
        ''' The numbers do not pair by position. ButtonSlot10 sits among the labels and text boxes,
        ''' and TextSlot09 comes after LabelSlot10, so go by the field name rather than the
        ''' declaration order.
        ''' </summary>
        Friend WithEvents LabelSlot01 As Label
        Friend WithEvents TextSlot01 As TextBox
        Friend WithEvents LabelSlot02 As Label
        Friend WithEvents ButtonSlot10 As Button
        Friend WithEvents TextSlot02 As TextBox
        Friend WithEvents LabelSlot03 As Label
        Friend WithEvents TextSlot03 As TextBox
        Friend WithEvents LabelSlot04 As Label
        Friend WithEvents LabelSlot05 As Label
        Friend WithEvents TextSlot04 As TextBox
        Friend WithEvents TextSlot05 As TextBox
        Friend WithEvents LabelSlot06 As Label
        Friend WithEvents TextSlot06 As TextBox
        Friend WithEvents LabelSlot07 As Label
        Friend WithEvents TextSlot07 As TextBox
        Friend WithEvents LabelSlot08 As Label
        Friend WithEvents TextSlot08 As TextBox
        Friend WithEvents LabelSlot09 As Label
        Friend WithEvents LabelSlot10 As Label
        Friend WithEvents TextSlot09 As TextBox
    End Class
End Namespace
