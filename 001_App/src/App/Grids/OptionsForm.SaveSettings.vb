' Lets the user pick options on a dialog and records each choice as a fixed string in shared
' fields that outlive the form. Four checkbox handlers make pairs of combo boxes usable only while
' their checkbox is ticked. A save-button click runs SaveSettings, which maps every checkbox to
' one of two strings, copies combo text and index only for ticked checkboxes, empties MainForm's
' import path box and hides the dialog.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Math
Imports System.Drawing.Printing
Imports Microsoft.Win32
Namespace App.Grids
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form
    'DECLARED PUBLIC VARIABLES USED FOR INITALIZATION PURPOSES
    Public Shared LabelOne As String, LabelTwo As String, LabelThree As String, LabelFour As String, LabelFive As String, LabelSix As String, LabelSeven As String, LabelEight As String, LabelNine As String
    ''' <summary>
    ''' Shared, so the values stay readable through the class name after the dialog is hidden. Each
    ''' label and key holds one of two fixed strings picked in SaveSettings.
    ''' </summary>
    Public Shared LabelTen As String, FirstKey As String, SecondKey As String, ThirdKey As String, FourthKey As String, FirstComboText As String, SecondComboText As String, ThirdComboText As String, FourthComboText As String
    Public Shared FifthComboText As String, SixthComboText As String, SeventhComboText As String, EighthComboText As String
    ''' <summary>
    ''' Indexes come from SelectedIndex, so a combo with nothing selected stores -1. Text and index
    ''' fields are written only when the matching checkbox is ticked.
    ''' </summary>
    Public Shared FirstComboIndex As Integer, SecondComboIndex As Integer, ThirdComboIndex As Integer, FourthComboIndex As Integer, FifthComboIndex As Integer, SixthComboIndex As Integer, SeventhComboIndex As Integer, EighthComboIndex As Integer
    ''' <summary>
    ''' Each of the four CheckedChanged handlers enables a fixed pair of combo boxes while its
    ''' checkbox is ticked and disables it otherwise. A save copies only the pairs the user could
    ''' edit.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then
            Me.ComboBox1.Enabled = True
            Me.ComboBox2.Enabled = True
        Else
            Me.ComboBox1.Enabled = False
            Me.ComboBox2.Enabled = False
        End If
    End Sub
    Private Sub CheckBox11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then
            Me.ComboBox3.Enabled = True
            Me.ComboBox4.Enabled = True
        Else
            Me.ComboBox3.Enabled = False
            Me.ComboBox4.Enabled = False
        End If
    End Sub

    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            Me.ComboBox5.Enabled = True
            Me.ComboBox6.Enabled = True
        Else
            Me.ComboBox5.Enabled = False
            Me.ComboBox6.Enabled = False
        End If
    End Sub
    Private Sub CheckBox13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            Me.ComboBox7.Enabled = True
            Me.ComboBox8.Enabled = True
        Else
            Me.ComboBox7.Enabled = False
            Me.ComboBox8.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Each checkbox selects exactly one of two strings. For example, a ticked ArchiveCheck gives
    ''' LabelOne "XCD" and an unticked one gives "CD". The assignments are independent, so their
    ''' order does not matter.
    ''' </summary>
    Private Sub SaveSettings() Handles ImageButton2.Click
        'INITIALIZES SOME PUBLIC STRING VARIABLES
        If ArchiveCheck.Checked = True Then
            LabelOne = "XCD"
        Else
            LabelOne = "CD"
        End If
        If ShowTooltipsCheck.Checked = True Then
            LabelTwo = "SEi"
        Else
            LabelTwo = "Si"
        End If
        If EnableSoundCheck.Checked = True Then
            LabelFour = "XFi"
        Else
            LabelFour = "Fi"
        End If
        If EncryptCheck.Checked = True Then
            LabelFive = "XHi"
        Else
            LabelFive = "Hi"
        End If
        If VerboseCheck.Checked = True Then
            LabelSix = "XJi"
        Else
            LabelSix = "Ji"
        End If
        If DebugCheck.Checked = True Then
            LabelSeven = "XSdAdmin"
        Else
            LabelSeven = "SdAdmin"
        End If
        If ReadOnlyCheck.Checked = True Then
            LabelEight = "VmcFees"
        Else
            LabelEight = "AdminCharge"
        End If
        If AutoConnectCheck.Checked = True Then
            LabelNine = "SFCfees"
        Else
            LabelNine = "AttorneyFee"
        End If
        If CompressCheck.Checked = True Then
            LabelTen = "MiscCollectionFee"
        Else
            LabelTen = "CourtCostAwardAmount"
        End If
        If EnableLoggingCheck.Checked = True Then
            LabelThree = "ClientReimb"
        Else
            LabelThree = "RImbClientFINAL"
        End If
        ' When CheckBox10 is unticked, only FirstKey changes. The first and second combo fields
        ' keep the values from the previous save, or the defaults Nothing and 0 if no save has
        ' run.
        If CheckBox10.Checked = True Then
            FirstKey = "LassistOriginal"
            FirstComboText = ComboBox1.Text
            FirstComboIndex = ComboBox1.SelectedIndex
            SecondComboText = ComboBox2.Text
            SecondComboIndex = ComboBox2.SelectedIndex
        Else
            FirstKey = "LassistOverride"
        End If
        If CheckBox11.Checked = True Then
            SecondKey = "UnclaimFunds"
            ThirdComboText = Me.ComboBox3.Text
            ThirdComboIndex = Me.ComboBox3.SelectedIndex
            FourthComboText = Me.ComboBox4.Text
            FourthComboIndex = Me.ComboBox4.SelectedIndex
        Else
            SecondKey = "AttroneyPay"
        End If
        ' SecondKey, ThirdKey and FourthKey all fall back to the same string when unticked. That
        ' value alone does not show which pair was off.
        If CheckBox12.Checked = True Then
            ThirdKey = "ComissionAdjustmentOriginal"
            FifthComboText = ComboBox5.Text
            FifthComboIndex = ComboBox5.SelectedIndex
            SixthComboText = ComboBox6.Text
            SixthComboIndex = ComboBox6.SelectedIndex
        Else
            ThirdKey = "AttroneyPay"
        End If
        If CheckBox13.Checked = True Then
            FourthKey = "TrustDisbOriginal"
            SeventhComboText = ComboBox7.Text
            SeventhComboIndex = ComboBox7.SelectedIndex
            EighthComboText = ComboBox8.Text
            EighthComboIndex = ComboBox8.SelectedIndex
        Else
            FourthKey = "AttroneyPay"
        End If
        ' Empties the import path box on MainForm as part of every save.
        App.Dialogs.MainForm.ImportPathBox.Text = ""
        ' Hide keeps the form and its control states, so showing the same instance again presents
        ' the last ticked options and combo selections.
        Me.Hide()
    End Sub
End Class
End Namespace
