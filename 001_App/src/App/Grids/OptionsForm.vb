' Declares a Windows Forms form class that cannot be inherited from. It holds thirty-eight text
' box fields named labelBox59 down to labelBox22, plus one named InputBox39. Each field is
' declared WithEvents, so any method with a Handles clause naming that field is hooked to
' whichever TextBox the field currently holds.
Namespace App.Grids
    Partial Public NotInheritable Class OptionsForm
        Inherits Form

        ''' <summary>
        ''' Friend access lets other code in the same assembly read or replace these boxes.
        ''' Assigning a new TextBox to a WithEvents field moves its Handles-bound handlers from the
        ''' old box to the new one, and assigning Nothing detaches them.
        ''' </summary>
        Friend WithEvents labelBox59 As TextBox
        Friend WithEvents labelBox58 As TextBox
        Friend WithEvents labelBox57 As TextBox
        Friend WithEvents labelBox56 As TextBox
        Friend WithEvents labelBox55 As TextBox
        Friend WithEvents labelBox54 As TextBox
        Friend WithEvents labelBox53 As TextBox
        Friend WithEvents labelBox52 As TextBox
        Friend WithEvents labelBox51 As TextBox
        Friend WithEvents labelBox50 As TextBox
        Friend WithEvents labelBox49 As TextBox
        Friend WithEvents labelBox48 As TextBox
        Friend WithEvents labelBox47 As TextBox
        Friend WithEvents labelBox46 As TextBox
        Friend WithEvents labelBox45 As TextBox
        Friend WithEvents labelBox44 As TextBox
        Friend WithEvents labelBox43 As TextBox
        Friend WithEvents labelBox42 As TextBox
        Friend WithEvents labelBox41 As TextBox
        Friend WithEvents labelBox40 As TextBox
        Friend WithEvents labelBox39 As TextBox
        Friend WithEvents labelBox38 As TextBox
        Friend WithEvents labelBox37 As TextBox
        Friend WithEvents labelBox36 As TextBox
        Friend WithEvents labelBox35 As TextBox
        Friend WithEvents labelBox34 As TextBox
        Friend WithEvents labelBox33 As TextBox
        Friend WithEvents labelBox32 As TextBox
        Friend WithEvents labelBox31 As TextBox
        Friend WithEvents labelBox30 As TextBox
        Friend WithEvents labelBox29 As TextBox
        Friend WithEvents labelBox28 As TextBox
        Friend WithEvents labelBox27 As TextBox
        Friend WithEvents labelBox26 As TextBox
        Friend WithEvents labelBox25 As TextBox
        Friend WithEvents labelBox24 As TextBox
        Friend WithEvents labelBox23 As TextBox
        Friend WithEvents labelBox22 As TextBox
        ''' <summary>
        ''' Declared the same way as the label boxes, so the same handler wiring and reassignment
        ''' rules apply.
        ''' </summary>
        Friend WithEvents InputBox39 As TextBox
    End Class
End Namespace
