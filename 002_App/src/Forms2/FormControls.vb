' Forms2.FormControls: shared holders written for this project from their caller
' (AttorneyDialer/RegistrationForm.vb:18-161); no file of the project defined them.
Namespace Forms2
Friend NotInheritable Class FormControls
    Public Shared TextBox5 As New System.Windows.Forms.TextBox
    Public Shared TextBox6 As New System.Windows.Forms.TextBox
    Public Shared TextBox7 As New System.Windows.Forms.TextBox
    Public Shared TextBox8 As New System.Windows.Forms.TextBox
    Public Shared TextBox10 As New System.Windows.Forms.TextBox
    Public Shared TextBox11 As New System.Windows.Forms.TextBox
    Public Shared ComboBox3 As New System.Windows.Forms.ComboBox
    Public Shared ComboBox4 As New System.Windows.Forms.ComboBox
    Public Shared ContactsDataSet As New DataSet
End Class
End Namespace
