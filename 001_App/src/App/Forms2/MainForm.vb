Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' This part of the partial class declares only fields. Friend makes each one reachable from
    ''' anywhere in the same assembly. WithEvents lets a method bind to the control's events with a
    ''' Handles clause. Assigning a different object to a WithEvents field moves those Handles
    ''' bindings from the old object to the new one. Assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' ImageButton and BlendPanel come from VbPowerPack rather than System.Windows.Forms. Their
    ''' fields are declared WithEvents like the standard controls, so Handles clauses can bind to
    ''' them the same way.
    ''' </summary>
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' For this and every other ComboBox, SelectedIndex is -1 and SelectedItem is Nothing until an
    ''' entry is chosen. Text can still hold typed input when DropDownStyle allows editing, so Text
    ''' alone does not show that a list entry was picked.
    ''' </summary>
    Friend WithEvents FILENUMBERBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' LASTNAMEBOX, FIRSTNAMEBOX, MIDDLENAMEBOX and FULLNAMEBOX are four independent combos.
    ''' Declaring them sets up no link between them. Editing a name part leaves FULLNAMEBOX as it
    ''' was, and editing the full name does not split it back into the parts.
    ''' </summary>
    Friend WithEvents LASTNAMEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Leading and trailing spaces count when Text values are compared, so "Lee " and "Lee" are
    ''' unequal. Calling Trim on both sides before comparing removes that case, and it also stops a
    ''' pasted value with a stray space from failing an exact match.
    ''' </summary>
    Friend WithEvents FULLNAMEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The primary, CODEBTOR1, CODEBTOR2 and JOINT groups each declare an ADDRESS combo and an
    ''' ADDRESS2 combo. The second line is a separate control, so code that copies, clears or prints
    ''' an address has to handle both fields of the group.
    ''' </summary>
    Friend WithEvents ADDRESSBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' CITYBOX, STATEBOX and ZIPBOX form a city, state and zip trio. That trio is repeated as
    ''' separate fields for the employer, the spouse employer, both codebtors and the joint group,
    ''' so a change to how one trio is filled does not reach the others.
    ''' </summary>
    Friend WithEvents CITYBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' To select an existing entry by its text, FindStringExact returns the index of the first item
    ''' whose text matches, ignoring case, or -1 when none does. Assigning that result to
    ''' SelectedIndex clears the selection for -1 instead of throwing, while any other value below
    ''' -1 throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents STATEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Text is a String, so leading zeros survive only while the value stays text. For example,
    ''' converting "02134" to an Integer gives 2134, and writing that number back drops the zero.
    ''' The same holds for FILENUMBERBOX, ACCOUNTNUMBERBOX and any other combo holding digits that
    ''' are not amounts.
    ''' </summary>
    Friend WithEvents ZIPBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Dates in these combos are text, not DateTime values. Date.Parse without an explicit culture
    ''' reads a slash-separated day and month in the order of the current culture, so the same text
    ''' can give a different date on a machine with other regional settings. ParseExact with a fixed
    ''' format avoids that.
    ''' </summary>
    Friend WithEvents LASTWORKEDBOX As System.Windows.Forms.ComboBox
    Friend WithEvents ACCOUNTNUMBERBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Money held as combo text must be converted before arithmetic. Decimal keeps base-ten amounts
    ''' exact, whereas Double gives 0.1 + 0.2 as 0.30000000000000004. A total of many amounts should
    ''' therefore be summed in Decimal and only formatted back to text at the end.
    ''' </summary>
    Friend WithEvents ORIGINALBALANCEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ORIGINALCREDITORBOX holds a name, not an amount, even though it sits in the run of balance
    ''' combos. Code that converts each combo in this block to a number must leave this one out, or
    ''' the conversion throws on its text.
    ''' </summary>
    Friend WithEvents ORIGINALCREDITORBOX As System.Windows.Forms.ComboBox
    Friend WithEvents PAIDTODATEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Nothing in the declarations ties CURRENTBALANCEBOX to ORIGINALBALANCEBOX, PAIDTODATEBOX or
    ''' the fee combos. Each shows whatever text is set in it, so a balance meant to follow from the
    ''' others stays stale until code recomputes it after one of them changes.
    ''' </summary>
    Friend WithEvents CURRENTBALANCEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents LASTPAYMENTDATEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' LASTPAYMENTAMOUNTBOX pairs by name with LASTPAYMENTDATEBOX just above it. They are
    ''' independent controls, so setting one leaves the other's text untouched, and clearing only
    ''' the amount leaves an orphaned date behind.
    ''' </summary>
    Friend WithEvents LASTPAYMENTAMOUNTBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The matching combo in the joint group is named JOINTSOCIALBOX, not
    ''' JOINTSOCIALSECURITYNUMBERBOX. A search for the full word finds this field and the two
    ''' CODEBTOR fields but misses the joint one.
    ''' </summary>
    Friend WithEvents SOCIALSECURITYNUMBERBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The primary group's phone combos are PRIMARYPHONEBOX, WORKPHONEBOX, CELLPHONEBOX and
    ''' BEEPERNUMBERBOX. The CODEBTOR and JOINT groups each have only PRIMARYPHONE and
    ''' SECONDARYPHONE. A mapping between the primary group and the others therefore cannot be field
    ''' for field, and it has to choose which of the four primary phones feeds the secondary slot.
    ''' </summary>
    Friend WithEvents PRIMARYPHONEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WORKPHONEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' An e-mail address compared with = is matched case-sensitively under the default Option
    ''' Compare Binary, so two spellings that differ only in letter case count as different values.
    ''' </summary>
    Friend WithEvents EMAILADDRESSBOX As System.Windows.Forms.ComboBox
    Friend WithEvents BEEPERNUMBERBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CELLPHONEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' JOINTBIRTHDATEBOX is the only other birth date combo declared in this class. Like the other
    ''' date combos it holds text, so an age or date-range check has to parse it first and must
    ''' handle text that does not parse.
    ''' </summary>
    Friend WithEvents BIRTHDATEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The employer block is EMPLOYER, EMPLOYERADDRESS, EMPLOYERCITY, EMPLOYERSTATE and
    ''' EMPLOYERZIP. The joint group repeats these five under the JOINT prefix. The spouse group
    ''' repeats them as SPOUSEEMPLOYER fields and adds SPOUSEWORKPHONEBOX.
    ''' </summary>
    Friend WithEvents EMPLOYERBOX As System.Windows.Forms.ComboBox
    Friend WithEvents EMPLOYERADDRESSBOX As System.Windows.Forms.ComboBox
    Friend WithEvents EMPLOYERCITYBOX As System.Windows.Forms.ComboBox
    Friend WithEvents EMPLOYERSTATEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents EMPLOYERZIPBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Unlike the primary, codebtor and joint groups, the spouse's name is a single combo with no
    ''' first, middle or last split. Copying a name between the spouse and another group means
    ''' joining or splitting the text in code.
    ''' </summary>
    Friend WithEvents SPOUSENAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SPOUSEEMPLOYERBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Click is raised by a mouse click, by Space while the button has focus, and by PerformClick.
    ''' It is also raised by Enter or Esc when the form names the button as its AcceptButton or
    ''' CancelButton. A handler therefore cannot assume the mouse was used.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SPOUSEWORKPHONEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' If a button's DialogResult is set to anything other than None and its form was shown with
    ''' ShowDialog, clicking the button sets the form's DialogResult, and the form closes once the
    ''' click has been handled.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SPOUSEEMPLOYERADDRESSBOX As System.Windows.Forms.ComboBox
    Friend WithEvents SPOUSEEMPLOYERCITYBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SPOUSEEMPLOYERSTATEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop. Its
    ''' handler can touch controls directly, but a long-running handler freezes the form, and ticks
    ''' are not raised while the loop is blocked.
    ''' </summary>
    Friend WithEvents refreshTimer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' SPOUSEEMPLOYERZIPBOX ends the spouse employer block even though refreshTimer2 is declared
    ''' between it and SPOUSEEMPLOYERSTATEBOX. The timer is a component, not a control, and it has
    ''' no place in the layout.
    ''' </summary>
    Friend WithEvents SPOUSEEMPLOYERZIPBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This is a separate timer from _refreshTimer and refreshTimer2. Each has its own Interval and
    ''' Enabled state, and stopping one leaves the others running.
    ''' </summary>
    Friend WithEvents PollTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' The CODEBTOR1 and CODEBTOR2 combos come in parallel sets with the same field names apart
    ''' from the digit. When a field is added to one set, the matching field in the other set is a
    ''' separate declaration.
    ''' </summary>
    Friend WithEvents CODEBTOR1FIRSTNAMEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The CODEBTOR1 group has twelve combos: first, middle, last and full name, address, address
    ''' 2, city, state, zip, primary phone, secondary phone and social security number. CODEBTOR2
    ''' has the same twelve. The JOINT group has those twelve plus five employer fields and a birth
    ''' date.
    ''' </summary>
    Friend WithEvents CODEBTOR1LASTNAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CODEBTOR1FULLNAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR1ADDRESSBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR1CITYBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CODEBTOR1STATEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR1ZIPBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR1PRIMARYPHONEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR1SECONDARYPHONEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' No array or container groups a codebtor's combos. Moving a codebtor from one slot to the
    ''' other means assigning each of the twelve fields by name, and any field left out of the copy
    ''' keeps its old text.
    ''' </summary>
    Friend WithEvents CODEBTOR2FIRSTNAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CODEBTOR2LASTNAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR2FULLNAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR2ADDRESSBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR2CITYBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR2STATEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR2ZIPBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR2PRIMARYPHONEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR2SECONDARYPHONEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The date combos include DATEPLACEDBOX, DATEACCOUNTOPENEDBOX, DATECHARGEDOFFBOX, SOLDATEBOX,
    ''' LASTPAYMENTDATEBOX, LASTWORKEDBOX and the two birth date fields. Compared as strings, text
    ''' dates order by characters rather than by calendar, so a date starting with 1 sorts before
    ''' one starting with 9 whatever their years.
    ''' </summary>
    Friend WithEvents DATEPLACEDBOX As System.Windows.Forms.ComboBox
    Friend WithEvents OCCUPATIONBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A yes or no held as text compares case-sensitively with = under the default Option Compare
    ''' Binary, so "Yes" does not equal "yes". String.Equals with StringComparison.OrdinalIgnoreCase
    ''' treats the two as equal.
    ''' </summary>
    Friend WithEvents CURRENTLYEMPLOYEDBOX As System.Windows.Forms.ComboBox
    Friend WithEvents AUTHORIZEDUSERBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Integer.TryParse returns False and leaves 0 in its output for empty or non-numeric text. A
    ''' parsed score of 0 therefore cannot be told apart from a failed parse unless the return value
    ''' is checked.
    ''' </summary>
    Friend WithEvents CREDITSCOREBOX As System.Windows.Forms.ComboBox
    Friend WithEvents DATECHARGEDOFFBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ACCRUEDINTERESTBOX and INTERESTPERCENTAGEBOX are separate combos, one named for an amount
    ''' and the other for a rate. Nothing in the declarations keeps them consistent when either one
    ''' is edited.
    ''' </summary>
    Friend WithEvents ACCRUEDINTERESTBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Ten fee combos are declared. Attorney, collection, court, late, misc, penalty and NSF fees
    ''' appear in this run, and ADVANCEDFEESBOX, REIMBURSEDFEESBOX and JUDGMENTFEESBOX appear
    ''' further down. A fee total built by naming fields must therefore list all ten.
    ''' </summary>
    Friend WithEvents ATTORNEYFEESBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The rate's scale is not fixed by the declaration. Code that applies it must divide by 100
    ''' exactly once when the text is a whole percentage. For example, 1000 at "5" gives 1000 × 5 /
    ''' 100 = 50, whereas multiplying without the division gives 5000.
    ''' </summary>
    Friend WithEvents INTERESTPERCENTAGEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents COLLECTIONFEESBOX As System.Windows.Forms.ComboBox
    Friend WithEvents COURTFEESBOX As System.Windows.Forms.ComboBox
    Friend WithEvents LATEFEESBOX As System.Windows.Forms.ComboBox
    Friend WithEvents MISCFEESBOX As System.Windows.Forms.ComboBox
    Friend WithEvents PENALTYFEESBOX As System.Windows.Forms.ComboBox
    Friend WithEvents NSFFEESBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Adjustments can be negative. Decimal.Parse accepts "-25.00", but a parenthesised "(25.00)"
    ''' throws FormatException unless NumberStyles.AllowParentheses is passed. TryParse with the
    ''' same styles avoids the exception on bad text.
    ''' </summary>
    Friend WithEvents ADJUSTMENTSBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' CHARGEDOFFPRINCIPALBOX is a separate control from PRINCIPALBOX, declared further down. The
    ''' two can hold different amounts, and code reading "the principal" has to pick one of them by
    ''' name.
    ''' </summary>
    Friend WithEvents CHARGEDOFFPRINCIPALBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR1SOCIALSECURITYNUMBERBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR2SOCIALSECURITYNUMBERBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' A label's Text must be set on the thread that created the label. When the cross-thread check
    ''' is on, a direct set from a worker thread throws InvalidOperationException, so such code goes
    ''' through Invoke or BeginInvoke. A Windows Forms Timer's Tick already runs on the UI thread.
    ''' </summary>
    Friend WithEvents elapsedLabel As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' When AutoSize is False, text wider than the label is clipped. When AutoSize is True, the
    ''' label grows to fit its text and can overlap controls placed next to it, so a long value
    ''' changes the layout.
    ''' </summary>
    Friend WithEvents nameLabel As System.Windows.Forms.Label
    Friend WithEvents valueLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A label shows line breaks embedded in its Text, so a message joined with vbCrLf spans
    ''' several lines. The lines beyond the first show only if the label is tall enough or AutoSize
    ''' lets it grow.
    ''' </summary>
    Friend WithEvents messageLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' detailsTab is a TabPage like TabPage1 through TabPage7. A TabPage appears only while it
    ''' belongs to a TabControl's TabPages collection. Declaring the field alone does not place it.
    ''' </summary>
    Friend WithEvents detailsTab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' detailLabel through stepLabel are twelve labels declared together. Each is its own control
    ''' with its own Text. Nothing binds them to a shared data source, so code refreshing the detail
    ''' view must set each one.
    ''' </summary>
    Friend WithEvents detailLabel As System.Windows.Forms.Label
    Friend WithEvents stateLabel As System.Windows.Forms.Label
    Friend WithEvents rateLabel As System.Windows.Forms.Label
    Friend WithEvents speedLabel As System.Windows.Forms.Label
    Friend WithEvents limitLabel As System.Windows.Forms.Label
    Friend WithEvents hostLabel As System.Windows.Forms.Label
    Friend WithEvents portLabel As System.Windows.Forms.Label
    Friend WithEvents userLabel As System.Windows.Forms.Label
    Friend WithEvents sourceLabel As System.Windows.Forms.Label
    Friend WithEvents targetLabel As System.Windows.Forms.Label
    Friend WithEvents modeLabel As System.Windows.Forms.Label
    Friend WithEvents stepLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The text shown on a tab comes from the page's Text property, not from its field name, so
    ''' TabPage4 can carry any caption. Removing a page from TabPages hides its tab but does not
    ''' dispose the page or its controls.
    ''' </summary>
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents alertLabel As System.Windows.Forms.Label
    Friend WithEvents BlendPanel1 As VbPowerPack.BlendPanel
    ''' <summary>
    ''' On an OpenFileDialog, FileName and FileNames hold a chosen file only after ShowDialog
    ''' returns DialogResult.OK. On Cancel, any earlier selection remains in those properties.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The grid held in this instance field is separate from the Shared ResultGrid field. Each must
    ''' be assigned before use.
    ''' </summary>
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents filterLabel As System.Windows.Forms.Label
    Friend WithEvents resultLabel As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents captionLabel As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting a TabPage's Enabled to False disables the controls on it, but the tab itself can
    ''' still be selected, so the user can view the page without editing it.
    ''' </summary>
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ProgressBar throws ArgumentOutOfRangeException when Value is set outside the range from
    ''' Minimum to Maximum. Any computed progress must be clamped to that range first. For example,
    ''' 120 of 100 must become 100.
    ''' </summary>
    Friend WithEvents progressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents ownerLabel As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    ''' <summary>
    ''' A label does not scroll, so text appended past its bounds is simply not visible. Each &amp;
    ''' on a String builds a new string, so a long-growing log kept in a label grows in cost as well
    ''' as in size.
    ''' </summary>
    Friend WithEvents logLabel As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    ''' <summary>
    ''' A full name built from parts needs care when the middle name is empty. For example, "Ann"
    ''' &amp; " " &amp; "" &amp; " " &amp; "Lee" gives "Ann  Lee" with two spaces, so the separator
    ''' should be skipped when the middle part is empty.
    ''' </summary>
    Friend WithEvents MIDDLENAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents ADDRESS2BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents CODEBTOR1MIDDLENAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents DATEACCOUNTOPENEDBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Only the shared number suggests a link between CUSTOMLABELn, CUSTOMnBOX and LABELBOXn. The
    ''' declarations themselves tie no label to any combo or text box, so code that pairs them does
    ''' so by name.
    ''' </summary>
    Friend WithEvents CUSTOMLABEL30 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL29 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL28 As System.Windows.Forms.Label
    Friend WithEvents CODEBTOR1ADDRESS2BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL27 As System.Windows.Forms.Label
    Friend WithEvents CODEBTOR2MIDDLENAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL26 As System.Windows.Forms.Label
    Friend WithEvents CODEBTOR2ADDRESS2BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL25 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL24 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL23 As System.Windows.Forms.Label
    Friend WithEvents PRINCIPALBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL22 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL21 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL20 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL19 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL18 As System.Windows.Forms.Label
    ''' <summary>
    ''' ADVANCEDFEESBOX is one of the ten fee combos. Whether an advanced or reimbursed fee adds to
    ''' or reduces a total is not set by the declaration, and code that sums fees decides the sign.
    ''' </summary>
    Friend WithEvents ADVANCEDFEESBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL17 As System.Windows.Forms.Label
    Friend WithEvents REIMBURSEDFEESBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL16 As System.Windows.Forms.Label
    Friend WithEvents TITLEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents TYPEOFDEBTBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL15 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL14 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL13 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL12 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL11 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL10 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL9 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL8 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL7 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL6 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL5 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL4 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL3 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL2 As System.Windows.Forms.Label
    ''' <summary>
    ''' CUSTOMLABEL1 through CUSTOMLABEL60 are declared in descending order and mixed with other
    ''' labels. Find a label by its number, not by its position here. There are 60 of them, the same
    ''' count as the CUSTOMnBOX combos and the LABELBOX text boxes.
    ''' </summary>
    Friend WithEvents CUSTOMLABEL1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A field name and a control's Name property are independent. Controls.Find(name, True)
    ''' searches by Name through child containers and returns an empty array when nothing matches,
    ''' so a lookup by a built-up name such as "CUSTOMLABEL" &amp; n finds only controls whose Name
    ''' was set to that text.
    ''' </summary>
    Friend WithEvents CUSTOMLABEL60 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL59 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL58 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL57 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL56 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL55 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL54 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL53 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL52 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL51 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL50 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL49 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL48 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL47 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL46 As System.Windows.Forms.Label
    Friend WithEvents CUSTOMLABEL45 As System.Windows.Forms.Label
    ''' <summary>
    ''' The CUSTOMnBOX fields run from 1 to 60 but are declared out of order. Declaration order has
    ''' no effect on layout or tab order, which come from how controls are added and from TabIndex.
    ''' These names are not zero-padded, so as text CUSTOM10BOX sorts before CUSTOM2BOX.
    ''' </summary>
    Friend WithEvents CUSTOM1BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL44 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM2BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL43 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM3BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL42 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM4BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL41 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM5BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL40 As System.Windows.Forms.Label
    ''' <summary>
    ''' After CUSTOM5BOX the declarations jump to CUSTOM10BOX and count down to CUSTOM6BOX. A loop
    ''' that follows declaration order would therefore visit 10, 9, 8, 7, 6 rather than 6 to 10.
    ''' </summary>
    Friend WithEvents CUSTOM10BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL39 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM9BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL38 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM8BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL37 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM7BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL36 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM6BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL35 As System.Windows.Forms.Label
    ''' <summary>
    ''' CUSTOM20BOX through CUSTOM11BOX count down, mixed with SOLDATEBOX, JUDGMENTFEESBOX and three
    ''' labels. Numbered access has to go by the digits in the name.
    ''' </summary>
    Friend WithEvents CUSTOM20BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL34 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM19BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL33 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM18BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL32 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM17BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOMLABEL31 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM16BOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' SOLDATEBOX is a date held as text like the other date combos, so the same culture and
    ''' ordering rules for parsing apply to it.
    ''' </summary>
    Friend WithEvents SOLDATEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM15BOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' JUDGMENTFEESBOX is the last of the ten fee combos declared in this class.
    ''' </summary>
    Friend WithEvents JUDGMENTFEESBOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM14BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM13BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM12BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM11BOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TabPage7 is declared just before the run of custom combos from 40 down to 21. A page shows
    ''' its controls only if they were added to that page's Controls collection, whatever the order
    ''' of the declarations.
    ''' </summary>
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' CUSTOM40BOX down to CUSTOM22BOX alternate with Label72 through Label89, and CUSTOM21BOX
    ''' follows with no label after it. That gives twenty combos and eighteen labels, so the labels
    ''' cannot pair one to one with the combos in this run.
    ''' </summary>
    Friend WithEvents CUSTOM40BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM39BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM38BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM37BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM36BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM35BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM34BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM33BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM32BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM31BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM30BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM29BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM28BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM27BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM26BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM25BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM24BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM23BOX As System.Windows.Forms.ComboBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents CUSTOM22BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM21BOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' CUSTOM60BOX down to CUSTOM41BOX form one unbroken run of twenty combos in descending order,
    ''' the only run of custom combos with nothing declared between them.
    ''' </summary>
    Friend WithEvents CUSTOM60BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM59BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM58BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM57BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM56BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM55BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM54BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM53BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM52BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM51BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM50BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM49BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM48BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM47BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM46BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM45BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM44BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM43BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM42BOX As System.Windows.Forms.ComboBox
    Friend WithEvents CUSTOM41BOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Panel's Enabled and Visible settings pass down to every control inside it. Disabling the
    ''' panel disables all of its children, and hiding it hides them, without changing each child's
    ''' own Enabled or Visible value.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The JOINT combos form their own group, separate from the CODEBTOR1 and CODEBTOR2 groups. A
    ''' value chosen in one group does not change the matching combo in another. Each is an
    ''' independent control.
    ''' </summary>
    Friend WithEvents JOINTFIRSTNAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTMIDDLENAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTLASTNAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTFULLNAMEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTADDRESSBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTADDRESS2BOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTCITYBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTSTATEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTZIPBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' JOINTSOCIALBOX holds the joint party's social security number. It is the only member of the
    ''' four number combos whose name does not spell out the full term.
    ''' </summary>
    Friend WithEvents JOINTSOCIALBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTPRIMARYPHONEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTSECONDARYPHONEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' JOINTEMPLOYERBOX through JOINTEMPLOYERZIPBOX give the joint group the same five employer
    ''' fields as the primary group. Neither codebtor group declares employer combos.
    ''' </summary>
    Friend WithEvents JOINTEMPLOYERBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTEMPLOYERADDRESSBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTEMPLOYERCITYBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTEMPLOYERSTATEBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTEMPLOYERZIPBOX As System.Windows.Forms.ComboBox
    Friend WithEvents JOINTBIRTHDATEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Panel1 is declared after the JOINT combos and Panel2 before them, but which controls each
    ''' panel contains depends on how they were added, not on where they are declared.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A SaveFileDialog's FileName is meaningful only after ShowDialog returns DialogResult.OK. On
    ''' Cancel, the earlier FileName is left in place.
    ''' </summary>
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents badgeLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' LABELBOX1 through LABELBOX60 are TextBox fields, unlike the CUSTOMLABEL Label fields of the
    ''' same count. Text typed here changes only this control's Text until something copies it
    ''' elsewhere.
    ''' </summary>
    Friend WithEvents LABELBOX1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TextBox's Text is never Nothing. Reading it when the box is empty gives an empty string,
    ''' and assigning Nothing to it also leaves an empty string, so these boxes need no null check
    ''' before Length or Trim.
    ''' </summary>
    Friend WithEvents LABELBOX2 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX3 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX4 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX5 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX6 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX7 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX8 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX9 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX10 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX11 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX12 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX13 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX14 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX15 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX16 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX17 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX18 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX19 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX20 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX21 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX22 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX23 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX24 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX25 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX26 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX27 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX28 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX29 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' FIRSTNAMEBOX is declared in the middle of the LABELBOX run. This position has no effect on
    ''' where the control appears or on its tab order.
    ''' </summary>
    Friend WithEvents FIRSTNAMEBOX As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TextChanged is raised for assignments from code as well as for typing. A handler that writes
    ''' back to the same box's Text raises the event again, so it must stop once the text is already
    ''' what it would set.
    ''' </summary>
    Friend WithEvents LABELBOX30 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX31 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX32 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX33 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX34 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX35 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX36 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX37 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX38 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX39 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX40 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX41 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX42 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX43 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX44 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX45 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX46 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX47 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX48 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX49 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX50 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX51 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX52 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX53 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX54 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX55 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX56 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX57 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX58 As System.Windows.Forms.TextBox
    Friend WithEvents LABELBOX59 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MaxLength limits only what the user types or pastes. Text assigned from code is not cut to
    ''' MaxLength, so a value loaded from elsewhere can be longer than the user could enter.
    ''' </summary>
    Friend WithEvents LABELBOX60 As System.Windows.Forms.TextBox
    Friend WithEvents scoreLabel As System.Windows.Forms.Label
    Friend WithEvents codeLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Enabled to False blocks Click from the mouse and keyboard. PerformClick checks that
    ''' the button can be selected first, so it also does nothing while the button is disabled.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button

    ''' <summary>
    ''' components is Private, so only code inside MainForm can add to or reach this container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' From here down every field is Shared, so there is one slot for the whole application domain
    ''' no matter how many MainForm instances exist. Each of these starts as Nothing until something
    ''' assigns it, and writing to one from any instance is seen by every other instance. A control
    ''' stored here stays reachable after its form closes, until the field is set back to Nothing.
    ''' </summary>
    Public Shared FileOpenDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' ResultGrid is separate from the instance field C1FlexGrid1. They refer to the same grid only
    ''' if one is explicitly assigned from the other, and reassigning either leaves the other
    ''' unchanged.
    ''' </summary>
    Public Shared ResultGrid As C1.Win.C1FlexGrid.C1FlexGrid
    ''' <summary>
    ''' The Shared ChoiceBox fields are not declared WithEvents, so a Handles clause cannot bind to
    ''' them. Their events must be wired with AddHandler, and a handler stays attached to that
    ''' control until RemoveHandler is called for it.
    ''' </summary>
    Public Shared ChoiceBox001 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Control can have only one parent. Adding a combo held in one of these fields to a second
    ''' form's Controls removes it from the first form, so one Shared combo cannot show on two open
    ''' MainForm instances at once.
    ''' </summary>
    Public Shared ChoiceBox002 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox003 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox004 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox005 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox006 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox007 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox008 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox009 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox010 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox011 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Like the ChoiceBox fields, StartButton, ResetButton and the ActionButton fields are Shared
    ''' and not WithEvents. Click handlers must be attached with AddHandler and removed with
    ''' RemoveHandler.
    ''' </summary>
    Public Shared StartButton As System.Windows.Forms.Button
    ''' <summary>
    ''' If a combo stored here was added to a form, disposing that form disposes the combo as well,
    ''' yet the field still points to it. Calls that need its window handle then throw
    ''' ObjectDisposedException, and IsDisposed tells whether it can still be used.
    ''' </summary>
    Public Shared ChoiceBox012 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox013 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox014 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox015 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox016 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox017 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox018 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox019 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox020 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox021 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox022 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox023 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox024 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox025 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox026 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox027 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox028 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox029 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox030 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox031 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox032 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox033 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox034 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox035 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox036 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox037 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox038 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox039 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox040 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox041 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox042 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox043 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox044 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox045 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox046 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox047 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox048 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox049 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox050 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox051 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox052 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox053 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox054 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox055 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox056 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox057 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox058 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox059 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox060 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox061 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox062 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox063 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox064 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox065 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox066 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox067 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox068 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox069 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox070 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox071 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox072 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox073 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox074 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox075 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox076 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox077 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox078 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox079 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox080 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox081 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox082 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox083 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox084 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox085 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox086 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox087 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox088 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox089 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox090 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox091 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox092 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox093 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox094 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox095 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox096 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox097 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox098 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox099 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The three-digit zero padding keeps these names in numeric order when sorted as text. For
    ''' example, ChoiceBox010 sorts before ChoiceBox100, where an unpadded ChoiceBox10 would sort
    ''' before ChoiceBox2.
    ''' </summary>
    Public Shared ChoiceBox100 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Shared fields can be read from any thread, but a ComboBox may only be used on the thread
    ''' that created it. Code on a worker thread that reaches one of these combos must marshal the
    ''' call through Invoke or BeginInvoke.
    ''' </summary>
    Public Shared ChoiceBox101 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox102 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox103 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox104 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox105 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox106 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox107 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox108 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox109 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox110 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox111 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox112 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox113 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox114 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox115 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox116 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox117 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox118 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox119 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox120 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox121 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox122 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox123 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox124 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox125 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox126 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox127 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox128 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox129 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox130 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox131 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox132 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox133 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox134 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox135 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox136 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox137 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox138 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox139 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox140 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox141 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox142 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox143 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox144 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox145 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox146 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each AddHandler call attaches the handler once more. Running the same AddHandler twice for
    ''' ResetButton's Click makes the handler run twice per click, until a matching RemoveHandler is
    ''' called for each attachment.
    ''' </summary>
    Public Shared ResetButton As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedCombo holds at most one ComboBox reference at a time. Assigning it replaces the
    ''' earlier reference for every form instance at once, because the field is Shared.
    ''' </summary>
    Public Shared SelectedCombo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The numbering continues from 146 to 164 after the two fields above. A field is identified by
    ''' its number, not by its position in the declarations.
    ''' </summary>
    Public Shared ChoiceBox147 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The numbered combos are separate fields with no array behind them. Code that visits
    ''' ChoiceBox001 to ChoiceBox164 in a loop has to build that list itself, and it must include
    ''' ChoiceBox147 onward, which come after ResetButton and SelectedCombo.
    ''' </summary>
    Public Shared ChoiceBox148 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox149 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox150 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox151 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox152 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox153 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox154 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox155 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox156 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox157 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox158 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox159 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox160 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox161 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox162 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox163 As System.Windows.Forms.ComboBox
    Public Shared ChoiceBox164 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' RemoveHandler detaches only a delegate equal to the one that was added. Pairing AddHandler
    ''' and RemoveHandler with AddressOf on the same method works, but a lambda written out twice
    ''' creates two different delegates, so removing the second leaves the first attached.
    ''' </summary>
    Public Shared ActionButton1 As System.Windows.Forms.Button
    Public Shared ActionButton2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each ChoiceValue string starts as Nothing, not as an empty string. Code that calls members
    ''' such as Length or Trim on one before it has been assigned throws NullReferenceException.
    ''' String.IsNullOrEmpty treats both states alike.
    ''' </summary>
    Public Shared ChoiceValue001 As String
    ''' <summary>
    ''' Strings cannot be changed in place. Assigning a combo's Text to one of these fields stores
    ''' the text as it is at that moment, and later edits in the combo do not change the stored
    ''' value until it is assigned again.
    ''' </summary>
    Public Shared ChoiceValue002 As String
    Public Shared ChoiceValue003 As String
    Public Shared ChoiceValue004 As String
    Public Shared ChoiceValue005 As String
    Public Shared ChoiceValue006 As String
    Public Shared ChoiceValue007 As String
    Public Shared ChoiceValue008 As String
    Public Shared ChoiceValue009 As String
    Public Shared ChoiceValue010 As String
    Public Shared ChoiceValue011 As String
    Public Shared ChoiceValue012 As String
    Public Shared ChoiceValue013 As String
    Public Shared ChoiceValue014 As String
    ''' <summary>
    ''' Visual Basic's = and &amp; treat a Nothing string as empty, so ChoiceValue015 = "" is True
    ''' while the field is still Nothing, and "x" &amp; ChoiceValue015 gives "x". Member calls such
    ''' as Trim still throw on Nothing.
    ''' </summary>
    Public Shared ChoiceValue015 As String
    Public Shared ChoiceValue016 As String
    Public Shared ChoiceValue017 As String
    Public Shared ChoiceValue018 As String
    Public Shared ChoiceValue019 As String
    Public Shared ChoiceValue020 As String
    Public Shared ChoiceValue021 As String
    Public Shared ChoiceValue022 As String
    Public Shared ChoiceValue023 As String
    Public Shared ChoiceValue024 As String
    Public Shared ChoiceValue025 As String
    Public Shared ChoiceValue026 As String
    Public Shared ChoiceValue027 As String
    Public Shared ChoiceValue028 As String
    Public Shared ChoiceValue029 As String
    Public Shared ChoiceValue030 As String
    Public Shared ChoiceValue031 As String
    Public Shared ChoiceValue032 As String
    Public Shared ChoiceValue033 As String
    Public Shared ChoiceValue034 As String
    Public Shared ChoiceValue035 As String
    Public Shared ChoiceValue036 As String
    Public Shared ChoiceValue037 As String
    Public Shared ChoiceValue038 As String
    Public Shared ChoiceValue039 As String
    Public Shared ChoiceValue040 As String
    Public Shared ChoiceValue041 As String
    Public Shared ChoiceValue042 As String
    Public Shared ChoiceValue043 As String
    Public Shared ChoiceValue044 As String
    Public Shared ChoiceValue045 As String
    Public Shared ChoiceValue046 As String
    Public Shared ChoiceValue047 As String
    Public Shared ChoiceValue048 As String
    Public Shared ChoiceValue049 As String
    Public Shared ChoiceValue050 As String
    Public Shared ChoiceValue051 As String
    Public Shared ChoiceValue052 As String
    Public Shared ChoiceValue053 As String
    Public Shared ChoiceValue054 As String
    Public Shared ChoiceValue055 As String
    Public Shared ChoiceValue056 As String
    Public Shared ChoiceValue057 As String
    Public Shared ChoiceValue058 As String
    Public Shared ChoiceValue059 As String
    Public Shared ChoiceValue060 As String
    Public Shared ChoiceValue061 As String
    Public Shared ChoiceValue062 As String
    Public Shared ChoiceValue063 As String
    Public Shared ChoiceValue064 As String
    Public Shared ChoiceValue065 As String
    Public Shared ChoiceValue066 As String
    Public Shared ChoiceValue067 As String
    Public Shared ChoiceValue068 As String
    Public Shared ChoiceValue069 As String
    Public Shared ChoiceValue070 As String
    Public Shared ChoiceValue071 As String
    Public Shared ChoiceValue072 As String
    Public Shared ChoiceValue073 As String
    Public Shared ChoiceValue074 As String
    Public Shared ChoiceValue075 As String
    Public Shared ChoiceValue076 As String
    Public Shared ChoiceValue077 As String
    Public Shared ChoiceValue078 As String
    Public Shared ChoiceValue079 As String
    Public Shared ChoiceValue080 As String
    Public Shared ChoiceValue081 As String
    Public Shared ChoiceValue082 As String
    Public Shared ChoiceValue083 As String
    Public Shared ChoiceValue084 As String
    Public Shared ChoiceValue085 As String
    Public Shared ChoiceValue086 As String
    Public Shared ChoiceValue087 As String
    Public Shared ChoiceValue088 As String
    Public Shared ChoiceValue089 As String
    Public Shared ChoiceValue090 As String
    Public Shared ChoiceValue091 As String
    Public Shared ChoiceValue092 As String
    Public Shared ChoiceValue093 As String
    Public Shared ChoiceValue094 As String
    Public Shared ChoiceValue095 As String
    Public Shared ChoiceValue096 As String
    Public Shared ChoiceValue097 As String
    Public Shared ChoiceValue098 As String
    Public Shared ChoiceValue099 As String
    ''' <summary>
    ''' These Shared strings have no locking. If two threads assign the same field, whichever write
    ''' happens last is the value every form sees, and a reader on another thread may see either
    ''' value.
    ''' </summary>
    Public Shared ChoiceValue100 As String
    Public Shared ChoiceValue101 As String
    Public Shared ChoiceValue102 As String
    Public Shared ChoiceValue103 As String
    Public Shared ChoiceValue104 As String
    Public Shared ChoiceValue105 As String
    Public Shared ChoiceValue106 As String
    Public Shared ChoiceValue107 As String
    Public Shared ChoiceValue108 As String
    Public Shared ChoiceValue109 As String
    Public Shared ChoiceValue110 As String
    Public Shared ChoiceValue111 As String
    Public Shared ChoiceValue112 As String
    Public Shared ChoiceValue113 As String
    Public Shared ChoiceValue114 As String
    Public Shared ChoiceValue115 As String
    Public Shared ChoiceValue116 As String
    Public Shared ChoiceValue117 As String
    Public Shared ChoiceValue118 As String
    Public Shared ChoiceValue119 As String
    Public Shared ChoiceValue120 As String
    Public Shared ChoiceValue121 As String
    Public Shared ChoiceValue122 As String
    Public Shared ChoiceValue123 As String
    Public Shared ChoiceValue124 As String
    Public Shared ChoiceValue125 As String
    Public Shared ChoiceValue126 As String
    Public Shared ChoiceValue127 As String
    Public Shared ChoiceValue128 As String
    Public Shared ChoiceValue129 As String
    Public Shared ChoiceValue130 As String
    Public Shared ChoiceValue131 As String
    Public Shared ChoiceValue132 As String
    Public Shared ChoiceValue133 As String
    Public Shared ChoiceValue134 As String
    Public Shared ChoiceValue135 As String
    Public Shared ChoiceValue136 As String
    Public Shared ChoiceValue137 As String
    Public Shared ChoiceValue138 As String
    Public Shared ChoiceValue139 As String
    Public Shared ChoiceValue140 As String
    Public Shared ChoiceValue141 As String
    Public Shared ChoiceValue142 As String
    Public Shared ChoiceValue143 As String
    Public Shared ChoiceValue144 As String
    Public Shared ChoiceValue145 As String
    Public Shared ChoiceValue146 As String
    Public Shared ChoiceValue147 As String
    Public Shared ChoiceValue148 As String
    Public Shared ChoiceValue149 As String
    Public Shared ChoiceValue150 As String
    Public Shared ChoiceValue151 As String
    Public Shared ChoiceValue152 As String
    Public Shared ChoiceValue153 As String
    Public Shared ChoiceValue154 As String
    Public Shared ChoiceValue155 As String
    Public Shared ChoiceValue156 As String
    Public Shared ChoiceValue157 As String
    Public Shared ChoiceValue158 As String
    Public Shared ChoiceValue159 As String
    Public Shared ChoiceValue160 As String
    Public Shared ChoiceValue161 As String
    Public Shared ChoiceValue162 As String
    ''' <summary>
    ''' Len(ChoiceValue163) returns 0 while the field is Nothing, whereas ChoiceValue163.Length
    ''' throws NullReferenceException. Len is therefore usable before the field has been assigned.
    ''' </summary>
    Public Shared ChoiceValue163 As String
    ''' <summary>
    ''' The ChoiceValue run has the same count and numbering as the ChoiceBox run, 001 through 164.
    ''' </summary>
    Public Shared ChoiceValue164 As String
End Class
End Namespace
