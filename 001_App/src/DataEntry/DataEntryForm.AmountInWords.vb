Option Strict Off
Option Explicit On

Imports App.Lookup
Imports Messages

Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents FirstCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents SecondCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents ThirdCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents FourthCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents FifthCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents OptionsGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents UnitCombo As System.Windows.Forms.ComboBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel2 As System.Windows.Forms.Label
    Friend WithEvents PanelGroup As System.Windows.Forms.GroupBox
    Friend WithEvents InputBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SecondRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ThirdRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FourthRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FifthRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SixthRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SixthCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents SeventhCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents EighthCommand As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' Spells an amount as words in three 3-digit groups plus cents. The 12-character limit below
    ''' applies after the replacements on the next line.
    ''' </summary>
    Public Function ConvertToWords(ByVal tb As String) As String

        Dim x1 As String
        Dim y2 As String

        tb = tb.Replace(LookupTables7.GetString(393197411), StringTable.GetString(393197363)).Replace(StringTable.GetString(393196848), LookupTables7.GetString(393197369))

        If tb.Length > 12 Then
            Return StringTable.GetString(393196926)
        End If

        ' Requires the separator after position 0. A leading separator falls through to the
        ' whole-number branch.
        If tb.IndexOf(LookupTables6.GetString(393197083)) > 0 Then

            ' The integer part is left-padded to 9 digits and cut into three groups. For example,
            ' "1234" becomes "000001234", giving the groups 0, 1 and 234.
            x1 = tb.Substring(0, tb.IndexOf(Lexicon.GetString(393196897))).PadLeft(9, "0"c)

            ' Cents are right-padded, so a single digit "5" becomes "50", not "05".
            y2 = tb.Substring(tb.IndexOf(LookupTables3.GetString(393196907)) + 1).PadRight(2, "0"c)

            If y2 = StringTable.GetString(393196925) Then
                y2 = LookupTables6.GetString(393196919)
            End If

        Else

            x1 = tb.PadLeft(9, "0"c)
            y2 = LookupTables2.GetText(393197336)

        End If

        Dim y1 As String
        Dim x2 As String
        Dim x3 As String

        y1 = ThreeDigitsToWords(CInt(x1.Substring(0, 3)))

        x2 = ThreeDigitsToWords(CInt(x1.Substring(3, 3)))

        x3 = ThreeDigitsToWords(CInt(x1.Substring(6, 3)))

        y2 = ThreeDigitsToWords(CInt(y2))

        Dim tx As String

        ' Each group gets its suffix only when it has words. Empty groups add nothing.
        tx = IIf(y1.Trim = StringTable.GetString(393197363), StringTables.GetString(1577521140), y1 & StringTable.GetString(393196924))

        tx = tx + IIf(x2.Trim = LookupTables5.GetString(393197341), LookupTables7.GetString(393197369), x2 & LookupTables4.GetString(393196901))
        tx = tx + IIf(x3.Trim = LookupTables.GetString(393197369), LookupTables4.GetString(393197363), x3)

        ' An empty result here means every group was zero, so a substitute replaces it.
        tx = IIf(tx.Length = 0, Lexicon.GetString(393196896), tx & LookupTables3.GetString(393196906))
        tx = IIf(tx = LookupTables6.GetString(393196918), LookupTables5.GetString(393196899), tx)
        tx = tx + (IIf(y2 = LookupTables3.GetString(393197369), LookupTables6.GetString(393196917), y2) + LookupTables.GetString(393196918))

        Return tx

    End Function

    Private Function ThreeDigitsToWords(ByVal value As Integer) As String

        If value > 99 Then
            ' Math.Floor is needed because "/" is floating-point and CInt rounds 1.5 up. For
            ' example, 150 gives a hundreds index of 1 and a remainder of 50.
            ThreeDigitsToWords = _columnNames(CInt(Math.Floor(value / 100))) & LookupTables.GetString(393196917)

            If value - Math.Floor(value / 100) * 100 = 0 Then

                ThreeDigitsToWords = ThreeDigitsToWords & StringTables.GetString(1577521140)

            Else

                ThreeDigitsToWords = ThreeDigitsToWords & LookupTables5.GetString(393197341) & TwoDigitsToWords(CInt(value - Math.Floor(value / 100) * 100))

            End If

        Else

            ThreeDigitsToWords = TwoDigitsToWords(value)

        End If

    End Function

    Private Function TwoDigitsToWords(ByVal value As Integer) As String

        ' Values of 20 and above index _typeNames by tens and keep the ones digit. For example, 47
        ' gives 4 and 7.
        If value >= 20 Then
            TwoDigitsToWords = _typeNames(CInt(Math.Floor(value / 10)))
            value = CInt(value - Math.Floor(value / 10) * 10)
        Else
            TwoDigitsToWords = _columnNames(value)
            ' Values below 20 are a single word, so the ones part is cleared to 0.
            value = 0
        End If

        TwoDigitsToWords = TwoDigitsToWords + IIf(_columnNames(value).Trim = StringTables.GetString(1577521140), LookupTables.GetString(393197369), LookupTables3.GetString(393197392) & _columnNames(value))

        Return TwoDigitsToWords
    End Function

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing Then

            If _components IsNot Nothing Then

                _components.Dispose()

            End If

        End If

        MyBase.Dispose(disposing)

    End Sub
End Class
End Namespace
