' Declares forty Label fields, StatusLabel01 through StatusLabel40, on the partial MainForm class,
' which derives from the Windows Forms Form. Each field is WithEvents, so any method of this class
' can handle its events with a Handles clause. Assigning a different Label to one of these fields
' detaches those handlers from the old control and attaches them to the new one.
Namespace App.Forms2

Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' No Label is created in this part, so each field holds Nothing until something assigns it.
    ''' Reading a member such as Text before then throws a NullReferenceException. Friend access
    ''' lets any code in the same assembly read or replace these fields directly.
    ''' </summary>
    Friend WithEvents StatusLabel01 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel02 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel03 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel04 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel05 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel06 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel07 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel08 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel09 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel10 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel11 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel12 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel13 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel14 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel15 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel16 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel17 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel18 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel19 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel20 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel21 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel22 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel23 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel24 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel25 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel26 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel27 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel28 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel29 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel30 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel31 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel32 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel33 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel34 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel35 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel36 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel37 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel38 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel39 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two-digit suffixes keep the names sorting in numeric order, with 01 before 10 and 40
    ''' last.
    ''' </summary>
    Friend WithEvents StatusLabel40 As System.Windows.Forms.Label
End Class
End Namespace
