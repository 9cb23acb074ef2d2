Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports App.Controls
Imports App.Lookup

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm2
    Inherits Form

    Private Sub LoadData()
        '' THIS SUB COLLECT THE DATA IN THE QUERIES AND BIND TO THE CONTROLS IN THE CUSTOMER SCREEN

        '' THE VARIABLE conn IS MySQLConnection TO THE DATABSE
        ''THE VARIABLE comm IS MySqlCommand WHICH LOADS THE CUSTOMER DATA
        '' THE VARIABLE sda IT LOAD THE DATA AND ASSIGN ALL DATA TO THE DATATABLE

        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim sda As New MySqlDataAdapter
        Dim dbDataSet As New DataTable

        conn.ConnectionString = String.Concat(String.Concat(LookupTables4.GetString(393197369) & LoginForm._lastServerBox.Text & LookupTables6.GetString(393197368) & LoginForm._lastUserBox.Text, LookupTables6.GetString(393197375), LoginForm._lastPasswordBox.Text), LookupTables6.GetString(393197374))
        Dim query As String

        query = LookupTables2.GetString(393195711)

        conn.ConnectionString = String.Concat(String.Concat(LookupTables5.GetString(393197375) & LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & LoginForm._lastUserBox.Text, Lexicon.GetString(393197368), LoginForm._lastPasswordBox.Text), Lexicon.GetString(393197375))

        Try


            conn.Open()

            Try

                comm.Connection = conn
                comm.CommandText = query
                sda.SelectCommand = comm
                sda.Fill(dbDataSet)


            Catch myerror As MySqlException
                MsgBox(LookupTables7.GetString(393197385) & myerror.Message)


            End Try

        Catch myerror2 As MySqlException
            MessageBox.Show(LookupTables.GetString(393197418) & myerror2.Message)

        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If


        End Try


        KeyTextBox.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393197097)))
        EditorTextBox33.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195710)))
        EditorTextBox32.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195584)))
        EditorTextBox31.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195707)))
        EditorTextBox30.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195630)))
        EditorTextBox29.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195600)))
        EditorTextBox28.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195709)))
        EditorTextBox27.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195591)))
        EditorTextBox26.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195706)))
        EditorTextBox25.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195629)))
        EditorTextBox24.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195607)))
        EditorTextBox23.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195708)))
        EditorTextBox22.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195590)))
        EditorTextBox21.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195705)))
        EditorTextBox20.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195628)))
        EditorTextBox19.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195606)))
        EditorTextBox18.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195699)))
        EditorTextBox17.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195589)))
        EditorTextBox16.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195704)))
        EditorTextBox15.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195619)))
        EditorTextBox14.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195605)))
        EditorTextBox13.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195698)))
        EditorTextBox12.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195588)))
        EditorTextBox11.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195711)))
        EditorTextBox10.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195618)))
        EditorTextBox09.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195604)))
        EditorTextBox08.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195697)))
        EditorTextBox07.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195707)))
        EditorTextBox06.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195710)))
        EditorTextBox05.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195617)))
        EditorTextBox04.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195595)))
        EditorTextBox03.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195696)))
        EditorTextBox02.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195706)))
        InputTextBox08.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195709)))
        FieldTextBox01.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195616)))
        FieldTextBox02.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195594)))
        FieldTextBox03.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195703)))
        FieldTextBox04.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195705)))
        FieldTextBox05.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195708)))
        FieldTextBox06.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195623)))
        FieldTextBox07.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195593)))
        FieldTextBox08.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195702)))
        FieldTextBox09.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195704)))
        FieldTextBox10.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195699)))
        FieldTextBox11.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195622)))
        FieldTextBox12.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195592)))
        FieldTextBox13.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195701)))
        FieldTextBox14.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195711)))
        FieldTextBox15.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195698)))
        FieldTextBox16.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195621)))
        FieldTextBox17.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195599)))
        FieldTextBox18.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195700)))
        FieldTextBox19.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195710)))
        FieldTextBox20.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195697)))
        FieldTextBox21.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195620)))
        FieldTextBox22.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195598)))
        FieldTextBox23.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), dbDataSet, LookupTables2.GetString(393195691)))
        LabelBox57.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), dbDataSet, LookupTables5.GetString(393195709)))
        EditorTextBox36.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), dbDataSet, LookupTables3.GetString(393195696)))
        EditorTextBox35.DataBindings.Add(New Binding(LookupTables2.GetString(393197344), dbDataSet, LookupTables7.GetString(393195611)))
        EditorTextBox34.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), dbDataSet, LookupTables6.GetString(393195597)))


    End Sub

    Private Sub Btn123Gen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn123Gen.Click


        LookupResult = LookupTables.GetString(393195709)
        PrimaryTextBox = EditorTextBox33
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()


    End Sub

    Private Sub Btn123AccDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn123AccDate.Click


        LookupResult = LookupTables2.GetString(393195645)
        PrimaryTextBox = EditorTextBox32
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub Btn123DoB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn123DoB.Click
        LookupResult = StringTable.GetString(393195617)
        PrimaryTextBox = EditorTextBox31
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()


    End Sub

    Private Sub Btn123Ins1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn123Ins1.Click
        LookupResult = LookupTables5.GetString(393195547)
        PrimaryTextBox = EditorTextBox30
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub Btn123Ins2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn123Ins2.Click
        LookupResult = LookupTables4.GetString(393195754)
        PrimaryTextBox = EditorTextBox29
        SecondaryTextBox = KeyTextBox
        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub Btn123Ins3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn123Ins3.Click
        LookupResult = LookupTables3.GetString(393195647)
        PrimaryTextBox = EditorTextBox28
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub Btn123Ins11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn123Ins11.Click
        LookupResult = Messages.StringTables.GetString(1577520982)
        PrimaryTextBox = EditorTextBox27
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub Btn123Ins12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn123Ins12.Click
        LookupResult = LookupTables7.GetString(393195561)
        PrimaryTextBox = EditorTextBox26
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btn1Tel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1Tel1.Click
        LookupResult = Lexicon.GetString(393195527)
        PrimaryTextBox = EditorTextBox25
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btn1Zip1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1Zip1.Click
        LookupResult = LookupTables6.GetString(393195530)
        PrimaryTextBox = EditorTextBox24
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton04.Click
        LookupResult = LookupTables.GetString(393197383)
        PrimaryTextBox = EditorTextBox23
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton03.Click
        LookupResult = LookupTables2.GetString(393195633)
        PrimaryTextBox = EditorTextBox22
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton02.Click
        LookupResult = StringTable.GetString(393195616)
        PrimaryTextBox = EditorTextBox21
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
        LookupResult = LookupTables5.GetString(393195545)
        PrimaryTextBox = EditorTextBox20
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()


    End Sub

    Private Sub Btn1Street1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn1Street1.Click
        LookupResult = LookupTables4.GetString(393195753)
        PrimaryTextBox = EditorTextBox19
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()


    End Sub

    Private Sub ActionButton09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton09.Click
        LookupResult = LookupTables3.GetString(393197483)
        PrimaryTextBox = EditorTextBox18
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton08.Click
        LookupResult = Messages.StringTables.GetString(1577519172)
        PrimaryTextBox = EditorTextBox17
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton07.Click
        LookupResult = LookupTables7.GetString(393195565)
        PrimaryTextBox = EditorTextBox16
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton06.Click
        LookupResult = Lexicon.GetString(393195525)
        PrimaryTextBox = EditorTextBox15
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton05.Click
        LookupResult = LookupTables6.GetString(393195534)
        PrimaryTextBox = EditorTextBox14
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btnMiddleRow1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMiddleRow1.Click
        LookupResult = LookupTables.GetString(393197382)
        PrimaryTextBox = EditorTextBox13
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btnMiddleRow2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMiddleRow2.Click
        LookupResult = LookupTables2.GetString(393195637)
        PrimaryTextBox = EditorTextBox12
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton27.Click
        LookupResult = StringTable.GetString(393195623)
        PrimaryTextBox = EditorTextBox11
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton26.Click
        LookupResult = LookupTables5.GetString(393195551)
        PrimaryTextBox = EditorTextBox10
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton25.Click
        LookupResult = LookupTables4.GetString(393195752)
        PrimaryTextBox = EditorTextBox09
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton24.Click
        LookupResult = LookupTables3.GetString(393197482)
        PrimaryTextBox = EditorTextBox08
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton23.Click
        LookupResult = Messages.StringTables.GetString(1577519173)
        PrimaryTextBox = EditorTextBox07
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton22.Click
        LookupResult = LookupTables7.GetString(393195553)
        PrimaryTextBox = EditorTextBox06
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton21.Click
        LookupResult = Lexicon.GetString(393195643)
        PrimaryTextBox = EditorTextBox05
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton20.Click
        LookupResult = LookupTables6.GetString(393195522)
        PrimaryTextBox = EditorTextBox04
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton19.Click
        LookupResult = LookupTables.GetString(393197381)
        PrimaryTextBox = EditorTextBox03
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton18.Click
        LookupResult = LookupTables2.GetString(393195625)
        PrimaryTextBox = EditorTextBox02
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton17.Click
        LookupResult = StringTable.GetString(393195622)
        PrimaryTextBox = InputTextBox08
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton16.Click
        LookupResult = LookupTables5.GetString(393195549)
        PrimaryTextBox = FieldTextBox01
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton15.Click
        LookupResult = LookupTables4.GetString(393195759)
        PrimaryTextBox = FieldTextBox02
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton14.Click
        LookupResult = LookupTables3.GetString(393195637)
        PrimaryTextBox = FieldTextBox03
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton13.Click
        LookupResult = Messages.StringTables.GetString(1577519174)
        PrimaryTextBox = FieldTextBox04
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton12.Click
        LookupResult = LookupTables7.GetString(393195557)
        PrimaryTextBox = FieldTextBox05
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton11.Click
        LookupResult = Lexicon.GetString(393195641)
        PrimaryTextBox = FieldTextBox06
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub ActionButton10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton10.Click
        LookupResult = LookupTables6.GetString(393195526)
        PrimaryTextBox = FieldTextBox07
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btnRightRow1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRightRow1.Click
        LookupResult = LookupTables.GetString(393195708)
        PrimaryTextBox = FieldTextBox08
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btn123User2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn123User2.Click
        LookupResult = LookupTables2.GetString(393195629)
        PrimaryTextBox = FieldTextBox09
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btnRightRow3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRightRow3.Click
        LookupResult = StringTable.GetString(393195621)
        PrimaryTextBox = FieldTextBox10
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btnRightRow4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRightRow4.Click
        LookupResult = LookupTables5.GetString(393195539)
        PrimaryTextBox = FieldTextBox11
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btnRightRow5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRightRow5.Click
        LookupResult = LookupTables4.GetString(393195758)
        PrimaryTextBox = FieldTextBox12
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub Btn123Account2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn123Account2.Click
        LookupResult = LookupTables3.GetString(393195625)
        PrimaryTextBox = FieldTextBox13
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

    Private Sub btn123CompanyName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn123CompanyName.Click
        LookupResult = Messages.StringTables.GetString(1577519175)
        PrimaryTextBox = FieldTextBox14
        SecondaryTextBox = KeyTextBox

        Dim dialog As EditDialog
        dialog = New EditDialog

        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub

End Class
End Namespace
