' Declares the controls and shared state of a Windows Forms window, MainForm3. Its fields include
' many text boxes plus timers, panels, group boxes, labels, buttons, radio buttons, a list box, a
' progress bar, a legacy DataGrid, a save-file dialog and an image button from the VbPowerPack
' library. Because the class is Partial, these fields belong to the same class as every other
' MainForm3 declaration, and code there can reach each control through its field. The two Public
' Shared fields at the end hold one value for the whole application rather than one per open form,
' so every MainForm3 instance sees the same table and index. If the project sets a root namespace,
' App.Forms2 is nested under it.
Namespace App.Forms2
	Partial Public NotInheritable Class MainForm3
		Inherits System.Windows.Forms.Form
		''' <summary>
		''' Each Friend WithEvents field is wrapped by Visual Basic in a property. Assigning a new
		''' control to it moves any handlers declared with a Handles clause from the old control to
		''' the new one, and assigning Nothing unhooks them. Friend access lets any code in this
		''' assembly read or replace the control.
		''' </summary>
		Friend WithEvents CUSTOM5BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1ADDRESSBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM4BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1FULLNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM3BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1LASTNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM2BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1FIRSTNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM1BOX As System.Windows.Forms.TextBox
		Friend WithEvents SPOUSEEMPLOYERZIPBOX As System.Windows.Forms.TextBox
		Friend WithEvents SPOUSEEMPLOYERSTATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents SPOUSEEMPLOYERCITYBOX As System.Windows.Forms.TextBox
		''' <summary>
		''' A System.Windows.Forms.Timer raises Tick on the UI thread only while Enabled is True,
		''' roughly every Interval milliseconds. A Tick handler can therefore update these text
		''' boxes directly without Invoke.
		''' </summary>
		Friend WithEvents Timer5 As System.Windows.Forms.Timer
		Friend WithEvents SPOUSEEMPLOYERADDRESSBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM10BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1STATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM9BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1ZIPBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM8BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1PRIMARYPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM7BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1SECONDARYPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM6BOX As System.Windows.Forms.TextBox
		Friend WithEvents SPOUSEWORKPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents SPOUSEEMPLOYERBOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2FIRSTNAMEBOX As System.Windows.Forms.TextBox
		''' <summary>
		''' The order of field declarations has no effect on layout, tab order or z-order. Those
		''' come from control properties and from the order in which controls are added to a
		''' Controls collection, so fields can be reordered or regrouped without changing what the
		''' form shows.
		''' </summary>
		Friend WithEvents CUSTOM20BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2LASTNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM19BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2FULLNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM18BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2ADDRESSBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM17BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2CITYBOX As System.Windows.Forms.TextBox
		Friend WithEvents SPOUSENAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM16BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2STATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM15BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2ZIPBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM14BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2PRIMARYPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM13BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2SECONDARYPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents EMPLOYERPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents EMPLOYERZIPBOX As System.Windows.Forms.TextBox
		Friend WithEvents EMPLOYERSTATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM12BOX As System.Windows.Forms.TextBox
		Friend WithEvents DATEPLACEDBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM11BOX As System.Windows.Forms.TextBox
		Friend WithEvents STATUSNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents EMPLOYERCITYBOX As System.Windows.Forms.TextBox
		Friend WithEvents EMPLOYERADDRESSBOX As System.Windows.Forms.TextBox
		Friend WithEvents EMPLOYERBOX As System.Windows.Forms.TextBox
		Friend WithEvents BIRTHDATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM40BOX As System.Windows.Forms.TextBox
		Friend WithEvents CELLPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents BEEPERNUMBERBOX As System.Windows.Forms.TextBox
		Friend WithEvents EMAILADDRESSBOX As System.Windows.Forms.TextBox
		Friend WithEvents STATUSTYPEBOX As System.Windows.Forms.TextBox
		Friend WithEvents WORKPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM39BOX As System.Windows.Forms.TextBox
		Friend WithEvents STATUSCOLORBOX As System.Windows.Forms.TextBox
		Friend WithEvents PRIMARYPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM38BOX As System.Windows.Forms.TextBox
		Friend WithEvents CONTINGENCYAMOUNTBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM37BOX As System.Windows.Forms.TextBox
		Friend WithEvents SALESMANBOX As System.Windows.Forms.TextBox
		Friend WithEvents SOCIALSECURITYNUMBERBOX As System.Windows.Forms.TextBox
		Friend WithEvents LASTPAYMENTAMOUNTBOX As System.Windows.Forms.TextBox
		Friend WithEvents LASTPAYMENTDATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM36BOX As System.Windows.Forms.TextBox
		Friend WithEvents SALESMANPERCENTAGEBOX As System.Windows.Forms.TextBox
		''' <summary>
		''' A TextBox stores only a string, so any numeric use of a box like this needs parsing.
		''' Decimal.Parse throws FormatException on text that is not a number, while
		''' Decimal.TryParse returns False and leaves the result at zero.
		''' </summary>
		Friend WithEvents CURRENTBALANCEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM35BOX As System.Windows.Forms.TextBox
		Friend WithEvents MAKEPAYABLETONAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM34BOX As System.Windows.Forms.TextBox
		Friend WithEvents MAKEPAYABLETOADDRESSBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM33BOX As System.Windows.Forms.TextBox
		Friend WithEvents MAKEPAYABLETOCITYBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM32BOX As System.Windows.Forms.TextBox
		Friend WithEvents MAKEPAYABLETOSTATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents PAIDTODATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM31BOX As System.Windows.Forms.TextBox
		Friend WithEvents MAKEPAYABLETOZIPBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM30BOX As System.Windows.Forms.TextBox
		Friend WithEvents OCCUPATIONBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM29BOX As System.Windows.Forms.TextBox
		Friend WithEvents CURRENTLYEMPLOYEDBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM28BOX As System.Windows.Forms.TextBox
		Friend WithEvents GROUPNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents ORIGINALCREDITORBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM27BOX As System.Windows.Forms.TextBox
		Friend WithEvents MANAGERNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM26BOX As System.Windows.Forms.TextBox
		Friend WithEvents ORDERBYDATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM25BOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOMERTYPEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM24BOX As System.Windows.Forms.TextBox
		Friend WithEvents AUTHORIZEDUSERBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM23BOX As System.Windows.Forms.TextBox
		Friend WithEvents CREDITSCOREBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM22BOX As System.Windows.Forms.TextBox
		Friend WithEvents DATECHARGEDOFFBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM21BOX As System.Windows.Forms.TextBox
		Friend WithEvents DATERECEIVEDBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM60BOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM59BOX As System.Windows.Forms.TextBox
		Friend WithEvents ORIGINALBALANCEBOX As System.Windows.Forms.TextBox
		Friend WithEvents ACCOUNTNUMBERBOX As System.Windows.Forms.TextBox
		Friend WithEvents ACCRUEDINTERESTBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM58BOX As System.Windows.Forms.TextBox
		Friend WithEvents ATTORNEYFEESBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM57BOX As System.Windows.Forms.TextBox
		Friend WithEvents LASTWORKEDBOX As System.Windows.Forms.TextBox
		Friend WithEvents ZIPBOX As System.Windows.Forms.TextBox
		Friend WithEvents STATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents INTERESTPERCENTAGEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM56BOX As System.Windows.Forms.TextBox
		Friend WithEvents COLLECTIONFEESBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM55BOX As System.Windows.Forms.TextBox
		Friend WithEvents COURTFEESBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM54BOX As System.Windows.Forms.TextBox
		Friend WithEvents LATEFEESBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM53BOX As System.Windows.Forms.TextBox
		Friend WithEvents CITYBOX As System.Windows.Forms.TextBox
		Friend WithEvents TITLEBOX As System.Windows.Forms.TextBox
		Friend WithEvents ADDRESSBOX As System.Windows.Forms.TextBox
		Friend WithEvents REIMBURSEDFEESBOX As System.Windows.Forms.TextBox
		Friend WithEvents FULLNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents ADVANCEDFEESBOX As System.Windows.Forms.TextBox
		Friend WithEvents MISCFEESBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM52BOX As System.Windows.Forms.TextBox
		Friend WithEvents PENALTYFEESBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM51BOX As System.Windows.Forms.TextBox
		Friend WithEvents NSFFEESBOX As System.Windows.Forms.TextBox
		''' <summary>
		''' A GroupBox is a container. Setting its Enabled or Visible to False also disables or
		''' hides every control placed inside it, and moving it moves its children.
		''' </summary>
		Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
		Friend WithEvents CUSTOM50BOX As System.Windows.Forms.TextBox
		Friend WithEvents ADJUSTMENTSBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM49BOX As System.Windows.Forms.TextBox
		Friend WithEvents CHARGEDOFFPRINCIPALBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM48BOX As System.Windows.Forms.TextBox
		Friend WithEvents STATUTEOFLIMITDATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM47BOX As System.Windows.Forms.TextBox
		Friend WithEvents JUDGEMENTFEESBOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1SOCIALSECURITYNUMBERBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM46BOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2SOCIALSECURITYNUMBERBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM45BOX As System.Windows.Forms.TextBox
		Friend WithEvents LASTNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM44BOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM43BOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM42BOX As System.Windows.Forms.TextBox
		Friend WithEvents CUSTOM41BOX As System.Windows.Forms.TextBox
		''' <summary>
		''' A Panel is a container like the group boxes. Children placed in it lie in the panel's
		''' own coordinate space, so their Location is measured from the panel's corner, not the
		''' form's.
		''' </summary>
		Friend WithEvents Panel2 As System.Windows.Forms.Panel
		Friend WithEvents ASSIGNEDTOCOLLECTORBOX As System.Windows.Forms.TextBox
		Friend WithEvents Panel3 As System.Windows.Forms.Panel
		Friend WithEvents COLLECTORNAMECOLLECTORBOX As System.Windows.Forms.TextBox
		Friend WithEvents FIRSTNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents PORTFOLIOBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTFIRSTNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents MANAGERNAMECOLLECTORBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTMIDDLENAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents COLLECTORNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents TYPEOFDEBTBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTLASTNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTFULLNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTADDRESSBOX As System.Windows.Forms.TextBox
		Friend WithEvents ASSIGNEDTOBOX As System.Windows.Forms.TextBox
		Friend WithEvents PRINCIPALBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTADDRESS2BOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTCITYBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTSTATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTZIPBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTSOCIALBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTPRIMARYPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CLIENTNAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTSECONDARYPHONEBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTEMPLOYERBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTEMPLOYERADDRESSBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTEMPLOYERCITYBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTEMPLOYERSTATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents Label3 As System.Windows.Forms.Label
		Friend WithEvents JOINTEMPLOYERZIPBOX As System.Windows.Forms.TextBox
		Friend WithEvents CLAIMSTATUSBOX As System.Windows.Forms.TextBox
		Friend WithEvents CLAIMTYPEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2ADDRESS2BOX As System.Windows.Forms.TextBox
		Friend WithEvents FILENUMBERBOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR2MIDDLENAMEBOX As System.Windows.Forms.TextBox
		''' <summary>
		''' System.Windows.Forms.DataGrid is the older grid control. It shows data through its
		''' DataSource and DataMember properties and can display a DataTable such as LoadedData once
		''' one is assigned.
		''' </summary>
		Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
		Friend WithEvents CODEBTOR1ADDRESS2BOX As System.Windows.Forms.TextBox
		Friend WithEvents DATEACCOUNTOPENEDBOX As System.Windows.Forms.TextBox
		Friend WithEvents JOINTBIRTHDATEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1MIDDLENAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents ADDRESS2BOX As System.Windows.Forms.TextBox
		Friend WithEvents Panel1 As System.Windows.Forms.Panel
		''' <summary>
		''' This control's type comes from the VbPowerPack library, so that assembly must be
		''' referenced for the form to compile and present when it runs.
		''' </summary>
		Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
		''' <summary>
		''' SaveFileDialog.ShowDialog returns a DialogResult. FileName holds the chosen path only
		''' when the result is OK, and the dialog creates no file itself.
		''' </summary>
		Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
		Friend WithEvents MIDDLENAMEBOX As System.Windows.Forms.TextBox
		Friend WithEvents CLIENTNAMECOLLECTORBOX As System.Windows.Forms.TextBox
		Friend WithEvents PORTFOLIOCOLLECTORBOX As System.Windows.Forms.TextBox
		Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
		Friend WithEvents STATUSNAMECOLLECTORBOX As System.Windows.Forms.TextBox
		Friend WithEvents Panel4 As System.Windows.Forms.Panel
		Friend WithEvents STATUSCOLORCOLLECTORBOX As System.Windows.Forms.TextBox
		Friend WithEvents STATUSTYPECOLLECTORBOX As System.Windows.Forms.TextBox
		Friend WithEvents CODEBTOR1CITYBOX As System.Windows.Forms.TextBox
		Friend WithEvents Label29 As System.Windows.Forms.Label
		Friend WithEvents Label1 As System.Windows.Forms.Label
		Friend WithEvents Button1 As System.Windows.Forms.Button
		Friend WithEvents Button2 As System.Windows.Forms.Button
		''' <summary>
		''' Timer1 through Timer5 are separate timers, each with its own Enabled and Interval. A
		''' Tick handler that runs longer than its interval delays the next tick rather than
		''' overlapping it, because all of them run on the single UI thread.
		''' </summary>
		Friend WithEvents Timer1 As System.Windows.Forms.Timer
		Friend WithEvents Timer2 As System.Windows.Forms.Timer
		Friend WithEvents Timer3 As System.Windows.Forms.Timer
		Friend WithEvents Label2 As System.Windows.Forms.Label
		Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
		''' <summary>
		''' Radio buttons with AutoCheck set to True that share the same parent container uncheck
		''' each other. CheckedChanged is raised for both the button that turns off and the one that
		''' turns on, so a handler has to read Checked to know which one it is handling.
		''' </summary>
		Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
		Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
		''' <summary>
		''' ListBox.SelectedIndex is -1 when no item is selected, so code that reads SelectedItem or
		''' uses SelectedIndex as a position has to allow for that case.
		''' </summary>
		Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
		Friend WithEvents Button3 As System.Windows.Forms.Button
		Friend WithEvents Timer4 As System.Windows.Forms.Timer
		''' <summary>
		''' ProgressBar.Value must stay between Minimum and Maximum, which default to 0 and 100.
		''' Assigning a value outside that range throws ArgumentOutOfRangeException. For example,
		''' with Maximum 100, setting 101 throws rather than clamping.
		''' </summary>
		Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
		Friend WithEvents CALCULATEINTERESTBOX As System.Windows.Forms.TextBox
		''' <summary>
		''' Components added to an IContainer are disposed when the container is disposed. This
		''' field is Private and not WithEvents, so only code in this class can reach it and no
		''' Handles clause can attach to it.
		''' </summary>
		Private _components As System.ComponentModel.IContainer
		''' <summary>
		''' A single DataTable is shared by every MainForm3 instance and by any code that can see
		''' this public class. It is Nothing until some code assigns it. A DataTable allows
		''' concurrent reads, but writes must not run at the same time as other reads or writes.
		''' </summary>
		Public Shared LoadedData As DataTable
		''' <summary>
		''' An Integer field starts at 0. Because it is Shared, it keeps its value across form
		''' instances: closing one MainForm3 and opening another does not reset it.
		''' </summary>
		Public Shared SharedIndex As Integer
	End Class
End Namespace
