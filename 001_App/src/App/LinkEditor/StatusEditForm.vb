' Edits one status record and writes it to MySQL. On load, whichever of SecondMenuDialog's two
' options is checked picks a loader. The loader reads rows for that dialog's key, binds five text
' boxes to the result and sets the color radios, the default radios, the three type checkboxes and
' GetRadioTen from the bound text. The radio and checkbox handlers write codes back into those
' text boxes, and the save methods send the boxes as command parameters. SubmitButton_Click syncs
' the type box, runs the insert for each checked option, refills the dialog's shared tables and
' can also store a default. Every database method opens a new connection from the login form's
' last server, user and password boxes and closes it in Finally.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.LinkEditor
Public NotInheritable Class StatusEditForm
    ''' <summary>
    ''' Shared by every instance of the form. The loaders set it just before checking GetRadioTen,
    ''' so RadioTen_CheckedChanged, which that check can raise, picks its branch from it. That
    ''' handler then overwrites it with one fixed value, and StatusEditForm_Load replaces it again
    ''' once the loader returns.
    ''' </summary>
    Public Shared _selectedStatus As String

    ' Set by addclaimstatus and addthestatus once the record has been written.
    Private _saved As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' jmo is tested first, so if both options are checked only loadtheaddclaimstatus runs. If
    ''' neither is checked nothing loads and _selectedStatus keeps whatever value it already held,
    ''' since the field is Shared.
    ''' </summary>
    Private Sub StatusEditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If SecondMenuDialog.jmo.Checked = True Then
            loadtheaddclaimstatus()
            ' Assigned after the loader returns, so later GetRadioTen toggles compare against this
            ' value, not the one the loader or RadioTen's handler left.
            _selectedStatus = StringTables.Ⴃ(1577521144)

        ElseIf SecondMenuDialog.jmp.Checked = True Then
            loadclaimstatus()
            _selectedStatus = Lexicon.Ⴃ(393197401)

        End If

    End Sub

#Region " Dataloadersssssssss... "

    ''' <summary>
    ''' Reads the rows for SecondMenuDialog.jmq, binds the five boxes to the result and then sets
    ''' the controls from the bound text. Its connection string uses the same pieces as addthestatus
    ''' and reloadstatuslist.
    ''' </summary>
    Private Sub loadtheaddclaimstatus()
        Dim searchconnection As New MySqlConnection
        Dim searchcommand As New MySqlCommand
        Dim searchadapter As New MySqlDataAdapter
        Dim searchtable As New DataTable
        Dim selection As String = LookupTables.Ⴃ(393197329)
        Dim thethings As String = LookupTables7.Ⴃ(393197382)

        ' The key is escaped with MySqlHelper.EscapeString and placed between the fixed prefix and
        ' suffix of the query text.
        thethings = thethings & MySqlHelper.EscapeString(SecondMenuDialog.jmq) & selection
        ' The login form's boxes are read each time this runs, so any change to them applies to
        ' the next query.
        searchconnection.ConnectionString = LookupTables2.jip(393197313) & App.Controls.LoginForm._lastServerBox.Text & _
                                            StringTables.Ⴃ(1577521130) & App.Controls.LoginForm._lastUserBox.Text & _
                                            StringTables.Ⴃ(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & _
                                            StringTables.Ⴃ(1577521044)

        ' The outer Try reports a failed Open and the inner Try reports a failed Fill. Neither
        ' stops the method, but a table left without columns returns before the bindings below.
        Try
            ' Only MySqlException is caught, at either level. Any other exception leaves the
            ' method, and Finally still closes the connection.
            searchconnection.Open()

            Try
                searchcommand.Connection = searchconnection
                searchcommand.CommandText = thethings
                searchadapter.SelectCommand = searchcommand
                searchadapter.Fill(searchtable)

            Catch myerror As MySqlException
                MsgBox(LookupTables3.Ⴃ(393197363) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(Lexicon.Ⴃ(393197362) & myerror.Message)

        Finally
            If searchconnection.State <> ConnectionState.Closed Then
                searchconnection.Close()
            End If
        End Try

        If searchtable.Columns.Count = 0 Then Return
        ' Each Binding ties one box property to one column of searchtable. The tests below read
        ' the text these bindings put into the boxes, so all five Adds must come first.
        Me.GetStatusTypeBox.DataBindings.Add(New Binding(LookupTables2.jip(393197344), searchtable, LookupTables7.Ⴃ(393197381)))
        Me.GetStatusColorBox.DataBindings.Add(New Binding(LookupTables5.Ⴃ(393197330), searchtable, LookupTables6.Ⴃ(393197424)))
        Me.GetStatusNameBox.DataBindings.Add(New Binding(LookupTables3.Ⴃ(393197340), searchtable, LookupTables2.jip(393197420)))
        Me.GetStatusDescriptionBox.DataBindings.Add(New Binding(LookupTables7.Ⴃ(393197338), searchtable, LookupTables5.Ⴃ(393197423)))
        Me.GetClaimStatusBox.DataBindings.Add(New Binding(LookupTables6.Ⴃ(393197342), searchtable, LookupTables3.Ⴃ(393197385)))
        ' A match checks one color radio. When that changes its state, its handler repaints
        ' GetPanelOne and rewrites GetStatusColorBox.Text, so each later test compares against
        ' whatever the handler wrote.
        If Me.GetStatusColorBox.Text = LookupTables2.jip(393197411) Then
            Me.GetRadioOne.Checked = True
        End If

        If Me.GetStatusColorBox.Text = LookupTables2.jip(393197410) Then
            Me.GetRadioTwo.Checked = True
        End If

        If Me.GetStatusColorBox.Text = LookupTables2.jip(393197409) Then
            Me.GetRadioThree.Checked = True
        End If

        If Me.GetStatusColorBox.Text = LookupTables2.jip(393197408) Then
            Me.GetRadioFour.Checked = True
        End If

        If Me.GetStatusColorBox.Text = LookupTables2.jip(393197415) Then
            Me.GetRadioFive.Checked = True
        End If

        If Me.GetStatusColorBox.Text = LookupTables2.jip(393197414) Then
            Me.GetRadioSix.Checked = True
        End If

        ' RadioSeven_CheckedChanged writes this same value, so checking the radio leaves the color
        ' box unchanged.
        If Me.GetStatusColorBox.Text = LookupTables2.jip(393197413) Then
            Me.GetRadioSeven.Checked = True
        End If

        If Me.GetStatusColorBox.Text = LookupTables2.jip(393197412) Then
            Me.GetRadioEight.Checked = True
        End If

        ' These two radios decide the value that addclaimstatus, addthestatus and
        ' savedefaultstatus send as their last parameter.
        If Me.GetClaimStatusBox.Text = LookupTables2.jip(393197403) Then
            Me.GetRadioEleven.Checked = True
        End If

        If Me.GetClaimStatusBox.Text = LookupTables2.jip(393197402) Then
            Me.GetPendingOptionRadio.Checked = True
        End If

        ' Seven tests cover every non-empty combination of the three checkboxes: each box alone,
        ' then the three pairs, then all three. _selectedStatus is set before GetRadioTen is
        ' checked because the check can raise RadioTen_CheckedChanged, which reads the field. If
        ' GetRadioTen is already checked, no event is raised.
        If Me.GetStatusTypeBox.Text = LookupTables2.jip(393197401) Then
            Me.GetCheckOne.Checked = True
            _selectedStatus = LookupTables.Ⴃ(393197322)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = LookupTables5.Ⴃ(393197422) Then
            Me.GetCheckTwo.Checked = True
            _selectedStatus = StringTable.Ⴃ(393197437)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = LookupTables3.Ⴃ(393197384) Then
            Me.GetCheckThree.Checked = True
            ' This is the value the third test in RadioTen_CheckedChanged looks for. When checking
            ' GetRadioTen raises that handler, it enables the three checkboxes without touching
            ' GetStatusTypeBox.
            _selectedStatus = LookupTables4.Ⴃ(393197418)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = LookupTables7.Ⴃ(393197380) Then
            Me.GetCheckOne.Checked = True
            Me.GetCheckTwo.Checked = True
            _selectedStatus = Lexicon.Ⴃ(393197401)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = LookupTables2.jip(393197400) Then
            Me.GetCheckOne.Checked = True
            Me.GetCheckThree.Checked = True
            _selectedStatus = StringTable.Ⴃ(393197437)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = LookupTables3.Ⴃ(393197391) Then
            Me.GetCheckTwo.Checked = True
            Me.GetCheckThree.Checked = True
            _selectedStatus = StringTables.Ⴃ(1577521144)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = LookupTables6.Ⴃ(393197431) Then
            Me.GetCheckOne.Checked = True
            Me.GetCheckTwo.Checked = True
            Me.GetCheckThree.Checked = True
            _selectedStatus = StringTable.Ⴃ(393197437)
            Me.GetRadioTen.Checked = True
        End If

        Me.GetLabelFive.Text = LookupTables.Ⴃ(393197409)

    End Sub

    ''' <summary>
    ''' Same sequence as loadtheaddclaimstatus, but keyed by SecondMenuDialog.jmr, with its own
    ''' query, columns, comparison values and connection-string pieces.
    ''' </summary>
    Private Sub loadclaimstatus()
        Dim searchconnection As New MySqlConnection
        Dim searchcommand As New MySqlCommand
        Dim searchadapter As New MySqlDataAdapter
        Dim searchtable As New DataTable
        Dim selection As String = LookupTables2.jip(393197436)
        Dim thethings As String = Lexicon.Ⴃ(393197400)

        thethings = thethings & MySqlHelper.EscapeString(SecondMenuDialog.jmr) & selection
        searchconnection.ConnectionString = StringTable.Ⴃ(393197409) & App.Controls.LoginForm._lastServerBox.Text & _
                                            LookupTables7.Ⴃ(393197499) & App.Controls.LoginForm._lastUserBox.Text & _
                                            LookupTables7.Ⴃ(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & _
                                            LookupTables7.Ⴃ(393197497)

        Try
            searchconnection.Open()

            Try
                searchcommand.Connection = searchconnection
                searchcommand.CommandText = thethings
                searchadapter.SelectCommand = searchcommand
                searchadapter.Fill(searchtable)

            Catch myerror As MySqlException
                MsgBox(StringTables.Ⴃ(1577521045) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables6.Ⴃ(393197314) & myerror.Message)

        Finally
            If searchconnection.State <> ConnectionState.Closed Then
                searchconnection.Close()
            End If
        End Try

        If searchtable.Columns.Count = 0 Then Return
        Me.GetStatusTypeBox.DataBindings.Add(New Binding(StringTable.Ⴃ(393197328), searchtable, Lexicon.Ⴃ(393197407)))
        Me.GetStatusColorBox.DataBindings.Add(New Binding(LookupTables4.Ⴃ(393197368), searchtable, LookupTables.Ⴃ(393197408)))
        Me.GetStatusNameBox.DataBindings.Add(New Binding(StringTables.Ⴃ(1577521111), searchtable, StringTable.Ⴃ(393197408)))
        Me.GetStatusDescriptionBox.DataBindings.Add(New Binding(Lexicon.Ⴃ(393197367), searchtable, LookupTables4.Ⴃ(393197417)))
        Me.GetClaimStatusBox.DataBindings.Add(New Binding(LookupTables.Ⴃ(393197328), searchtable, StringTables.Ⴃ(1577521033)))
        If Me.GetStatusColorBox.Text = StringTable.Ⴃ(393197415) Then
            Me.GetRadioOne.Checked = True
        End If

        If Me.GetStatusColorBox.Text = StringTable.Ⴃ(393197414) Then
            Me.GetRadioTwo.Checked = True
        End If

        If Me.GetStatusColorBox.Text = StringTable.Ⴃ(393197413) Then
            Me.GetRadioThree.Checked = True
        End If

        If Me.GetStatusColorBox.Text = StringTable.Ⴃ(393197420) Then
            Me.GetRadioFour.Checked = True
        End If

        If Me.GetStatusColorBox.Text = StringTable.Ⴃ(393197412) Then
            Me.GetRadioFive.Checked = True
        End If

        If Me.GetStatusColorBox.Text = StringTable.Ⴃ(393197403) Then
            Me.GetRadioSix.Checked = True
        End If

        If Me.GetStatusColorBox.Text = StringTable.Ⴃ(393197402) Then
            Me.GetRadioSeven.Checked = True
        End If

        ' RadioEight_CheckedChanged writes this same value, so after the check the color box keeps
        ' it.
        If Me.GetStatusColorBox.Text = StringTable.Ⴃ(393197401) Then
            Me.GetRadioEight.Checked = True
        End If

        If Me.GetClaimStatusBox.Text = StringTable.Ⴃ(393197400) Then
            Me.GetRadioEleven.Checked = True
        End If

        If Me.GetClaimStatusBox.Text = StringTable.Ⴃ(393197407) Then
            Me.GetPendingOptionRadio.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = StringTable.Ⴃ(393197406) Then
            Me.GetCheckOne.Checked = True
            _selectedStatus = LookupTables2.jip(393197337)
            Me.GetRadioTen.Checked = True
        End If

        ' GroupOne_MouseLeave writes this same value when only GetCheckTwo is checked.
        If Me.GetStatusTypeBox.Text = LookupTables4.Ⴃ(393197416) Then
            Me.GetCheckTwo.Checked = True
            _selectedStatus = LookupTables5.Ⴃ(393197333)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = StringTables.Ⴃ(1577521034) Then
            Me.GetCheckThree.Checked = True
            ' This matches the fourth test in RadioTen_CheckedChanged. That test acts only when
            ' GetRadioTen is unchecked, so it does nothing while the radio is being checked just
            ' below.
            _selectedStatus = LookupTables3.Ⴃ(393197334)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = Lexicon.Ⴃ(393197406) Then
            Me.GetCheckOne.Checked = True
            Me.GetCheckTwo.Checked = True
            _selectedStatus = LookupTables6.Ⴃ(393197430)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = StringTable.Ⴃ(393197405) Then
            Me.GetCheckOne.Checked = True
            Me.GetCheckThree.Checked = True
            _selectedStatus = LookupTables5.Ⴃ(393197333)
            Me.GetRadioTen.Checked = True
        End If

        If Me.GetStatusTypeBox.Text = StringTables.Ⴃ(1577521035) Then
            Me.GetCheckTwo.Checked = True
            Me.GetCheckThree.Checked = True
            _selectedStatus = LookupTables7.Ⴃ(393197412)
            Me.GetRadioTen.Checked = True
        End If

        ' GroupOne_MouseLeave writes this same value when all three checkboxes are checked.
        If Me.GetStatusTypeBox.Text = LookupTables.Ⴃ(393197415) Then
            Me.GetCheckOne.Checked = True
            Me.GetCheckTwo.Checked = True
            Me.GetCheckThree.Checked = True
            _selectedStatus = LookupTables5.Ⴃ(393197333)
            Me.GetRadioTen.Checked = True
        End If

        Me.GetLabelFive.Text = LookupTables2.jip(393197407)

    End Sub

#End Region

    ''' <summary>
    ''' The color handlers share one pattern. Only the radio being checked acts: it sets
    ''' GetPanelOne's color and the code in GetStatusColorBox that the save methods send. A radio
    ''' losing its check does nothing.
    ''' </summary>
    Private Sub RadioOne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRadioOne.CheckedChanged

        If (Me.GetRadioOne.Checked) Then
            GetPanelOne.BackColor = Color.Transparent
            GetStatusColorBox.Text = StringTables.Ⴃ(1577521076)

        End If
    End Sub

    Private Sub RadioTwo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRadioTwo.CheckedChanged

        If (Me.GetRadioTwo.Checked) Then
            GetPanelOne.BackColor = Color.Red
            GetStatusColorBox.Text = LookupTables7.Ⴃ(393197496)

        End If
    End Sub

    Private Sub RadioThree_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRadioThree.CheckedChanged

        If (Me.GetRadioThree.Checked) Then
            GetPanelOne.BackColor = Color.LightGreen
            GetStatusColorBox.Text = Lexicon.Ⴃ(393197405)

        End If
    End Sub

    Private Sub RadioFour_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRadioFour.CheckedChanged

        If (Me.GetRadioFour.Checked) Then
            GetPanelOne.BackColor = Color.WhiteSmoke
            GetStatusColorBox.Text = LookupTables6.Ⴃ(393197429)

        End If
    End Sub

    Private Sub RadioFive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRadioFive.CheckedChanged

        If (Me.GetRadioFive.Checked) Then
            GetPanelOne.BackColor = Color.LightSteelBlue
            GetStatusColorBox.Text = LookupTables.Ⴃ(393197414)

        End If

    End Sub

    Private Sub RadioSeven_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRadioSeven.CheckedChanged

        If (Me.GetRadioSeven.Checked) Then
            GetPanelOne.BackColor = Color.LightGray
            GetStatusColorBox.Text = LookupTables2.jip(393197413)
        End If
    End Sub

    Private Sub RadioEight_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRadioEight.CheckedChanged

        If (Me.GetRadioEight.Checked) Then
            GetPanelOne.BackColor = Color.Yellow
            GetStatusColorBox.Text = StringTable.Ⴃ(393197401)

        End If
    End Sub

    Private Sub RadioSix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRadioSix.CheckedChanged

        If (Me.GetRadioSix.Checked) Then
            GetPanelOne.BackColor = Color.Orange
            GetStatusColorBox.Text = LookupTables5.Ⴃ(393197421)

        End If
    End Sub

    ''' <summary>
    ''' Writes the same type value that RadioTen_CheckedChanged writes when it clears the
    ''' checkboxes. While GetRadioNine is checked, GroupOne_MouseLeave returns early, so this value
    ''' survives SubmitButton_Click.
    ''' </summary>
    Private Sub RadioNine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRadioNine.CheckedChanged

        If (Me.GetRadioNine.Checked) Then

            GetStatusTypeBox.Text = Lexicon.Ⴃ(393197404)

        End If
    End Sub

    ''' <summary>
    ''' Runs four independent tests on GetRadioTen's state and _selectedStatus. The first and third
    ''' act when the radio is checked and enable the checkboxes. The second and fourth act when it
    ''' is unchecked, disabling and clearing them. Only the first two also write GetStatusTypeBox.
    ''' </summary>
    Private Sub RadioTen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetRadioTen.CheckedChanged

        If (Me.GetRadioTen.Checked And _selectedStatus = LookupTables5.Ⴃ(393197420)) Then

            GetCheckOne.Enabled = True
            GetCheckTwo.Enabled = True
            GetCheckThree.Enabled = True
            GetCheckOne.Enabled = True
            GetCheckTwo.Enabled = True
            GetCheckThree.Enabled = True

            GetStatusTypeBox.Text = LookupTables2.jip(393197406)

        End If
        If (Not Me.GetRadioTen.Checked And _selectedStatus = LookupTables.Ⴃ(393197413)) Then

            GetCheckOne.Enabled = False
            GetCheckTwo.Enabled = False
            GetCheckThree.Enabled = False

            ' Clearing the checks, not only disabling the boxes, makes the next
            ' GroupOne_MouseLeave fall through to its no-box value.
            GetCheckOne.Checked = False
            GetCheckTwo.Checked = False
            GetCheckThree.Checked = False

            GetStatusTypeBox.Text = Lexicon.Ⴃ(393197404)

        End If
        If (Me.GetRadioTen.Checked And _selectedStatus = LookupTables4.Ⴃ(393197418)) Then

            GetCheckOne.Enabled = True
            GetCheckTwo.Enabled = True
            GetCheckThree.Enabled = True
            GetCheckOne.Enabled = True
            GetCheckTwo.Enabled = True
            GetCheckThree.Enabled = True

        End If
        If (Not Me.GetRadioTen.Checked And _selectedStatus = LookupTables3.Ⴃ(393197334)) Then

            GetCheckOne.Enabled = False
            GetCheckTwo.Enabled = False
            GetCheckThree.Enabled = False

            GetCheckOne.Checked = False
            GetCheckTwo.Checked = False
            GetCheckThree.Checked = False

        End If

        ' Reached on every call, so a value a loader sets can steer at most the first toggle after
        ' it is set. Toggles after that compare against this fixed value.
        _selectedStatus = LookupTables7.Ⴃ(393197503)

    End Sub

    ''' <summary>
    ''' Checkbox changes reach GetStatusTypeBox only through this handler. It runs when the pointer
    ''' leaves the group and again from SubmitButton_Click before saving.
    ''' </summary>
    Private Sub GroupOne_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetGroupOne.MouseLeave

        ' While GetRadioNine is checked, the type box keeps the value RadioNine_CheckedChanged
        ' wrote.
        If Me.GetRadioNine.Checked Then
            Return
        End If

        ' Trace with GetCheckOne and GetCheckThree checked: the ElseIf chain stores CheckOne's
        ' value, the One-and-Three test then overwrites it, and the Two-and-Three and all-three
        ' tests fail, so the pair value stays. With all three checked, each pair test overwrites
        ' in turn and the last test sets the final value.
        If Me.GetCheckOne.Checked Then
            Me.GetStatusTypeBox.Text = LookupTables7.Ⴃ(393197502)
        ElseIf Me.GetCheckTwo.Checked Then
            Me.GetStatusTypeBox.Text = LookupTables4.Ⴃ(393197416)
        ElseIf Me.GetCheckThree.Checked Then
            Me.GetStatusTypeBox.Text = LookupTables2.jip(393197405)
        Else
            Me.GetStatusTypeBox.Text = StringTable.Ⴃ(393197404)
        End If

        If (Me.GetCheckOne.Checked And Me.GetCheckTwo.Checked) Then
            Me.GetStatusTypeBox.Text = StringTables.Ⴃ(1577521077)
        End If

        If (Me.GetCheckOne.Checked And Me.GetCheckThree.Checked) Then
            Me.GetStatusTypeBox.Text = LookupTables.Ⴃ(393197412)
        End If

        If (Me.GetCheckTwo.Checked And Me.GetCheckThree.Checked) Then
            Me.GetStatusTypeBox.Text = LookupTables4.Ⴃ(393197423)
        End If

        If (Me.GetCheckOne.Checked And Me.GetCheckTwo.Checked And Me.GetCheckThree.Checked) Then
            Me.GetStatusTypeBox.Text = LookupTables.Ⴃ(393197415)
        End If

    End Sub

#Region " VALUE AND CANCEL BUTTONS "

    ''' <summary>
    ''' Unlike SubmitButton_Click, this runs no validation and writes nothing. Hide keeps the form
    ''' instance and its control values.
    ''' </summary>
    Private Sub SaveButton_Click() Handles GetSaveButton.Click
        Me.Hide()
    End Sub

    Private Sub SubmitButton_Click() Handles GetSubmitButton.Click

        ' With GetRadioTen checked, at least one type checkbox must be set. Otherwise nothing is
        ' saved and the form stays open.
        If (Me.GetRadioTen.Checked And Not Me.GetCheckOne.Checked And Not Me.GetCheckTwo.Checked And Not Me.GetCheckThree.Checked) Then
            MessageBox.Show(LookupTables.Ⴃ(393197403), LookupTables3.Ⴃ(393197390), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        ' Called directly so the type box matches the current checkboxes even if the pointer never
        ' left the group.
        GroupOne_MouseLeave(Nothing, System.EventArgs.Empty)

        ' These are separate Ifs, not ElseIf, so if both are checked both saves and both reloads
        ' run. A failed save leaves the form open without reloading.
        If SecondMenuDialog.jmo.Checked Then
            addclaimstatus()
            If Not _saved Then Return
            reloadclaimstatuslist()
        End If

        If SecondMenuDialog.jmp.Checked Then
            addthestatus()
            If Not _saved Then Return
            reloadstatuslist()
        End If

        ' Reached only after every selected insert succeeded, because a failure returned above.
        If Me.GetConfirmCheck.Checked Then
            savedefaultstatus()
        End If

        Me.Hide()

    End Sub

#End Region

    ''' <summary>
    ''' Sends the name, type, color and default value with its own command text. The default-value
    ''' expressions are the same ones addthestatus uses. A MySqlException is shown but not reported
    ''' back, so SubmitButton_Click hides the form either way.
    ''' </summary>
    Private Sub savedefaultstatus()
        Dim addconnection As New MySqlConnection
        Dim addcommand As New MySqlCommand
        Dim addadapter As New MySqlDataAdapter
        Dim thevalue As String
        ' If both radios are checked, the pending value wins because it is assigned second.
        If Me.GetRadioEleven.Checked Then
            thevalue = LookupTables4.Ⴃ(393197422)
        End If
        If Me.GetPendingOptionRadio.Checked Then
            thevalue = StringTables.Ⴃ(1577521078)
        End If

        addconnection.ConnectionString = LookupTables5.Ⴃ(393197375) & App.Controls.LoginForm._lastServerBox.Text & _
                                         Lexicon.Ⴃ(393197369) & App.Controls.LoginForm._lastUserBox.Text & _
                                         Lexicon.Ⴃ(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & _
                                         Lexicon.Ⴃ(393197375)
        addcommand.Connection = addconnection
        addcommand.CommandText = LookupTables2.jip(393197404)
        addcommand.Parameters.Add(LookupTables7.Ⴃ(393197501), Me.GetStatusNameBox.Text)
        addcommand.Parameters.Add(LookupTables3.Ⴃ(393197389), Me.GetStatusTypeBox.Text)
        addcommand.Parameters.Add(LookupTables5.Ⴃ(393197411), Me.GetStatusColorBox.Text)
        addcommand.Parameters.Add(LookupTables2.jip(393197395), thevalue)
        Try
            addconnection.Open()
            addcommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(LookupTables4.Ⴃ(393197312) & myerror.Message)
        Finally
            If addconnection.State <> ConnectionState.Closed Then
                addconnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Checks the four fields in order against one fixed value. The first match shows its message,
    ''' moves focus to that box and returns before any connection opens. The Return leaves _saved
    ''' unset, so SubmitButton_Click stops and keeps the form open.
    ''' </summary>
    Private Sub addclaimstatus()
        ' Reset first so a success from an earlier Submit cannot let SubmitButton_Click continue
        ' after this call fails.
        _saved = False
        If Me.GetStatusNameBox.Text = StringTable.Ⴃ(393197363) Then
            MessageBox.Show(LookupTables6.Ⴃ(393197428), LookupTables4.Ⴃ(393197361), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.GetStatusNameBox.Focus()
            Return
        End If
        If Me.GetStatusColorBox.Text = StringTable.Ⴃ(393197363) Then
            MessageBox.Show(LookupTables6.Ⴃ(393197419), LookupTables4.Ⴃ(393197361), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.GetStatusColorBox.Focus()
            Return
        End If
        If Me.GetStatusTypeBox.Text = StringTable.Ⴃ(393197363) Then
            MessageBox.Show(LookupTables6.Ⴃ(393197418), LookupTables4.Ⴃ(393197361), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.GetStatusTypeBox.Focus()
            Return
        End If
        If Me.GetStatusDescriptionBox.Text = StringTable.Ⴃ(393197363) Then
            MessageBox.Show(LookupTables6.Ⴃ(393197417), LookupTables4.Ⴃ(393197361), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.GetStatusDescriptionBox.Focus()
            Return
        End If

        Dim addconnection As New MySqlConnection
        Dim addcommand As New MySqlCommand
        Dim addadapter As New MySqlDataAdapter

        ' Built from the same pieces as reloadclaimstatuslist, which runs right after a successful
        ' insert.
        addconnection.ConnectionString = LookupTables.Ⴃ(393197360) & App.Controls.LoginForm._lastServerBox.Text & _
                                         LookupTables3.Ⴃ(393197366) & App.Controls.LoginForm._lastUserBox.Text & _
                                         LookupTables3.Ⴃ(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & _
                                         LookupTables3.Ⴃ(393197364)
        addcommand.Connection = addconnection
        Dim thevalue As String
        If Me.GetRadioEleven.Checked Then
            thevalue = LookupTables5.Ⴃ(393197410)
        End If
        If Me.GetPendingOptionRadio.Checked Then
            thevalue = LookupTables3.Ⴃ(393197388)
        End If
        Try
            addconnection.Open()
            addcommand.CommandText = Lexicon.Ⴃ(393197395)
            addcommand.Prepare()
            ' Six parameters: the key from SecondMenuDialog.jmq, the four text boxes, and the
            ' default value chosen from the two radios above.
            addcommand.Parameters.Add(LookupTables.Ⴃ(393197438), SecondMenuDialog.jmq)
            addcommand.Parameters.Add(StringTable.Ⴃ(393197395), Me.GetStatusNameBox.Text)
            addcommand.Parameters.Add(LookupTables.Ⴃ(393197402), Me.GetStatusColorBox.Text)
            addcommand.Parameters.Add(Lexicon.Ⴃ(393197394), Me.GetStatusTypeBox.Text)
            addcommand.Parameters.Add(StringTables.Ⴃ(1577521079), Me.GetStatusDescriptionBox.Text)
            addcommand.Parameters.Add(LookupTables4.Ⴃ(393197421), thevalue)
            addcommand.ExecuteNonQuery()
            ' Set only after ExecuteNonQuery returns. A MySqlException skips this line, so
            ' SubmitButton_Click stops, and any other exception leaves the method uncaught.
            _saved = True

        Catch myerror As MySqlException
            MsgBox(LookupTables2.jip(393197394) & myerror.Message)
        Finally
            If addconnection.State <> ConnectionState.Closed Then
                addconnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same validation and insert pattern as addclaimstatus, with its own empty-value test,
    ''' messages and command, keyed by SecondMenuDialog.jmr. Its connection string uses the same
    ''' pieces as reloadstatuslist, and _saved follows the same rule.
    ''' </summary>
    Private Sub addthestatus()
        _saved = False
        If Me.GetStatusNameBox.Text = LookupTables5.Ⴃ(393197341) Then
            MessageBox.Show(LookupTables.Ⴃ(393197401), LookupTables3.Ⴃ(393197379), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.GetStatusNameBox.Focus()
            Return
        End If
        If Me.GetStatusColorBox.Text = LookupTables5.Ⴃ(393197341) Then
            MessageBox.Show(LookupTables.Ⴃ(393197400), LookupTables3.Ⴃ(393197379), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.GetStatusColorBox.Focus()
            Return
        End If
        If Me.GetStatusTypeBox.Text = LookupTables5.Ⴃ(393197341) Then
            MessageBox.Show(LookupTables.Ⴃ(393197407), LookupTables3.Ⴃ(393197379), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.GetStatusTypeBox.Focus()
            Return
        End If
        If Me.GetStatusDescriptionBox.Text = LookupTables5.Ⴃ(393197341) Then
            MessageBox.Show(LookupTables.Ⴃ(393197406), LookupTables3.Ⴃ(393197379), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.GetStatusDescriptionBox.Focus()
            Return
        End If

        Dim addconnection As New MySqlConnection
        Dim addcommand As New MySqlCommand
        Dim addadapter As New MySqlDataAdapter

        addconnection.ConnectionString = LookupTables2.jip(393197313) & App.Controls.LoginForm._lastServerBox.Text & _
                                         StringTables.Ⴃ(1577521130) & App.Controls.LoginForm._lastUserBox.Text & _
                                         StringTables.Ⴃ(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & _
                                         StringTables.Ⴃ(1577521044)
        addcommand.Connection = addconnection
        Dim thevalue As String
        If Me.GetRadioEleven.Checked Then
            thevalue = LookupTables4.Ⴃ(393197422)
        End If
        If Me.GetPendingOptionRadio.Checked Then
            thevalue = StringTables.Ⴃ(1577521078)
        End If
        Try
            addconnection.Open()
            addcommand.CommandText = LookupTables6.Ⴃ(393197416)
            addcommand.Prepare()
            addcommand.Parameters.Add(LookupTables2.jip(393197393), SecondMenuDialog.jmr)
            addcommand.Parameters.Add(LookupTables5.Ⴃ(393197409), Me.GetStatusNameBox.Text)
            addcommand.Parameters.Add(LookupTables2.jip(393197392), Me.GetStatusColorBox.Text)
            addcommand.Parameters.Add(LookupTables6.Ⴃ(393197423), Me.GetStatusTypeBox.Text)
            addcommand.Parameters.Add(LookupTables7.Ⴃ(393197500), Me.GetStatusDescriptionBox.Text)
            addcommand.Parameters.Add(LookupTables3.Ⴃ(393197378), thevalue)
            addcommand.ExecuteNonQuery()
            _saved = True

        Catch myerror As MySqlException
            MsgBox(StringTable.Ⴃ(393197426) & myerror.Message)
        Finally
            If addconnection.State <> ConnectionState.Closed Then
                addconnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Refills SecondMenuDialog.jmm after a claim-status insert. Clear runs before connecting, so
    ''' if Open or Fill fails, jmm is left empty rather than holding the old rows.
    ''' </summary>
    Private Sub reloadclaimstatuslist()
        Dim searchconnection As New MySqlConnection
        Dim searchcommand As New MySqlCommand
        Dim searchadapter As New MySqlDataAdapter
        SecondMenuDialog.jmm.Clear()
        Dim thethings As String = LookupTables2.jip(393197399)

        searchconnection.ConnectionString = LookupTables.Ⴃ(393197360) & App.Controls.LoginForm._lastServerBox.Text & _
                                            LookupTables3.Ⴃ(393197366) & App.Controls.LoginForm._lastUserBox.Text & _
                                            LookupTables3.Ⴃ(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & _
                                            LookupTables3.Ⴃ(393197364)
        Try
            searchconnection.Open()

            Try
                searchcommand.Connection = searchconnection
                searchcommand.CommandText = thethings
                searchadapter.SelectCommand = searchcommand
                searchadapter.Fill(SecondMenuDialog.jmm)

            Catch myerror As MySqlException
                MsgBox(LookupTables7.Ⴃ(393197385) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables.Ⴃ(393197418) & myerror.Message)

        Finally
            If searchconnection.State <> ConnectionState.Closed Then
                searchconnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same refresh for SecondMenuDialog.jmn after addthestatus. A failed Open or Fill likewise
    ''' leaves jmn empty, because Clear has already run.
    ''' </summary>
    Private Sub reloadstatuslist()
        Dim searchconnection As New MySqlConnection
        Dim searchcommand As New MySqlCommand
        Dim searchadapter As New MySqlDataAdapter
        SecondMenuDialog.jmn.Clear()
        Dim thethings As String = StringTable.Ⴃ(393197394)

        searchconnection.ConnectionString = LookupTables2.jip(393197313) & App.Controls.LoginForm._lastServerBox.Text & _
                                            StringTables.Ⴃ(1577521130) & App.Controls.LoginForm._lastUserBox.Text & _
                                            StringTables.Ⴃ(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & _
                                            StringTables.Ⴃ(1577521044)
        Try
            searchconnection.Open()

            Try
                searchcommand.Connection = searchconnection
                searchcommand.CommandText = thethings
                searchadapter.SelectCommand = searchcommand
                searchadapter.Fill(SecondMenuDialog.jmn)

            Catch myerror As MySqlException
                MsgBox(Lexicon.Ⴃ(393197370) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables2.jip(393197375) & myerror.Message)

        Finally
            If searchconnection.State <> ConnectionState.Closed Then
                searchconnection.Close()
            End If
        End Try
    End Sub

End Class
End Namespace
