Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field here is Friend WithEvents, so any code in the assembly can read or
    ''' replace it, and Handles clauses bind to it by field name. Assigning a new control to one of
    ''' these fields moves the Handles-bound handlers from the old control to the new one, and
    ''' assigning Nothing detaches them. Renaming a field breaks every Handles clause and reference
    ''' that still uses the old name.
    ''' </summary>
    Friend WithEvents _captionLabel29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Labels here carry no code of their own, so they behave only as the Label type does. Tab
    ''' skips a Label. When UseMnemonic is True, an ampersand in its Text makes Alt plus that letter
    ''' focus the next control in tab order, so changing a caption's Text or TabIndex can change
    ''' which box that shortcut reaches.
    ''' </summary>
    Friend WithEvents _captionLabel52 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel22 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel20 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel53 As System.Windows.Forms.Label
    ''' <summary>
    ''' The _labelValueBoxN fields run from 16 to 60 with every number in between present, 45 boxes
    ''' in all. No field numbered 1 to 15 exists, so a loop that builds names such as
    ''' "_labelValueBox" &amp; i from 1 has nothing to match on its first fifteen passes.
    ''' </summary>
    Friend WithEvents _labelValueBox25 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Nothing in these declarations ties _customFieldBox27 to _customFieldLabel27; the pairing
    ''' exists only in the shared number. Renumbering one field without the other breaks any code
    ''' that relies on matching suffixes, and the compiler does not report it.
    ''' </summary>
    Friend WithEvents _customFieldBox27 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox24 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel54 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel55 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel59 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel21 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel56 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel22 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel23 As System.Windows.Forms.Label
    Friend WithEvents _labelValueBox26 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel21 As System.Windows.Forms.Label
    Friend WithEvents _labelValueBox23 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldLabel24 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel23 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel25 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel26 As System.Windows.Forms.Label
    ''' <summary>
    ''' Eight TabPage fields are declared, _tabPage1 through _tabPage8 with none missing, scattered
    ''' through this list. Where they sit among these declarations has no effect on the screen. A
    ''' page appears only once it is in the TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents _tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents _customFieldLabel27 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel58 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel20 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel28 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel29 As System.Windows.Forms.Label
    Friend WithEvents _labelValueBox27 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox22 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldLabel19 As System.Windows.Forms.Label
    ''' <summary>
    ''' _calculateInterestBox is a TextBox, not a CheckBox, so it exposes Text and no Checked
    ''' property. Any on-or-off meaning it has comes only from how its text is read and compared.
    ''' </summary>
    Friend WithEvents _calculateInterestBox As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldLabel30 As System.Windows.Forms.Label
    ''' <summary>
    ''' Control.Text returns an empty string rather than Nothing when no text is set, so an empty
    ''' _address2Box reads as "", and a test against "" and String.IsNullOrEmpty give the same
    ''' answer.
    ''' </summary>
    Friend WithEvents _address2Box As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel30 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel57 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel56 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel31 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel60 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel18 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel17 As System.Windows.Forms.Label
    Friend WithEvents _labelValueBox21 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox28 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldLabel16 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel55 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel32 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel54 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel33 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel1 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel24 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel15 As System.Windows.Forms.Label
    ''' <summary>
    ''' The _captionLabelN numbers have many gaps; for example, nothing is declared for 38 through
    ''' 49, for 100 through 102, or for 105 through 128. Code that walks caption labels by number
    ''' has to treat a missing name as normal rather than as an error.
    ''' </summary>
    Friend WithEvents _captionLabel98 As System.Windows.Forms.Label
    ''' <summary>
    ''' No _customFieldBox26 is declared. The _customFieldBoxN fields run from 1 to 60 with 26
    ''' absent, so code that finds the custom-field boxes by that name pattern gets nothing for 26
    ''' and never reaches CUSTOM26BOX. _customFieldLabel26 and _labelValueBox26 do follow their
    ''' patterns.
    ''' </summary>
    Friend WithEvents CUSTOM26BOX As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox20 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel99 As System.Windows.Forms.Label
    Friend WithEvents _labelValueBox29 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldLabel53 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox25 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel103 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox24 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel104 As System.Windows.Forms.Label
    Friend WithEvents _labelValueBox30 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox31 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox32 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox33 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox34 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox19 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldLabel14 As System.Windows.Forms.Label
    Friend WithEvents _tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents _customFieldLabel13 As System.Windows.Forms.Label
    Friend WithEvents _labelValueBox35 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel91 As System.Windows.Forms.Label
    Friend WithEvents _labelValueBox36 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox37 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox38 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox39 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox40 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox41 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox42 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox18 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox43 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox44 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox45 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox46 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The TabControl shows its pages in the order of its TabPages collection, not by the number in
    ''' each _tabPageN name. Renumbering or reordering these fields does not move a tab.
    ''' </summary>
    Friend WithEvents _tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents _labelValueBox47 As System.Windows.Forms.TextBox
    Friend WithEvents _tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents _labelValueBox48 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button names are mixed: Button2, Button3 and Button5 sit beside _button1, _button4 and
    ''' _button6. Handles clauses must use the exact field name, so a handler written for "_button2"
    ''' or "Button1" binds to nothing and fails to compile.
    ''' </summary>
    Friend WithEvents _button4 As System.Windows.Forms.Button
    Friend WithEvents _labelValueBox49 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox50 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox17 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox51 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox52 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox53 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox54 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox55 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox56 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox57 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox16 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TextBox limits typed input to MaxLength characters, 32767 by default, but MaxLength does
    ''' not limit Text assigned from code. The type checks neither letters nor case, so any length
    ''' or content rule for this box must be enforced by the code that reads or writes it.
    ''' </summary>
    Friend WithEvents _stateBox As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox58 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox59 As System.Windows.Forms.TextBox
    Friend WithEvents _labelValueBox60 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Comparing Text with = is exact, so a trailing space makes "A100 " differ from "A100".
    ''' Trimming before comparing or storing keeps an account number matching its other copies.
    ''' </summary>
    Friend WithEvents _accountNumberBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Balance, fee and interest fields are plain TextBoxes, so their Text is a String that may be
    ''' empty or non-numeric. Parsing follows the current culture's number format. Under en-US,
    ''' "1,250.00" reads as 1250.00, and other cultures can read the same text differently or reject
    ''' it.
    ''' </summary>
    Friend WithEvents _originalBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents _originalCreditorBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' If this text is converted for arithmetic, Decimal keeps cents exact where Double does not.
    ''' In Double, 0.1 + 0.2 gives 0.30000000000000004, while in Decimal it gives 0.3, so a total
    ''' built from many Double additions can drift from the sum of the typed amounts.
    ''' </summary>
    Friend WithEvents _paidToDateBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Val reads digits only up to the first character it does not accept, and it ignores culture.
    ''' So Val("1,250.00") returns 1 and Val("") returns 0, while CDec("") throws
    ''' InvalidCastException. The conversion used on this box decides whether a blank or
    ''' comma-formatted entry becomes zero, a wrong small number, or an exception.
    ''' </summary>
    Friend WithEvents _currentBalanceBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This date is free text, not a DateTimePicker, so it can be empty or malformed. Date.Parse
    ''' throws FormatException on "" and reads day and month in the current culture's order, while
    ''' Date.TryParse returns False instead of throwing. The same digits can name two different days
    ''' under two cultures.
    ''' </summary>
    Friend WithEvents _lastPaymentDateBox As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel50 As System.Windows.Forms.Label
    ''' <summary>
    ''' A currency symbol or minus sign typed here is plain text. Decimal.Parse with its default
    ''' NumberStyles.Number accepts "-25.00" as minus 25 but rejects "$25.00" with FormatException,
    ''' because that style does not allow a currency symbol.
    ''' </summary>
    Friend WithEvents _lastPaymentAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents _socialSecurityNumberBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The TextBox type applies no format check, so any text can reach code that reads this box,
    ''' including an empty string or one without an at sign.
    ''' </summary>
    Friend WithEvents _emailAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _birthDateBox As System.Windows.Forms.TextBox
    Friend WithEvents _employerBox As System.Windows.Forms.TextBox
    Friend WithEvents _employerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _employerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _employerStateBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Keeping this as a String preserves leading zeros. CInt("01234") returns 1234, and turning
    ''' that back into text gives "1234", four characters instead of five.
    ''' </summary>
    Friend WithEvents _employerZipBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One box holds the whole name here, unlike the _jointFirstNameBox, _jointMiddleNameBox and
    ''' _jointLastNameBox trio and the split _codebtor2 name boxes. Code that handles names for all
    ''' of them cannot treat this one the same way without splitting its text.
    ''' </summary>
    Friend WithEvents _spouseNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _spouseEmployerBox As System.Windows.Forms.TextBox
    Friend WithEvents _spouseEmployerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _spouseEmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _spouseEmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _spouseEmployerZipBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Nothing in these declarations links the _codebtor2 boxes to the _joint boxes. Each control
    ''' keeps its own Text, so a value typed into one appears in another only if code copies it
    ''' there.
    ''' </summary>
    Friend WithEvents _codebtor2FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _codebtor2LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _codebtor2AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _codebtor2CityBox As System.Windows.Forms.TextBox
    Friend WithEvents _codebtor2StateBox As System.Windows.Forms.TextBox
    Friend WithEvents _codebtor2ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox23 As System.Windows.Forms.TextBox
    Friend WithEvents _tabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents _captionLabel90 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel2 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel3 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel28 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel52 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel34 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel51 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel4 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel50 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel35 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel49 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel48 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel36 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value is a DateTime and is never empty. Setting it outside
    ''' MinDate..MaxDate throws ArgumentOutOfRangeException, so a missing or out-of-range stored
    ''' date needs handling before it is assigned here.
    ''' </summary>
    Friend WithEvents _datePlacedBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents _captionLabel27 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel47 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel46 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel45 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel37 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel44 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel43 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel42 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel41 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel40 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel39 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel5 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel38 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel37 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel36 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel35 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel34 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel33 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel32 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel31 As System.Windows.Forms.Label
    Friend WithEvents _typeOfDebtBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Same rule as the other pickers: this always holds some date and cannot show "no date"
    ''' through Value alone.
    ''' </summary>
    Friend WithEvents _customFieldLabel6 As System.Windows.Forms.Label
    Friend WithEvents _contingencyAmountBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This field's type comes from the VbPowerPack library rather than System.Windows.Forms. A
    ''' Handles clause on it can name only events that VbPowerPack.ImageButton declares, and the
    ''' project needs a reference to that library for the form to compile.
    ''' </summary>
    Friend WithEvents _imageButton2 As VbPowerPack.ImageButton
    Friend WithEvents _captionLabel89 As System.Windows.Forms.Label
    Friend WithEvents _imageButton1 As VbPowerPack.ImageButton
    Friend WithEvents _captionLabel88 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel87 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel7 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel86 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel85 As System.Windows.Forms.Label
    Friend WithEvents _codebtor2MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _codebtor2Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents _principalBox As System.Windows.Forms.TextBox
    Friend WithEvents _salesmanBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The _makePayableTo name, address, city, state and zip boxes are five independent TextBoxes.
    ''' Unlike the main and joint addresses, which have _address2Box and _jointAddress2Box, this set
    ''' has no second address line.
    ''' </summary>
    Friend WithEvents _makePayableToNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldLabel7 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel26 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel8 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel69 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel70 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel9 As System.Windows.Forms.Label
    Friend WithEvents _tabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents _captionLabel94 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel95 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel57 As System.Windows.Forms.Label
    Friend WithEvents _makePayableToAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel58 As System.Windows.Forms.Label
    Friend WithEvents _tabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents _customFieldLabel10 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel25 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel11 As System.Windows.Forms.Label
    Friend WithEvents _customFieldLabel12 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel10 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel78 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel3 As System.Windows.Forms.Label
    Friend WithEvents _makePayableToCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _makePayableToStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _makePayableToZipBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Under the default Option Compare Binary, = compares strings character by character with
    ''' case, so "Y" and "y" are unequal. Code that tests this box against a fixed word has to
    ''' settle on one spelling or compare case-insensitively.
    ''' </summary>
    Friend WithEvents _currentlyEmployedBox As System.Windows.Forms.TextBox
    Friend WithEvents _customerTypeBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Same rule again: a date outside MinDate..MaxDate cannot be assigned to Value.
    ''' </summary>
    Friend WithEvents _dateReceivedBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents _captionLabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click on a mouse click, on Space while it has focus, on Enter while it is
    ''' the form's AcceptButton, and on a PerformClick call. A Click handler therefore cannot assume
    ''' the mouse was used.
    ''' </summary>
    Friend WithEvents _button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The rounding choice decides which cents are shown. Math.Round(2.345D, 2) returns 2.34
    ''' because the default midpoint rule rounds to even, while MidpointRounding.AwayFromZero gives
    ''' 2.35.
    ''' </summary>
    Friend WithEvents _accruedInterestBox As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel8 As System.Windows.Forms.Label
    ''' <summary>
    ''' A percent sign typed here is ordinary text: Decimal.Parse("5%") throws FormatException,
    ''' while Val("5%") returns 5. Under a culture that uses a comma as the decimal separator and a
    ''' period as the group separator, Decimal.Parse("12.5") reads 125.
    ''' </summary>
    Friend WithEvents _interestPercentageBox As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel79 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel80 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel4 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel81 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel82 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel5 As System.Windows.Forms.Label
    ''' <summary>
    ''' _principalBox and _chargedOffPrincipalBox are separate TextBoxes, and nothing in their
    ''' declarations keeps them in step. Changing one leaves the other's Text as it was.
    ''' </summary>
    Friend WithEvents _chargedOffPrincipalBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so a Tick handler can touch these
    ''' controls without Invoke. The timer stays off until Enabled is set to True or Start is
    ''' called. A slow Tick handler freezes the whole screen while it runs.
    ''' </summary>
    Friend WithEvents _timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A number typed with dashes is two characters longer than the same digits typed without them,
    ''' and = treats the two as different strings. Stripping non-digits before comparing gives one
    ''' form for both.
    ''' </summary>
    Friend WithEvents _codebtor2SocialSecurityNumberBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' If a button's DialogResult is set to anything but None and the form was opened with
    ''' ShowDialog, clicking the button sets the form's DialogResult and closes the modal form.
    ''' </summary>
    Friend WithEvents _button6 As System.Windows.Forms.Button
    Friend WithEvents _customFieldBox22 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox21 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox60 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox59 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel51 As System.Windows.Forms.Label
    Friend WithEvents _tabPage6 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' _captionLabel129 through _captionLabel138 are all declared, ten labels in an unbroken run,
    ''' unlike the scattered lower numbers.
    ''' </summary>
    Friend WithEvents _captionLabel129 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel11 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel9 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel130 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel12 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel131 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel2 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel13 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel132 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox58 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel133 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox1 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox57 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel14 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel134 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox56 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox55 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox54 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel135 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox53 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox4 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox5 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox10 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel6 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel136 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox9 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox8 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox7 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel15 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel137 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox6 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox20 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox19 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox18 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox17 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel16 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel138 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox16 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox15 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like _birthDateBox, this is a free-text TextBox rather than a picker. It can hold an empty
    ''' string, which neither DateTimePicker field can hold in its Value.
    ''' </summary>
    Friend WithEvents _jointBirthDateBox As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox14 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox52 As System.Windows.Forms.TextBox
    Friend WithEvents _jointEmployerZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointEmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox51 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox50 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox49 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox13 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox12 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox11 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox40 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel17 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox39 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox38 As System.Windows.Forms.TextBox
    Friend WithEvents _jointEmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _tabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents _customFieldBox37 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox36 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox35 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox34 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel18 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox33 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel19 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox32 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox31 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel92 As System.Windows.Forms.Label
    Friend WithEvents _jointEmployerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox30 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel93 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox29 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel96 As System.Windows.Forms.Label
    Friend WithEvents _customFieldBox28 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel83 As System.Windows.Forms.Label
    Friend WithEvents _captionLabel84 As System.Windows.Forms.Label
    Friend WithEvents _jointEmployerBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This name uses "Social" where the other two such boxes use "SocialSecurityNumber". Code that
    ''' finds those boxes by that longer part of the name misses this one.
    ''' </summary>
    Friend WithEvents _jointSocialBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointAddress2Box As System.Windows.Forms.TextBox
    Friend WithEvents _jointAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointLastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointMiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointFirstNameBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' _customFieldBox41 through _customFieldBox48 are declared in ascending order, while most
    ''' other numbered fields appear in no particular order. Declaration order affects neither tab
    ''' order nor layout; those come from TabIndex and each parent's Controls collection.
    ''' </summary>
    Friend WithEvents _customFieldBox41 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox42 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox43 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox44 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox45 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox46 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox47 As System.Windows.Forms.TextBox
    Friend WithEvents _customFieldBox48 As System.Windows.Forms.TextBox
    Friend WithEvents _captionLabel97 As System.Windows.Forms.Label
    ''' <summary>
    ''' Private, so only this class can reach it. Like any reference field, it is Nothing until
    ''' assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Shared means one value for the class, not one per form. Every open MainForm4, and any other
    ''' code, reads and writes the same string, and it is Nothing until something assigns it.
    ''' </summary>
    Public Shared ResourceName As String
    ''' <summary>
    ''' These Shared TextBox fields are single slots for the class. Opening a second MainForm4 does
    ''' not give it its own copies, so whichever form or code assigned last wins. They are not
    ''' WithEvents, so Handles clauses cannot bind to them and events need AddHandler. A control
    ''' referenced here stays reachable until the field is cleared or reassigned, even after its
    ''' form is closed.
    ''' </summary>
    Public Shared FirstInputBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Shared reference field starts as Nothing, so reading SecondInputBox.Text before any
    ''' assignment throws NullReferenceException.
    ''' </summary>
    Public Shared SecondInputBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' No ThirdInputBox is declared; the third slot in this group is SharedEntryBox3. Code that
    ''' expects a FirstInputBox-to-FifthInputBox naming run does not find a third name in that
    ''' pattern.
    ''' </summary>
    Public Shared SharedEntryBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Shared field makes this control reachable from any thread, but a WinForms control must be
    ''' used on the thread that created it. Touching it from another thread raises
    ''' InvalidOperationException when cross-thread checking is on, so such code has to marshal
    ''' through Invoke.
    ''' </summary>
    Public Shared FourthInputBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Assigning a TextBox to this field does not put it on any form. It is shown only if it is
    ''' also added to some parent's Controls collection.
    ''' </summary>
    Public Shared FifthInputBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' FirstInput and FirstInputBox are separate fields, as are SecondInput and SecondInputBox.
    ''' Assigning one leaves the other unchanged.
    ''' </summary>
    Public Shared FirstInput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These fields hold references, so SecondInput and SecondInputBox can point at the same
    ''' TextBox. When they do, Text written through one is read back through the other.
    ''' </summary>
    Public Shared SecondInput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Only SharedEntryBox3 and SharedEntryBox8 use this name pattern; no SharedEntryBox4 through
    ''' SharedEntryBox7 is declared. A loop over the pattern's numbers has to skip the ones with no
    ''' field.
    ''' </summary>
    Public Shared SharedEntryBox8 As System.Windows.Forms.TextBox
End Class
End Namespace
