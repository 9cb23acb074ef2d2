' Declares one part of a partial Windows Forms form: its text boxes, labels, buttons, a DataGrid
' and a DateTimePicker, each held in a Friend WithEvents field. WithEvents lets methods in any
' part of the class handle these controls' events with Handles clauses, and moves those handlers
' to the new object whenever a field is reassigned. Each field is Nothing until a control instance
' is assigned, so any event wiring or property access depends on that assignment happening first.
Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, not only from this
    ''' form.
    ''' </summary>
    Friend WithEvents _codebtor2SocialSecurityNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _button6 As System.Windows.Forms.Button
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _fileNumberBoxNumber As System.Windows.Forms.TextBox
    Friend WithEvents _fileNumberBoxAlpha As System.Windows.Forms.TextBox
    Friend WithEvents _label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' System.Windows.Forms.DataGrid is the older grid control, separate from DataGridView, so its
    ''' members and binding behaviour differ from that control's.
    ''' </summary>
    Friend WithEvents _dataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents _button7 As System.Windows.Forms.Button
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _assignedToCollectorBox As System.Windows.Forms.TextBox
    Friend WithEvents _collectorNameCollectorBox As System.Windows.Forms.TextBox
    Friend WithEvents _managerNameCollectorBox As System.Windows.Forms.TextBox
    Friend WithEvents _assignedToAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents _label6 As System.Windows.Forms.Label
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _button9 As System.Windows.Forms.Button
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _dateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents _button10 As System.Windows.Forms.Button
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _typeOfDebtControlBox As System.Windows.Forms.TextBox
    Friend WithEvents _button11 As System.Windows.Forms.Button
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _button12 As System.Windows.Forms.Button
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _button13 As System.Windows.Forms.Button
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _originalCreditorControlBox As System.Windows.Forms.TextBox
    Friend WithEvents _button14 As System.Windows.Forms.Button
    Friend WithEvents _label15 As System.Windows.Forms.Label
End Class
End Namespace
