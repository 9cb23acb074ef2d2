' Holds the form's label and text box fields, declared WithEvents so that event handlers elsewhere
' in the partial class can bind to them through Handles clauses. Declaring them Friend lets other
' code in the same assembly read and change these controls directly.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because each field is WithEvents, assigning a different Label to it moves any Handles-clause
    ''' handlers to the new instance; while a field is Nothing, its handlers receive no events.
    ''' </summary>
    Friend WithEvents Nameplate As System.Windows.Forms.Label
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents Subtitle As System.Windows.Forms.Label
    Friend WithEvents Heading As System.Windows.Forms.Label
    Friend WithEvents Footnote As System.Windows.Forms.Label
    Friend WithEvents Banner As System.Windows.Forms.Label
    Friend WithEvents Prompt As System.Windows.Forms.Label
    Friend WithEvents Tooltip As System.Windows.Forms.Label
    Friend WithEvents Hint As System.Windows.Forms.Label
    Friend WithEvents Summary As System.Windows.Forms.Label
    Friend WithEvents Notice As System.Windows.Forms.Label
    Friend WithEvents Legend As System.Windows.Forms.Label
    Friend WithEvents Badge As System.Windows.Forms.Label
    Friend WithEvents Ribbon As System.Windows.Forms.Label
    Friend WithEvents Marker As System.Windows.Forms.Label
    ''' <summary>
    ''' This field shares its name with the Tag property inherited from Control, so Tag inside this
    ''' class refers to this Label, not the form's own Tag value.
    ''' </summary>
    Friend WithEvents Tag As System.Windows.Forms.Label
    Friend WithEvents Stamp As System.Windows.Forms.Label
    Friend WithEvents Ticker As System.Windows.Forms.Label
    Friend WithEvents Sidebar As System.Windows.Forms.Label
    Friend WithEvents Overlay As System.Windows.Forms.Label
    Friend WithEvents Tagline As System.Windows.Forms.Label
    Friend WithEvents Emblem As System.Windows.Forms.Label
    Friend WithEvents Beacon As System.Windows.Forms.Label
    Friend WithEvents Ensign As System.Windows.Forms.Label
    Friend WithEvents Pennant As System.Windows.Forms.Label
    Friend WithEvents Plaque As System.Windows.Forms.Label
    Friend WithEvents Sigil As System.Windows.Forms.Label
    Friend WithEvents Crest As System.Windows.Forms.Label
    ''' <summary>
    ''' These text boxes follow the same WithEvents rule, so replacing one rebinds its handlers.
    ''' </summary>
    Friend WithEvents InputName As System.Windows.Forms.TextBox
    Friend WithEvents InputEmail As System.Windows.Forms.TextBox
    Friend WithEvents InputPhone As System.Windows.Forms.TextBox
    Friend WithEvents InputAddress As System.Windows.Forms.TextBox
    Friend WithEvents InputCity As System.Windows.Forms.TextBox
    Friend WithEvents InputZip As System.Windows.Forms.TextBox
    Friend WithEvents InputNotes As System.Windows.Forms.TextBox
    Friend WithEvents InputSearch As System.Windows.Forms.TextBox
    Friend WithEvents InputCode As System.Windows.Forms.TextBox

End Class
End Namespace
