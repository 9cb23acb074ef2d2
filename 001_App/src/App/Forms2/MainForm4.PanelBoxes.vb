Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits Form

    ''' <summary>
    ''' Because the field is declared WithEvents, Visual Basic wraps it in a property. Assigning a
    ''' new Label unhooks every Handles-clause handler from the old control and hooks them to the
    ''' new one, so handlers follow the field rather than a particular control instance.
    ''' </summary>
    Friend WithEvents PanelLabel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in the assembly read or replace these boxes, so a rename must
    ''' reach every reference and Handles clause naming it.
    ''' </summary>
    Friend WithEvents PanelTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These labels and the text boxes around them start as Nothing, and any code that reads one
    ''' before it is assigned gets a NullReferenceException.
    ''' </summary>
    Friend WithEvents PanelLabel3 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel4 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel5 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel6 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting one of these boxes to Nothing detaches its Handles-clause handlers, so its events
    ''' stop reaching this form even if the old control is still on screen.
    ''' </summary>
    Friend WithEvents PanelTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox15 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A declaration here neither creates a control nor adds it to the form's Controls, and both
    ''' must happen before it appears.
    ''' </summary>
    Friend WithEvents PanelLabel8 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel9 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel10 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel11 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel12 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel13 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel14 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel15 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel16 As System.Windows.Forms.Label
    Friend WithEvents PanelLabel17 As System.Windows.Forms.Label
    Friend WithEvents PanelTextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents PanelTextBox19 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Handles clause may name only WithEvents fields, so dropping WithEvents from any of these
    ''' declarations stops such clauses from compiling.
    ''' </summary>
    Friend WithEvents PanelTextBox20 As System.Windows.Forms.TextBox

End Class
End Namespace
