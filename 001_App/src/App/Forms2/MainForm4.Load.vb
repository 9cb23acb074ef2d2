Imports MySql.Data.MySqlClient
Imports MySql.Data
Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits Form

#Region "Form Load"
    Private Sub LoadData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim mysqladapter As New MySqlDataAdapter
        Dim table As New DataTable
        Dim teste As New DataTable

        connection.ConnectionString = _
                "server=" & App.Controls.LoginForm._lastServerBox.Text _
                & ";user id=" & App.Controls.LoginForm._lastUserBox.Text _
                & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text _
                & ";database=cmmax_a_cm"

        Dim sqlEnd As String = ""
        Dim sql As String = "Select * from cm_config where codificacao = 'CNT'"
        Dim sql1 As String = "Select * From commax"

        sql = sql & CurrentUser.UserCode & sqlEnd
        sql1 = sql1

        Try
            connection.Open()

            Try
                command.Connection = connection
                command.CommandText = sql
                mysqladapter.SelectCommand = command
                mysqladapter.Fill(teste)

                command.Connection = connection
                command.CommandText = sql1
                mysqladapter.SelectCommand = command
                mysqladapter.Fill(table)

            Catch myerror As MySqlException
                MsgBox("Error getting data from the server" & myerror.Message)
                Exit Sub
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
            Exit Sub
        Finally
            If connection.State <> ConnectionState.Closed Then connection.Close()
        End Try

        Editor15.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        Editor14.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        Editor13.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        Editor12.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        Editor11.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        Editor10.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))
        Editor09.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        Editor08.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        Editor07.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        Editor06.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        Editor04.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        Editor01.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))
        Editor02.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        Editor03.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        Editor05.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        InputBox36.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox33.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox34.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))
        InputBox35.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        InputBox37.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        InputBox31.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        InputBox28.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox29.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox30.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))
        InputBox32.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        InputBox26.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        InputBox23.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        InputBox24.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox25.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))
        InputBox27.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox21.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        InputBox18.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        InputBox19.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        InputBox20.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox22.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox16.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))
        InputBox13.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        InputBox14.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        InputBox15.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        InputBox17.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox11.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox08.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))
        InputBox09.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        InputBox10.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        InputBox12.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        InputBox06.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox03.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        InputBox04.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))
        InputBox05.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        InputBox07.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        InputBox01.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        NotesBox2().DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        FilterBox().DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        AliasBox().DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))
        InputBox02.DataBindings.Add(New System.Windows.Forms.Binding("text", table, "pro"))
        SecretBox().DataBindings.Add(New System.Windows.Forms.Binding("text", table, "prioridade2"))
        KeyBox().DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissoestotal"))
        TokenBox().DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        EmailBox2().DataBindings.Add(New System.Windows.Forms.Binding("text", table, "margdesc"))
        LogBox().DataBindings.Add(New System.Windows.Forms.Binding("text", table, "comissaopadrao"))

        If Editor15.Text.Trim <> "" Then
            Label09().Text = Editor15.Text
            Label09().BackColor = Color.LightSteelBlue
        End If
        If Editor14.Text.Trim <> "" Then
            Label08().Text = Editor14.Text
            Label08().BackColor = Color.LightSteelBlue
        End If
        If Editor13.Text.Trim <> "" Then
            Label07().Text = Editor13.Text
            Label07().BackColor = Color.LightSteelBlue
        End If
        If Editor12.Text.Trim <> "" Then
            Label06().Text = Editor12.Text
            Label06().BackColor = Color.LightSteelBlue
        End If
        If Editor11.Text.Trim <> "" Then
            Label05().Text = Editor11.Text
            Label05().BackColor = Color.LightSteelBlue
        End If
        If Editor10.Text.Trim <> "" Then
            Label04().Text = Editor10.Text
            Label04().BackColor = Color.LightSteelBlue
        End If
        If Editor09.Text.Trim <> "" Then
            Label03().Text = Editor09.Text
            Label03().BackColor = Color.LightSteelBlue
        End If
        If Editor08.Text.Trim <> "" Then
            Label02().Text = Editor08.Text
            Label02().BackColor = Color.LightSteelBlue
        End If
        If Editor07.Text.Trim <> "" Then
            Label01().Text = Editor07.Text
            Label01().BackColor = Color.LightSteelBlue
        End If
        If Editor06.Text.Trim <> "" Then
            ThirtyFirstLabel().Text = Editor06.Text
            ThirtyFirstLabel().BackColor = Color.LightSteelBlue
        End If
        If Editor04.Text.Trim <> "" Then
            TwentiethLabel().Text = Editor04.Text
            TwentiethLabel().BackColor = Color.LightSteelBlue
        End If
        If Editor01.Text.Trim <> "" Then
            NovendenaryLabel().Text = Editor01.Text
            NovendenaryLabel().BackColor = Color.LightSteelBlue
        End If
        If Editor02.Text.Trim <> "" Then
            OctodenaryLabel().Text = Editor02.Text
            OctodenaryLabel().BackColor = Color.LightSteelBlue
        End If
        If Editor03.Text.Trim <> "" Then
            SeptendenaryLabel().Text = Editor03.Text
            SeptendenaryLabel().BackColor = Color.LightSteelBlue
        End If
        If Editor05.Text.Trim <> "" Then
            SexdenaryLabel().Text = Editor05.Text
            SexdenaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox36.Text.Trim <> "" Then
            DenaryLabel().Text = InputBox36.Text
            DenaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox33.Text.Trim <> "" Then
            NonaryLabel().Text = InputBox33.Text
            NonaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox34.Text.Trim <> "" Then
            OctonaryLabel().Text = InputBox34.Text
            OctonaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox35.Text.Trim <> "" Then
            SeptenaryLabel().Text = InputBox35.Text
            SeptenaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox37.Text.Trim <> "" Then
            SenaryLabel().Text = InputBox37.Text
            SenaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox31.Text.Trim <> "" Then
            QuinaryLabel().Text = InputBox31.Text
            QuinaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox28.Text.Trim <> "" Then
            QuaternaryLabel().Text = InputBox28.Text
            QuaternaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox29.Text.Trim <> "" Then
            TertiaryLabel().Text = InputBox29.Text
            TertiaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox30.Text.Trim <> "" Then
            SecondaryLabel().Text = InputBox30.Text
            SecondaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox32.Text.Trim <> "" Then
            PrimaryLabel().Text = InputBox32.Text
            PrimaryLabel().BackColor = Color.LightSteelBlue
        End If
        If InputBox26.Text.Trim <> "" Then
            LabelSlot22().Text = InputBox26.Text
            LabelSlot22().BackColor = Color.LightSteelBlue
        End If
        If InputBox23.Text.Trim <> "" Then
            LabelSlot21().Text = InputBox23.Text
            LabelSlot21().BackColor = Color.LightSteelBlue
        End If
        If InputBox24.Text.Trim <> "" Then
            LabelSlot20().Text = InputBox24.Text
            LabelSlot20().BackColor = Color.LightSteelBlue
        End If
        If InputBox25.Text.Trim <> "" Then
            LabelSlot19().Text = InputBox25.Text
            LabelSlot19().BackColor = Color.LightSteelBlue
        End If
        If InputBox27.Text.Trim <> "" Then
            LabelSlot18().Text = InputBox27.Text
            LabelSlot18().BackColor = Color.LightSteelBlue
        End If
        If InputBox21.Text.Trim <> "" Then
            PanelLabel17().Text = InputBox21.Text
            PanelLabel17().BackColor = Color.LightSteelBlue
        End If
        If InputBox18.Text.Trim <> "" Then
            PanelLabel16().Text = InputBox18.Text
            PanelLabel16().BackColor = Color.LightSteelBlue
        End If
        If InputBox19.Text.Trim <> "" Then
            PanelLabel15().Text = InputBox19.Text
            PanelLabel15().BackColor = Color.LightSteelBlue
        End If
        If InputBox20.Text.Trim <> "" Then
            PanelLabel14().Text = InputBox20.Text
            PanelLabel14().BackColor = Color.LightSteelBlue
        End If
        If InputBox22.Text.Trim <> "" Then
            PanelLabel13().Text = InputBox22.Text
            PanelLabel13().BackColor = Color.LightSteelBlue
        End If
        If InputBox16.Text.Trim <> "" Then
            PanelLabel12().Text = InputBox16.Text
            PanelLabel12().BackColor = Color.LightSteelBlue
        End If
        If InputBox13.Text.Trim <> "" Then
            PanelLabel11().Text = InputBox13.Text
            PanelLabel11().BackColor = Color.LightSteelBlue
        End If
        If InputBox14.Text.Trim <> "" Then
            PanelLabel10().Text = InputBox14.Text
            PanelLabel10().BackColor = Color.LightSteelBlue
        End If
        If InputBox15.Text.Trim <> "" Then
            PanelLabel9().Text = InputBox15.Text
            PanelLabel9().BackColor = Color.LightSteelBlue
        End If
        If InputBox17.Text.Trim <> "" Then
            PanelLabel8().Text = InputBox17.Text
            PanelLabel8().BackColor = Color.LightSteelBlue
        End If
        If InputBox11.Text.Trim <> "" Then
            PanelLabel7().Text = InputBox11.Text
            PanelLabel7().BackColor = Color.LightSteelBlue
        End If
        If InputBox08.Text.Trim <> "" Then
            PanelLabel6().Text = InputBox08.Text
            PanelLabel6().BackColor = Color.LightSteelBlue
        End If
        If InputBox09.Text.Trim <> "" Then
            PanelLabel5().Text = InputBox09.Text
            PanelLabel5().BackColor = Color.LightSteelBlue
        End If
        If InputBox10.Text.Trim <> "" Then
            PanelLabel4().Text = InputBox10.Text
            PanelLabel4().BackColor = Color.LightSteelBlue
        End If
        If InputBox12.Text.Trim <> "" Then
            PanelLabel3().Text = InputBox12.Text
            PanelLabel3().BackColor = Color.LightSteelBlue
        End If
        If InputBox06.Text.Trim <> "" Then
            PanelLabel2().Text = InputBox06.Text
            PanelLabel2().BackColor = Color.LightSteelBlue
        End If
        If InputBox03.Text.Trim <> "" Then
            Label23().Text = InputBox03.Text
            Label23().BackColor = Color.LightSteelBlue
        End If
        If InputBox04.Text.Trim <> "" Then
            Label22().Text = InputBox04.Text
            Label22().BackColor = Color.LightSteelBlue
        End If
        If InputBox05.Text.Trim <> "" Then
            Label21().Text = InputBox05.Text
            Label21().BackColor = Color.LightSteelBlue
        End If
        If InputBox07.Text.Trim <> "" Then
            Label20().Text = InputBox07.Text
            Label20().BackColor = Color.LightSteelBlue
        End If
        If InputBox01.Text.Trim <> "" Then
            Label19().Text = InputBox01.Text
            Label19().BackColor = Color.LightSteelBlue
        End If
        If NotesBox2().Text.Trim <> "" Then
            Label18().Text = NotesBox2().Text
            Label18().BackColor = Color.LightSteelBlue
        End If
        If FilterBox().Text.Trim <> "" Then
            Label17().Text = FilterBox().Text
            Label17().BackColor = Color.LightSteelBlue
        End If
        If AliasBox().Text.Trim <> "" Then
            Label16().Text = AliasBox().Text
            Label16().BackColor = Color.LightSteelBlue
        End If
        If InputBox02.Text.Trim <> "" Then
            Label15().Text = InputBox02.Text
            Label15().BackColor = Color.LightSteelBlue
        End If
        If SecretBox().Text.Trim <> "" Then
            Label14().Text = SecretBox().Text
            Label14().BackColor = Color.LightSteelBlue
        End If
        If KeyBox().Text.Trim <> "" Then
            Label13().Text = KeyBox().Text
            Label13().BackColor = Color.LightSteelBlue
        End If
        If TokenBox().Text.Trim <> "" Then
            Label12().Text = TokenBox().Text
            Label12().BackColor = Color.LightSteelBlue
        End If
        If EmailBox2().Text.Trim <> "" Then
            Label11().Text = EmailBox2().Text
            Label11().BackColor = Color.LightSteelBlue
        End If
        If LogBox().Text.Trim <> "" Then
            Label10().Text = LogBox().Text
            Label10().BackColor = Color.LightSteelBlue
        End If

        StartDatePicker().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "analista"))
        EndDatePicker().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "analista1"))
        ThirteenthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "analista2"))
        SALESMANPERCENTAGEBOX.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao"))
        TwelfthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade2"))
        EleventhTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao1"))
        Editor28.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade3"))
        TextSlot08().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade2"))
        NameBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao1"))
        TextSlot07().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade3"))
        TextSlot06().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao1"))
        FULLNAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade2"))
        TextSlot05().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "margemextra"))
        TextSlot04().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao2"))
        TextSlot03().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade2"))
        TextSlot02().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao2"))
        TextSlot01().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade3"))
        Editor32.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "operacao"))
        Editor30.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade2"))
        Editor29.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao"))
        FaxBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade3"))
        ZipBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao"))
        EmailBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade2"))
        NotesBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade3"))
        WebBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao1"))
        EleventhValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade2"))
        Editor31.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao1"))
        SixthValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade3"))
        FifthValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "margemextra"))
        Editor33.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao2"))
        LastNameBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade2"))
        FirstNameBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao2"))
        RegionBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade3"))
        MiddleNameBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "percentualcomissao2"))
        TitleBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "prioridade3"))
        AddressBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "cod_user"))
        CityBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes1"))
        CountryBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes2"))
        CodeBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes3"))
        PhoneBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes4"))
        GetSecondTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes5"))
        CLIENTBOX.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes6"))
        PORTFOLIOBOX.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes7"))
        NinthInputBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes8"))
        EighthInputBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes9"))
        SeventhInputBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes10"))
        TenthInputBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes11"))
        SixthInputBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "mes12"))
        FifthInputBox2().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd1"))
        FourthInputBox2().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd1"))
        ThirdInputBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd2"))
        SecondInputBox2().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd3"))
        Editor36.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd4"))
        Editor35.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd5"))
        FirstInputBox2().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd6"))
        PanelTextBox20().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd7"))
        PanelTextBox19().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd8"))
        PanelTextBox18().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd9"))
        PanelTextBox17().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd10"))
        PanelTextBox16().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd11"))
        Editor26.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd12"))
        Editor25.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "Perc1"))
        Editor24.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "Perc2"))
        Editor27.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "Perc3"))
        Editor23.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "Perc4"))
        Editor22.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "Perc5"))
        Editor21.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "Perc6"))
        Editor20.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "Perc7"))
        Editor19.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "Perc8"))
        Editor18.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "Perc9"))
        Editor17.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "meta1"))
        TenthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "meta2"))
        NinthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "meta3"))
        EighthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "meta4"))
        SeventhTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "meta5"))
        SixthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "meta6"))
        FifthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "meta7"))
        FourthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "meta8"))
        ThirdTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "meta9"))
        SecondTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd1"))
        Editor39.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd2"))
        Editor38.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd3"))
        ThirteenthValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd4"))
        TenthValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd5"))
        TwelfthValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd6"))
        FourthValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd7"))
        NinthValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd8"))
        EighthValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd9"))
        SeventhValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd10"))
        ThirdValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd11"))
        SecondValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd12"))
        FirstValueBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd13"))
        HostBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd14"))
        PortBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd15"))
        UserBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd16"))
        SearchBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd17"))
        PathBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd18"))
        NameBox2().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd19"))
        ThirtiethTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd20"))
        TwentyNinthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd21"))
        TwentyEighthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd22"))
        TwentySeventhTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd23"))
        TwentySixthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd24"))
        TwentyFifthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd25"))
        TwentyFourthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd26"))
        TwentyThirdTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd27"))
        TwentySecondTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd28"))
        TwentyFirstTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd29"))
        QuindenaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd30"))
        QuattuordenaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd31"))
        TredenaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd32"))
        DuodenaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd33"))
        UndenaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd34"))
        SenaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd35"))
        QuinaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd36"))
        QuaternaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd37"))
        TertiaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd38"))
        SecondaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd39"))
        PrimaryTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd40"))
        TextSlot17().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd41"))
        TextSlot16().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd42"))
        TextSlot15().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd43"))
        TextSlot14().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd44"))
        TextSlot13().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd45"))
        TextSlot12().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd46"))
        TextSlot11().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd47"))
        TextSlot10().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd48"))
        TextSlot09().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd49"))
        PanelTextBox15().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd50"))
        PanelTextBox14().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd51"))
        PanelTextBox13().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd52"))
        PanelTextBox12().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd53"))
        PanelTextBox11().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd54"))
        PanelTextBox10().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd55"))
        PanelTextBox9().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd56"))
        PanelTextBox8().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd57"))
        PanelTextBox7().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd58"))
        PanelTextBox6().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd59"))
        PanelTextBox5().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd60"))
        PanelTextBox4().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd1"))
        PanelTextBox3().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd2"))
        PanelTextBox2().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd3"))
        PanelTextBox1().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd4"))
        TextBox15().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd5"))
        TextBox14().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd6"))
        TextBox13().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd7"))
        TextBox12().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd8"))
        TextBox11().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd9"))
        TextBox10().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd10"))
        TextBox09().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd11"))
        TextBox08().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd12"))
        TextBox07().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd13"))
        TextBox06().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd14"))
        TextBox05().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd15"))
        TextBox04().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd16"))
        TextBox03().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd17"))
        TextBox02().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd18"))
        TextBox01().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd19"))
        Editor34.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd20"))
        SixteenthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd21"))
        FifteenthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd22"))
        FourteenthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd23"))
        GetThirteenthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd24"))
        GetTwelfthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd25"))
        GetEleventhTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd26"))
        GetTenthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd27"))
        GetNinthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd28"))
        GetEighthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd29"))
        GetSeventhTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd30"))
        GetSixthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd31"))
        GetFifthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd32"))
        GetFourthTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd33"))
        GetThirdTextBox().DataBindings.Add(New System.Windows.Forms.Binding("text", teste, "pvd34"))

        Tabs().SelectedTab = MainTab()
        Tabs().SelectedTab = FirstPage()

        If TwelfthTextBox().Text = "CNT" Then
            RadioButton2.Checked = True
        Else : RadioButton1.Checked = True
        End If

    End Sub
#End Region

End Class
End Namespace
