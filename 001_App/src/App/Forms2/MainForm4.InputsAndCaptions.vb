' Declares, as fields of one part of a Windows Forms form class, ten input text boxes, fifteen
' caption labels and thirteen value text boxes. Because the class is Partial, these fields belong
' to the same MainForm4 type as its other parts.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods of this class handle these boxes' events through Handles clauses.
    ''' Assigning a new TextBox to a field moves those handlers to it, and a field stays Nothing
    ''' until something assigns it.
    ''' </summary>
    Friend WithEvents FirstInputBox2 As TextBox
    Friend WithEvents SecondInputBox2 As TextBox
    Friend WithEvents ThirdInputBox As TextBox
    Friend WithEvents FourthInputBox2 As TextBox
    Friend WithEvents FifthInputBox2 As TextBox
    Friend WithEvents SixthInputBox As TextBox
    Friend WithEvents SeventhInputBox As TextBox
    Friend WithEvents EighthInputBox As TextBox
    Friend WithEvents NinthInputBox As TextBox
    Friend WithEvents TenthInputBox As TextBox

    ''' <summary>
    ''' The caption labels follow the same WithEvents rule, and there are more of them than input
    ''' boxes.
    ''' </summary>
    Friend WithEvents FirstCaptionLabel As Label
    Friend WithEvents SecondCaptionLabel As Label
    Friend WithEvents ThirdCaptionLabel As Label
    Friend WithEvents FourthCaptionLabel As Label
    Friend WithEvents FifthCaptionLabel As Label
    Friend WithEvents SixthCaptionLabel As Label
    Friend WithEvents SeventhCaptionLabel As Label
    Friend WithEvents EighthCaptionLabel As Label
    Friend WithEvents NinthCaptionLabel As Label
    Friend WithEvents TenthCaptionLabel As Label
    Friend WithEvents EleventhCaptionLabel As Label
    Friend WithEvents TwelfthCaptionLabel As Label
    Friend WithEvents ThirteenthCaptionLabel As Label
    Friend WithEvents FourteenthCaptionLabel As Label
    Friend WithEvents FifteenthCaptionLabel As Label

    ''' <summary>
    ''' These thirteen value boxes are a separate group from the ten input boxes above.
    ''' </summary>
    Friend WithEvents FirstValueBox As TextBox
    Friend WithEvents SecondValueBox As TextBox
    Friend WithEvents ThirdValueBox As TextBox
    Friend WithEvents FourthValueBox As TextBox
    Friend WithEvents FifthValueBox As TextBox
    Friend WithEvents SixthValueBox As TextBox
    Friend WithEvents SeventhValueBox As TextBox
    Friend WithEvents EighthValueBox As TextBox
    Friend WithEvents NinthValueBox As TextBox
    Friend WithEvents TenthValueBox As TextBox
    Friend WithEvents EleventhValueBox As TextBox
    Friend WithEvents TwelfthValueBox As TextBox
    Friend WithEvents ThirteenthValueBox As TextBox
End Class
End Namespace
