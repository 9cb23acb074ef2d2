' Windows form that holds the controls for a payment and order screen, and that turns amount text
' into English words such as "twelve dollars and fifty cents". AmountToWords splits the amount
' into digit groups and passes each group to ThreeDigitsToWords. ThreeDigitsToWords passes any
' part below 100 to TwoDigitsToWords. Both read word arrays that are built from comma-separated
' strings when each instance is created. The Shared fields hold a DataTable, control references
' and strings common to every instance, and Dispose releases _components before the base form.
Namespace Dialogs
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so one DataTable exists for the whole class and every MainForm instance and outside
    ''' caller works on the same rows.
    ''' </summary>
    Public Shared OrdersTable As New DataTable
    ''' <summary>
    ''' These Shared control references belong to the class rather than to one form instance, and
    ''' each stays Nothing until some code assigns it.
    ''' </summary>
    Public Shared ReceiptBox As System.Windows.Forms.TextBox
    Public Shared ApprovalCodeBox As System.Windows.Forms.TextBox
    Public Shared TaxBox As System.Windows.Forms.TextBox
    Public Shared TipBox As System.Windows.Forms.TextBox
    Public Shared DiscountBox As System.Windows.Forms.TextBox
    Public Shared SubtotalBox As System.Windows.Forms.TextBox
    Public Shared ChangeBox As System.Windows.Forms.TextBox
    Public Shared BalanceBox As System.Windows.Forms.TextBox
    Public Shared DepositBox As System.Windows.Forms.TextBox
    Public Shared RefundBox As System.Windows.Forms.TextBox
    Public Shared ConfirmationBox As System.Windows.Forms.TextBox
    Public Shared ReferenceBox As System.Windows.Forms.TextBox
    Public Shared InvoiceBox As System.Windows.Forms.TextBox
    Public Shared OrderBox As System.Windows.Forms.TextBox
    Public Shared DefaultCode As String = "SELECT * FROM MAIN"
    Public Shared StatusMessage As String
    Public Shared DatePicker As System.Windows.Forms.DateTimePicker
    Public Shared NoteBox As System.Windows.Forms.TextBox
    Public Shared CommentBox As System.Windows.Forms.TextBox

    Public Function AmountToWords(ByVal text As String) As String

        Dim cents As String
        Dim cents_decimals As String

        ' Two Replace passes rewrite the input before any check, using strings from the App.Text
        ' helpers, so the length limit and the "." split below see the rewritten text.
        text = text.Replace(App.Text.StringTable.Decode(41961541), App.Text.StringDecryptor.DecryptString(41961799)).Replace(App.Text.StringDecryptor.DecryptString(41961559), App.Text.StringTable.Decode(41961797))

        ' After the rewrite, input longer than 12 characters gets a fixed string back instead of
        ' words.
        If text.Length > 12 Then
            Return App.Text.StringDecryptor.DecryptString(41961552)
        End If

        If text.IndexOf(".") >= 0 Then
            ' Despite its name, cents holds the whole part before the first ".", left-padded with
            ' zeros to 9 characters so the three Substring(…, 3) calls below always have digits to
            ' read. For example, "12.5" gives "000000012", and its decimals "5" are right-padded
            ' to "50".
            cents = (text.Substring(0, text.IndexOf("."))).PadLeft(9, "0")

            cents_decimals = (text.Substring(text.IndexOf(".") + 1)).PadRight(2, "0")

            If cents_decimals = "" Then cents_decimals = App.Text.LookupTables2.Decode(41961556)
        Else
            cents = text.PadLeft(9, "0")

            ' The word "zero" is stored here because Val below reads it as 0, so an amount with no
            ' decimal point ends in "zero cents".
            cents_decimals = "zero"
        End If

        ' Each substring is converted to Integer implicitly, and a non-digit character in the
        ' group raises a conversion error here.
        Dim dollarsp1 As Integer = cents.Substring(0, 3)

        Dim en_p1 As String = ThreeDigitsToWords(dollarsp1)

        Dim dollarsp2 As Integer = cents.Substring(3, 3)

        Dim en_p2 As String = ThreeDigitsToWords(dollarsp2)

        Dim dollarsp3 As Integer = cents.Substring(6, 3)

        Dim en_p3 As String = ThreeDigitsToWords(dollarsp3)

        ' Val reads the leading digits of the cent text, for example "50" becomes 50, and then
        ' reuses the same word conversion as the dollar groups.
        cents_decimals = ThreeDigitsToWords(Val(cents_decimals))

        ' Groups whose words are "zero" are dropped so leading zero groups add nothing. For "12.5"
        ' the groups are 0, 0 and 12, which leaves "twelve" and finally "twelve dollars and fifty
        ' cents".
        Dim converted As String = IIf(en_p1.Trim = "zero", "", en_p1 & " ")

        converted = converted & IIf(en_p2.Trim = "zero", "", en_p2 & " ")

        converted = converted & IIf(en_p3.Trim = "zero", "", en_p3)

        ' When all three groups were dropped, as for "0.75", the text becomes "zero dollars and
        ' seventy five cents".
        converted = IIf(converted.Length = 0, "zero ", converted & " ") ' FILL THE STRING IF EMPTY..

        converted = IIf(converted = "negative ", "zero ", converted)

        converted = converted & "dollars and " & cents_decimals & " cents"

        Return converted

    End Function

    Private Function ThreeDigitsToWords(ByVal number As Integer) As String
        Dim Group As Integer
        ' Group selects the path: 2 sends values up to 99 straight to TwoDigitsToWords, and 0
        ' handles values from 100 up with a hundreds word.
        If number <= 99 Then
            Group = 2
        Else
            Group = 0
        End If



        Select Case Group
            Case 0

                ' The hundreds digit indexes _unitWords, so 305 gives "three hundred".
                Dim Hundreds As String = _unitWords(Math.Floor(number / 100))

                Hundreds = Hundreds & " hundred"
                ' The remainder is the last two digits, for 305 it is 5. Each label below ends in
                ' a Return, so control never falls into the Case 2 code.
                If number - Math.Floor(number / 100) * 100 <> 0 Then
                    GoTo remainder_exist
                Else
                    GoTo final_join

                End If
