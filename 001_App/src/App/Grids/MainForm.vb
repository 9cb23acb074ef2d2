Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents means each assignment to one of these fields unhooks its Handles handlers from
    ''' the old control and hooks them to the new one. Setting the field to Nothing detaches them.
    ''' Friend access lets any code in this assembly read or replace these controls.
    ''' </summary>
    Friend WithEvents CODEBTOR1CITYBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The order of these declarations has no effect on the screen. Tab order follows TabIndex, and
    ''' z-order follows the order in which controls are added to their parents.
    ''' </summary>
    Friend WithEvents counterlabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox keeps its children in its own Controls collection. Setting its Enabled or Visible
    ''' to False turns off every control inside it. Each child's Enabled or Visible then reads
    ''' False, even though the child's own setting was never changed.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckedChanged fires when code assigns Checked as well as when the user clicks, but not when
    ''' the new value equals the old one. A handler that sets Checked on another box can therefore
    ''' start that box's handler too.
    ''' </summary>
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Unlike radio buttons, check boxes never clear one another. Moving one between GroupBox5 and
    ''' this group changes only its layout and parent chain, and its checked state stays its own in
    ''' any container.
    ''' </summary>
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons exclude each other only within the same parent container. Moving one to
    ''' another panel or group box lets it be checked together with the others.
    ''' </summary>
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents CODEBTOR1ADDRESSBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With AutoCheck left at its default of True, clicking a radio button clears the checked one
    ''' in the same container. CheckedChanged is raised twice: once for the button turned off and
    ''' once for the one turned on. A handler that should act only on selection must test Checked
    ''' first.
    ''' </summary>
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A Timer raises no Tick until Enabled is True or Start is called. Interval is in milliseconds
    ''' and defaults to 100. Setting Interval to zero or less throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms a name. On Cancel, FileName
    ''' keeps whatever value it held before, so test the result before using the name. The dialog
    ''' only picks a path and creates no file itself.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CODEBTOR1STATEBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A MenuItem appears only after it is added to the MenuItems of a MainMenu or of another
    ''' MenuItem. When Enabled is False its Click is not raised. Checked only draws a mark beside
    ''' the text and changes no behaviour by itself.
    ''' </summary>
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' One table shared by every MainForm instance and by any code that can reach the class.
    ''' Replacing the reference changes what all readers see. Nothing until assigned. DataTable
    ''' supports concurrent reads only, so keep writes on a single thread.
    ''' </summary>
    Public Shared Records As DataTable
    ''' <summary>
    ''' Checked reads True for both the Checked and the Indeterminate states. A user click reaches
    ''' Indeterminate only when ThreeState is True, but code may set CheckState to it at any time.
    ''' Read CheckState wherever the third state matters.
    ''' </summary>
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Windows coalesces timer messages, so a busy UI thread does not get a Tick for each interval
    ''' it missed. With Interval 100 and a 350 ms block on the thread, one Tick follows, not three.
    ''' Counting ticks therefore does not measure elapsed time.
    ''' </summary>
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Each Timer keeps its own Interval and Enabled state, so starting or stopping this one leaves
    ''' Timer7, Timer9 and the rest as they were.
    ''' </summary>
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A Panel draws no border by default. With AutoScroll True, it shows scroll bars once its
    ''' children extend past its client area. Hiding the panel hides all of its children with it.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A TextBox's Text never returns Nothing, because assigning Nothing reads back as an empty
    ''' string. TextChanged also fires on code assignments, so a handler that copies text between
    ''' boxes can set off further TextChanged handlers.
    ''' </summary>
    Friend WithEvents CODEBTOR1FULLNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' This is a plain TextBox, so it accepts any text, including text that is no date at all, for
    ''' which DateTime.TryParse returns False. For text TryParse does accept, the order of day and
    ''' month follows the current culture unless a format or culture is passed.
    ''' </summary>
    Friend WithEvents JOINTBIRTHDATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CLAIMTYPEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CLAIMSTATUSBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Keep digits with leading zeros as a string. CInt("01234") gives 1234, and converting that
    ''' back to text drops the zero.
    ''' </summary>
    Friend WithEvents JOINTEMPLOYERZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR1ZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTEMPLOYERSTATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTEMPLOYERCITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTEMPLOYERADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTEMPLOYERBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTSECONDARYPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTPRIMARYPHONEBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MaxLength limits only what the user types and defaults to 32767 characters. Text assigned by
    ''' code is not cut to that length.
    ''' </summary>
    Friend WithEvents JOINTSOCIALBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTSTATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR1LASTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTCITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTADDRESS2BOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR1PRIMARYPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTFULLNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTLASTNAMEBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Button raises Click for a mouse click and for Space or Enter while it has focus. If a
    ''' form's AcceptButton or CancelButton refers to it, Enter or Esc anywhere on that form clicks
    ''' it as well.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents JOINTMIDDLENAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents JOINTFIRSTNAMEBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A control's Location is measured from the top-left corner of its own parent, not of the
    ''' form. Moving Panel3 therefore moves every child with it, and panels can nest to any depth.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' CUSTOM1BOX through CUSTOM60BOX are sixty separate fields, and no array joins them. Code that
    ''' walks all of them must name each one or look them up by Name. Controls.Find("CUSTOM41BOX",
    ''' True), for example, searches child containers as well.
    ''' </summary>
    Friend WithEvents CUSTOM41BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM42BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM43BOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR1FIRSTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM44BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM45BOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR1SECONDARYPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM46BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM47BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM48BOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Stop and Enabled = False do the same thing. Setting Enabled to True while it is already True
    ''' changes nothing, so calling Start on a running timer does not begin a fresh interval.
    ''' </summary>
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents CUSTOM49BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM50BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM51BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM52BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM53BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM54BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM55BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM56BOX As System.Windows.Forms.TextBox
    Friend WithEvents SPOUSEEMPLOYERZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR2FIRSTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM57BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM58BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM59BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM60BOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' While Enabled is False, neither the mouse nor the keyboard raises Click, and PerformClick
    ''' raises nothing either. Disabling the button for the length of a job therefore blocks a
    ''' second run from the same button.
    ''' </summary>
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents CUSTOM21BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM22BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM23BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM24BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM25BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM26BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM27BOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR2LASTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM28BOX As System.Windows.Forms.TextBox
    Friend WithEvents SPOUSEEMPLOYERSTATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM29BOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' In menu text, an ampersand as in "&amp;Save" underlines the next letter, and Alt plus that
    ''' letter chooses the item. Writing "&amp;&amp;" shows a single ampersand.
    ''' </summary>
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents CUSTOM30BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM31BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM32BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM33BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM34BOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents CUSTOM35BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM36BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM37BOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR2FULLNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM38BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM39BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM40BOX As System.Windows.Forms.TextBox
    Friend WithEvents SPOUSEEMPLOYERCITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM11BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM12BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM13BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM14BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM15BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM16BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM17BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM18BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM19BOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR2ADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM20BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM6BOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
    Friend WithEvents SPOUSEEMPLOYERADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM7BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM8BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM9BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM10BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM5BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM4BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM3BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM2BOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOM1BOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR2CITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents SPOUSEWORKPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents CODEBTOR2STATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents SPOUSEEMPLOYERBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A Label never takes focus. With UseMnemonic at its default of True, an ampersand in its Text
    ''' makes Alt plus the next letter move focus to the control that follows the label in tab
    ''' order.
    ''' </summary>
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' Click runs on the UI thread, and the form neither repaints nor answers input until the
    ''' handler returns. Long work belongs on another thread, with results passed back to controls
    ''' through Invoke or BeginInvoke.
    ''' </summary>
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no item is chosen. With DropDownStyle
    ''' left at DropDown, the user can type text that matches no item, so Text and SelectedItem can
    ''' disagree. DropDownList limits input to the listed items.
    ''' </summary>
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents CODEBTOR2ZIPBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Moving between Checked and Indeterminate raises CheckStateChanged but not CheckedChanged,
    ''' because Checked stays True in both states. Handle CheckStateChanged to see every change.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox draws its Text into its top border. With an empty Text, the border line is drawn
    ''' unbroken.
    ''' </summary>
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents SPOUSENAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents TITLEBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Amounts read from these boxes are strings and must be parsed. Parse them as Decimal rather
    ''' than Double: as Doubles, 0.1 + 0.2 gives 0.30000000000000004, while as Decimals the sum is
    ''' exactly 0.3.
    ''' </summary>
    Friend WithEvents REIMBURSEDFEESBOX As System.Windows.Forms.TextBox
    Friend WithEvents ADVANCEDFEESBOX As System.Windows.Forms.TextBox
    Friend WithEvents JUDGEMENTFEESBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents CODEBTOR2PRIMARYPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' For an empty box, Decimal.TryParse returns False and sets the result to zero. An empty entry
    ''' and a typed 0 therefore yield the same number unless the return value is checked.
    ''' </summary>
    Friend WithEvents PRINCIPALBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents CODEBTOR2ADDRESS2BOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR2MIDDLENAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR1ADDRESS2BOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents EMPLOYERPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents DATEACCOUNTOPENEDBOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR1MIDDLENAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents ADDRESS2BOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR2SECONDARYPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MIDDLENAMEBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With default styles, Decimal.TryParse rejects a trailing percent sign, so "12.5%" fails
    ''' while "12.5" gives 12.5. It also takes the decimal separator from the current culture.
    ''' </summary>
    Friend WithEvents PERCENTBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button39 As System.Windows.Forms.Button
    ''' <summary>
    ''' Items holds Objects, and the list shows each item's ToString(). Adding Nothing to Items
    ''' throws ArgumentNullException.
    ''' </summary>
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents EMPLOYERZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents CALCULATEINTERESTBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Value must stay between Minimum and Maximum, which are 0 and 100 by default; a value outside
    ''' that range throws ArgumentOutOfRangeException. To show 37 of 50 rows done, scale first: 37 *
    ''' 100 \ 50 = 74.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents DATEPLACEDBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Setting a TabPage's Visible to False does not remove its tab header. Taking the page out of
    ''' TabControl1.TabPages hides the tab. Adding it back puts it at the end unless Insert is used
    ''' with an index.
    ''' </summary>
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents EMPLOYERSTATEBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Separate from PERCENTBOX. The two names differ only by the trailing 1, so check which one a
    ''' handler reads or writes.
    ''' </summary>
    Friend WithEvents PERCENTBOX1 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents STATUSNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents FLATRATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents EMPLOYERCITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents STATUSTYPEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A MainMenu shows only after it is assigned to the form's Menu property, and a form shows one
    ''' MainMenu at a time. Its top-level MenuItems form the menu bar, and nested MenuItems form the
    ''' drop-downs.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents MAKEPAYABLETOADDRESSCOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAKEPAYABLETOCITYCOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents EMPLOYERADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAKEPAYABLETOSTATECOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAKEPAYABLETOZIPCOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAKEPAYABLETONAMECOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    ''' <summary>
    ''' If this text is turned into a Color with Color.FromName, an unknown name does not throw. The
    ''' call returns a Color whose IsKnownColor is False and whose ToArgb() is 0, which draws as
    ''' fully transparent.
    ''' </summary>
    Friend WithEvents STATUSCOLORBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents EMPLOYERBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CONTINGENCYAMOUNTBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread through the message loop. A slow Tick
    ''' handler freezes the screen. Ticks of the same timer never overlap unless a handler pumps
    ''' messages while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' Dates held as text compare character by character, not by time. Parse them to DateTime
    ''' before comparing or sorting.
    ''' </summary>
    Friend WithEvents BIRTHDATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedIndexChanged fires when code assigns SelectedIndex or SelectedItem as well as for
    ''' user picks. A handler can therefore run while the list is being filled or reset.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents SALESMANBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents SALESMANPERCENTAGECOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents CELLPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CONTINGENCYAMOUNTCOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    ''' <summary>
    ''' The grid shows whatever DataSource and DataMember, or SetDataBinding, point to.
    ''' CurrentRowIndex counts rows in the grid's current view. After a sort on a column header, the
    ''' first row shown may be Rows(5) of the bound DataTable, so read the current row through the
    ''' grid's binding context, not by that index.
    ''' </summary>
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents SALESMANPERCENTAGEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents FILENUMBERBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The COLLECTOR-suffixed boxes are their own fields, distinct from STATUSNAMEBOX,
    ''' CLIENTNAMEBOX, MAKEPAYABLETONAMEBOX and the other same-named boxes without the suffix.
    ''' </summary>
    Friend WithEvents STATUSTYPECOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents STATUSCOLORCOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents STATUSNAMECOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents BEEPERNUMBERBOX As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataGrid bound to a DataTable lets the user edit, add and delete rows unless ReadOnly is
    ''' set or the bound view disallows it. A cell edit reaches the table row only when it is
    ''' committed, for example when the user leaves the row.
    ''' </summary>
    Friend WithEvents DataGrid4 As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' SelectedIndex is -1 only when there are no pages. Changing SelectedIndex or SelectedTab in
    ''' code raises SelectedIndexChanged, just as a click on a tab does.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents MAKEPAYABLETONAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents PORTFOLIOCOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents CLIENTNAMECOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents EMAILADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents DataGrid3 As System.Windows.Forms.DataGrid
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    ''' <summary>
    ''' Value always holds a DateTime, even before the user picks one, and it starts at the moment
    ''' the control was created. Setting it outside the range MinDate to MaxDate throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents MAKEPAYABLETOADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button18 As System.Windows.Forms.Button
    ''' <summary>
    ''' With ShowCheckBox True and the box unticked, Value still returns a date. The Checked
    ''' property is what says whether a date was chosen.
    ''' </summary>
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value includes a time of day. Compare Value.Date when only the day matters, or two pickers
    ''' set to the same day can still differ.
    ''' </summary>
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents WORKPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents MAKEPAYABLETOCITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PRIMARYPHONEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents ORIGINALCREDITORCONTROLBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CLIENTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents MAKEPAYABLETOSTATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ASSIGNEDTOBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents COLLECTORNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents SOCIALSECURITYNUMBERBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TYPEOFDEBTCONTROLBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TYPEOFDEBTBOX As System.Windows.Forms.TextBox
    Friend WithEvents ASSIGNEDTOAMOUNTBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAKEPAYABLETOZIPBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ValueChanged fires when code sets Value to a different moment as well as on user picks.
    ''' Format and CustomFormat change only what is shown, never Value itself.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents MANAGERNAMECOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents PORTFOLIOBOX As System.Windows.Forms.TextBox
    Friend WithEvents COLLECTORNAMECOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents FIRSTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents LASTPAYMENTAMOUNTBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' FindStringExact ignores case and returns the index of the first item whose text matches, or
    ''' -1 when none does. When several items share a text, it returns the first of them.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ASSIGNEDTOCOLLECTORBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' The grid keeps no copy of the rows, so changing or replacing the bound table changes what it
    ''' shows. Two grids bound to the same source within one binding context move their current rows
    ''' together.
    ''' </summary>
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' FILENUMBERBOX, FILENUMBERBOXALPHA and FILENUMBERBOXNUMBER are three distinct controls. Text
    ''' typed into one does not appear in the others by itself.
    ''' </summary>
    Friend WithEvents FILENUMBERBOXALPHA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With default styles, Integer.TryParse accepts leading and trailing spaces and a leading sign
    ''' but not group separators. "1,024" fails, while " 42 " gives 42.
    ''' </summary>
    Friend WithEvents FILENUMBERBOXNUMBER As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents OCCUPATIONBOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR2SOCIALSECURITYNUMBERBOX As System.Windows.Forms.TextBox
    Friend WithEvents CODEBTOR1SOCIALSECURITYNUMBERBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DateTime.TryParseExact with a fixed format and CultureInfo.InvariantCulture reads this text
    ''' the same way on every machine. TryParse, by contrast, follows the user's regional settings.
    ''' </summary>
    Friend WithEvents STATUTEOFLIMITDATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CHARGEDOFFPRINCIPALBOX As System.Windows.Forms.TextBox
    Friend WithEvents LASTPAYMENTDATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents ADJUSTMENTSBOX As System.Windows.Forms.TextBox
    Friend WithEvents LASTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents NSFFEESBOX As System.Windows.Forms.TextBox
    Friend WithEvents PENALTYFEESBOX As System.Windows.Forms.TextBox
    Friend WithEvents ORIGINALCREDITORBOX As System.Windows.Forms.TextBox
    Friend WithEvents MISCFEESBOX As System.Windows.Forms.TextBox
    Friend WithEvents ORDERBYDATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMERTYPEBOX As System.Windows.Forms.TextBox
    Friend WithEvents CURRENTLYEMPLOYEDBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With NumberStyles.Currency, Decimal.TryParse also accepts the culture's currency symbol,
    ''' group separators and parentheses for negatives. Under a culture that groups with commas and
    ''' uses a period as the decimal point, "(1,250.00)" reads as -1250.
    ''' </summary>
    Friend WithEvents ORIGINALBALANCEBOX As System.Windows.Forms.TextBox
    Friend WithEvents LATEFEESBOX As System.Windows.Forms.TextBox
    Friend WithEvents AUTHORIZEDUSERBOX As System.Windows.Forms.TextBox
    Friend WithEvents ACCOUNTNUMBERBOX As System.Windows.Forms.TextBox
    Friend WithEvents CREDITSCOREBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ToString("C") uses the current culture's currency symbol and number of decimal places. Use
    ''' ToString("F2") or a fixed culture when the shown text must parse back the same way
    ''' everywhere.
    ''' </summary>
    Friend WithEvents CURRENTBALANCEBOX As System.Windows.Forms.TextBox
    Friend WithEvents COURTFEESBOX As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LASTWORKEDBOX As System.Windows.Forms.TextBox
    Friend WithEvents DATECHARGEDOFFBOX As System.Windows.Forms.TextBox
    Friend WithEvents PAIDTODATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents COLLECTIONFEESBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Math.Round on a Decimal rounds halves to the even digit by default, so Math.Round(2.345D, 2)
    ''' gives 2.34, not 2.35. Pass MidpointRounding.AwayFromZero to round halves up.
    ''' </summary>
    Friend WithEvents INTERESTPERCENTAGEBOX As System.Windows.Forms.TextBox
    Friend WithEvents ATTORNEYFEESBOX As System.Windows.Forms.TextBox
    Friend WithEvents FULLNAMEBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CDec on an empty string throws InvalidCastException, whereas Decimal.TryParse returns False
    ''' for the same input. Choose the call by whether an empty box should stop the work or count as
    ''' a failed parse.
    ''' </summary>
    Friend WithEvents ACCRUEDINTERESTBOX As System.Windows.Forms.TextBox
    Friend WithEvents ADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents GROUPNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents STATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents DATERECEIVEDBOX As System.Windows.Forms.TextBox
    Friend WithEvents ZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents MANAGERNAMEBOX As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shared, not WithEvents, so a Handles clause cannot bind to these boxes; their events need
    ''' AddHandler, and RemoveHandler to detach them. One reference serves every MainForm instance,
    ''' and it keeps its control reachable after the form that owned it closes. Touch these controls
    ''' only from the thread that created them.
    ''' </summary>
    Public Shared FirstInput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The control this refers to can be disposed while the reference remains. Check IsDisposed
    ''' before using it, because a disposed control can no longer be shown.
    ''' </summary>
    Public Shared SecondInput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Assigning a new box here leaves any handlers attached with AddHandler on the old box, still
    ''' attached to it. Unlike Handles handlers on a WithEvents field, they do not move to the new
    ''' box.
    ''' </summary>
    Public Shared SharedTextBox3 As System.Windows.Forms.TextBox
    Public Shared FourthInput As System.Windows.Forms.TextBox
    Public Shared FifthInput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A row count held as text, and Nothing until set. Parse it before doing arithmetic or
    ''' comparing it as a number, because two strings compare by text: "9" &gt; "10" is True.
    ''' </summary>
    Public Shared LastRowCount As String
    ''' <summary>
    ''' Win32 call that returns nonzero when mouse-button or keyboard messages are waiting in the
    ''' calling thread's queue. It only looks at the caller's own queue, so calling it off the UI
    ''' thread says nothing about this form's input.
    ''' </summary>
    Private Declare Function GetInputState Lib "user32" () As Integer
    ''' <summary>
    ''' Inside this class an unqualified Command names this field, not the Visual Basic Command()
    ''' function that returns the command line. Qualify it as Interaction.Command() where the
    ''' command line is meant. Nothing until something assigns it.
    ''' </summary>
    Public Shared Command As String
    ''' <summary>
    ''' Shared across all instances and Nothing until assigned. Any code that reads this before a
    ''' value is set gets Nothing, not an empty string.
    ''' </summary>
    Public Shared SharedStringThree As String
    ''' <summary>
    ''' SharedStringFour is storage separate from SharedStringThree, and setting one leaves the
    ''' other unchanged. Both start as Nothing, so String.IsNullOrEmpty covers both the unset case
    ''' and the empty case.
    ''' </summary>
    Public Shared SharedStringFour As String
    ''' <summary>
    ''' Shared, so a value set by one MainForm instance is what every other instance reads. Nothing
    ''' until assigned.
    ''' </summary>
    Public Shared CurrentStatus As String
    ''' <summary>
    ''' Nothing unless assigned. Disposing the container disposes the components that were added to
    ''' it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

End Class
End Namespace
