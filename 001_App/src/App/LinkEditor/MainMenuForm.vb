' Runs a main menu of twelve buttons that each open a different modal window. Every click handler
' first paints its own button yellow and repaints the other eleven in WhiteSmoke, so exactly one
' visible button looks selected, then creates a fresh dialog and blocks in ShowDialog until it
' closes. The twelfth button is shown only at load, and only when the name in
' LoginForm._lastUserBox matches a looked-up value. The seventh and ninth handlers check shared
' state first (AppState.UserRole and the same login name) and may leave early before the highlight
' moves. The ninth handler may write AppState.StartupMode.
Imports System.Windows.Forms
Imports System.Linq

Namespace App.LinkEditor
Public Class MainMenuForm

    ''' <summary>
    ''' Selection pattern repeated by every handler below: set its own button to Yellow and all
    ''' others to WhiteSmoke before opening its window, e.g. clicking First after Third leaves First
    ''' yellow and Third back in WhiteSmoke.
    ''' </summary>
    Private Sub FirstMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.Yellow
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke

        ' TwelfthMenuButton is repainted only while it is visible, so a hidden one keeps whatever
        ' colour it already had.
        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        ' A new instance is built on each click, so nothing held in a previous instance of the
        ' dialog carries over.
        Dim dialog As New App.Export.FirstMenuDialog

        ' ShowDialog makes the window modal: this handler and the menu wait until it closes, and
        ' the yellow highlight stays on this button afterwards.
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub SecondMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.Yellow
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke
        If TwelfthMenuButton.Visible = True Then
            TwelfthMenuButton.BackColor = Color.WhiteSmoke
        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        ' Same highlight-then-open sequence as the first button, here opening SecondMenuDialog.
        Dim dialog As New SecondMenuDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    ''' <summary>
    ''' Decides once, when the form loads, whether the twelfth button is offered; nothing in this
    ''' class hides it again later.
    ''' </summary>
    Private Sub MainMenuForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the typed login name is upper-cased, so the looked-up value must itself be upper
        ' case for the comparison to succeed; any mismatch leaves the button's visibility
        ' unchanged.
        If App.Controls.LoginForm._lastUserBox.Text.ToUpper = (App.Lookup.LookupTables3.GetString(393197352)) Then
            TwelfthMenuButton.Visible = True
        End If

    End Sub

    Private Sub ThirdMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.Yellow
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke

        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        ' The highlight is set before the window opens, so it already shows while the modal window
        ' is up.
        Dim dialog As New App.Grids.MainForm

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub FourthMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.Yellow
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke

        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        ' Opens FourthMenuDialog modally after the same recolouring.
        Dim dialog As New App.Login.FourthMenuDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub FifthMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke

        FifthMenuButton.BackColor = Color.Yellow

        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke

        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        ' Opens App.Forms2.MainForm2 modally after the same recolouring.
        Dim dialog As New App.Forms2.MainForm2

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub SixthMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixthMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.Yellow
        EighthMenuButton.BackColor = Color.WhiteSmoke

        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        ' Opens DataEntry.ExportForm modally after the same recolouring.
        Dim dialog As New DataEntry.ExportForm

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub EighthMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EighthMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.Yellow

        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        ' Opens App.Forms.SettingsForm modally after the same recolouring.
        Dim dialog As New App.Forms.SettingsForm

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    ''' <summary>
    ''' Unlike most handlers, this one checks the user's role before touching any colours.
    ''' </summary>
    Private Sub SeventhMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeventhMenuButton.Click

        ' When AppState.UserRole equals the looked-up text, a warning box is shown and the handler
        ' exits, so the previous selection keeps its yellow highlight and no window opens.
        If App.Controls.AppState.UserRole = (App.Lookup.LookupTables2.GetText(393197355)) Then

            System.Windows.Forms.MessageBox.Show(App.Lookup.Lexicon.GetString(393197352), App.Lookup.LookupTables5.GetString(393197355), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)
            Exit Sub

        End If

        ' Reached only when the role check above did not match.
        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke

        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.Yellow
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        Dim dialog As New App.Forms2.MainForm

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    ''' <summary>
    ''' Chooses between two windows depending on who logged in.
    ''' </summary>
    Private Sub NinthMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NinthMenuButton.Click

        ' Same comparison style as in Load: the login name is upper-cased and compared with a
        ' looked-up string.
        If App.Controls.LoginForm._lastUserBox.Text.ToUpper = (App.Lookup.StringTable.GetString(393197354)) Then

            ' StartupMode is set before the startup form is created, so that form can read the new
            ' value once it opens.
            App.Controls.AppState.StartupMode = App.Lookup.LookupTables6.GetString(393197358)
            Dim startupDialog As New ClientManagement.StartupForm
            startupDialog.ShowInTaskbar = False
            startupDialog.ShowDialog()
            ' Leaving here skips the recolouring below, so on this path the highlight does not
            ' move to the ninth button and NinthMenuDialog is never shown.
            Exit Sub

        End If

        ' Reached only when the login name did not match, the same ordinary path the other buttons
        ' take.
        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke

        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.Yellow
        TenthMenuButton.BackColor = Color.WhiteSmoke

        Dim dialog As New NinthMenuDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub TenthMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenthMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke

        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.Yellow

        ' Opens App.Dialogs.MainForm2 modally after the same recolouring.
        Dim dialog As New App.Dialogs.MainForm2

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub EleventhMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EleventhMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.Yellow
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke

        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.WhiteSmoke

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        ' Opens DataEntryApp.MainForm2 modally after the same recolouring.
        Dim dialog As New DataEntryApp.MainForm2

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    ''' <summary>
    ''' Normally reachable only once Load has made this button visible, because a hidden button
    ''' cannot be clicked.
    ''' </summary>
    Private Sub TwelfthMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwelfthMenuButton.Click

        Me.FirstMenuButton.BackColor = Color.WhiteSmoke
        SecondMenuButton.BackColor = Color.WhiteSmoke
        EleventhMenuButton.BackColor = Color.WhiteSmoke
        ThirdMenuButton.BackColor = Color.WhiteSmoke
        FourthMenuButton.BackColor = Color.WhiteSmoke
        FifthMenuButton.BackColor = Color.WhiteSmoke
        SixthMenuButton.BackColor = Color.WhiteSmoke
        EighthMenuButton.BackColor = Color.WhiteSmoke

        ' The visibility test is kept in the same form as in the other handlers, so the yellow
        ' colour is applied only while the button is shown.
        If TwelfthMenuButton.Visible = True Then

            TwelfthMenuButton.BackColor = Color.Yellow

        End If

        SeventhMenuButton.BackColor = Color.WhiteSmoke
        NinthMenuButton.BackColor = Color.WhiteSmoke
        TenthMenuButton.BackColor = Color.WhiteSmoke

        ' Opens RecordLookupForm modally once the twelfth button has been highlighted.
        Dim dialog As New Activation.RecordLookupForm

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

End Class
End Namespace
