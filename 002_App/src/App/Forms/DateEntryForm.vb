Namespace App.Forms
Friend NotInheritable Class DateEntryForm

Public Sub New()
   MyBase.New()
   InitializeComponent()
End Sub

#Region "  ENTER ON MOUSE OVER "


Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
End Sub


#End Region

#Region "  AUTO GO TO NEXT FIELD  "
Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
   If Len(TextBox3.Text) = 3 Then
      TextBox1.Focus()
   End If
End Sub
Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
   If Len(TextBox1.Text) = 3 Then
      TextBox2.Focus()
   End If
End Sub
Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
   If Len(TextBox2.Text) = 4 Then
      ImageButton1.Focus()
   End If
End Sub

#End Region

''' <summary>
''' Hiding keeps this instance and its typed values for the next show.
''' </summary>
Private Sub CloseWindow() Handles ImageButton2.Click
   Me.Hide()
End Sub

Private Sub PrintIt() Handles ImageButton1.Click
   ' Only text still equal to a placeholder is rejected; any other content, including blanks, is
   ' copied as typed.
   If TextBox3.Text.Trim = "mm" Or TextBox1.Text.Trim = "mm" Or TextBox2.Text.Trim = "yyyy" Then
      MessageBox.Show("Incorrect date information sent!", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Exit Sub
   End If
   ' Assembled as month/day-year, e.g. "12", "05", "2020" gives "12/05-2020".
   RecordForm.SharedSelection.Text = TextBox3.Text & "/" & TextBox1.Text & "-" & TextBox2.Text
   Me.Hide()
End Sub
End Class
End Namespace
