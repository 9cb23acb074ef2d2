' Holds the form's controls as Friend WithEvents fields: text boxes, labels, buttons, a grid,
' group boxes, a picture box and radio buttons. WithEvents lets any method with a Handles clause
' on one of these fields receive its events, and Visual Basic moves those handlers across whenever
' the field is reassigned. Nothing here creates a control, so each field stays Nothing until it is
' assigned.
Namespace App.Forms
    Partial Friend NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Friend scope lets any code in the same assembly read or replace these controls, not only
        ''' the form itself.
        ''' </summary>
        Friend WithEvents textBox6 As TextBox
        Friend WithEvents label10 As Label
        Friend WithEvents label9 As Label
        Friend WithEvents textBox4 As TextBox
        Friend WithEvents label5 As Label
        Friend WithEvents button1 As Button
        Friend WithEvents textBox5 As TextBox
        Friend WithEvents label6 As Label
        Friend WithEvents textBox7 As TextBox
        Friend WithEvents label7 As Label
        Friend WithEvents textBox8 As TextBox
        Friend WithEvents label8 As Label
        Friend WithEvents textBox9 As TextBox
        Friend WithEvents label11 As Label
        ''' <summary>
        ''' DataGrid is the older Windows Forms grid control, distinct from DataGridView.
        ''' </summary>
        Friend WithEvents dataGrid1 As DataGrid
        Friend WithEvents groupBox3 As GroupBox
        Friend WithEvents textBox11 As TextBox
        Friend WithEvents label13 As Label
        Friend WithEvents textBox12 As TextBox
        Friend WithEvents label14 As Label
        Friend WithEvents textBox14 As TextBox
        Friend WithEvents label16 As Label
        Friend WithEvents button2 As Button
        Friend WithEvents pictureBox3 As PictureBox
        Friend WithEvents button6 As Button
        Friend WithEvents button3 As Button
        Friend WithEvents button4 As Button
        Friend WithEvents button7 As Button
        Friend WithEvents button5 As Button
        Friend WithEvents label17 As Label
        Friend WithEvents groupBox4 As GroupBox
        Friend WithEvents radioButton4 As RadioButton
        Friend WithEvents textBox16 As TextBox
        Friend WithEvents radioButton5 As RadioButton
        Friend WithEvents radioButton3 As RadioButton
        Friend WithEvents radioButton2 As RadioButton

    End Class
End Namespace
