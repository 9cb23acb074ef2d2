Namespace App.Forms
Partial Public NotInheritable Class SettingsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods attach with Handles clauses. Assigning a new control to one of these
    ''' fields moves those handlers to the new control and detaches them from the old one. Assigning
    ''' Nothing detaches them entirely.
    ''' </summary>
    Friend WithEvents promisesBox As System.Windows.Forms.TextBox
    Friend WithEvents label23 As System.Windows.Forms.Label
    Friend WithEvents rateSecondBox2 As System.Windows.Forms.TextBox
    Friend WithEvents label22 As System.Windows.Forms.Label
    Friend WithEvents rateFirstBox2 As System.Windows.Forms.TextBox
    Friend WithEvents disburseLastBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents label25 As System.Windows.Forms.Label
    Friend WithEvents disburseSecondBox2 As System.Windows.Forms.TextBox
    Friend WithEvents label21 As System.Windows.Forms.Label
    Friend WithEvents disburseFirstBox2 As System.Windows.Forms.TextBox
    Friend WithEvents paymentDisbursementEnabledBox2 As System.Windows.Forms.TextBox
    Friend WithEvents label26 As System.Windows.Forms.Label
    Friend WithEvents header1Box As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents header2Box As System.Windows.Forms.TextBox
    Friend WithEvents header3Box As System.Windows.Forms.TextBox
    Friend WithEvents header4Box As System.Windows.Forms.TextBox
    Friend WithEvents label27 As System.Windows.Forms.Label
    Friend WithEvents header5Box As System.Windows.Forms.TextBox
    Friend WithEvents label28 As System.Windows.Forms.Label
    Friend WithEvents header6Box As System.Windows.Forms.TextBox
    Friend WithEvents font1Box As System.Windows.Forms.TextBox
    Friend WithEvents font2Box As System.Windows.Forms.TextBox
    Friend WithEvents label29 As System.Windows.Forms.Label
    Friend WithEvents font3Box As System.Windows.Forms.TextBox
    Friend WithEvents font4Box As System.Windows.Forms.TextBox
    Friend WithEvents font5Box As System.Windows.Forms.TextBox
    Friend WithEvents label30 As System.Windows.Forms.Label
    Friend WithEvents font6Box As System.Windows.Forms.TextBox
    Friend WithEvents label31 As System.Windows.Forms.Label
    Friend WithEvents size1Box As System.Windows.Forms.TextBox
    Friend WithEvents label32 As System.Windows.Forms.Label
    Friend WithEvents size2Box As System.Windows.Forms.TextBox
    Friend WithEvents label33 As System.Windows.Forms.Label
    Friend WithEvents size3Box As System.Windows.Forms.TextBox
    Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents size4Box As System.Windows.Forms.TextBox
    Friend WithEvents label34 As System.Windows.Forms.Label
    Friend WithEvents size5Box As System.Windows.Forms.TextBox
    Friend WithEvents size6Box As System.Windows.Forms.TextBox
    Friend WithEvents label35 As System.Windows.Forms.Label
    Friend WithEvents style1Box As System.Windows.Forms.TextBox
    Friend WithEvents style2Box As System.Windows.Forms.TextBox
    Friend WithEvents label36 As System.Windows.Forms.Label
    Friend WithEvents style3Box As System.Windows.Forms.TextBox
    Friend WithEvents pictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents style4Box As System.Windows.Forms.TextBox
    Friend WithEvents style5Box As System.Windows.Forms.TextBox
    Friend WithEvents label37 As System.Windows.Forms.Label
    Friend WithEvents style6Box As System.Windows.Forms.TextBox
    Friend WithEvents headingVisibleBox As System.Windows.Forms.TextBox
    Friend WithEvents label38 As System.Windows.Forms.Label
    Friend WithEvents linkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents label20 As System.Windows.Forms.Label
    Friend WithEvents label39 As System.Windows.Forms.Label
    Friend WithEvents label40 As System.Windows.Forms.Label
    Friend WithEvents label41 As System.Windows.Forms.Label
    Friend WithEvents tabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents panel2 As System.Windows.Forms.Panel
    Friend WithEvents label42 As System.Windows.Forms.Label
    Friend WithEvents panel3 As System.Windows.Forms.Panel
    Friend WithEvents label43 As System.Windows.Forms.Label
    Friend WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents label44 As System.Windows.Forms.Label
    Friend WithEvents label52 As System.Windows.Forms.Label
    Friend WithEvents label62 As System.Windows.Forms.Label
    Friend WithEvents label72 As System.Windows.Forms.Label
    Friend WithEvents idBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These two fields use VbPowerPack types, so that assembly must be present at run time for the
    ''' form to load.
    ''' </summary>
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents panel1 As System.Windows.Forms.Panel
    Friend WithEvents creditCardEnabledBox As System.Windows.Forms.TextBox
    Friend WithEvents groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents checkEnabledBox As System.Windows.Forms.TextBox
    Friend WithEvents myPostedLetterEnabledBox As System.Windows.Forms.TextBox
    Friend WithEvents myReversedLetterEnabledBox As System.Windows.Forms.TextBox
    Friend WithEvents firstScreenFireBox As System.Windows.Forms.TextBox
    Friend WithEvents schedulerDeleteCallbacksBox As System.Windows.Forms.TextBox
    Friend WithEvents schedulerDeleteCallbackDaysBox As System.Windows.Forms.TextBox
    Friend WithEvents groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents label24 As System.Windows.Forms.Label
    Friend WithEvents schedulerSendBpromisesLettersBox As System.Windows.Forms.TextBox
    Friend WithEvents promisesLetterNameBox As System.Windows.Forms.TextBox
    Friend WithEvents paymentReminderBox As System.Windows.Forms.TextBox
    Friend WithEvents BlendPanel1 As VbPowerPack.BlendPanel
    Friend WithEvents paymentReminderDaysBox As System.Windows.Forms.TextBox
    Friend WithEvents paymentReminderLetterNameBox As System.Windows.Forms.TextBox
    Friend WithEvents calculateInterestBox As System.Windows.Forms.TextBox
    Friend WithEvents calculateInterestDayBox As System.Windows.Forms.TextBox
    Friend WithEvents calculateInterestDayOfWeekBox As System.Windows.Forms.TextBox
    Friend WithEvents groupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents backupBox As System.Windows.Forms.TextBox
    Friend WithEvents backupLocationBox As System.Windows.Forms.TextBox
    Friend WithEvents actionButton As System.Windows.Forms.Button
    Friend WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents label8 As System.Windows.Forms.Label
    Friend WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents groupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents label12 As System.Windows.Forms.Label
    Friend WithEvents label9 As System.Windows.Forms.Label
    Friend WithEvents label13 As System.Windows.Forms.Label
    Friend WithEvents label14 As System.Windows.Forms.Label
    Friend WithEvents button14 As System.Windows.Forms.Button
    Friend WithEvents label15 As System.Windows.Forms.Label
    Friend WithEvents label16 As System.Windows.Forms.Label
    Friend WithEvents button15 As System.Windows.Forms.Button
    Friend WithEvents button16 As System.Windows.Forms.Button
    Friend WithEvents interestLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents interestLabel As System.Windows.Forms.Label
    Friend WithEvents interestDayLabel As System.Windows.Forms.Label
    Friend WithEvents backupLabel As System.Windows.Forms.Label
    Friend WithEvents button17 As System.Windows.Forms.Button
    ''' <summary>
    ''' The container is the only resource this class disposes itself. Components added to it are
    ''' released by the Dispose override below.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These hold control references at class level. Nothing in this form assigns them, and the
    ''' Dispose below does not clear or dispose them. A control stored here stays reachable after
    ''' its form is gone, and so do its handle and parent until the field is overwritten.
    ''' </summary>
    Public Shared CategoryStatusLabel As Label
    Public Shared StatusLabel2 As Label
    Public Shared SizeStatusLabel As Label
    Public Shared SearchTextBox As TextBox
    Public Shared FilterTextBox As TextBox
    Public Shared CodeTextBox As TextBox
    Public Shared CaptionLabel As Label
    Public Shared FirstValueBox As TextBox
    Public Shared SecondValueBox As TextBox
    Public Shared StatusLabel5 As Label
    Public Shared NoteLabel As Label
    ''' <summary>
    ''' A single DataTable is shared by all instances and stays Nothing until some code assigns it.
    ''' Readers must check for Nothing.
    ''' </summary>
    Public Shared ResultTable As DataTable

    ''' <summary>
    ''' This is the only constructor, and it calls InitializeComponent before anything else. Code
    ''' added here that reads a control field must come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. On the finalizer path it is False,
        ' and other managed objects such as the container must not be touched there, because they
        ' may already have been finalized.
        If disposing Then
            ' The container can be Nothing, so the check stops a NullReferenceException when the
            ' form is disposed.
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        ' The base call runs on both paths, so the Form releases its window handle and the
        ' controls in its Controls collection even when disposing is False. Keep it last so the
        ' container is disposed before the base tears the form down.
        MyBase.Dispose(disposing)
    End Sub
End Class
End Namespace
