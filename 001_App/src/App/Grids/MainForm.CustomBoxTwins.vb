' Declares fields for the MainForm window class: thirty-two text boxes in two numbered runs, three
' more text boxes and two panels, all declared WithEvents and usable by the rest of the class.
Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each WithEvents field starts as Nothing. Assigning a control to it attaches any handler that
    ''' names the field in a Handles clause, and assigning a different control moves that handler to
    ''' the new one, so boxes must be swapped by assigning to these fields.
    ''' </summary>
    Friend WithEvents _custom32Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom31Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom30Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom29Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom28Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom27Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom26Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom25Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom24Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom23Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom22Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom21Box As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The second run goes from 60 down to 41, and the first goes from 32 down to 21. The order of
    ''' these declarations decides neither tab order nor on-screen stacking.
    ''' </summary>
    Friend WithEvents _custom60Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom59Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom58Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom57Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom56Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom55Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom54Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom53Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom52Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom51Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom50Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom49Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom48Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom47Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom46Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom45Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom44Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom43Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom42Box As System.Windows.Forms.TextBox
    Friend WithEvents _custom41Box As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A control added to a panel's Controls collection is drawn and clipped inside that panel's
    ''' bounds.
    ''' </summary>
    Friend WithEvents _panel2 As System.Windows.Forms.Panel
    Friend WithEvents _panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these boxes directly.
    ''' </summary>
    Friend WithEvents _jointFirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointMiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointLastNameBox As System.Windows.Forms.TextBox

End Class
End Namespace
