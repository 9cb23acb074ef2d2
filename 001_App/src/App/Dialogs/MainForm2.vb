' Declares a Windows Forms window that holds many text boxes and buttons, plus one image button
' from the VbPowerPack library. Every control field is declared WithEvents, so methods elsewhere
' in the partial class can bind to their events with Handles clauses. The constructor runs
' InitializeComponent before anything else touches the controls. Disposal releases the components
' container first and then the base form. Three Shared fields hold a string and two text-box
' references at class level, so all instances and all other code share them.
Namespace App.Dialogs
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls directly. WithEvents
    ''' means that assigning a new object to a field detaches its Handles-bound methods from the old
    ''' object and attaches them to the new one. Each field is Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents _labelBox26 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox25 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox27 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox28 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox24 As System.Windows.Forms.TextBox
    Friend WithEvents _button13 As System.Windows.Forms.Button
    Friend WithEvents _button44 As System.Windows.Forms.Button
    Friend WithEvents _button11 As System.Windows.Forms.Button
    Friend WithEvents _labelBox29 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox23 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox30 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox31 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox22 As System.Windows.Forms.TextBox
    Friend WithEvents _button14 As System.Windows.Forms.Button
    Friend WithEvents _button10 As System.Windows.Forms.Button
    Friend WithEvents _labelBox21 As System.Windows.Forms.TextBox
    Friend WithEvents _button45 As System.Windows.Forms.Button
    Friend WithEvents _labelBox32 As System.Windows.Forms.TextBox
    Friend WithEvents _button42 As System.Windows.Forms.Button
    Friend WithEvents _button46 As System.Windows.Forms.Button
    Friend WithEvents _button9 As System.Windows.Forms.Button
    Friend WithEvents _button47 As System.Windows.Forms.Button
    Friend WithEvents _labelBox20 As System.Windows.Forms.TextBox
    Friend WithEvents _button48 As System.Windows.Forms.Button
    Friend WithEvents _button49 As System.Windows.Forms.Button
    Friend WithEvents _button50 As System.Windows.Forms.Button
    Friend WithEvents _button51 As System.Windows.Forms.Button
    Friend WithEvents _labelBox33 As System.Windows.Forms.TextBox
    Friend WithEvents _button39 As System.Windows.Forms.Button
    Friend WithEvents _button52 As System.Windows.Forms.Button
    Friend WithEvents _button53 As System.Windows.Forms.Button
    Friend WithEvents _labelBox34 As System.Windows.Forms.TextBox
    Friend WithEvents _button15 As System.Windows.Forms.Button
    Friend WithEvents _labelBox35 As System.Windows.Forms.TextBox
    Friend WithEvents _button16 As System.Windows.Forms.Button
    Friend WithEvents _labelBox36 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox37 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox38 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox19 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox39 As System.Windows.Forms.TextBox
    Friend WithEvents _button17 As System.Windows.Forms.Button
    Friend WithEvents _labelBox40 As System.Windows.Forms.TextBox
    Friend WithEvents _button18 As System.Windows.Forms.Button
    Friend WithEvents _button54 As System.Windows.Forms.Button
    Friend WithEvents _button55 As System.Windows.Forms.Button
    Friend WithEvents _button56 As System.Windows.Forms.Button
    Friend WithEvents _button57 As System.Windows.Forms.Button
    Friend WithEvents _button58 As System.Windows.Forms.Button
    Friend WithEvents _button5 As System.Windows.Forms.Button
    Friend WithEvents _button59 As System.Windows.Forms.Button
    Friend WithEvents _button60 As System.Windows.Forms.Button
    Friend WithEvents _labelBox18 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox1 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox4 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox5 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox6 As System.Windows.Forms.TextBox
    Friend WithEvents _button38 As System.Windows.Forms.Button
    Friend WithEvents _button37 As System.Windows.Forms.Button
    Friend WithEvents _button19 As System.Windows.Forms.Button
    Friend WithEvents _button2 As System.Windows.Forms.Button
    Friend WithEvents _button20 As System.Windows.Forms.Button
    Friend WithEvents _labelBox17 As System.Windows.Forms.TextBox
    Friend WithEvents _button40 As System.Windows.Forms.Button
    Friend WithEvents _labelBox7 As System.Windows.Forms.TextBox
    Friend WithEvents _button1 As System.Windows.Forms.Button
    Friend WithEvents _labelBox8 As System.Windows.Forms.TextBox
    Friend WithEvents _button8 As System.Windows.Forms.Button
    Friend WithEvents _labelBox9 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox10 As System.Windows.Forms.TextBox
    Friend WithEvents _button43 As System.Windows.Forms.Button
    Friend WithEvents _button36 As System.Windows.Forms.Button
    Friend WithEvents _labelBox16 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox11 As System.Windows.Forms.TextBox
    Friend WithEvents _button6 As System.Windows.Forms.Button
    Friend WithEvents _labelBox12 As System.Windows.Forms.TextBox
    Friend WithEvents _button21 As System.Windows.Forms.Button
    Friend WithEvents _labelBox58 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox59 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox60 As System.Windows.Forms.TextBox
    Friend WithEvents _button22 As System.Windows.Forms.Button
    Friend WithEvents _button4 As System.Windows.Forms.Button
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _button7 As System.Windows.Forms.Button
    Friend WithEvents _button23 As System.Windows.Forms.Button
    Friend WithEvents _button33 As System.Windows.Forms.Button
    Friend WithEvents _labelBox15 As System.Windows.Forms.TextBox
    Friend WithEvents _button24 As System.Windows.Forms.Button
    Friend WithEvents _button25 As System.Windows.Forms.Button
    Friend WithEvents _button26 As System.Windows.Forms.Button
    Friend WithEvents _button27 As System.Windows.Forms.Button
    Friend WithEvents _button28 As System.Windows.Forms.Button
    Friend WithEvents _button29 As System.Windows.Forms.Button
    Friend WithEvents _button30 As System.Windows.Forms.Button
    Friend WithEvents _button41 As System.Windows.Forms.Button
    Friend WithEvents _button31 As System.Windows.Forms.Button
    ''' <summary>
    ''' This is the only control here that is neither a standard Button nor a TextBox. Its events
    ''' bind through WithEvents in the same way as the others.
    ''' </summary>
    Friend WithEvents _imageButton1 As VbPowerPack.ImageButton
    Friend WithEvents _button32 As System.Windows.Forms.Button
    Friend WithEvents _button34 As System.Windows.Forms.Button
    Friend WithEvents _labelBox13 As System.Windows.Forms.TextBox
    Friend WithEvents _labelBox14 As System.Windows.Forms.TextBox
    Friend WithEvents _button35 As System.Windows.Forms.Button
    ''' <summary>
    ''' Because this field is Shared, there is one value for the whole type rather than one per
    ''' form. A value set through one instance is seen by every other instance, and it stays after
    ''' that form closes. It is Nothing until something assigns it.
    ''' </summary>
    Public Shared LookupResult As String
    ''' <summary>
    ''' A Shared reference keeps the referenced TextBox reachable by the garbage collector for as
    ''' long as the field holds it, even after the form that owned the box is disposed. Clearing the
    ''' field to Nothing removes that hold.
    ''' </summary>
    Public Shared PrimaryTextBox As System.Windows.Forms.TextBox
    Public Shared SecondaryTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Holds components owned by this form so that Dispose can release them together. It can still
    ''' be Nothing when Dispose runs, which is why the null check is needed.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field above starts as
    ''' Nothing. Any use before that call would fail with a null reference.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The disposing argument is True when Dispose() is called explicitly and False when the call
    ''' comes from the finalizer. Managed objects such as the container are only touched in the True
    ''' case, because during finalization they may already have been collected.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        ' The base call runs whether disposing is True or False, so the Form always releases its
        ' own window resources. It comes after the container so that owned components are cleaned
        ' up before the form itself.
        MyBase.Dispose(disposing)
    End Sub
End Class
End Namespace
