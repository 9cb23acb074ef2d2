Namespace App.Grids
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called after the settings row is counted or inserted: puts the choices SaveSettings stored
    ''' back into the eight lists, so the dialog opens as it was last saved.
    ''' </summary>
    Private Sub LoadAndBindData()
        Dim lists() As ComboBox = {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8}
        Dim indexes() As Integer = {FirstComboIndex, SecondComboIndex, ThirdComboIndex, FourthComboIndex, FifthComboIndex, SixthComboIndex, SeventhComboIndex, EighthComboIndex}
        For i As Integer = 0 To lists.Length - 1
            If indexes(i) >= 0 And indexes(i) < lists(i).Items.Count Then lists(i).SelectedIndex = indexes(i)
        Next
    End Sub

End Class
End Namespace