remainder_exist:

                ' A non-zero remainder is joined with " and ", so 305 becomes "three hundred and
                ' five" and 250 becomes "two hundred and fifty".
                Return Hundreds & " and " & TwoDigitsToWords(number - Math.Floor(number / 100) * 100)

final_join:
                ' An exact hundred such as 300 gets the string from App.Text.StringDecoder2
                ' appended instead of a remainder.
                Return Hundreds & App.Text.StringDecoder2.GetString(41961792)
            Case 2
                Return TwoDigitsToWords(number)
        End Select

    End Function

    Private Function TwoDigitsToWords(ByVal text As Integer) As String
        Dim group As Integer
        ' Values under 20 have their own words in _unitWords, and 20 and above are built from a
        ' tens word plus a unit word.
        If text < 20 Then
            group = 2
        Else
            group = 0
        End If


        Dim result As String

        Select Case group
            Case 0

                ' The tens digit minus 2 indexes _tensWords, whose entry 0 is "twenty". For 47,
                ' index 2 gives "forty", and text becomes the remaining 7.
                result = _tensWords(Math.Floor(text / 10) - 2)
                text = text - Math.Floor(text / 10) * 10
            Case 2
                result = _unitWords(text)
                ' Setting text to 0 means the suffix step below adds nothing, so 13 stays
                ' "thirteen".
                text = 0
        End Select

        ' A zero unit digit is skipped, so 40 gives "forty" rather than "forty zero", and 47 gives
        ' "forty seven".
        result = result & IIf(_unitWords(text).Trim = "zero", "", " " & _unitWords(text))

        Return result
    End Function

    Dim _unitWordsText As String = "zero,one,two,three,four,five,six,seven,eight,nine,ten,eleven,twelve," & _
       "thirteen,fourteen,fifteen,sixteen,seventeen,eighteen,nineteen"

    ''' <summary>
    ''' Instance field initializers run in declaration order, so _unitWordsText must stay above this
    ''' line or Split would run on Nothing. The array holds indices 0 to 19.
    ''' </summary>
    Dim _unitWords() As String = _unitWordsText.Split(",")
    Dim _tensWordsText As String = "twenty,thirty,forty,fifty,sixty,seventy,eighty,ninety"
    ''' <summary>
    ''' Eight entries, "twenty" at index 0 to "ninety" at index 7, matched to the tens digit minus 2
    ''' in TwoDigitsToWords.
    ''' </summary>
    Dim _tensWords() As String = _tensWordsText.Split(",")


    Public Shared ResponseText As String

    Private _components As System.ComponentModel.IContainer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not during
        ' finalization, while the base form is always disposed afterwards.
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to these controls, and assigning a new
    ''' control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents _cardTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _paymentAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents _sessionTimer As System.Windows.Forms.Timer
    Friend WithEvents _summaryPanel As System.Windows.Forms.Panel
    Friend WithEvents _clientNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _refreshTimer As System.Windows.Forms.Timer
    Friend WithEvents _fireBox As System.Windows.Forms.TextBox
    Friend WithEvents _billingBox As System.Windows.Forms.TextBox
    Friend WithEvents _amountLabel As System.Windows.Forms.Label
    Friend WithEvents _feeLabel As System.Windows.Forms.Label
    Friend WithEvents _expiryTimer As System.Windows.Forms.Timer
    Friend WithEvents _accountBox As System.Windows.Forms.TextBox
    Friend WithEvents _approvalBox As System.Windows.Forms.TextBox
    Friend WithEvents _approvalLabel As System.Windows.Forms.Label
    Friend WithEvents _clearButton As System.Windows.Forms.Button
    Friend WithEvents _cancelButton As System.Windows.Forms.Button
    Friend WithEvents _cardLabel As System.Windows.Forms.Label
    Friend WithEvents _printButton As System.Windows.Forms.Button
    Friend WithEvents _datePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _transactionBox As System.Windows.Forms.TextBox
    Friend WithEvents _nameLabel As System.Windows.Forms.Label
    Friend WithEvents _logoBox As System.Windows.Forms.PictureBox
    Friend WithEvents _cashOption As System.Windows.Forms.RadioButton
    Friend WithEvents _memoBox As System.Windows.Forms.TextBox
    Friend WithEvents _saveButton As System.Windows.Forms.Button
    Friend WithEvents _cardPanel As System.Windows.Forms.Panel
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _payButton As System.Windows.Forms.Button
    Friend WithEvents _cardOption As System.Windows.Forms.RadioButton
    Friend WithEvents _expiryLabel As System.Windows.Forms.Label
    Friend WithEvents _idleTimer As System.Windows.Forms.Timer
    Friend WithEvents _feePanel As System.Windows.Forms.Panel
    Friend WithEvents _cardTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents _expirationYearBox As System.Windows.Forms.TextBox
    Friend WithEvents _amountPanel As System.Windows.Forms.Panel
    Friend WithEvents _paymentLabel As System.Windows.Forms.Label
    Friend WithEvents _resetButton As System.Windows.Forms.Button
    Friend WithEvents _zipBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalLabel As System.Windows.Forms.Label
    Friend WithEvents _voidButton As System.Windows.Forms.Button
    Friend WithEvents _expirationMonthBox As System.Windows.Forms.TextBox
    Friend WithEvents _idBox As System.Windows.Forms.TextBox
    Friend WithEvents _cardNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _nameOnCardBox As System.Windows.Forms.TextBox
    Friend WithEvents _creditEnabledBox As System.Windows.Forms.TextBox
    Friend WithEvents _imageButton As VbPowerPack.ImageButton
    Friend WithEvents _detailsPanel As System.Windows.Forms.Panel
    Friend WithEvents _bankPanel As System.Windows.Forms.Panel
    Friend WithEvents _clientGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _clientCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents _clientIdBox As System.Windows.Forms.TextBox
    Friend WithEvents _clientLabel As System.Windows.Forms.Label
    Friend WithEvents _returnBox As System.Windows.Forms.TextBox
    Friend WithEvents _paymentGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _yearBox As System.Windows.Forms.TextBox
    Friend WithEvents _monthLabel As System.Windows.Forms.Label
    Friend WithEvents _monthBox As System.Windows.Forms.TextBox
    Friend WithEvents _refundButton As System.Windows.Forms.Button
    Friend WithEvents _expirationDateBox As System.Windows.Forms.TextBox
    Friend WithEvents _returnLabel As System.Windows.Forms.Label
    Friend WithEvents _billingZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _checkOption As System.Windows.Forms.RadioButton
    Friend WithEvents _checkLabel As System.Windows.Forms.Label
    Friend WithEvents _debitOption As System.Windows.Forms.RadioButton
    Friend WithEvents _searchButton As System.Windows.Forms.Button
    Friend WithEvents _transactionDateBox As System.Windows.Forms.TextBox
    Friend WithEvents _dateLabel As System.Windows.Forms.Label
    Friend WithEvents _historyGrid As System.Windows.Forms.DataGrid
    Friend WithEvents _billingAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _emailButton As System.Windows.Forms.Button
    Friend WithEvents _receiptLabel As System.Windows.Forms.Label
    Friend WithEvents _titleLabel As System.Windows.Forms.Label
    Friend WithEvents _paymentCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents _paymentMethodBox As System.Windows.Forms.TextBox
    Friend WithEvents _creditOption As System.Windows.Forms.RadioButton
    Friend WithEvents _closeButton As System.Windows.Forms.Button
    Friend WithEvents _paymentStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents _securityCodeBox As System.Windows.Forms.TextBox
End Class
End Namespace
