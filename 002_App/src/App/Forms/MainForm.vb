' Holds a form's controls and shared data references, and turns a dollar amount string into
' upper-case English words. AmountToWords removes the dollar sign and splits the amount at its
' decimal point. It pads the dollar digits to nine and reads them as three three-digit groups,
' plus a cents value. Each part goes through HundredsToWords, which names the hundreds digit and
' passes the remainder to TensToWords. Both helpers read word arrays built when the form instance
' is constructed.
Namespace App.Forms
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker

    Public Shared CheckRecords As DataTable
    Public Shared BankRecords As DataTable
    Public Shared SharedTextBox1 As TextBox
    Public Shared SharedTextBox2 As TextBox
    Public Shared SharedTextBox3 As TextBox
    Public Shared SharedTextBox4 As TextBox
    Public Shared SharedTextBox5 As TextBox
    Public Shared SharedTextBox6 As TextBox
    Public Shared SharedTextBox7 As TextBox
    Public Shared SharedTextBox8 As TextBox
    Public Shared SharedTextBox9 As TextBox
    Public Shared SharedTextBox10 As TextBox
    Public Shared SharedTextBox11 As TextBox
    Public Shared SharedTextBox12 As TextBox
    Public Shared SharedTextBox13 As TextBox
    Public Shared SharedTextBox14 As TextBox
    Public Shared SharedTextBox15 As TextBox
    Public Shared SharedTextBox16 As TextBox
    Public Shared SharedTextBox17 As TextBox
    Public Shared SharedTextBox18 As TextBox
    Public Shared SharedTextBox19 As TextBox
    Public Shared DatePicker As DateTimePicker

    Public Shared NameBox As TextBox
    Public Shared CodeBox As TextBox

    ''' <summary>
    ''' Instance field initializers run in declaration order, so both word lists must stay above the
    ''' Split calls that read them; index n of the ones array holds the word for n.
    ''' </summary>
    Dim _onesCsv As String = "ZERO,ONE,TWO,THREE,FOUR,FIVE,SIX,SEVEN,EIGHT,NINE,TEN,ELEVEN,TWELVE," & _
       "THIRTEEN,FOURTEEN,FIFTEEN,SIXTEEN,SEVENTEEN,EIGHTEEN,NINETEEN"
    Public Shared LookupToken As String = "NULL"
    Dim _onesWords As String() = _onesCsv.Split(","c)
    Dim _tensCsv As String = "TWENTY,THIRTY,FORTY,FIFTY,SIXTY,SEVENTY,EIGHTY,NINETY"
    Dim _tensWords As String() = _tensCsv.Split(","c)

    Private _components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Returns ERROR for input longer than 12 characters once the dollar sign is gone; CInt throws
    ''' if a digit group holds non-numeric text.
    ''' </summary>
    Public Function AmountToWords(ByVal amount As String) As String

        Dim wholePart, centsPart As String

        amount = amount.Replace("$", "") 'remove $ from the string
        amount = amount.Replace(".", "X")

        If amount.Length > 12 Then Return "ERROR"

        ' Only an amount with a decimal point (now X) takes this branch; otherwise the whole string
        ' is used as the dollar part and the cents are left empty.
        If amount.IndexOf("X") >= 0 Then
            ' For 1234.5 this gives wholePart 000001234 and centsPart 50, because a single cents
            ' digit is padded on the right.
            wholePart = amount.Substring(0, amount.IndexOf("X")).PadLeft(9, "0")
            centsPart = amount.Substring(amount.IndexOf("X") + 1).PadRight(2, "0")
            If centsPart = "0" Then
                centsPart = ""
            End If
        Else
            ' PadLeft never shortens, so with more than nine digits only the first nine are read
            ' below.
            wholePart = amount.PadLeft(9, "0")
            centsPart = ""
        End If

        Dim firstGroup, secondGroup, thirdGroup, cents As Integer
        Dim firstText, secondText, thirdText, result As String
        ' Groups are read left to right, so 000001234 yields 0, 1 and 234.
        firstGroup = CInt(wholePart.Substring(0, 3))
        firstText = HundredsToWords(firstGroup)
        secondGroup = CInt(wholePart.Substring(3, 3))
        secondText = HundredsToWords(secondGroup)
        thirdGroup = CInt(wholePart.Substring(6, 3))
        thirdText = HundredsToWords(thirdGroup)
        ' Val gives 0 for an empty cents string, so an amount with no decimal point gets ZERO as
        ' its cents words.
        cents = CInt(Val(centsPart))
        centsPart = HundredsToWords(cents)
        ' A zero group yields exactly ZERO from TensToWords, so it contributes nothing; if all
        ' three groups are zero, the dollar part becomes ZERO.
        result = IIf(firstText.Trim = "ZERO", "", firstText + " HUNDRED AND ")
        result = result + IIf(secondText.Trim = "ZERO", "", secondText + " HUNDREDS AND ")
        result = result + IIf(thirdText.Trim = "ZERO", "", thirdText)
        If result.Length = 0 Then
            result = "ZERO "
        Else
            result = result + ""
        End If
        result = IIf(result = "ONE", "ONE ", result)
        result = result + (IIf(centsPart = "01", "CENT ", centsPart) + " CENTS ONLY")
        Return result
    End Function

    ''' <summary>
    ''' Expects 0 to 999. Int floors number/100, so 234 gives TWO HUNDRED plus AND and
    ''' TensToWords(34). An exact hundred such as 300 gets no AND, because a zero remainder converts
    ''' to False.
    ''' </summary>
    Private Function HundredsToWords(ByVal number As Integer) As String
        Dim words As String

        If number <= 99 Then
            words = TensToWords(number)
        Else
            words = _onesWords(Int(number / 100)) + " HUNDRED"
            If number - (Int(number / 100) * 100) Then
                words = words + " AND " + TensToWords(number - (Int(number / 100) * 100))
            Else
                words = words + ""
            End If
        End If

        Return words

    End Function


    ''' <summary>
    ''' Expects 0 to 99. Below 20 the word comes straight from the ones list, and number is zeroed
    ''' so the suffix adds nothing. For 34, tens index 3 minus 2 gives THIRTY, leaving 4, which
    ''' appends FOUR.
    ''' </summary>
    Private Function TensToWords(ByVal number As Integer) As String

        Dim words As String

        If number < 20 Then

            words = _onesWords(number)

            number = 0

        Else

            words = _tensWords(Int(number / 10) - 2)

            number = number - (Int(number / 10) * 10)

        End If

        words = words + IIf(_onesWords(number).Trim = "ZERO", "", " " + _onesWords(number))


        Return words

    End Function

    ''' <summary>
    ''' Disposes the component container only when disposing is True, then always calls the base
    ''' form's Dispose.
    ''' </summary>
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
