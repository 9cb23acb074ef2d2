Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Namespace Dialer
Partial Friend NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Friend makes each control reachable from any code in this assembly, not only from MainForm.
	''' WithEvents is what lets Handles clauses attach event handlers, so removing it from a control
	''' that has handlers breaks compilation. Option Strict Off in this file allows implicit
	''' narrowing conversions and late binding on Object values, so type errors in those places show
	''' up at run time, not compile time.
	''' </summary>
	Friend WithEvents CODEBTOR2SOCIAL As System.Windows.Forms.TextBox
	''' <summary>
	''' A control field declared without New holds Nothing until a control object is assigned to it.
	''' Reading its Text before that throws NullReferenceException instead of returning an empty
	''' string.
	''' </summary>
	Friend WithEvents CODEBTOR2FIRSTNAME As System.Windows.Forms.TextBox
	Friend WithEvents CODEBTOR2LASTNAME As System.Windows.Forms.TextBox
	''' <summary>
	''' Under Option Strict Off, Text assigned to an Integer variable is converted implicitly. "12"
	''' gives 12, while "12a" or an empty box throws InvalidCastException at run time. VB.Val,
	''' reachable through the VB alias imported above, reads "12a" as 12 and "" as 0 without
	''' throwing, so the two routes give different results on bad input.
	''' </summary>
	Friend WithEvents editFILENUMBER As System.Windows.Forms.TextBox
	''' <summary>
	''' A Label's UseMnemonic is True by default, so an ampersand in its Text marks the next
	''' character as an access key. "A&amp;B" shows as "AB" with B underlined, and a literal
	''' ampersand has to be written as "&amp;&amp;".
	''' </summary>
	Friend WithEvents lblFile_Number As System.Windows.Forms.Label
	Friend WithEvents Button32 As System.Windows.Forms.Button
	''' <summary>
	''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is chosen. Setting
	''' SelectedIndex from code raises SelectedIndexChanged just as a user pick does, so a handler
	''' on that event also runs during programmatic loading.
	''' </summary>
	Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
	Friend WithEvents Button31 As System.Windows.Forms.Button
	Friend WithEvents Button22 As System.Windows.Forms.Button
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Button21 As System.Windows.Forms.Button
	Friend WithEvents lblPrimary_Phone As System.Windows.Forms.Label
	Friend WithEvents Button30 As System.Windows.Forms.Button
	Friend WithEvents Button26 As System.Windows.Forms.Button
	Friend WithEvents Button29 As System.Windows.Forms.Button
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Button28 As System.Windows.Forms.Button
	Friend WithEvents Button27 As System.Windows.Forms.Button
	''' <summary>
	''' MaxLength limits only what the user types or pastes. Text assigned from code may be longer
	''' than MaxLength, so a length rule meant to hold for this box is not enforced by the control
	''' on values set in code.
	''' </summary>
	Friend WithEvents CODEBTOR1SOCIAL As System.Windows.Forms.TextBox
	Friend WithEvents Button19 As System.Windows.Forms.Button
	Friend WithEvents Button18 As System.Windows.Forms.Button
	Friend WithEvents Button17 As System.Windows.Forms.Button
	''' <summary>
	''' TextChanged is raised whenever Text changes, including assignments from code. A TextChanged
	''' handler that writes back to the same box runs again on its own change and can loop unless it
	''' stops when the value is already what it wants.
	''' </summary>
	Friend WithEvents editPRIMARYPHONE As System.Windows.Forms.TextBox
	Friend WithEvents CODEBTOR1FIRSTNAME As System.Windows.Forms.TextBox
	Friend WithEvents CODEBTOR1LASTNAME As System.Windows.Forms.TextBox
	Friend WithEvents Button8 As System.Windows.Forms.Button
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Button20 As System.Windows.Forms.Button
	Friend WithEvents Button39 As System.Windows.Forms.Button
	Friend WithEvents Button14 As System.Windows.Forms.Button
	Friend WithEvents Button12 As System.Windows.Forms.Button
	Friend WithEvents Button13 As System.Windows.Forms.Button
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	''' <summary>
	''' CheckedChanged is raised when Checked is set from code as well as by a click. Setting
	''' Checked to the value it already has does not raise the event.
	''' </summary>
	Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
	''' <summary>
	''' Visible on a child control reads False while its Panel is hidden, even if the child's own
	''' Visible was set True. Disposing the Panel also disposes every control in its Controls
	''' collection.
	''' </summary>
	Friend WithEvents Panel5 As System.Windows.Forms.Panel
	Friend WithEvents Panel4 As System.Windows.Forms.Panel
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	''' <summary>
	''' This is the Windows Forms wrapper around an ActiveX browser control. ActiveX controls need
	''' the UI thread to run in a single-threaded apartment, so the process entry point must keep
	''' that apartment state or creating the control fails.
	''' </summary>
	Friend WithEvents AxWebBrowser1 As AxSHDocVw.AxWebBrowser
	''' <summary>
	''' This control type is defined in a separate assembly, so that assembly must be present next
	''' to the program at run time. Without it, creating the form fails with a load error before any
	''' of its controls appear.
	''' </summary>
	Friend WithEvents ImageButton15 As VbPowerPack.ImageButton
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Panel23 As System.Windows.Forms.Panel
	Friend WithEvents ImageButton14 As VbPowerPack.ImageButton
	Friend WithEvents Panel22 As System.Windows.Forms.Panel
	''' <summary>
	''' Windows Forms timers raise Tick on the UI thread. Handlers can therefore update controls
	''' directly, but a handler that runs long freezes the form and holds back every other timer
	''' declared here.
	''' </summary>
	Friend WithEvents ASSIGNTOTIMER As System.Windows.Forms.Timer
	Friend WithEvents GROUPNAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents Button43 As System.Windows.Forms.Button
	''' <summary>
	''' Controls on a TabPage that has never been shown may not have their window handles created
	''' yet, and data bindings on them may not push values until the page is displayed. Their Text
	''' can still be read and written from code.
	''' </summary>
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents EMAILADDRESSBOX As System.Windows.Forms.TextBox
	''' <summary>
	''' TabPages are indexed from 0 in the order they were added, so with three pages SelectedIndex
	''' 2 is the last one. Setting SelectedIndex or SelectedTab from code raises
	''' SelectedIndexChanged the same way a click on a tab does.
	''' </summary>
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents Button10 As System.Windows.Forms.Button
	Friend WithEvents Button25 As System.Windows.Forms.Button
	Friend WithEvents CELLPHONEBOX As System.Windows.Forms.TextBox
	Friend WithEvents Panel21 As System.Windows.Forms.Panel
	''' <summary>
	''' A Windows Forms Timer starts disabled with an Interval of 100 milliseconds. Setting Interval
	''' to 0 or a negative number throws ArgumentOutOfRangeException, so a computed interval must be
	''' at least 1.
	''' </summary>
	Friend WithEvents SESSIONTIMER As System.Windows.Forms.Timer
	''' <summary>
	''' Tick does not start a second time while a handler runs, unless that handler pumps messages.
	''' A MsgBox, a modal dialog or Application.DoEvents inside a Tick handler lets the same timer
	''' or another timer fire again before the first handler returns.
	''' </summary>
	Friend WithEvents ANSWERTIMER As System.Windows.Forms.Timer
	''' <summary>
	''' The Windows Forms timer's resolution is about 55 milliseconds. An Interval of 10 therefore
	''' ticks far less often than 100 times per second, so tick counts are not usable as a precise
	''' clock.
	''' </summary>
	Friend WithEvents SKYPETIMER As System.Windows.Forms.Timer
	Friend WithEvents Panel20 As System.Windows.Forms.Panel
	Friend WithEvents JOINTLASTNAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents JOINTFIRSTNAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents Button16 As System.Windows.Forms.Button
	Friend WithEvents Panel11 As System.Windows.Forms.Panel
	Friend WithEvents lblSocialSecurity_ As System.Windows.Forms.Label
	''' <summary>
	''' With Option Strict Off, comparing this box's Text to a number converts the text to Double
	''' first. "650" &gt; 600 is True, but "" or "n/a" compared with 600 throws InvalidCastException
	''' instead of evaluating to False.
	''' </summary>
	Friend WithEvents CREDITSCOREBOX As System.Windows.Forms.TextBox
	Friend WithEvents Button9 As System.Windows.Forms.Button
	''' <summary>
	''' WithEvents lets Handles clauses on MainForm bind to this Skype object's events. Assigning a
	''' new object to the field moves those handlers to it automatically, and setting the field to
	''' Nothing unhooks them.
	''' </summary>
	Friend WithEvents objSkype As SKYPE4COMLib.Skype
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Panel7 As System.Windows.Forms.Panel
	Friend WithEvents Panel18 As System.Windows.Forms.Panel
	Friend WithEvents Panel6 As System.Windows.Forms.Panel
	Friend WithEvents Panel19 As System.Windows.Forms.Panel
	''' <summary>
	''' CDate and IsDate parse text with the current regional settings. The same day-and-month text
	''' can therefore give two different dates, or fail, on machines with different culture
	''' settings.
	''' </summary>
	Friend WithEvents STATUTEOFLIMDATEBOX As System.Windows.Forms.TextBox
	Friend WithEvents Panel17 As System.Windows.Forms.Panel
	Friend WithEvents ImageButton6 As VbPowerPack.ImageButton
	Friend WithEvents Panel16 As System.Windows.Forms.Panel
	Friend WithEvents ImageButton5 As VbPowerPack.ImageButton
	Friend WithEvents ImageButton4 As VbPowerPack.ImageButton
	''' <summary>
	''' Removing or adding Items while a For Each loop walks ListBox1.Items throws
	''' InvalidOperationException. Looping backwards by index avoids that.
	''' </summary>
	Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
	''' <summary>
	''' Each numbered TYPEBOX is a separate field, and Visual Basic cannot index them as an array by
	''' their number. Code that walks them by number has to look them up through Controls.Find,
	''' which matches the controls' Name property and searches nested containers only when its
	''' second argument is True.
	''' </summary>
	Friend WithEvents TYPEBOX31 As System.Windows.Forms.TextBox
	''' <summary>
	''' PasswordChar or UseSystemPasswordChar would only mask what is drawn. The Text property still
	''' returns the full value to any code that reads it.
	''' </summary>
	Friend WithEvents editSOCIALSECURITYNUMBER As System.Windows.Forms.TextBox
	Friend WithEvents lblFull_Name As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	''' <summary>
	''' A multiline TextBox breaks lines only on a carriage return followed by a line feed (vbCrLf).
	''' Text joined with a lone vbLf shows on one line.
	''' </summary>
	Friend WithEvents editADDRESS As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
	Friend WithEvents editBIRTHDATE As System.Windows.Forms.TextBox
	Friend WithEvents lblBirth_Date As System.Windows.Forms.Label
	Friend WithEvents editTYPEOFDEBT As System.Windows.Forms.TextBox
	Friend WithEvents editEMPLOYER As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX32 As System.Windows.Forms.TextBox
	Friend WithEvents editORIGINALCREDITOR As System.Windows.Forms.TextBox
	Friend WithEvents editCITY As System.Windows.Forms.TextBox
	Friend WithEvents editWORKPHONE As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX33 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX34 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX35 As System.Windows.Forms.TextBox
	Friend WithEvents VERIFICATIONMETHODBOX As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX36 As System.Windows.Forms.TextBox
	Friend WithEvents VERIFIEDBOX As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX37 As System.Windows.Forms.TextBox
	Friend WithEvents DECEASEDDATEBOX As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX38 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX39 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX40 As System.Windows.Forms.TextBox
	Friend WithEvents lblAccount_Number As System.Windows.Forms.Label
	Friend WithEvents TYPEBOX41 As System.Windows.Forms.TextBox
	''' <summary>
	''' Converting this Text to a number, which Option Strict Off does silently, drops leading
	''' zeros: "00123" becomes 123. Any match against stored account text then fails unless the
	''' value stays a String.
	''' </summary>
	Friend WithEvents editACCOUNTNUMBER As System.Windows.Forms.TextBox
	Friend WithEvents editSTATE As System.Windows.Forms.TextBox
	Friend WithEvents editSPOUSEEMPLOYER As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX42 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX43 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX44 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX45 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX46 As System.Windows.Forms.TextBox
	''' <summary>
	''' String comparison with = is exact, so " 01234" and "01234" are not equal. Trimming before
	''' comparing or storing avoids mismatches that come from stray spaces.
	''' </summary>
	Friend WithEvents editZIP As System.Windows.Forms.TextBox
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents editSPOUSEWORKPHONE As System.Windows.Forms.TextBox
	''' <summary>
	''' DataGrid is the older Windows Forms grid, not DataGridView. Its column styling and binding
	''' members differ, so code written for DataGridView does not carry over.
	''' </summary>
	Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
	Friend WithEvents Button33 As System.Windows.Forms.Button
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents editLASTPAYMENTDATE As System.Windows.Forms.TextBox
	Friend WithEvents editLASTWORKED As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX47 As System.Windows.Forms.TextBox
	Friend WithEvents lblLast_Worked As System.Windows.Forms.Label
	''' <summary>
	''' VB.Val stops at the first character it cannot read and ignores the regional decimal
	''' separator. Val("1,234.50") therefore returns 1, not 1234.5, if a formatted amount from this
	''' box is read back with Val.
	''' </summary>
	Friend WithEvents FORMATCURRENTBALANCE As System.Windows.Forms.TextBox
	Friend WithEvents FORMATPAIDTODATE As System.Windows.Forms.TextBox
	Friend WithEvents Button7 As System.Windows.Forms.Button
	Friend WithEvents FORMATLASTPAYAMOUNT As System.Windows.Forms.TextBox
	Friend WithEvents FORMATORIGINALBALANCE As System.Windows.Forms.TextBox
	''' <summary>
	''' The Name property of a control is separate from the field it is stored in. Controls.Find and
	''' Controls(key) match Name, so renaming the field without renaming Name, or the reverse,
	''' breaks lookups done by name.
	''' </summary>
	Friend WithEvents ID As System.Windows.Forms.TextBox
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents TYPEBOX48 As System.Windows.Forms.TextBox
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
	Friend WithEvents Button38 As System.Windows.Forms.Button
	Friend WithEvents ADDRESS2BOX As System.Windows.Forms.TextBox
	Friend WithEvents Button37 As System.Windows.Forms.Button
	Friend WithEvents TYPEBOX49 As System.Windows.Forms.TextBox
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents TYPEBOX50 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX51 As System.Windows.Forms.TextBox
	Friend WithEvents Button36 As System.Windows.Forms.Button
	Friend WithEvents Button35 As System.Windows.Forms.Button
	Friend WithEvents Button34 As System.Windows.Forms.Button
	Friend WithEvents TYPEBOX52 As System.Windows.Forms.TextBox
	Friend WithEvents Button40 As System.Windows.Forms.Button
	Friend WithEvents Button41 As System.Windows.Forms.Button
	''' <summary>
	''' MenuItem belongs to the older MainMenu and ContextMenu system, not MenuStrip. Its Click
	''' handler is bound through WithEvents, the same way as the controls.
	''' </summary>
	Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
	Friend WithEvents TYPEBOX53 As System.Windows.Forms.TextBox
	''' <summary>
	''' OLE DB matches command parameters by position, not by name. Parameters added to these
	''' commands must follow the order of the placeholders in their command text.
	''' </summary>
	Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents TYPEBOX54 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX55 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX56 As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton13 As VbPowerPack.ImageButton
	Friend WithEvents TYPEBOX57 As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton12 As VbPowerPack.ImageButton
	Friend WithEvents TYPEBOX58 As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton11 As VbPowerPack.ImageButton
	Friend WithEvents TYPEBOX59 As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton10 As VbPowerPack.ImageButton
	Friend WithEvents TYPEBOX60 As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton9 As VbPowerPack.ImageButton
	Friend WithEvents TYPEBOX30 As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton8 As VbPowerPack.ImageButton
	Friend WithEvents TYPEBOX29 As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton7 As VbPowerPack.ImageButton
	Friend WithEvents TYPEBOX28 As System.Windows.Forms.TextBox
	Friend WithEvents ImageButton3 As VbPowerPack.ImageButton
	Friend WithEvents TYPEBOX27 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX26 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX25 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX24 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX23 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX22 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX21 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX20 As System.Windows.Forms.TextBox
	''' <summary>
	''' DataAdapter.Fill and Update open the command's connection if it is closed and close it again
	''' afterwards. Update throws DBConcurrencyException when a delete or update command affects 0
	''' rows.
	''' </summary>
	Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
	''' <summary>
	''' For OLE DB, a parameter whose Value is Nothing counts as not supplied and fails with an
	''' error about a missing value. A database null has to be passed as DBNull.Value.
	''' </summary>
	Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
	''' <summary>
	''' Calling Fill twice on the same DataTable appends the rows again. A table without a primary
	''' key then holds duplicates, while a table with one has matching rows merged.
	''' </summary>
	Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents TYPEBOX19 As System.Windows.Forms.TextBox
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
	Friend WithEvents TYPEBOX18 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX17 As System.Windows.Forms.TextBox
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents TYPEBOX16 As System.Windows.Forms.TextBox
	''' <summary>
	''' CommandTimeout defaults to 30 seconds. A query that runs longer throws instead of returning
	''' partial results.
	''' </summary>
	Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents TYPEBOX15 As System.Windows.Forms.TextBox
	''' <summary>
	''' During DataAdapter.Update this command runs once for each row whose RowState is Modified, so
	''' 50 edited rows mean 50 executions. Update then accepts the changes, so calling it again
	''' right away sends nothing.
	''' </summary>
	Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents TYPEBOX14 As System.Windows.Forms.TextBox
	Friend WithEvents Panel3 As System.Windows.Forms.Panel
	Friend WithEvents TYPEBOX13 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX12 As System.Windows.Forms.TextBox
	Friend WithEvents REPORTFILENUMBERBOX As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX11 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX10 As System.Windows.Forms.TextBox
	Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents Button42 As System.Windows.Forms.Button
	Friend WithEvents TYPEBOX9 As System.Windows.Forms.TextBox
	''' <summary>
	''' One ToolTip component serves tooltips for any number of controls on the form. Tooltip text
	''' is set per control through this component, not as a property on the control.
	''' </summary>
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents TYPEBOX8 As System.Windows.Forms.TextBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
	''' <summary>
	''' Only rows marked with DataRow.Delete reach the delete command. A row taken out with
	''' Rows.Remove becomes detached and is never deleted in the database.
	''' </summary>
	Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents TYPEBOX7 As System.Windows.Forms.TextBox
	Friend WithEvents ATTORNEYLETTERSBOX As System.Windows.Forms.TextBox
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents TYPEBOX6 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX5 As System.Windows.Forms.TextBox
	Friend WithEvents Button23 As System.Windows.Forms.Button
	Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
	Friend WithEvents TYPEBOX4 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX3 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX2 As System.Windows.Forms.TextBox
	Friend WithEvents TYPEBOX1 As System.Windows.Forms.TextBox
	''' <summary>
	''' The matching numbers on CUSTOMLABEL and CUSTOMBOX fields are only naming. Nothing in their
	''' declarations ties a label to a box, so changing one never updates the other.
	''' </summary>
	Friend WithEvents CUSTOMLABEL60 As System.Windows.Forms.Label
	Friend WithEvents editSPOUSENAME As System.Windows.Forms.TextBox
	''' <summary>
	''' CURRENTBALANCE and FORMATCURRENTBALANCE are two distinct TextBox objects that each keep
	''' their own Text. Setting one leaves the other unchanged unless code copies the value across.
	''' </summary>
	Friend WithEvents CURRENTBALANCE As System.Windows.Forms.TextBox
	Friend WithEvents ORIGINALBALANCE As System.Windows.Forms.TextBox
	Friend WithEvents LASTPAYAMOUNT As System.Windows.Forms.TextBox
	Friend WithEvents PAIDTODATE As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX60 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL40 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMBOX40 As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMBOX21 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX22 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX23 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX24 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX25 As System.Windows.Forms.TextBox
	Friend WithEvents Button24 As System.Windows.Forms.Button
	Friend WithEvents CUSTOMBOX26 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX27 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX28 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX29 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX30 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX31 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX32 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX33 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX34 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX35 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX36 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX37 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX38 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX39 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX41 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX42 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX43 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX44 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX45 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX46 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX47 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX48 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX49 As System.Windows.Forms.TextBox
	Friend WithEvents STATUSNAME As System.Windows.Forms.TextBox
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents editFIRSTNAME As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX50 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX51 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX52 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX53 As System.Windows.Forms.TextBox
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents editLASTNAME As System.Windows.Forms.TextBox
	Friend WithEvents EDITGOODNUMBERS As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX54 As System.Windows.Forms.TextBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents EDITSKIPS As System.Windows.Forms.TextBox
	''' <summary>
	''' Calling Stop and then Start, or setting Interval while the timer is enabled, restarts the
	''' countdown from zero. A timer restarted at 4.9 seconds into a 5-second Interval next ticks 5
	''' seconds after the restart.
	''' </summary>
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents CUSTOMBOX55 As System.Windows.Forms.TextBox
	Friend WithEvents EDITASSIGNEDTO As System.Windows.Forms.TextBox
	Friend WithEvents Timer2 As System.Windows.Forms.Timer
	Friend WithEvents EDITMAKEPAYABLETO As System.Windows.Forms.TextBox
	Friend WithEvents Timer3 As System.Windows.Forms.Timer
	Friend WithEvents CUSTOMBOX56 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX57 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX58 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX59 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL41 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL42 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL43 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL44 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL45 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL46 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL47 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL48 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL49 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL50 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL51 As System.Windows.Forms.Label
	Friend WithEvents EMPLOYERADDRESSBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL52 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL53 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL54 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL55 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL56 As System.Windows.Forms.Label
	''' <summary>
	''' Joining first, middle and last names with single spaces leaves a double space when the
	''' middle part is empty: "A" &amp; " " &amp; "" &amp; " " &amp; "B" gives "A  B". Trim alone
	''' does not remove that inner gap.
	''' </summary>
	Friend WithEvents MIDDLENAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL57 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL58 As System.Windows.Forms.Label
	Friend WithEvents EDITCLIENT As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL59 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL21 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL22 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents EDITPORTFOLIO As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL23 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL24 As System.Windows.Forms.Label
	''' <summary>
	''' A TextBox keeps its Text and still raises TextChanged when Text is set, even while Visible
	''' is False. A box that is never shown therefore still runs its handlers.
	''' </summary>
	Friend WithEvents SEARCHBUTTONFIREBOX As System.Windows.Forms.TextBox
	Friend WithEvents Button15 As System.Windows.Forms.Button
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents COUNTERFIREBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL25 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL26 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL27 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL28 As System.Windows.Forms.Label
	Friend WithEvents STATUSTYPEBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL29 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL30 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL31 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL32 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL33 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL34 As System.Windows.Forms.Label
	Friend WithEvents OCCUPATIONBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL35 As System.Windows.Forms.Label
	Friend WithEvents CURRENTLYEMPLOYEDBOX As System.Windows.Forms.TextBox
	Friend WithEvents SPOUSEOCCUPATIONBOX As System.Windows.Forms.TextBox
	Friend WithEvents SPOUSEEMPLOYERADDRESSBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL36 As System.Windows.Forms.Label
	Friend WithEvents ATTORNEYNAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents DOCKETNUMBERBOX As System.Windows.Forms.TextBox
	Friend WithEvents DATEFILEDBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL37 As System.Windows.Forms.Label
	Friend WithEvents COURTFILEDBOX As System.Windows.Forms.TextBox
	Friend WithEvents BANKRUPTCYTYPEBOX As System.Windows.Forms.TextBox
	Friend WithEvents BKVERIFICATIONSTATUSBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL38 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL39 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL20 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMBOX20 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX6 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX7 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX8 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX9 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX10 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX11 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX12 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX13 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX14 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX15 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX16 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX17 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX18 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX19 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL19 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL18 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL17 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL16 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL15 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL14 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL13 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL12 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL11 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL10 As System.Windows.Forms.Label
	''' <summary>
	''' Val("") returns 0, while CDbl("") throws InvalidCastException. A calculation reading an
	''' empty amount box through Val quietly gives 0, so 0 times a 1000 balance is 0 with no error.
	''' </summary>
	Friend WithEvents CONTINGENCYAMOUNTBOX As System.Windows.Forms.TextBox
	''' <summary>
	''' Navigate on the ActiveX browser returns before the page loads. The document is ready only
	''' after DocumentComplete, which can fire once per frame, so a page with frames raises it more
	''' than once.
	''' </summary>
	Friend WithEvents NAVIGATEBOX As System.Windows.Forms.TextBox
	Friend WithEvents URLFIREBOX As System.Windows.Forms.TextBox
	Friend WithEvents STATUSCOLORBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL9 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL8 As System.Windows.Forms.Label
	''' <summary>
	''' Interval is an Integer number of milliseconds. A 30-minute delay is 1800000, and the largest
	''' value, 2147483647, is about 24.8 days.
	''' </summary>
	Friend WithEvents CALLBACKTIMER As System.Windows.Forms.Timer
	Friend WithEvents DELAYCALLBACKTIMER As System.Windows.Forms.Timer
	Friend WithEvents VERIFIEDDATEBOX As System.Windows.Forms.TextBox
	Friend WithEvents HOTLISTBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL7 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL6 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMBOX1 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX2 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX3 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX4 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMBOX5 As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL5 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL4 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL3 As System.Windows.Forms.Label
	''' <summary>
	''' AppendText adds to the end, moves the caret there and scrolls into view. Text &amp;=
	''' replaces the whole content and moves the caret back to the start, which is also slower on
	''' long text.
	''' </summary>
	Friend WithEvents HOTLISTCOMMENTSBOX As System.Windows.Forms.TextBox
	Friend WithEvents CUSTOMLABEL2 As System.Windows.Forms.Label
	Friend WithEvents CUSTOMLABEL1 As System.Windows.Forms.Label
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents NotificationWindow1 As VbPowerPack.NotificationWindow
	Friend WithEvents Button11 As System.Windows.Forms.Button
	''' <summary>
	''' Setting a Label's Text inside a long loop on the UI thread does not repaint it until
	''' messages are processed. Calling Refresh or Update after each change forces it to redraw.
	''' </summary>
	Friend WithEvents counterlabel As System.Windows.Forms.Label
	Friend WithEvents CLIENTNAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents MAKEPAYABLETONAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents MAKEPAYABLETOADDRESSBOX As System.Windows.Forms.TextBox
	Friend WithEvents MAKEPAYABLETOCITYBOX As System.Windows.Forms.TextBox
	Friend WithEvents MAKEPAYABLETOSTATEBOX As System.Windows.Forms.TextBox
	Friend WithEvents MAKEPAYABLETOZIPBOX As System.Windows.Forms.TextBox
	Friend WithEvents LOGUPDATEBOX As System.Windows.Forms.TextBox
	Friend WithEvents Panel9 As System.Windows.Forms.Panel
	Friend WithEvents FULLNAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents Panel10 As System.Windows.Forms.Panel
	Friend WithEvents DUPEDATAORIGINALCREDITORBOX As System.Windows.Forms.TextBox
	Friend WithEvents DUPEDATACURRENTBALANCEBOX As System.Windows.Forms.TextBox
	Friend WithEvents DUPEDATAACCOUNTNUMBERBOX As System.Windows.Forms.TextBox
	''' <summary>
	''' In .NET date format strings, "MM" means month and "mm" means minute. If this box supplies a
	''' format, "mm/dd/yyyy" prints minutes where the month was meant.
	''' </summary>
	Friend WithEvents LETTERDATALETTERDATEFORMATBOX As System.Windows.Forms.TextBox
	Friend WithEvents LETTERDATALETTERNAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents ATTORNEYADDRESS2BOX As System.Windows.Forms.TextBox
	Friend WithEvents Panel8 As System.Windows.Forms.Panel
	Friend WithEvents Panel12 As System.Windows.Forms.Panel
	Friend WithEvents ATTORNEYADDRESSBOX As System.Windows.Forms.TextBox
	Friend WithEvents ATTORNEYCITYBOX As System.Windows.Forms.TextBox
	Friend WithEvents ATTORNEYSTATEBOX As System.Windows.Forms.TextBox
	Friend WithEvents ATTORNEYZIPBOX As System.Windows.Forms.TextBox
	''' <summary>
	''' CDbl uses the current culture: "5,5" reads as 5.5 where the comma is the decimal mark, but
	''' as 55 where the comma separates thousands. Val reads "5.5" as 5.5 everywhere and "5,5" as 5.
	''' </summary>
	Friend WithEvents INTERESTPERCENTAGEBOX As System.Windows.Forms.TextBox
	Friend WithEvents Panel13 As System.Windows.Forms.Panel
	Friend WithEvents SCHEDULEDLETTERNAMEBOX As System.Windows.Forms.TextBox
	Friend WithEvents SCHEDULEDLETTERDATEFORMATBOX As System.Windows.Forms.TextBox
	Friend WithEvents Panel14 As System.Windows.Forms.Panel
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents Button4 As System.Windows.Forms.Button
	''' <summary>
	''' ASSIGNEDTOBOX and EDITASSIGNEDTO are different controls. Each holds its own Text, so a value
	''' meant for both must be written to both.
	''' </summary>
	Friend WithEvents ASSIGNEDTOBOX As System.Windows.Forms.TextBox
	Friend WithEvents Panel15 As System.Windows.Forms.Panel
	Friend WithEvents Label5 As System.Windows.Forms.Label
	''' <summary>
	''' Every field from here down is Shared, so there is one copy per process, not one per form.
	''' Opening a second MainForm makes both forms read and write the same values. A control stored
	''' in one of these fields stays reachable after its form closes, until the field is overwritten
	''' or set to Nothing. Such a stale reference still compiles and runs, but it points at a
	''' control that may already be disposed.
	''' </summary>
	Public Shared SelectedBox As System.Windows.Forms.TextBox
	''' <summary>
	''' Strings are immutable, so this field keeps the text as it was when stored. Later edits to
	''' the box it came from do not change it.
	''' </summary>
	Public Shared LastSelectedText As String
	''' <summary>
	''' Unlike LastSelectedText, this field holds the control itself, so reading its Text gives the
	''' box's current content, not the content at the time it was stored.
	''' </summary>
	Public Shared LastSelectedBox As System.Windows.Forms.TextBox
	Public Shared PrimaryBox As System.Windows.Forms.TextBox
	Public Shared SecondaryBox As System.Windows.Forms.TextBox
	Public Shared StatusText As String
	Public Shared NameBox As System.Windows.Forms.TextBox
	''' <summary>
	''' The field refers to the grid object itself, not a copy. Changing DataSource or other
	''' properties through it changes that grid wherever it is displayed.
	''' </summary>
	Public Shared ResultGrid As System.Windows.Forms.DataGrid
	Public Shared FourthBox As System.Windows.Forms.TextBox
	Public Shared CodeBox As System.Windows.Forms.TextBox
	Public Shared CountryBox As System.Windows.Forms.TextBox
	Public Shared RegionBox As System.Windows.Forms.TextBox
	Public Shared CityBox As System.Windows.Forms.TextBox
	Public Shared QuantityBox As System.Windows.Forms.TextBox
	Public Shared DateBox As System.Windows.Forms.TextBox
	Public Shared CompanyBox As System.Windows.Forms.TextBox
	Public Shared CompanyBox2 As System.Windows.Forms.TextBox
	Public Shared EmailBox As System.Windows.Forms.TextBox
	Public Shared AddressBox As System.Windows.Forms.TextBox
	Public Shared FaxBox As System.Windows.Forms.TextBox
	Public Shared DescriptionBox As System.Windows.Forms.TextBox
	Public Shared SharedTextBox19 As System.Windows.Forms.TextBox
	Public Shared NoteBox As System.Windows.Forms.TextBox
	Public Shared SharedTextBox21 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox22 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox23 As System.Windows.Forms.TextBox
	Public Shared NoteBox2 As System.Windows.Forms.TextBox
	Public Shared AddressBox2 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox26 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox27 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox28 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox29 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox30 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox31 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox32 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox33 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox34 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox35 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox36 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox37 As System.Windows.Forms.TextBox
	Public Shared SharedLabel1 As System.Windows.Forms.Label
	Public Shared EighthBox As System.Windows.Forms.TextBox
	Public Shared NinthBox As System.Windows.Forms.TextBox
	''' <summary>
	''' PerformClick raises Click only when the button can be selected. While the button is disabled
	''' or hidden, the call does nothing and the Click handler does not run.
	''' </summary>
	Public Shared SharedButton1 As System.Windows.Forms.Button
	Public Shared ContextBox As System.Windows.Forms.TextBox
	Public Shared EleventhBox As System.Windows.Forms.TextBox
	Public Shared SharedButton2 As System.Windows.Forms.Button
	Public Shared SharedTextBox42 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox43 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox44 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox45 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox46 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox47 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox48 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox49 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox50 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox51 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox52 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox53 As System.Windows.Forms.TextBox
	Public Shared EmailBox2 As System.Windows.Forms.TextBox
	Public Shared PhoneBox As System.Windows.Forms.TextBox
	Public Shared InfoLabel As System.Windows.Forms.Label
	Public Shared SharedTextBox56 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox57 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox58 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox59 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox60 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox61 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox62 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox63 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox64 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox65 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox66 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox67 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox68 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox69 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox70 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox71 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox72 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox73 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox74 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox75 As System.Windows.Forms.TextBox
	Public Shared SharedTextBox76 As System.Windows.Forms.TextBox
	''' <summary>
	''' While Enabled, a Windows Forms Timer keeps itself alive and goes on raising Tick even after
	''' its form closes. It stops only when Stop or Dispose is called or Enabled is set to False.
	''' </summary>
	Public Shared SharedTimer1 As System.Windows.Forms.Timer
	Public Shared SharedButton3 As System.Windows.Forms.Button
	''' <summary>
	''' Shared String fields start as Nothing, not "". Visual Basic's = "" comparison and the Len
	''' function treat Nothing as empty. An instance member such as .Length or .Trim() throws
	''' NullReferenceException on a field that has not been assigned yet.
	''' </summary>
	Public Shared FieldValue2 As String
	Public Shared FieldValue3 As String
	Public Shared FieldValue4 As String
	''' <summary>
	''' FieldValue1 is declared after FieldValue4, but none of these fields has an initializer, so
	''' declaration order does not affect their starting values.
	''' </summary>
	Public Shared FieldValue1 As String
	Public Shared FieldValue5 As String
	Public Shared FieldValue6 As String
	Public Shared FieldValue7 As String
	Public Shared FieldValue8 As String
	Public Shared FieldValue9 As String
	Public Shared FieldValue10 As String
	Public Shared FieldValue11 As String
	Public Shared FieldValue12 As String
	Public Shared FieldValue13 As String
	Public Shared FieldValue14 As String
	Public Shared FieldValue15 As String
	Public Shared FieldValue16 As String
	Public Shared FieldValue17 As String
	Public Shared FieldValue18 As String
	Public Shared FieldValue19 As String
	Public Shared FieldValue20 As String
	Public Shared FieldValue21 As String
	Public Shared FieldValue22 As String
	Public Shared FieldValue23 As String
	Public Shared FieldValue24 As String
	Public Shared FieldValue25 As String
	Public Shared FieldValue26 As String
	Public Shared FieldValue27 As String
	Public Shared FieldValue28 As String
	Public Shared FieldValue29 As String
	Public Shared FieldValue30 As String
	Public Shared FieldValue31 As String
	Public Shared FieldValue32 As String
	Public Shared FieldValue33 As String
	Public Shared SharedString36 As String
	Public Shared SharedString37 As String
	Public Shared ActiveFormName As String
	Public Shared SharedTextBox77 As System.Windows.Forms.TextBox
	''' <summary>
	''' This String has the same name as OleDbCommand.CommandText but is unrelated to it. Assigning
	''' it changes no command until code copies it into one.
	''' </summary>
	Public Shared CommandText As String
	''' <summary>
	''' With &amp; an unassigned prefix counts as empty: Nothing &amp; "1234" gives "1234". Under
	''' Option Strict Off, + between a String and a number adds instead of joining: "9" + 1234 gives
	''' 1243.
	''' </summary>
	Public Shared DialPrefix As String
	Public Shared OutputBox As System.Windows.Forms.TextBox
	Public Shared StatusLabel As System.Windows.Forms.Label
	Public Shared ExtensionBox As System.Windows.Forms.TextBox
	Public Shared ServerBox As System.Windows.Forms.TextBox
	Public Shared ResultMessage As String
	''' <summary>
	''' An Integer field starts at 0, not Nothing, so it reads 0 until a value is stored. Being
	''' Shared, a second MainForm would read and overwrite the same number.
	''' </summary>
	Public Shared CallId As Integer
	''' <summary>
	''' Call is a Visual Basic keyword, so the Skype call type must stay in brackets; without them
	''' this line does not compile. Being Shared, one call object is seen by every MainForm
	''' instance, and it stays Nothing until code assigns it.
	''' </summary>
	Public Shared ActiveCall As SKYPE4COMLib.[Call]
	Public Shared CallTarget As String
	Public Shared SharedString43 As String
	''' <summary>
	''' This file sets no Option Compare, so unless the project sets Option Compare Text, = on these
	''' mode strings is case-sensitive: "Auto" = "auto" is False.
	''' </summary>
	Public Shared CurrentMode As String
	Public Shared SharedTimer2 As System.Windows.Forms.Timer
	Public Shared SharedImageButton As VbPowerPack.ImageButton
	Public Shared Mode As String
	Public Shared DialedNumber As String
	Public Shared DialPrefix2 As String
	Public Shared ActiveBox As System.Windows.Forms.TextBox
	Public Shared ActiveText As String
	''' <summary>
	''' AxHost members throw InvalidActiveXStateException when the underlying ActiveX control has
	''' not been created yet. Calling Navigate through this field before the browser's form has
	''' created its handle fails that way.
	''' </summary>
	Public Shared SharedWebBrowser As AxSHDocVw.AxWebBrowser
	''' <summary>
	''' Nothing and "" both test equal to "" with =, but IsNothing, .Length and .Trim() treat them
	''' differently. Resetting these numbered strings to "" instead of Nothing changes which of
	''' those calls succeed.
	''' </summary>
	Public Shared SharedString49 As String
	Public Shared SharedString50 As String
	Public Shared SharedString51 As String
	Public Shared SharedString52 As String
	Public Shared SharedString53 As String
	Public Shared SharedString54 As String
	Public Shared SharedString55 As String
	Public Shared SharedString56 As String
	Public Shared SharedString57 As String
	Public Shared SharedString58 As String
	Public Shared SharedString59 As String
	Public Shared SharedString60 As String
	Public Shared SharedString61 As String
	Public Shared SharedString62 As String
	Public Shared SharedString63 As String
	''' <summary>
	''' ModeText, Mode and CurrentMode are three independent Shared strings. Writing one leaves the
	''' other two as they were.
	''' </summary>
	Public Shared ModeText As String
	'Required by the Windows Form Designer
	Private _components As System.ComponentModel.IContainer
#End Region 

End Class
End Namespace
