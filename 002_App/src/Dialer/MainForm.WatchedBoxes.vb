' Declares twenty-eight text box fields on the main form, each marked WithEvents so that Handles
' clauses elsewhere in the partial class can receive their events. Nothing here creates the
' controls: each field stays Nothing until it is assigned, and no event arrives from a box before
' then.
Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents makes each assignment to one of these fields detach Handles-bound handlers from
    ''' the old box and attach them to the new one, so replacing a box at run time keeps its event
    ''' wiring.
    ''' </summary>
    Friend WithEvents WatchedBox01 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox02 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox03 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox04 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox05 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox06 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox07 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox08 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox09 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox10 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox11 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox12 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox13 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox14 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox15 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox16 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox17 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox18 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox19 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox20 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox21 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox22 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox23 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox24 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox25 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox26 As System.Windows.Forms.TextBox
    Friend WithEvents WatchedBox27 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Adding another box here does not wire it up on its own; a shared handler must name it in its
    ''' Handles clause or attach it with AddHandler.
    ''' </summary>
    Friend WithEvents WatchedBox28 As System.Windows.Forms.TextBox
End Class
End Namespace
