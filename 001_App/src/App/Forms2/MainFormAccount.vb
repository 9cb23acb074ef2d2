' Declares, in one part of a partial Windows Forms class, the label and text box controls the form
' holds, with no layout or logic of its own. Each field is Friend WithEvents, so any method in
' another part of MainForm whose Handles clause names a field is bound to whichever control that
' field holds. Code that reads these fields must run after they are assigned, because each one is
' Nothing until then.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Twenty label fields run from LabelOne to LabelTwenty; because they are WithEvents, assigning
    ''' a new Label to one detaches its Handles-bound handlers from the old control and attaches
    ''' them to the new one.
    ''' </summary>
    Friend WithEvents LabelOne As System.Windows.Forms.Label
    Friend WithEvents LabelTwo As System.Windows.Forms.Label
    Friend WithEvents LabelThree As System.Windows.Forms.Label
    Friend WithEvents LabelFour As System.Windows.Forms.Label
    Friend WithEvents LabelFive As System.Windows.Forms.Label
    Friend WithEvents LabelSix As System.Windows.Forms.Label
    Friend WithEvents LabelSeven As System.Windows.Forms.Label
    Friend WithEvents LabelEight As System.Windows.Forms.Label
    Friend WithEvents LabelNine As System.Windows.Forms.Label
    Friend WithEvents LabelTen As System.Windows.Forms.Label
    Friend WithEvents LabelEleven As System.Windows.Forms.Label
    Friend WithEvents LabelTwelve As System.Windows.Forms.Label
    Friend WithEvents LabelThirteen As System.Windows.Forms.Label
    Friend WithEvents LabelFourteen As System.Windows.Forms.Label
    Friend WithEvents LabelFifteen As System.Windows.Forms.Label
    Friend WithEvents LabelSixteen As System.Windows.Forms.Label
    Friend WithEvents LabelSeventeen As System.Windows.Forms.Label
    Friend WithEvents LabelEighteen As System.Windows.Forms.Label
    Friend WithEvents LabelNineteen As System.Windows.Forms.Label
    Friend WithEvents LabelTwenty As System.Windows.Forms.Label
    ''' <summary>
    ''' There are eighteen text box fields, two fewer than the labels, so code should not assume
    ''' every label has a text box with the same number.
    ''' </summary>
    Friend WithEvents TextBoxOne As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTwo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxThree As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFour As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFive As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSix As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSeven As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNine As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTen As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEleven As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTwelve As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxThirteen As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFourteen As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFifteen As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSixteen As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSeventeen As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEighteen As System.Windows.Forms.TextBox
End Class
End Namespace
