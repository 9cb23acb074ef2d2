' Declares the fields of a Windows Forms window for account records: the primary debtor's name,
' address, contact, employment and balance details, a joint party, co-debtors, a spouse and sixty
' numbered custom fields. The controls are spread over two panels and several tab pages, with five
' timers and one button. Each field is Nothing until a control is created and assigned to it, so
' any code that reads a box must run after that assignment. Because the controls are declared
' WithEvents, handlers can attach through Handles clauses and are re-hooked whenever a field is
' reassigned. The Shared fields at the end hold state that every instance of the window sees.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' FirstPanel is a container, so any control placed in it moves, hides and is disabled along
    ''' with it. WithEvents makes Visual Basic compile the field as a property, so assigning a new
    ''' Panel detaches Handles-bound handlers from the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents FirstPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The Joint boxes hold a second party's birth date, social number, address and employer. Every
    ''' one is a plain TextBox, so its Text is an unchecked string, and any rules on format or
    ''' length must be applied by the code that reads it.
    ''' </summary>
    Friend WithEvents JointBirthDateBox As System.Windows.Forms.TextBox
    Friend WithEvents JointEmployerZipBox As System.Windows.Forms.TextBox
    Friend WithEvents JointEmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents JointEmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents JointEmployerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents JointEmployerBox As System.Windows.Forms.TextBox
    Friend WithEvents JointSocialBox As System.Windows.Forms.TextBox
    Friend WithEvents JointZipBox As System.Windows.Forms.TextBox
    Friend WithEvents JointStateBox As System.Windows.Forms.TextBox
    Friend WithEvents JointCityBox As System.Windows.Forms.TextBox
    Friend WithEvents JointAddress2Box As System.Windows.Forms.TextBox
    Friend WithEvents JointAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents JointLastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents JointMiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents JointFirstNameBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SecondPanel is a second container, and it works the same way as FirstPanel for the controls
    ''' placed in it.
    ''' </summary>
    Friend WithEvents SecondPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The CustomField boxes are declared in the order 41 to 60, 31 to 40, 11 to 17, 6 to 10, then
    ''' 5 down to 1. Declaration order says nothing about numbering, so code must reach each box by
    ''' its name and not by its position.
    ''' </summary>
    Friend WithEvents CustomField41Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField42Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField43Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField44Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField45Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField46Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField47Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField48Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField49Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField50Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField51Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField52Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField53Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField54Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField55Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField56Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField57Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField58Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField59Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField60Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField31Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField32Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField33Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField34Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField35Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField36Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField37Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField38Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField39Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField40Box As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This continues the custom boxes with 11 to 17 and then 6 to 10, all of them TextBox fields.
    ''' </summary>
    Friend WithEvents CustomField11Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField12Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField13Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField14Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField15Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField16Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField17Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField6Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField7Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField8Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField9Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField10Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField5Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField4Box As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Despite the name, each LabelBox field is a TextBox and not a Label. It has the same editing
    ''' behaviour and TextChanged event as the data boxes, so code that walks the form's text boxes
    ''' will find these fields too.
    ''' </summary>
    Friend WithEvents LabelBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CustomField3Box As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CustomField2Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomField1Box As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox11 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox12 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numbered Label fields are declared in descending runs with gaps. WithEvents lets a
    ''' Handles clause bind events such as Click to any of them, in the same way as for the input
    ''' boxes.
    ''' </summary>
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents LabelBox14 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox15 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox16 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents LabelBox18 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox19 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' JudgmentTabPage is one of several TabPage fields; a TabPage draws only while it is selected
    ''' in the TabControl that holds it.
    ''' </summary>
    Friend WithEvents JudgmentTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TitleBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CustomLabel fields are numbered 1 to 60, the same range as the CustomField boxes, but
    ''' nothing in these declarations pairs a label with a box.
    ''' </summary>
    Friend WithEvents CustomLabel31 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel32 As System.Windows.Forms.Label
    Friend WithEvents LabelBox20 As System.Windows.Forms.TextBox
    Friend WithEvents FireBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomLabel33 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel34 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel35 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel36 As System.Windows.Forms.Label
    ''' <summary>
    ''' PrincipalBox holds an amount as text, so arithmetic needs parsing first. For example,
    ''' Decimal.Parse reads "1,250.00" as 1250 under a culture whose group separator is a comma, but
    ''' fails or misreads it where the comma is the decimal separator, so the parse culture must be
    ''' fixed.
    ''' </summary>
    Friend WithEvents PrincipalBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomLabel37 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel38 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel39 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel40 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel41 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel42 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel43 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel44 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel45 As System.Windows.Forms.Label
    ''' <summary>
    ''' CoDebtor1MiddleNameBox is declared apart from the other CoDebtor1 name boxes, further down,
    ''' but it belongs to the same party.
    ''' </summary>
    Friend WithEvents CoDebtor1MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomLabel46 As System.Windows.Forms.Label
    Friend WithEvents Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents CustomLabel47 As System.Windows.Forms.Label
    Friend WithEvents LabelBox21 As System.Windows.Forms.TextBox
    Friend WithEvents MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomLabel48 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel49 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel50 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel51 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel52 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel53 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel54 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel55 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel56 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel57 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel58 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel59 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel60 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel1 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' EmploymentTabPage is declared among labels and not beside the employer boxes, so its
    ''' declaration position says nothing about which controls it contains.
    ''' </summary>
    Friend WithEvents EmploymentTabPage As System.Windows.Forms.TabPage
    Friend WithEvents CustomLabel3 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel4 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel5 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel6 As System.Windows.Forms.Label
    Friend WithEvents LabelBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel11 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel12 As System.Windows.Forms.Label
    Friend WithEvents LabelBox23 As System.Windows.Forms.TextBox
    Friend WithEvents CustomLabel13 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel14 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel15 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel16 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel17 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel18 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel19 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel20 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabPage4 keeps a numbered name, like TabPage6 and TabPage8, and code must refer to it by
    ''' that exact name.
    ''' </summary>
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents CustomLabel21 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel22 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel23 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel24 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel25 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel26 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel27 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel28 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel29 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel30 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents LabelBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LabelBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button1 is the only Button here. Being WithEvents, its Click can be handled by a method
    ''' declared with Handles Button1.Click.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LabelBox26 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox27 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox28 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox29 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox30 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox31 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox32 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox33 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox34 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox35 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox36 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox37 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox38 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox39 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents LabelBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents LabelBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents LabelBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents LabelBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents LabelBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents LabelBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents LabelBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents LabelBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents LabelBox49 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents LabelBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents LabelBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents LabelBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents LabelBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents LabelBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents LabelBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents LabelBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents LabelBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents LabelBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents LabelBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents LabelBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each phone number is split over three boxes with suffixes 1, 2 and 3, declared out of order
    ''' here. Code that builds a full number must join Box1, Box2 and Box3 in that order; joining
    ''' them in declaration order would put the 3 box first.
    ''' </summary>
    Friend WithEvents PrimaryPhoneBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' StartTimer is a Windows Forms Timer: Tick fires on the UI thread only while Enabled is True,
    ''' so a slow Tick handler freezes the window, and a new Tick is not processed until the running
    ''' handler returns.
    ''' </summary>
    Friend WithEvents StartTimer As System.Windows.Forms.Timer
    Friend WithEvents PrimaryPhoneBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1SocialSecurityNumberBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ChargedOffPrincipalBox, InterestPercentageBox and AccruedInterestBox are text like
    ''' PrincipalBox. Each needs the same culture-fixed parsing before it takes part in any sum or
    ''' rate calculation.
    ''' </summary>
    Friend WithEvents ChargedOffPrincipalBox As System.Windows.Forms.TextBox
    Friend WithEvents PrimaryPhoneBox1 As System.Windows.Forms.TextBox
    Friend WithEvents WorkPhoneBox3 As System.Windows.Forms.TextBox
    Friend WithEvents InterestPercentageBox As System.Windows.Forms.TextBox
    Friend WithEvents AccruedInterestBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents WorkPhoneBox2 As System.Windows.Forms.TextBox
    Friend WithEvents WorkPhoneBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BeeperNumberBox3 As System.Windows.Forms.TextBox
    Friend WithEvents BeeperNumberBox2 As System.Windows.Forms.TextBox
    Friend WithEvents BeeperNumberBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CellPhoneBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CellPhoneBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CellPhoneBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These are co-debtor 1's primary and secondary phones, each split over three numbered boxes
    ''' with the same joining order as the primary phone.
    ''' </summary>
    Friend WithEvents Cd1SecondaryPhoneBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Cd1SecondaryPhoneBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Cd1SecondaryPhoneBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Cd1PrimaryPhoneBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Cd1PrimaryPhoneBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Cd1PrimaryPhoneBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SpouseWorkPhoneBox3 As System.Windows.Forms.TextBox
    Friend WithEvents SpouseWorkPhoneBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SpouseWorkPhoneBox1 As System.Windows.Forms.TextBox
    Friend WithEvents JointSecondaryBox3 As System.Windows.Forms.TextBox
    Friend WithEvents JointSecondaryBox2 As System.Windows.Forms.TextBox
    Friend WithEvents JointSecondaryBox1 As System.Windows.Forms.TextBox
    Friend WithEvents JointPrimaryBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentlyEmployedBox As System.Windows.Forms.TextBox
    Friend WithEvents JointPrimaryBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents JointPrimaryBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' EndTimer follows the same Windows Forms Timer rules as StartTimer: it raises Tick on the UI
    ''' thread and only while it is enabled.
    ''' </summary>
    Friend WithEvents EndTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' The file number is held in two boxes. Even the number part is text, so leading zeros
    ''' survive, for example "007" stays "007", whereas Integer.Parse would turn it into 7 and break
    ''' exact matching.
    ''' </summary>
    Friend WithEvents FileNumberAlphaBox As System.Windows.Forms.TextBox
    Friend WithEvents FileNumberNumberBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' AddressLogsTimer, DupesTimer and CollectorNotesTimer share the UI thread with the other
    ''' timers. If two are due at once, their Tick handlers run one after another, never in
    ''' parallel.
    ''' </summary>
    Friend WithEvents AddressLogsTimer As System.Windows.Forms.Timer
    Friend WithEvents DupesTimer As System.Windows.Forms.Timer
    Friend WithEvents CollectorNotesTimer As System.Windows.Forms.Timer
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These are co-debtor 2's phones, split over three boxes per number in the same way as
    ''' co-debtor 1's.
    ''' </summary>
    Friend WithEvents Cd2SecondaryPhoneBox2 As System.Windows.Forms.TextBox
    Friend WithEvents OccupationBox As System.Windows.Forms.TextBox
    Friend WithEvents Cd2PrimaryPhoneBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Cd2SecondaryPhoneBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Cd2SecondaryPhoneBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Cd2PrimaryPhoneBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Cd2PrimaryPhoneBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The primary debtor's fields begin here. Each is a separate TextBox, and no type or length
    ''' check comes with the declaration.
    ''' </summary>
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' AccountNumberBox is text, so any comparison with stored account numbers is a string
    ''' comparison and is sensitive to stray spaces unless the value is trimmed.
    ''' </summary>
    Friend WithEvents AccountNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents OriginalBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeOfDebtBox As System.Windows.Forms.TextBox
    Friend WithEvents OriginalCreditorBox As System.Windows.Forms.TextBox
    Friend WithEvents PaidToDateBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBalanceBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' LastPaymentDateBox and BirthDateBox hold dates as text. DateTime.Parse reads the day and
    ''' month order from the current culture, so the same string can give different dates on
    ''' machines with different regional settings unless the format is fixed with ParseExact.
    ''' </summary>
    Friend WithEvents LastPaymentDateBox As System.Windows.Forms.TextBox
    Friend WithEvents LastPaymentAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents BirthDateBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployerZipBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The spouse's employer details repeat the primary employer layout: name, address, city, state
    ''' and zip in separate boxes.
    ''' </summary>
    Friend WithEvents SpouseNameBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseEmployerBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseEmployerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseEmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseEmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents SpouseEmployerZipBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CoDebtor1FirstNameBox, CoDebtor1LastNameBox and CoDebtor1ZipBox, along with the middle name
    ''' box above, hold co-debtor 1's identity fields.
    ''' </summary>
    Friend WithEvents CoDebtor1FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor1ZipBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' _components is typed IContainer: disposing a container disposes every component added to it,
    ''' and a Nothing container must be checked before Dispose is called.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Shared control reference outlives any single form instance. If the Label it points to is
    ''' disposed with its form, later access throws ObjectDisposedException, and as a WinForms
    ''' control it may be touched only from the thread that created it.
    ''' </summary>
    Public Shared SharedLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' This uses the short TextBox name, unlike the fully qualified declarations above, so it
    ''' compiles only while System.Windows.Forms is imported; the same disposal and thread rules as
    ''' SharedLabel apply.
    ''' </summary>
    Public Shared SharedTextBox As TextBox

    ''' <summary>
    ''' These Shared strings start as Nothing and have one copy for the whole application. With two
    ''' windows open, a value written by one is seen, and may be overwritten, by the other, and no
    ''' locking guards them.
    ''' </summary>
    Public Shared RecordKey As String
    Public Shared SharedValue2 As String
    Public Shared ScanState As String
    Public Shared PendingItem As String
    Public Shared CurrentStep As String
    Public Shared ActiveRegion As String
    Public Shared NoteText As String
    Public Shared FirstCategory As String
    Public Shared ReferenceCode As String
    Public Shared FourthCategory As String
    Public Shared FifthCategory As String
    Public Shared SharedValue12 As String

    ''' <summary>
    ''' RadioButtons that share a parent container uncheck each other automatically. Holding them in
    ''' Shared fields keeps that link only while both stay in the same container, and the disposal
    ''' and thread rules of the other shared controls apply.
    ''' </summary>
    Public Shared SharedRadioButton1 As System.Windows.Forms.RadioButton
    Public Shared SharedRadioButton2 As System.Windows.Forms.RadioButton
End Class
End Namespace
