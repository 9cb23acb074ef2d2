' Fills this form from values already entered on the main billing form, binds six text boxes to
' rows read from MySQL, and computes a share of a paid amount. The Load handler copies figures
' into labels, sets a check box, calls LoadDataAndBind, and calls RunCalculation only for one
' selected kind. CalculateTotals reads the label texts back as numbers, so it depends on Load
' having written parseable values into Label3 and Label5.
Imports MySql.Data.MySqlClient

Namespace App.Ui
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Thirteen label pairs follow one rule. If the trimmed source text equals a looked-up marker
    ''' text, the label gets a fixed looked-up text. Otherwise the text is converted with CDbl and
    ''' re-formatted with a looked-up format. Text that is neither the marker nor a number makes
    ''' CDbl raise InvalidCastException, which ends the handler before the later steps.
    ''' </summary>
    Private Sub MainForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Global.Billing.MainForm.EntryTextBox78.Text.Trim = MessageTexts.FifthErrorTexts.GetText(393197341) Then
            Label3.Text = CaptionTexts.ErrorCaptions.GetText(1577520804)
        Else
            Dim amount1 As Double = CDbl(Global.Billing.MainForm.EntryTextBox78.Text)
            Label3.Text = Format(amount1, MessageTexts.FifthErrorTexts.GetText(393197061))
        End If
        If Global.Billing.MainForm.EntryTextBox71.Text.Trim = MessageTexts.SharedErrorTexts.GetText(393197357) Then
            Label4.Text = MessageTexts.SeventhErrorTexts.GetText(393197102)
        Else
            Dim amount2 As Double = CDbl(Global.Billing.MainForm.EntryTextBox71.Text)
            Label4.Text = Format(amount2, MessageTexts.SharedErrorTexts.GetText(393197273))
        End If
        If Global.Billing.MainForm.CategoryBox2.Text.Trim = MessageTexts.EighthErrorTexts.GetText(393197354) Then
            Label5.Text = MessageTexts.ThirdErrorTexts.GetText(393197307)
        Else
            Dim amount3 As Double = CDbl(Global.Billing.MainForm.CategoryBox2.Text)
            Label5.Text = Format(amount3, MessageTexts.SharedErrorTexts.GetText(393197273))
        End If
        If Global.Billing.MainForm.EntryTextBox32.Text.Trim = MessageTexts.SharedErrorTexts.GetText(393197357) Then
            Label7.Text = MessageTexts.SeventhErrorTexts.GetText(393197102)
        Else
            Dim amount4 As Double = CDbl(Global.Billing.MainForm.EntryTextBox32.Text)
            Label7.Text = Format(amount4, MessageTexts.FifthErrorTexts.GetText(393197271))
        End If
        If Global.Billing.MainForm.EntryTextBox33.Text.Trim = MessageTexts.FifthErrorTexts.GetText(393197341) Then
            Label15.Text = CaptionTexts.ErrorCaptions.GetText(1577520686)
        Else
            Dim amount5 As Double = CDbl(Global.Billing.MainForm.EntryTextBox33.Text)
            Label15.Text = Format(amount5, MessageTexts.SecondErrorTexts.GetText(393197278))
        End If
        If Global.Billing.MainForm.EntryTextBox34.Text.Trim = MessageTexts.SecondErrorTexts.GetText(393197369) Then
            Label16.Text = MessageTexts.SixthErrorTexts.GetText(393197196)
        Else
            Dim amount6 As Double = CDbl(Global.Billing.MainForm.EntryTextBox34.Text)
            Label16.Text = Format(amount6, MessageTexts.FourthErrorTexts.GetText(393197256))
        End If
        If Global.Billing.MainForm.EntryTextBox35.Text.Trim = MessageTexts.FourthErrorTexts.GetText(393197369) Then
            Label17.Text = MessageTexts.FirstErrorTexts.GetText(393197112)
        Else
            Dim amount7 As Double = CDbl(Global.Billing.MainForm.EntryTextBox35.Text)
            Label17.Text = Format(amount7, MessageTexts.EighthErrorTexts.GetText(393197276))
        End If
        If Global.Billing.MainForm.CityBox2.Text.Trim = MessageTexts.EighthErrorTexts.GetText(393197354) Then
            Label18.Text = MessageTexts.ThirdErrorTexts.GetText(393197307)
        Else
            Dim amount8 As Double = CDbl(Global.Billing.MainForm.CityBox2.Text)
            Label18.Text = Format(amount8, MessageTexts.SharedErrorTexts.GetText(393197273))
        End If
        If Global.Billing.MainForm.EntryTextBox37.Text.Trim = MessageTexts.SharedErrorTexts.GetText(393197357) Then
            Label19.Text = MessageTexts.SeventhErrorTexts.GetText(393197102)
        Else
            Dim amount9 As Double = CDbl(Global.Billing.MainForm.EntryTextBox37.Text)
            Label19.Text = Format(amount9, MessageTexts.FifthErrorTexts.GetText(393197271))
        End If
        If Global.Billing.MainForm.BatchBox.Text.Trim = MessageTexts.FifthErrorTexts.GetText(393197341) Then
            TitleLabel.Text = CaptionTexts.ErrorCaptions.GetText(1577520686)
        Else
            Dim amount10 As Double = CDbl(Global.Billing.MainForm.BatchBox.Text)
            TitleLabel.Text = Format(amount10, MessageTexts.SecondErrorTexts.GetText(393197278))
        End If
        If Global.Billing.MainForm.EmailBox2.Text.Trim = MessageTexts.SecondErrorTexts.GetText(393197369) Then
            StatusLabel2.Text = MessageTexts.SixthErrorTexts.GetText(393197196)
        Else
            Dim amount11 As Double = CDbl(Global.Billing.MainForm.EmailBox2.Text)
            StatusLabel2.Text = Format(amount11, MessageTexts.FourthErrorTexts.GetText(393197256))
        End If
        If Global.Billing.MainForm.EntryTextBox41.Text.Trim = MessageTexts.FourthErrorTexts.GetText(393197369) Then
            FooterLabel.Text = MessageTexts.FirstErrorTexts.GetText(393197112)
        Else
            Dim amount12 As Double = CDbl(Global.Billing.MainForm.EntryTextBox41.Text)
            FooterLabel.Text = Format(amount12, MessageTexts.EighthErrorTexts.GetText(393197276))
        End If
        If Global.Billing.MainForm.EntryTextBox42.Text.Trim = MessageTexts.EighthErrorTexts.GetText(393197354) Then
            DetailLabel.Text = MessageTexts.ThirdErrorTexts.GetText(393197307)
        Else
            Dim amount13 As Double = CDbl(Global.Billing.MainForm.EntryTextBox42.Text)
            DetailLabel.Text = Format(amount13, MessageTexts.SharedErrorTexts.GetText(393197273))
        End If
        ' Label6 is not parsed as a number: the raw text is shown with a looked-up suffix
        ' appended.
        If Global.Billing.MainForm.EntryTextBox73.Text.Trim = MessageTexts.SharedErrorTexts.GetText(393197357) Then
            Label6.Text = MessageTexts.SeventhErrorTexts.GetText(393197276)
        Else
            Label6.Text = Global.Billing.MainForm.EntryTextBox73.Text + MessageTexts.SecondErrorTexts.GetText(393197277)
        End If
        ' Three separate exact comparisons, without Trim, check the box when any of three
        ' looked-up texts matches. None of them clears it, so with no match the box keeps its
        ' designer state.
        If Global.Billing.MainForm.EntryTextBox76.Text = MessageTexts.FirstErrorTexts.GetText(393197225) Then
            AgreeCheckBox.Checked = True
        End If
        If Global.Billing.MainForm.EntryTextBox76.Text = MessageTexts.EighthErrorTexts.GetText(393197267) Then
            AgreeCheckBox.Checked = True
        End If
        If Global.Billing.MainForm.EntryTextBox76.Text = MessageTexts.SixthErrorTexts.GetText(393197139) Then
            AgreeCheckBox.Checked = True
        End If
        ' Binding runs on every load, before the kind check, so the bound boxes are filled whether
        ' or not RunCalculation is called.
        LoadDataAndBind()
        If Global.Billing.MainForm.SelectedKind = MessageTexts.SixthErrorTexts.GetText(393197401) Then
            RunCalculation()
            ' The close button turns yellow, the error label appears and the auto-save timer
            ' starts only when both the kind and the current user match looked-up texts.
            If CurrentUser = CaptionTexts.ErrorCaptions.GetText(1577521144) Then
                CloseButton.Text = MessageTexts.EighthErrorTexts.GetText(393197266)
                CloseButton.BackColor = Color.Yellow
                ErrorLabel.Visible = True
                AutoSaveTimer.Start()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Call this once per form. A second call would bind each box's property a second time, which
    ''' DataBindings.Add rejects with ArgumentException.
    ''' </summary>
    Private Sub LoadDataAndBind()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim table As New DataTable
        Dim unusedText As String = MessageTexts.FifthErrorTexts.GetText(393197369)
        Dim query As String = MessageTexts.FirstErrorTexts.GetText(393197561)
        ' The server, user and password texts last entered on the login form are joined with
        ' looked-up separator texts, inserted exactly as typed.
        connection.ConnectionString = MessageTexts.SixthErrorTexts.GetText(393197360) & Global.App.Controls.LoginForm._lastServerBox.Text & MessageTexts.FifthErrorTexts.GetText(393197360) & Global.App.Controls.LoginForm._lastUserBox.Text & MessageTexts.FifthErrorTexts.GetText(393197367) & Global.App.Controls.LoginForm._lastPasswordBox.Text & MessageTexts.FifthErrorTexts.GetText(393197366)
        Try
            connection.Open()
            ' The inner Try reports a MySqlException from the fill or binding, and the outer one
            ' reports a failure from Open. Other exception types pass to the caller after Finally
            ' closes the connection.
            Try
                command.Connection = connection
                command.CommandText = query
                adapter.SelectCommand = command
                adapter.Fill(table)
                ' BindingContext returns the form's CurrencyManager for the table. The bindings
                ' below share that manager, so all six boxes show the same current row, which is
                ' the first row after the fill.
                Dim rowCount As Integer = BindingContext(table).Count
                Dim rowCountText As String = rowCount.ToString
                ' Each Binding ties the control property named by the first looked-up text to the
                ' column named by the second. A name that matches nothing raises
                ' ArgumentException, which the MySqlException handlers do not catch.
                MiddleNameBox.DataBindings.Add(New System.Windows.Forms.Binding(MessageTexts.FifthErrorTexts.GetText(393197330), table, MessageTexts.EighthErrorTexts.GetText(393197265)))
                LastNameBox.DataBindings.Add(New System.Windows.Forms.Binding(MessageTexts.SecondErrorTexts.GetText(393197340), table, MessageTexts.SharedErrorTexts.GetText(393197272)))
                FirstNameBox.DataBindings.Add(New System.Windows.Forms.Binding(MessageTexts.FourthErrorTexts.GetText(393197338), table, MessageTexts.FifthErrorTexts.GetText(393197270)))
                OrderBox.DataBindings.Add(New System.Windows.Forms.Binding(MessageTexts.EighthErrorTexts.GetText(393197342), table, MessageTexts.SecondErrorTexts.GetText(393197276)))
                QuantityBox.DataBindings.Add(New System.Windows.Forms.Binding(MessageTexts.SharedErrorTexts.GetText(393197344), table, MessageTexts.FourthErrorTexts.GetText(393197539)))
                PriceBox.DataBindings.Add(New System.Windows.Forms.Binding(MessageTexts.FifthErrorTexts.GetText(393197330), table, MessageTexts.EighthErrorTexts.GetText(393197469)))
            Catch bindError As MySqlException
                MsgBox(MessageTexts.ThirdErrorTexts.GetText(393197361) & bindError.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show(MessageTexts.SecondErrorTexts.GetText(393197367) & ex.Message)
        Finally
            ' Close the connection.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        AnimationTimer.Start()
    End Sub

    ''' <summary>
    ''' Label3, Label5 and QuantityBox must hold numeric text, or the conversions throw.
    ''' </summary>
    Private Sub CalculateTotals()
        CheckBox2.Checked = True
        Dim paid As Decimal = CDec(Label3.Text)
        Dim due As Decimal = CDec(Label5.Text)
        Dim percent As Double = CDbl(QuantityBox.Text)
        ' Worked example: paid 200 and percent 15 give a product of 3000 and a share of 30.
        Dim product As Double = Convert.ToDouble(paid) * percent
        Dim share As Double = product / 100
        ' Math.Round on a Double rounds midpoints to even, and the result is widened implicitly to
        ' Decimal. Converting back through ToString gives a Double for Format.
        Dim rounded As Decimal = Math.Round(share, 2)
        Dim roundedValue As Double = CDbl(rounded.ToString)
        ' With paid 200 below due 500, NameTextBox shows 30 in the looked-up format. Remainder
        ' becomes 200 - 30 = 170, provided the formatted text parses back with CDbl.
        If paid < due Then
            NameTextBox.Text = Format(roundedValue, MessageTexts.FirstErrorTexts.GetText(393197279))
            Remainder = Convert.ToDouble(paid) - CDbl(NameTextBox.Text)
        End If
        ' With paid 600 and due 500, the box gets the due amount 500, Remainder is 100 and the
        ' share is ignored. If paid equals due, neither branch runs, so NameTextBox and Remainder
        ' keep their earlier values.
        If paid > due Then
            NameTextBox.Text = due.ToString
            Remainder = Convert.ToDouble(paid) - CDbl(NameTextBox.Text)
        End If
    End Sub
End Class
End Namespace
