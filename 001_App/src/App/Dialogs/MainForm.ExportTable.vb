Imports System.io
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Drawing.Color
Imports App.Grids
Imports App.Lookup
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm

	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Writes the dialer file: one header line, then, for each record in the binding context of
    ''' ResultTable3, up to fourteen data rows. There are ten fixed phone rows and four configurable
    ''' ones, and each is written only when its option in OptionsForm is on and its phone value
    ''' passes the test. Every data row has fourteen quoted fields: twelve shared account fields,
    ''' one phone field and one label. The table only decides how many header cells are written; its
    ''' rows are never read, and all record values come from the form's text boxes. Failures are
    ''' reported in a message box and end the method without rethrowing.
    ''' </summary>
    Public Sub ExportTable(ByVal fileName As String, ByVal table As DataTable, Optional ByVal index As Integer = -1)
        ' Every write of separator below gets a fresh assignment just before it, so this first
        ' value is never written to the file.
        Dim separator As String = LookupTables7.GetString(393197369)
        Dim writer As System.IO.StreamWriter
        Try
            ' False makes the writer overwrite an existing file rather than append to it.
            ' StreamWriter's default encoding here is UTF-8 without a byte order mark. If the
            ' constructor throws, the Catch returns before writer is used, so writer is never
            ' dereferenced while it is Nothing.
            writer = New System.IO.StreamWriter(fileName, False)
            For Each column As DataColumn In table.Columns
                'each name of column
                If column.Ordinal = 0 Then
                    ' Header cells are fixed lookup strings chosen by ordinal, not the DataColumn
                    ' names, and they are not quoted, unlike the data fields. Ordinals 0 to 12
                    ' each write a name followed by a delimiter. Ordinal 13 writes its name alone,
                    ' and ordinals 14 and above write nothing. So a table with 20 columns still
                    ' gives 14 cells with no trailing delimiter, and a table with 5 columns gives
                    ' 5 cells that end in a delimiter.
                    writer.Write(LookupTables5.GetString(393195557))
                    separator = LookupTables5.GetString(393197021)
                    writer.Write(separator)
                End If
                If column.Ordinal = 1 Then
                    writer.Write(LookupTables6.GetString(393196545))
                    separator = LookupTables6.GetString(393196607)
                    writer.Write(separator)
                End If
                If column.Ordinal = 2 Then
                    writer.Write(LookupTables3.GetString(393195552))
                    separator = LookupTables3.GetString(393197029)
                    writer.Write(separator)
                End If
                If column.Ordinal = 3 Then
                    writer.Write(LookupTables2.GetString(393197204))
                    separator = LookupTables2.GetString(393196847)
                    writer.Write(separator)
                End If
                If column.Ordinal = 4 Then
                    writer.Write(LookupTables7.GetString(393196194))
                    separator = LookupTables7.GetString(393196828)
                    writer.Write(separator)
                End If
                If column.Ordinal = 5 Then
                    writer.Write(LookupTables5.GetString(393196653))
                    separator = LookupTables5.GetString(393197021)
                    writer.Write(separator)
                End If
                If column.Ordinal = 6 Then
                    writer.Write(LookupTables6.GetString(393196687))
                    separator = LookupTables6.GetString(393196607)
                    writer.Write(separator)
                End If
                If column.Ordinal = 7 Then
                    writer.Write(LookupTables3.GetString(393196378))
                    separator = LookupTables3.GetString(393197029)
                    writer.Write(separator)
                End If
                If column.Ordinal = 8 Then
                    writer.Write(LookupTables2.GetString(393196793))
                    separator = LookupTables2.GetString(393196847)
                    writer.Write(separator)
                End If
                If column.Ordinal = 9 Then
                    writer.Write(Lexicon.GetString(393195946))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                End If
                If column.Ordinal = 10 Then
                    writer.Write(LookupTables3.GetString(393195559))
                    separator = LookupTables3.GetString(393197029)
                    writer.Write(separator)
                End If
                If column.Ordinal = 11 Then
                    writer.Write(StringTable.GetString(393195582))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                End If
                If column.Ordinal = 12 Then
                    writer.Write(LookupTables6.GetString(393195582))
                    separator = LookupTables6.GetString(393196607)
                    writer.Write(separator)
                End If
                If column.Ordinal = 13 Then
                    ' This is the last header cell, matching the label field that ends each data
                    ' row, so no delimiter follows it. A column added after it would need a
                    ' delimiter written here as well.
                    writer.Write(StringTables.GetString(1577519254))
                End If
            Next
            ' Ends the header line. It is inside the same Try as the file open, so a failed header
            ' write is reported the same way as a failed open.
            writer.WriteLine()

        Catch ex As Exception
            ' The export stops before any data row is written.
            MessageBox.Show(LookupTables4.GetString(393195590) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try
        ' Places the grid on row 0 before the loop, so the passes start from the first record. The
        ' same reset is repeated after the file is closed.
        Me.ResultsGrid.CurrentRowIndex = 0
        Me.ResultsGrid.Select(0)

        ' row only counts passes and is never used as an index. A For loop reads its upper bound
        ' once on entry, so the number of passes is the Count at that moment. With a Count of 0
        ' the file holds only the header line. Each pass reads the text boxes and then calls
        ' MoveToNextRecord at the end.
        For row As Integer = 1 To Me.BindingContext(ResultTable3).Count
            ' This is the first of ten fixed phone rows. It is written only when LabelOne matches
            ' its lookup and PortBox differs from the comparison value; if either test fails, only
            ' this row is skipped, and only for this record. Rows for one record appear in the
            ' order of these blocks. The LabelFour block comes before the LabelThree block, so the
            ' file order does not follow the label numbering.
            If App.Grids.OptionsForm.LabelOne = LookupTables7.GetString(393197412) And PortBox.Text <> StringTable.GetString(393197363) Then
                ' The first twelve fields are the same in every data row and come in this order:
                ' ServerBox, UserBox, PasswordBox, DomainBox, PathBox, FilterBox2, NoteBox,
                ' TagBox, LimitBox, SearchBox2, ScopeBox, ModeBox. Each value is wrapped in
                ' ChrW(34), a double quote. The phone field and the label field bring the count to
                ' fourteen, matching header ordinals 0 to 13. Adding or removing a field here
                ' needs the same change in all fourteen blocks and in the header.
                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                ' Fields are separated only by these looked-up strings, each fetched just before
                ' it is written. The lookup used at each position therefore decides that
                ' position's delimiter.
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' The phone field, field 13, comes from PortBox, the same box tested in the If
                ' above.
                writer.Write(PortBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' The label field for this row type is a fixed lookup text. It is the last field,
                ' so no delimiter follows it.
                writer.Write(StringTable.GetString(393195581))
                writer.Write(ChrW(34))
                ' Only WriteLine is guarded. The Write calls above are outside any Try, so an
                ' exception from one of them propagates out of ExportTable to its caller.
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    ' Exit Sub ends the whole export at this record, not just this row.
                    MessageBox.Show(LookupTables6.GetString(393195581) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' LabelTwo row: the phone field comes from LabelBox, and the row is skipped when
            ' LabelBox equals the comparison value.
            If App.Grids.OptionsForm.LabelTwo = LookupTables3.GetString(393197334) And LabelBox.Text <> LookupTables.GetString(393197369) Then
                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Phone field for this row; it is the same box tested in the If.
                writer.Write(LabelBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Fixed label text for the LabelTwo row.
                writer.Write(LookupTables.GetString(393195535))
                writer.Write(ChrW(34))
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    MessageBox.Show(LookupTables7.GetString(393195577) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' LabelFour row, phone taken from KeyBox. It is written before the LabelThree row of
            ' the same record.
            If App.Grids.OptionsForm.LabelFour = LookupTables5.GetString(393197333) And KeyBox.Text <> Lexicon.GetString(393197374) Then
                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Phone field from KeyBox.
                writer.Write(KeyBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Fixed label text for the LabelFour row.
                writer.Write(Lexicon.GetString(393195528))
                writer.Write(ChrW(34))
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    MessageBox.Show(LookupTables3.GetString(393195861) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' LabelThree row, phone taken from TokenBox. It comes after the LabelFour row in each
            ' record.
            If App.Grids.OptionsForm.LabelThree = LookupTables2.GetString(393197337) And TokenBox.Text <> StringTables.GetString(1577521140) Then
                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Phone field from TokenBox.
                writer.Write(TokenBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Fixed label text for the LabelThree row.
                writer.Write(StringTables.GetString(1577519255))
                writer.Write(ChrW(34))
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    MessageBox.Show(LookupTables5.GetString(393195577) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' LabelFive row, phone taken from QueryBox. Its label is built from
            ' DIALERCODEBTOR1FULLNAMEBOX rather than being a fixed text.
            If App.Grids.OptionsForm.LabelFive = LookupTables6.GetString(393197430) And QueryBox.Text <> LookupTables4.GetString(393197363) Then

                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Phone field from QueryBox.
                writer.Write(QueryBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                ' When the name box equals the comparison value, the label is a fixed lookup text.
                ' Otherwise it is a lookup prefix followed by the name.
                If DIALERCODEBTOR1FULLNAMEBOX.Text = StringTables.GetString(1577521140) Then
                    writer.Write(ChrW(34))
                    writer.Write(StringTable.GetString(393195580))
                    writer.Write(ChrW(34))
                Else
                    writer.Write(ChrW(34))

                    ' The prefix and the name are joined into one quoted field with nothing
                    ' between them. For example, prefix P and name N give the single field PN.
                    writer.Write(LookupTables4.GetString(393195589) & DIALERCODEBTOR1FULLNAMEBOX.Text)
                    writer.Write(ChrW(34))
                End If
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    MessageBox.Show(LookupTables7.GetString(393195577) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' LabelSix row, phone taken from ValueBox. It uses the same name box as LabelFive, but
            ' its fixed text and prefix come from other lookups, so the two rows can carry
            ' different labels for the same debtor.
            If App.Grids.OptionsForm.LabelSix = LookupTables5.GetString(393197333) And ValueBox.Text <> Lexicon.GetString(393197374) Then
                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Phone field from ValueBox.
                writer.Write(ValueBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                ' Same rule as for LabelFive: a fixed text when the name box matches the
                ' comparison value, otherwise the prefix joined directly to the name.
                If DIALERCODEBTOR1FULLNAMEBOX.Text = LookupTables.GetString(393197369) Then
                    writer.Write(ChrW(34))
                    writer.Write(StringTables.GetString(1577519248))
                    writer.Write(ChrW(34))
                Else
                    writer.Write(ChrW(34))
                    writer.Write(Lexicon.GetString(393195535) & DIALERCODEBTOR1FULLNAMEBOX.Text)
                    writer.Write(ChrW(34))
                End If
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    MessageBox.Show(LookupTables2.GetString(393195547) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' LabelSeven row, phone taken from HostBox. Its label uses DIALERCODEBTOR2FULLNAMEBOX.
            If App.Grids.OptionsForm.LabelSeven = LookupTables7.GetString(393197412) And HostBox.Text <> StringTable.GetString(393197363) Then
                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Phone field from HostBox.
                writer.Write(HostBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                ' A fixed text is used when the DIALERCODEBTOR2FULLNAMEBOX name box matches the
                ' comparison value. Otherwise the label is the prefix followed directly by that
                ' name, in one field.
                If DIALERCODEBTOR2FULLNAMEBOX.Text = LookupTables4.GetString(393197363) Then
                    writer.Write(ChrW(34))
                    writer.Write(LookupTables.GetString(393195534))
                    writer.Write(ChrW(34))
                Else
                    writer.Write(ChrW(34))
                    writer.Write(StringTable.GetString(393195571) & DIALERCODEBTOR2FULLNAMEBOX.Text)
                    writer.Write(ChrW(34))
                End If
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    MessageBox.Show(LookupTables3.GetString(393195861) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' LabelEight row, phone taken from RootBox. Its label also uses
            ' DIALERCODEBTOR2FULLNAMEBOX, with its own lookups for the fixed text and the prefix.
            If App.Grids.OptionsForm.LabelEight = LookupTables2.GetString(393197337) And RootBox.Text <> StringTables.GetString(1577521140) Then

                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Phone field from RootBox.
                writer.Write(RootBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                ' Same rule as for LabelSeven: a fixed text when the name box matches the
                ' comparison value, otherwise the prefix joined to the name.
                If DIALERCODEBTOR2FULLNAMEBOX.Text = Lexicon.GetString(393197374) Then
                    writer.Write(ChrW(34))
                    writer.Write(LookupTables4.GetString(393195588))
                    writer.Write(ChrW(34))
                Else
                    writer.Write(ChrW(34))
                    writer.Write(StringTables.GetString(1577519249) & DIALERCODEBTOR2FULLNAMEBOX.Text)
                    writer.Write(ChrW(34))
                End If
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    MessageBox.Show(LookupTables6.GetString(393195581) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' LabelNine row, phone taken from MaskBox. Its label is built from the joint first and
            ' last name boxes.
            If App.Grids.OptionsForm.LabelNine = LookupTables3.GetString(393197334) And MaskBox.Text <> LookupTables.GetString(393197369) Then
                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Phone field from MaskBox.
                writer.Write(MaskBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                ' Only the first name box is tested. When it differs from the comparison value,
                ' the last name is appended whatever DIALERJOINTLASTNAMEBOX holds.
                If DIALERJOINTFIRSTNAMEBOX.Text = StringTable.GetString(393197363) Then
                    writer.Write(ChrW(34))
                    writer.Write(Lexicon.GetString(393195534))
                    writer.Write(ChrW(34))
                Else

                    writer.Write(ChrW(34))
                    ' Prefix, first name, a joining lookup string and last name form one quoted
                    ' field. For first name F and last name L, the field holds prefix, F, joiner,
                    ' L in that order with nothing else between them.
                    writer.Write(LookupTables.GetString(393195533) & DIALERJOINTFIRSTNAMEBOX.Text & StringTables.GetString(1577520895) & DIALERJOINTLASTNAMEBOX.Text)
                    writer.Write(ChrW(34))
                End If
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    MessageBox.Show(LookupTables6.GetString(393195581) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' LabelTen row, phone taken from ExtraBox. It uses the same joint name rule as
            ' LabelNine, but with its own lookups for the fixed text and the prefix.
            If App.Grids.OptionsForm.LabelTen = LookupTables3.GetString(393197334) And ExtraBox.Text <> LookupTables.GetString(393197369) Then

                writer.Write(ChrW(34))
                writer.Write(ServerBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(UserBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(PasswordBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(DomainBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)

                writer.Write(ChrW(34))
                writer.Write(PathBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(FilterBox2.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(NoteBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(TagBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(LimitBox.Text)
                writer.Write(ChrW(34))
                separator = LookupTables4.GetString(393197173)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(SearchBox2.Text)
                writer.Write(ChrW(34))
                separator = LookupTables.GetString(393197001)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ScopeBox.Text)
                writer.Write(ChrW(34))
                separator = StringTables.GetString(1577520779)
                writer.Write(separator)
                writer.Write(ChrW(34))
                writer.Write(ModeBox.Text)
                writer.Write(ChrW(34))
                separator = StringTable.GetString(393196848)
                writer.Write(separator)
                writer.Write(ChrW(34))
                ' Phone field from ExtraBox.
                writer.Write(ExtraBox.Text)
                writer.Write(ChrW(34))
                separator = Lexicon.GetString(393196823)
                writer.Write(separator)
                ' As for LabelNine, only the first name decides between the fixed text and the
                ' built name.
                If DIALERJOINTFIRSTNAMEBOX.Text = StringTable.GetString(393197363) Then
                    writer.Write(ChrW(34))
                    writer.Write(Lexicon.GetString(393195533))
                    writer.Write(ChrW(34))
                Else
                    writer.Write(ChrW(34))
                    ' Same layout as the LabelNine label: prefix, first name, joiner, last name in
                    ' one field.
                    writer.Write(LookupTables.GetString(393195532) & DIALERJOINTFIRSTNAMEBOX.Text & StringTables.GetString(1577520895) & DIALERJOINTLASTNAMEBOX.Text)
                    writer.Write(ChrW(34))
                End If
                Try
                    writer.WriteLine()
                Catch ex As Exception
                    MessageBox.Show(LookupTables6.GetString(393195581) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End Try
            End If

            ' The four configurable phone rows start here. Each one reads a pair of indexes from
            ' OptionsForm: the first picks the box for the phone field, and the second picks the
            ' box whose text is added to the label. This block uses FirstComboIndex and
            ' SecondComboIndex, and its label text comes from SecondComboText, not FirstComboText.
            If App.Grids.OptionsForm.FirstKey = LookupTables3.GetString(393197334) Then
                ' Declared inside the loop body without an initializer. A Visual Basic local like
                ' this is not reset on each pass, so an index outside 0 to 59 leaves the value
                ' assigned on an earlier record, or Nothing on the first pass. Each Key block
                ' declares its own pair in its own If, so values never pass from one block to
                ' another.
                Dim fieldValue As Object
                Dim suffixValue As Object

                ' This index-to-box map is shared by all eight selectors. Indexes 0 to 16 map to
                ' CUSTOMBOX1 to CUSTOMBOX17, so box number = index + 1. Indexes 17 to 54 map to
                ' the InputBox controls in reverse, so box number = 55 - index: 17 gives
                ' InputBox38, 30 gives InputBox25 and 54 gives InputBox01. Indexes 55 to 59 map to
                ' AliasBox, RetryBox, TimeoutBox, ColorBox and ThemeBox. Every If in the chain is
                ' evaluated, and at most one matches. An index means the same box in every slot
                ' only while all eight copies stay identical.
                If App.Grids.OptionsForm.FirstComboIndex = 0 Then fieldValue = CUSTOMBOX1.Text
                If App.Grids.OptionsForm.FirstComboIndex = 1 Then fieldValue = CUSTOMBOX2.Text
                If App.Grids.OptionsForm.FirstComboIndex = 2 Then fieldValue = CUSTOMBOX3.Text
                If App.Grids.OptionsForm.FirstComboIndex = 3 Then fieldValue = CUSTOMBOX4.Text
                If App.Grids.OptionsForm.FirstComboIndex = 4 Then fieldValue = CUSTOMBOX5.Text
                If App.Grids.OptionsForm.FirstComboIndex = 5 Then fieldValue = CUSTOMBOX6.Text
                If App.Grids.OptionsForm.FirstComboIndex = 6 Then fieldValue = CUSTOMBOX7.Text
                If App.Grids.OptionsForm.FirstComboIndex = 7 Then fieldValue = CUSTOMBOX8.Text
                If App.Grids.OptionsForm.FirstComboIndex = 8 Then fieldValue = CUSTOMBOX9.Text
                If App.Grids.OptionsForm.FirstComboIndex = 9 Then fieldValue = CUSTOMBOX10.Text
                If App.Grids.OptionsForm.FirstComboIndex = 10 Then fieldValue = CUSTOMBOX11.Text
                If App.Grids.OptionsForm.FirstComboIndex = 11 Then fieldValue = CUSTOMBOX12.Text
                If App.Grids.OptionsForm.FirstComboIndex = 12 Then fieldValue = CUSTOMBOX13.Text
                If App.Grids.OptionsForm.FirstComboIndex = 13 Then fieldValue = CUSTOMBOX14.Text
                If App.Grids.OptionsForm.FirstComboIndex = 14 Then fieldValue = CUSTOMBOX15.Text
                If App.Grids.OptionsForm.FirstComboIndex = 15 Then fieldValue = CUSTOMBOX16.Text
                If App.Grids.OptionsForm.FirstComboIndex = 16 Then fieldValue = CUSTOMBOX17.Text
                If App.Grids.OptionsForm.FirstComboIndex = 17 Then fieldValue = InputBox38.Text
                If App.Grids.OptionsForm.FirstComboIndex = 18 Then fieldValue = InputBox37.Text
                If App.Grids.OptionsForm.FirstComboIndex = 19 Then fieldValue = InputBox36.Text
                If App.Grids.OptionsForm.FirstComboIndex = 20 Then fieldValue = InputBox35.Text
                If App.Grids.OptionsForm.FirstComboIndex = 21 Then fieldValue = InputBox34.Text
                If App.Grids.OptionsForm.FirstComboIndex = 22 Then fieldValue = InputBox33.Text
                If App.Grids.OptionsForm.FirstComboIndex = 23 Then fieldValue = InputBox32.Text
                If App.Grids.OptionsForm.FirstComboIndex = 24 Then fieldValue = InputBox31.Text
                If App.Grids.OptionsForm.FirstComboIndex = 25 Then fieldValue = InputBox30.Text
                If App.Grids.OptionsForm.FirstComboIndex = 26 Then fieldValue = InputBox29.Text
                If App.Grids.OptionsForm.FirstComboIndex = 27 Then fieldValue = InputBox28.Text
                If App.Grids.OptionsForm.FirstComboIndex = 28 Then fieldValue = InputBox27.Text
                If App.Grids.OptionsForm.FirstComboIndex = 29 Then fieldValue = InputBox26.Text
                If App.Grids.OptionsForm.FirstComboIndex = 30 Then fieldValue = InputBox25.Text
                If App.Grids.OptionsForm.FirstComboIndex = 31 Then fieldValue = InputBox24.Text
                If App.Grids.OptionsForm.FirstComboIndex = 32 Then fieldValue = InputBox23.Text
                If App.Grids.OptionsForm.FirstComboIndex = 33 Then fieldValue = InputBox22.Text
                If App.Grids.OptionsForm.FirstComboIndex = 34 Then fieldValue = InputBox21.Text
                If App.Grids.OptionsForm.FirstComboIndex = 35 Then fieldValue = InputBox20.Text
                If App.Grids.OptionsForm.FirstComboIndex = 36 Then fieldValue = InputBox19.Text
                If App.Grids.OptionsForm.FirstComboIndex = 37 Then fieldValue = InputBox18.Text
                If App.Grids.OptionsForm.FirstComboIndex = 38 Then fieldValue = InputBox17.Text
                If App.Grids.OptionsForm.FirstComboIndex = 39 Then fieldValue = InputBox16.Text
                If App.Grids.OptionsForm.FirstComboIndex = 40 Then fieldValue = InputBox15.Text
                If App.Grids.OptionsForm.FirstComboIndex = 41 Then fieldValue = InputBox14.Text
                If App.Grids.OptionsForm.FirstComboIndex = 42 Then fieldValue = InputBox13.Text
                If App.Grids.OptionsForm.FirstComboIndex = 43 Then fieldValue = InputBox12.Text
                If App.Grids.OptionsForm.FirstComboIndex = 44 Then fieldValue = InputBox11.Text
                If App.Grids.OptionsForm.FirstComboIndex = 45 Then fieldValue = InputBox10.Text
                If App.Grids.OptionsForm.FirstComboIndex = 46 Then fieldValue = InputBox09.Text
                If App.Grids.OptionsForm.FirstComboIndex = 47 Then fieldValue = InputBox08.Text
                If App.Grids.OptionsForm.FirstComboIndex = 48 Then fieldValue = InputBox07.Text
                If App.Grids.OptionsForm.FirstComboIndex = 49 Then fieldValue = InputBox06.Text
                If App.Grids.OptionsForm.FirstComboIndex = 50 Then fieldValue = InputBox05.Text
                If App.Grids.OptionsForm.FirstComboIndex = 51 Then fieldValue = InputBox04.Text
                If App.Grids.OptionsForm.FirstComboIndex = 52 Then fieldValue = InputBox03.Text
                If App.Grids.OptionsForm.FirstComboIndex = 53 Then fieldValue = InputBox02.Text
                If App.Grids.OptionsForm.FirstComboIndex = 54 Then fieldValue = InputBox01.Text
                If App.Grids.OptionsForm.FirstComboIndex = 55 Then fieldValue = AliasBox.Text
                If App.Grids.OptionsForm.FirstComboIndex = 56 Then fieldValue = RetryBox.Text
                If App.Grids.OptionsForm.FirstComboIndex = 57 Then fieldValue = TimeoutBox.Text
                If App.Grids.OptionsForm.FirstComboIndex = 58 Then fieldValue = ColorBox.Text
                If App.Grids.OptionsForm.FirstComboIndex = 59 Then fieldValue = ThemeBox.Text

                ' The label box is chosen with the same map. It may equal the phone index, in
                ' which case the label repeats the phone text.
                If App.Grids.OptionsForm.SecondComboIndex = 0 Then suffixValue = CUSTOMBOX1.Text
                If App.Grids.OptionsForm.SecondComboIndex = 1 Then suffixValue = CUSTOMBOX2.Text
                If App.Grids.OptionsForm.SecondComboIndex = 2 Then suffixValue = CUSTOMBOX3.Text
                If App.Grids.OptionsForm.SecondComboIndex = 3 Then suffixValue = CUSTOMBOX4.Text
                If App.Grids.OptionsForm.SecondComboIndex = 4 Then suffixValue = CUSTOMBOX5.Text
                If App.Grids.OptionsForm.SecondComboIndex = 5 Then suffixValue = CUSTOMBOX6.Text
                If App.Grids.OptionsForm.SecondComboIndex = 6 Then suffixValue = CUSTOMBOX7.Text
                If App.Grids.OptionsForm.SecondComboIndex = 7 Then suffixValue = CUSTOMBOX8.Text
                If App.Grids.OptionsForm.SecondComboIndex = 8 Then suffixValue = CUSTOMBOX9.Text
                If App.Grids.OptionsForm.SecondComboIndex = 9 Then suffixValue = CUSTOMBOX10.Text
                If App.Grids.OptionsForm.SecondComboIndex = 10 Then suffixValue = CUSTOMBOX11.Text
                If App.Grids.OptionsForm.SecondComboIndex = 11 Then suffixValue = CUSTOMBOX12.Text
                If App.Grids.OptionsForm.SecondComboIndex = 12 Then suffixValue = CUSTOMBOX13.Text
                If App.Grids.OptionsForm.SecondComboIndex = 13 Then suffixValue = CUSTOMBOX14.Text
                If App.Grids.OptionsForm.SecondComboIndex = 14 Then suffixValue = CUSTOMBOX15.Text
                If App.Grids.OptionsForm.SecondComboIndex = 15 Then suffixValue = CUSTOMBOX16.Text
                If App.Grids.OptionsForm.SecondComboIndex = 16 Then suffixValue = CUSTOMBOX17.Text
                If App.Grids.OptionsForm.SecondComboIndex = 17 Then suffixValue = InputBox38.Text
                If App.Grids.OptionsForm.SecondComboIndex = 18 Then suffixValue = InputBox37.Text
                If App.Grids.OptionsForm.SecondComboIndex = 19 Then suffixValue = InputBox36.Text
                If App.Grids.OptionsForm.SecondComboIndex = 20 Then suffixValue = InputBox35.Text
                If App.Grids.OptionsForm.SecondComboIndex = 21 Then suffixValue = InputBox34.Text
                If App.Grids.OptionsForm.SecondComboIndex = 22 Then suffixValue = InputBox33.Text
                If App.Grids.OptionsForm.SecondComboIndex = 23 Then suffixValue = InputBox32.Text
                If App.Grids.OptionsForm.SecondComboIndex = 24 Then suffixValue = InputBox31.Text
                If App.Grids.OptionsForm.SecondComboIndex = 25 Then suffixValue = InputBox30.Text
                If App.Grids.OptionsForm.SecondComboIndex = 26 Then suffixValue = InputBox29.Text
                If App.Grids.OptionsForm.SecondComboIndex = 27 Then suffixValue = InputBox28.Text
                If App.Grids.OptionsForm.SecondComboIndex = 28 Then suffixValue = InputBox27.Text
                If App.Grids.OptionsForm.SecondComboIndex = 29 Then suffixValue = InputBox26.Text
                If App.Grids.OptionsForm.SecondComboIndex = 30 Then suffixValue = InputBox25.Text
                If App.Grids.OptionsForm.SecondComboIndex = 31 Then suffixValue = InputBox24.Text
                If App.Grids.OptionsForm.SecondComboIndex = 32 Then suffixValue = InputBox23.Text
                If App.Grids.OptionsForm.SecondComboIndex = 33 Then suffixValue = InputBox22.Text
                If App.Grids.OptionsForm.SecondComboIndex = 34 Then suffixValue = InputBox21.Text
                If App.Grids.OptionsForm.SecondComboIndex = 35 Then suffixValue = InputBox20.Text
                If App.Grids.OptionsForm.SecondComboIndex = 36 Then suffixValue = InputBox19.Text
                If App.Grids.OptionsForm.SecondComboIndex = 37 Then suffixValue = InputBox18.Text
                If App.Grids.OptionsForm.SecondComboIndex = 38 Then suffixValue = InputBox17.Text
                If App.Grids.OptionsForm.SecondComboIndex = 39 Then suffixValue = InputBox16.Text
                If App.Grids.OptionsForm.SecondComboIndex = 40 Then suffixValue = InputBox15.Text
                If App.Grids.OptionsForm.SecondComboIndex = 41 Then suffixValue = InputBox14.Text
                If App.Grids.OptionsForm.SecondComboIndex = 42 Then suffixValue = InputBox13.Text
                If App.Grids.OptionsForm.SecondComboIndex = 43 Then suffixValue = InputBox12.Text
                If App.Grids.OptionsForm.SecondComboIndex = 44 Then suffixValue = InputBox11.Text
                If App.Grids.OptionsForm.SecondComboIndex = 45 Then suffixValue = InputBox10.Text
                If App.Grids.OptionsForm.SecondComboIndex = 46 Then suffixValue = InputBox09.Text
                If App.Grids.OptionsForm.SecondComboIndex = 47 Then suffixValue = InputBox08.Text
                If App.Grids.OptionsForm.SecondComboIndex = 48 Then suffixValue = InputBox07.Text
                If App.Grids.OptionsForm.SecondComboIndex = 49 Then suffixValue = InputBox06.Text
                If App.Grids.OptionsForm.SecondComboIndex = 50 Then suffixValue = InputBox05.Text
                If App.Grids.OptionsForm.SecondComboIndex = 51 Then suffixValue = InputBox04.Text
                If App.Grids.OptionsForm.SecondComboIndex = 52 Then suffixValue = InputBox03.Text
                If App.Grids.OptionsForm.SecondComboIndex = 53 Then suffixValue = InputBox02.Text
                If App.Grids.OptionsForm.SecondComboIndex = 54 Then suffixValue = InputBox01.Text
                If App.Grids.OptionsForm.SecondComboIndex = 55 Then suffixValue = AliasBox.Text
                If App.Grids.OptionsForm.SecondComboIndex = 56 Then suffixValue = RetryBox.Text
                If App.Grids.OptionsForm.SecondComboIndex = 57 Then suffixValue = TimeoutBox.Text
                If App.Grids.OptionsForm.SecondComboIndex = 58 Then suffixValue = ColorBox.Text
                If App.Grids.OptionsForm.SecondComboIndex = 59 Then suffixValue = ThemeBox.Text

                ' The row is written only when the chosen phone value differs from the comparison
                ' value. fieldValue is an Object, so this comparison is resolved at run time and
                ' needs Option Strict Off.
                If fieldValue <> StringTables.GetString(1577521140) Then

                    writer.Write(ChrW(34))
                    writer.Write(ServerBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(UserBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(PasswordBox.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(DomainBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)

                    writer.Write(ChrW(34))
                    writer.Write(PathBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(FilterBox2.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(NoteBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(TagBox.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(LimitBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(SearchBox2.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(ScopeBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(ModeBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    ' Write(Object) writes the value's ToString. Nothing writes no characters and
                    ' leaves an empty quoted field.
                    writer.Write(fieldValue)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)
                    ' When the label box matches the comparison value, the label is
                    ' SecondComboText alone. Otherwise it is SecondComboText, a joining lookup
                    ' string and the label box text in one field; for example, text T and suffix S
                    ' give T, joiner, S.
                    If suffixValue = LookupTables6.GetString(393197354) Then
                        writer.Write(ChrW(34))
                        writer.Write(App.Grids.OptionsForm.SecondComboText)
                        writer.Write(ChrW(34))
                    Else
                        writer.Write(ChrW(34))
                        writer.Write(App.Grids.OptionsForm.SecondComboText & StringTable.GetString(393197537) & suffixValue)
                        writer.Write(ChrW(34))
                    End If
                    Try
                        writer.WriteLine()
                    Catch ex As Exception
                        MessageBox.Show(LookupTables2.GetString(393195547) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End Try
                End If
            End If

            ' Second configurable row. The phone comes from ThirdComboIndex, the label box from
            ' FourthComboIndex, and the label text from FourthComboText.
            If App.Grids.OptionsForm.SecondKey = LookupTables7.GetString(393197412) Then
                ' These are new block-level variables, separate from the FirstKey block's. Like
                ' those, they keep their value across passes when no index matches.
                Dim fieldValue As Object
                Dim suffixValue As Object

                ' Same map as under FirstKey: index + 1 for CUSTOMBOX, 55 - index for InputBox,
                ' then AliasBox to ThemeBox for 55 to 59.
                If App.Grids.OptionsForm.ThirdComboIndex = 0 Then fieldValue = CUSTOMBOX1.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 1 Then fieldValue = CUSTOMBOX2.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 2 Then fieldValue = CUSTOMBOX3.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 3 Then fieldValue = CUSTOMBOX4.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 4 Then fieldValue = CUSTOMBOX5.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 5 Then fieldValue = CUSTOMBOX6.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 6 Then fieldValue = CUSTOMBOX7.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 7 Then fieldValue = CUSTOMBOX8.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 8 Then fieldValue = CUSTOMBOX9.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 9 Then fieldValue = CUSTOMBOX10.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 10 Then fieldValue = CUSTOMBOX11.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 11 Then fieldValue = CUSTOMBOX12.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 12 Then fieldValue = CUSTOMBOX13.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 13 Then fieldValue = CUSTOMBOX14.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 14 Then fieldValue = CUSTOMBOX15.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 15 Then fieldValue = CUSTOMBOX16.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 16 Then fieldValue = CUSTOMBOX17.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 17 Then fieldValue = InputBox38.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 18 Then fieldValue = InputBox37.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 19 Then fieldValue = InputBox36.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 20 Then fieldValue = InputBox35.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 21 Then fieldValue = InputBox34.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 22 Then fieldValue = InputBox33.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 23 Then fieldValue = InputBox32.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 24 Then fieldValue = InputBox31.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 25 Then fieldValue = InputBox30.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 26 Then fieldValue = InputBox29.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 27 Then fieldValue = InputBox28.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 28 Then fieldValue = InputBox27.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 29 Then fieldValue = InputBox26.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 30 Then fieldValue = InputBox25.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 31 Then fieldValue = InputBox24.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 32 Then fieldValue = InputBox23.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 33 Then fieldValue = InputBox22.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 34 Then fieldValue = InputBox21.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 35 Then fieldValue = InputBox20.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 36 Then fieldValue = InputBox19.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 37 Then fieldValue = InputBox18.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 38 Then fieldValue = InputBox17.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 39 Then fieldValue = InputBox16.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 40 Then fieldValue = InputBox15.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 41 Then fieldValue = InputBox14.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 42 Then fieldValue = InputBox13.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 43 Then fieldValue = InputBox12.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 44 Then fieldValue = InputBox11.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 45 Then fieldValue = InputBox10.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 46 Then fieldValue = InputBox09.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 47 Then fieldValue = InputBox08.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 48 Then fieldValue = InputBox07.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 49 Then fieldValue = InputBox06.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 50 Then fieldValue = InputBox05.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 51 Then fieldValue = InputBox04.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 52 Then fieldValue = InputBox03.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 53 Then fieldValue = InputBox02.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 54 Then fieldValue = InputBox01.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 55 Then fieldValue = AliasBox.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 56 Then fieldValue = RetryBox.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 57 Then fieldValue = TimeoutBox.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 58 Then fieldValue = ColorBox.Text
                If App.Grids.OptionsForm.ThirdComboIndex = 59 Then fieldValue = ThemeBox.Text

                If App.Grids.OptionsForm.FourthComboIndex = 0 Then suffixValue = CUSTOMBOX1.Text
                If App.Grids.OptionsForm.FourthComboIndex = 1 Then suffixValue = CUSTOMBOX2.Text
                If App.Grids.OptionsForm.FourthComboIndex = 2 Then suffixValue = CUSTOMBOX3.Text
                If App.Grids.OptionsForm.FourthComboIndex = 3 Then suffixValue = CUSTOMBOX4.Text
                If App.Grids.OptionsForm.FourthComboIndex = 4 Then suffixValue = CUSTOMBOX5.Text
                If App.Grids.OptionsForm.FourthComboIndex = 5 Then suffixValue = CUSTOMBOX6.Text
                If App.Grids.OptionsForm.FourthComboIndex = 6 Then suffixValue = CUSTOMBOX7.Text
                If App.Grids.OptionsForm.FourthComboIndex = 7 Then suffixValue = CUSTOMBOX8.Text
                If App.Grids.OptionsForm.FourthComboIndex = 8 Then suffixValue = CUSTOMBOX9.Text
                If App.Grids.OptionsForm.FourthComboIndex = 9 Then suffixValue = CUSTOMBOX10.Text
                If App.Grids.OptionsForm.FourthComboIndex = 10 Then suffixValue = CUSTOMBOX11.Text
                If App.Grids.OptionsForm.FourthComboIndex = 11 Then suffixValue = CUSTOMBOX12.Text
                If App.Grids.OptionsForm.FourthComboIndex = 12 Then suffixValue = CUSTOMBOX13.Text
                If App.Grids.OptionsForm.FourthComboIndex = 13 Then suffixValue = CUSTOMBOX14.Text
                If App.Grids.OptionsForm.FourthComboIndex = 14 Then suffixValue = CUSTOMBOX15.Text
                If App.Grids.OptionsForm.FourthComboIndex = 15 Then suffixValue = CUSTOMBOX16.Text
                If App.Grids.OptionsForm.FourthComboIndex = 16 Then suffixValue = CUSTOMBOX17.Text
                If App.Grids.OptionsForm.FourthComboIndex = 17 Then suffixValue = InputBox38.Text
                If App.Grids.OptionsForm.FourthComboIndex = 18 Then suffixValue = InputBox37.Text
                If App.Grids.OptionsForm.FourthComboIndex = 19 Then suffixValue = InputBox36.Text
                If App.Grids.OptionsForm.FourthComboIndex = 20 Then suffixValue = InputBox35.Text
                If App.Grids.OptionsForm.FourthComboIndex = 21 Then suffixValue = InputBox34.Text
                If App.Grids.OptionsForm.FourthComboIndex = 22 Then suffixValue = InputBox33.Text
                If App.Grids.OptionsForm.FourthComboIndex = 23 Then suffixValue = InputBox32.Text
                If App.Grids.OptionsForm.FourthComboIndex = 24 Then suffixValue = InputBox31.Text
                If App.Grids.OptionsForm.FourthComboIndex = 25 Then suffixValue = InputBox30.Text
                If App.Grids.OptionsForm.FourthComboIndex = 26 Then suffixValue = InputBox29.Text
                If App.Grids.OptionsForm.FourthComboIndex = 27 Then suffixValue = InputBox28.Text
                If App.Grids.OptionsForm.FourthComboIndex = 28 Then suffixValue = InputBox27.Text
                If App.Grids.OptionsForm.FourthComboIndex = 29 Then suffixValue = InputBox26.Text
                If App.Grids.OptionsForm.FourthComboIndex = 30 Then suffixValue = InputBox25.Text
                If App.Grids.OptionsForm.FourthComboIndex = 31 Then suffixValue = InputBox24.Text
                If App.Grids.OptionsForm.FourthComboIndex = 32 Then suffixValue = InputBox23.Text
                If App.Grids.OptionsForm.FourthComboIndex = 33 Then suffixValue = InputBox22.Text
                If App.Grids.OptionsForm.FourthComboIndex = 34 Then suffixValue = InputBox21.Text
                If App.Grids.OptionsForm.FourthComboIndex = 35 Then suffixValue = InputBox20.Text
                If App.Grids.OptionsForm.FourthComboIndex = 36 Then suffixValue = InputBox19.Text
                If App.Grids.OptionsForm.FourthComboIndex = 37 Then suffixValue = InputBox18.Text
                If App.Grids.OptionsForm.FourthComboIndex = 38 Then suffixValue = InputBox17.Text
                If App.Grids.OptionsForm.FourthComboIndex = 39 Then suffixValue = InputBox16.Text
                If App.Grids.OptionsForm.FourthComboIndex = 40 Then suffixValue = InputBox15.Text
                If App.Grids.OptionsForm.FourthComboIndex = 41 Then suffixValue = InputBox14.Text
                If App.Grids.OptionsForm.FourthComboIndex = 42 Then suffixValue = InputBox13.Text
                If App.Grids.OptionsForm.FourthComboIndex = 43 Then suffixValue = InputBox12.Text
                If App.Grids.OptionsForm.FourthComboIndex = 44 Then suffixValue = InputBox11.Text
                If App.Grids.OptionsForm.FourthComboIndex = 45 Then suffixValue = InputBox10.Text
                If App.Grids.OptionsForm.FourthComboIndex = 46 Then suffixValue = InputBox09.Text
                If App.Grids.OptionsForm.FourthComboIndex = 47 Then suffixValue = InputBox08.Text
                If App.Grids.OptionsForm.FourthComboIndex = 48 Then suffixValue = InputBox07.Text
                If App.Grids.OptionsForm.FourthComboIndex = 49 Then suffixValue = InputBox06.Text
                If App.Grids.OptionsForm.FourthComboIndex = 50 Then suffixValue = InputBox05.Text
                If App.Grids.OptionsForm.FourthComboIndex = 51 Then suffixValue = InputBox04.Text
                If App.Grids.OptionsForm.FourthComboIndex = 52 Then suffixValue = InputBox03.Text
                If App.Grids.OptionsForm.FourthComboIndex = 53 Then suffixValue = InputBox02.Text
                If App.Grids.OptionsForm.FourthComboIndex = 54 Then suffixValue = InputBox01.Text
                If App.Grids.OptionsForm.FourthComboIndex = 55 Then suffixValue = AliasBox.Text
                If App.Grids.OptionsForm.FourthComboIndex = 56 Then suffixValue = RetryBox.Text
                If App.Grids.OptionsForm.FourthComboIndex = 57 Then suffixValue = TimeoutBox.Text
                If App.Grids.OptionsForm.FourthComboIndex = 58 Then suffixValue = ColorBox.Text
                If App.Grids.OptionsForm.FourthComboIndex = 59 Then suffixValue = ThemeBox.Text

                ' This row is skipped when the selected phone value equals its comparison value.
                ' The comparison is late bound, as in the FirstKey block.
                If fieldValue <> Lexicon.GetString(393197374) Then

                    writer.Write(ChrW(34))
                    writer.Write(ServerBox.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(UserBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(PasswordBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(DomainBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)

                    writer.Write(ChrW(34))
                    writer.Write(PathBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(FilterBox2.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(NoteBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(TagBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(LimitBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(SearchBox2.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(ScopeBox.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(ModeBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    ' An Object with a value of Nothing writes an empty quoted field.
                    writer.Write(fieldValue)
                    writer.Write(ChrW(34))

                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    ' The label is FourthComboText alone, or FourthComboText, a joiner and the
                    ' label box text in one field.
                    If suffixValue = LookupTables2.GetString(393197357) Then
                        writer.Write(ChrW(34))
                        writer.Write(App.Grids.OptionsForm.FourthComboText)
                        writer.Write(ChrW(34))
                    Else
                        writer.Write(ChrW(34))
                        writer.Write(App.Grids.OptionsForm.FourthComboText & LookupTables4.GetString(393197264) & suffixValue)
                        writer.Write(ChrW(34))
                    End If
                    Try
                        writer.WriteLine()
                    Catch ex As Exception
                        MessageBox.Show(LookupTables5.GetString(393195577) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End Try
                End If
            End If

            ' Third configurable row. The phone comes from FifthComboIndex, the label box from
            ' SixthComboIndex, and the label text from SixthComboText.
            If App.Grids.OptionsForm.ThirdKey = LookupTables6.GetString(393197430) Then
                Dim fieldValue As Object
                Dim suffixValue As Object

                ' Same index map as the other selectors; all eight copies must agree.
                If App.Grids.OptionsForm.FifthComboIndex = 0 Then fieldValue = CUSTOMBOX1.Text
                If App.Grids.OptionsForm.FifthComboIndex = 1 Then fieldValue = CUSTOMBOX2.Text
                If App.Grids.OptionsForm.FifthComboIndex = 2 Then fieldValue = CUSTOMBOX3.Text
                If App.Grids.OptionsForm.FifthComboIndex = 3 Then fieldValue = CUSTOMBOX4.Text
                If App.Grids.OptionsForm.FifthComboIndex = 4 Then fieldValue = CUSTOMBOX5.Text
                If App.Grids.OptionsForm.FifthComboIndex = 5 Then fieldValue = CUSTOMBOX6.Text
                If App.Grids.OptionsForm.FifthComboIndex = 6 Then fieldValue = CUSTOMBOX7.Text
                If App.Grids.OptionsForm.FifthComboIndex = 7 Then fieldValue = CUSTOMBOX8.Text
                If App.Grids.OptionsForm.FifthComboIndex = 8 Then fieldValue = CUSTOMBOX9.Text
                If App.Grids.OptionsForm.FifthComboIndex = 9 Then fieldValue = CUSTOMBOX10.Text
                If App.Grids.OptionsForm.FifthComboIndex = 10 Then fieldValue = CUSTOMBOX11.Text
                If App.Grids.OptionsForm.FifthComboIndex = 11 Then fieldValue = CUSTOMBOX12.Text
                If App.Grids.OptionsForm.FifthComboIndex = 12 Then fieldValue = CUSTOMBOX13.Text
                If App.Grids.OptionsForm.FifthComboIndex = 13 Then fieldValue = CUSTOMBOX14.Text
                If App.Grids.OptionsForm.FifthComboIndex = 14 Then fieldValue = CUSTOMBOX15.Text
                If App.Grids.OptionsForm.FifthComboIndex = 15 Then fieldValue = CUSTOMBOX16.Text
                If App.Grids.OptionsForm.FifthComboIndex = 16 Then fieldValue = CUSTOMBOX17.Text
                If App.Grids.OptionsForm.FifthComboIndex = 17 Then fieldValue = InputBox38.Text
                If App.Grids.OptionsForm.FifthComboIndex = 18 Then fieldValue = InputBox37.Text
                If App.Grids.OptionsForm.FifthComboIndex = 19 Then fieldValue = InputBox36.Text
                If App.Grids.OptionsForm.FifthComboIndex = 20 Then fieldValue = InputBox35.Text
                If App.Grids.OptionsForm.FifthComboIndex = 21 Then fieldValue = InputBox34.Text
                If App.Grids.OptionsForm.FifthComboIndex = 22 Then fieldValue = InputBox33.Text
                If App.Grids.OptionsForm.FifthComboIndex = 23 Then fieldValue = InputBox32.Text
                If App.Grids.OptionsForm.FifthComboIndex = 24 Then fieldValue = InputBox31.Text
                If App.Grids.OptionsForm.FifthComboIndex = 25 Then fieldValue = InputBox30.Text
                If App.Grids.OptionsForm.FifthComboIndex = 26 Then fieldValue = InputBox29.Text
                If App.Grids.OptionsForm.FifthComboIndex = 27 Then fieldValue = InputBox28.Text
                If App.Grids.OptionsForm.FifthComboIndex = 28 Then fieldValue = InputBox27.Text
                If App.Grids.OptionsForm.FifthComboIndex = 29 Then fieldValue = InputBox26.Text
                If App.Grids.OptionsForm.FifthComboIndex = 30 Then fieldValue = InputBox25.Text
                If App.Grids.OptionsForm.FifthComboIndex = 31 Then fieldValue = InputBox24.Text
                If App.Grids.OptionsForm.FifthComboIndex = 32 Then fieldValue = InputBox23.Text
                If App.Grids.OptionsForm.FifthComboIndex = 33 Then fieldValue = InputBox22.Text
                If App.Grids.OptionsForm.FifthComboIndex = 34 Then fieldValue = InputBox21.Text
                If App.Grids.OptionsForm.FifthComboIndex = 35 Then fieldValue = InputBox20.Text
                If App.Grids.OptionsForm.FifthComboIndex = 36 Then fieldValue = InputBox19.Text
                If App.Grids.OptionsForm.FifthComboIndex = 37 Then fieldValue = InputBox18.Text
                If App.Grids.OptionsForm.FifthComboIndex = 38 Then fieldValue = InputBox17.Text
                If App.Grids.OptionsForm.FifthComboIndex = 39 Then fieldValue = InputBox16.Text
                If App.Grids.OptionsForm.FifthComboIndex = 40 Then fieldValue = InputBox15.Text
                If App.Grids.OptionsForm.FifthComboIndex = 41 Then fieldValue = InputBox14.Text
                If App.Grids.OptionsForm.FifthComboIndex = 42 Then fieldValue = InputBox13.Text
                If App.Grids.OptionsForm.FifthComboIndex = 43 Then fieldValue = InputBox12.Text
                If App.Grids.OptionsForm.FifthComboIndex = 44 Then fieldValue = InputBox11.Text
                If App.Grids.OptionsForm.FifthComboIndex = 45 Then fieldValue = InputBox10.Text
                If App.Grids.OptionsForm.FifthComboIndex = 46 Then fieldValue = InputBox09.Text
                If App.Grids.OptionsForm.FifthComboIndex = 47 Then fieldValue = InputBox08.Text
                If App.Grids.OptionsForm.FifthComboIndex = 48 Then fieldValue = InputBox07.Text
                If App.Grids.OptionsForm.FifthComboIndex = 49 Then fieldValue = InputBox06.Text
                If App.Grids.OptionsForm.FifthComboIndex = 50 Then fieldValue = InputBox05.Text
                If App.Grids.OptionsForm.FifthComboIndex = 51 Then fieldValue = InputBox04.Text
                If App.Grids.OptionsForm.FifthComboIndex = 52 Then fieldValue = InputBox03.Text
                If App.Grids.OptionsForm.FifthComboIndex = 53 Then fieldValue = InputBox02.Text
                If App.Grids.OptionsForm.FifthComboIndex = 54 Then fieldValue = InputBox01.Text
                If App.Grids.OptionsForm.FifthComboIndex = 55 Then fieldValue = AliasBox.Text
                If App.Grids.OptionsForm.FifthComboIndex = 56 Then fieldValue = RetryBox.Text
                If App.Grids.OptionsForm.FifthComboIndex = 57 Then fieldValue = TimeoutBox.Text
                If App.Grids.OptionsForm.FifthComboIndex = 58 Then fieldValue = ColorBox.Text
                If App.Grids.OptionsForm.FifthComboIndex = 59 Then fieldValue = ThemeBox.Text

                If App.Grids.OptionsForm.SixthComboIndex = 0 Then suffixValue = CUSTOMBOX1.Text
                If App.Grids.OptionsForm.SixthComboIndex = 1 Then suffixValue = CUSTOMBOX2.Text
                If App.Grids.OptionsForm.SixthComboIndex = 2 Then suffixValue = CUSTOMBOX3.Text
                If App.Grids.OptionsForm.SixthComboIndex = 3 Then suffixValue = CUSTOMBOX4.Text
                If App.Grids.OptionsForm.SixthComboIndex = 4 Then suffixValue = CUSTOMBOX5.Text
                If App.Grids.OptionsForm.SixthComboIndex = 5 Then suffixValue = CUSTOMBOX6.Text
                If App.Grids.OptionsForm.SixthComboIndex = 6 Then suffixValue = CUSTOMBOX7.Text
                If App.Grids.OptionsForm.SixthComboIndex = 7 Then suffixValue = CUSTOMBOX8.Text
                If App.Grids.OptionsForm.SixthComboIndex = 8 Then suffixValue = CUSTOMBOX9.Text
                If App.Grids.OptionsForm.SixthComboIndex = 9 Then suffixValue = CUSTOMBOX10.Text
                If App.Grids.OptionsForm.SixthComboIndex = 10 Then suffixValue = CUSTOMBOX11.Text
                If App.Grids.OptionsForm.SixthComboIndex = 11 Then suffixValue = CUSTOMBOX12.Text
                If App.Grids.OptionsForm.SixthComboIndex = 12 Then suffixValue = CUSTOMBOX13.Text
                If App.Grids.OptionsForm.SixthComboIndex = 13 Then suffixValue = CUSTOMBOX14.Text
                If App.Grids.OptionsForm.SixthComboIndex = 14 Then suffixValue = CUSTOMBOX15.Text
                If App.Grids.OptionsForm.SixthComboIndex = 15 Then suffixValue = CUSTOMBOX16.Text
                If App.Grids.OptionsForm.SixthComboIndex = 16 Then suffixValue = CUSTOMBOX17.Text
                If App.Grids.OptionsForm.SixthComboIndex = 17 Then suffixValue = InputBox38.Text
                If App.Grids.OptionsForm.SixthComboIndex = 18 Then suffixValue = InputBox37.Text
                If App.Grids.OptionsForm.SixthComboIndex = 19 Then suffixValue = InputBox36.Text
                If App.Grids.OptionsForm.SixthComboIndex = 20 Then suffixValue = InputBox35.Text
                If App.Grids.OptionsForm.SixthComboIndex = 21 Then suffixValue = InputBox34.Text
                If App.Grids.OptionsForm.SixthComboIndex = 22 Then suffixValue = InputBox33.Text
                If App.Grids.OptionsForm.SixthComboIndex = 23 Then suffixValue = InputBox32.Text
                If App.Grids.OptionsForm.SixthComboIndex = 24 Then suffixValue = InputBox31.Text
                If App.Grids.OptionsForm.SixthComboIndex = 25 Then suffixValue = InputBox30.Text
                If App.Grids.OptionsForm.SixthComboIndex = 26 Then suffixValue = InputBox29.Text
                If App.Grids.OptionsForm.SixthComboIndex = 27 Then suffixValue = InputBox28.Text
                If App.Grids.OptionsForm.SixthComboIndex = 28 Then suffixValue = InputBox27.Text
                If App.Grids.OptionsForm.SixthComboIndex = 29 Then suffixValue = InputBox26.Text
                If App.Grids.OptionsForm.SixthComboIndex = 30 Then suffixValue = InputBox25.Text
                If App.Grids.OptionsForm.SixthComboIndex = 31 Then suffixValue = InputBox24.Text
                If App.Grids.OptionsForm.SixthComboIndex = 32 Then suffixValue = InputBox23.Text
                If App.Grids.OptionsForm.SixthComboIndex = 33 Then suffixValue = InputBox22.Text
                If App.Grids.OptionsForm.SixthComboIndex = 34 Then suffixValue = InputBox21.Text
                If App.Grids.OptionsForm.SixthComboIndex = 35 Then suffixValue = InputBox20.Text
                If App.Grids.OptionsForm.SixthComboIndex = 36 Then suffixValue = InputBox19.Text
                If App.Grids.OptionsForm.SixthComboIndex = 37 Then suffixValue = InputBox18.Text
                If App.Grids.OptionsForm.SixthComboIndex = 38 Then suffixValue = InputBox17.Text
                If App.Grids.OptionsForm.SixthComboIndex = 39 Then suffixValue = InputBox16.Text
                If App.Grids.OptionsForm.SixthComboIndex = 40 Then suffixValue = InputBox15.Text
                If App.Grids.OptionsForm.SixthComboIndex = 41 Then suffixValue = InputBox14.Text
                If App.Grids.OptionsForm.SixthComboIndex = 42 Then suffixValue = InputBox13.Text
                If App.Grids.OptionsForm.SixthComboIndex = 43 Then suffixValue = InputBox12.Text
                If App.Grids.OptionsForm.SixthComboIndex = 44 Then suffixValue = InputBox11.Text
                If App.Grids.OptionsForm.SixthComboIndex = 45 Then suffixValue = InputBox10.Text
                If App.Grids.OptionsForm.SixthComboIndex = 46 Then suffixValue = InputBox09.Text
                If App.Grids.OptionsForm.SixthComboIndex = 47 Then suffixValue = InputBox08.Text
                If App.Grids.OptionsForm.SixthComboIndex = 48 Then suffixValue = InputBox07.Text
                If App.Grids.OptionsForm.SixthComboIndex = 49 Then suffixValue = InputBox06.Text
                If App.Grids.OptionsForm.SixthComboIndex = 50 Then suffixValue = InputBox05.Text
                If App.Grids.OptionsForm.SixthComboIndex = 51 Then suffixValue = InputBox04.Text
                If App.Grids.OptionsForm.SixthComboIndex = 52 Then suffixValue = InputBox03.Text
                If App.Grids.OptionsForm.SixthComboIndex = 53 Then suffixValue = InputBox02.Text
                If App.Grids.OptionsForm.SixthComboIndex = 54 Then suffixValue = InputBox01.Text
                If App.Grids.OptionsForm.SixthComboIndex = 55 Then suffixValue = AliasBox.Text
                If App.Grids.OptionsForm.SixthComboIndex = 56 Then suffixValue = RetryBox.Text
                If App.Grids.OptionsForm.SixthComboIndex = 57 Then suffixValue = TimeoutBox.Text
                If App.Grids.OptionsForm.SixthComboIndex = 58 Then suffixValue = ColorBox.Text
                If App.Grids.OptionsForm.SixthComboIndex = 59 Then suffixValue = ThemeBox.Text

                ' The row is written only when the selected phone value differs from the
                ' comparison value.
                If fieldValue <> LookupTables.GetString(393197369) Then

                    writer.Write(ChrW(34))
                    writer.Write(ServerBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(UserBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(PasswordBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(DomainBox.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)

                    writer.Write(ChrW(34))
                    writer.Write(PathBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(FilterBox2.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(NoteBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(TagBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(LimitBox.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(SearchBox2.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(ScopeBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(ModeBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(fieldValue)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)

                    ' The label is SixthComboText alone, or SixthComboText, a joiner and the label
                    ' box text in one field.
                    If suffixValue = LookupTables5.GetString(393197341) Then
                        writer.Write(ChrW(34))
                        writer.Write(App.Grids.OptionsForm.SixthComboText)
                        writer.Write(ChrW(34))
                    Else
                        writer.Write(ChrW(34))
                        writer.Write(App.Grids.OptionsForm.SixthComboText & StringTables.GetString(1577520711) & suffixValue)
                        writer.Write(ChrW(34))
                    End If
                    Try
                        writer.WriteLine()
                    Catch ex As Exception
                        MessageBox.Show(LookupTables3.GetString(393195861) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End Try
                End If
            End If

            ' Fourth configurable row. The phone comes from SeventhComboIndex, the label box from
            ' EighthComboIndex, and the label text from EighthComboText.
            If App.Grids.OptionsForm.FourthKey = LookupTables2.GetString(393197337) Then
                Dim fieldValue As Object
                Dim suffixValue As Object

                ' Same index map as the other selectors; all eight copies must agree.
                If App.Grids.OptionsForm.SeventhComboIndex = 0 Then fieldValue = CUSTOMBOX1.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 1 Then fieldValue = CUSTOMBOX2.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 2 Then fieldValue = CUSTOMBOX3.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 3 Then fieldValue = CUSTOMBOX4.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 4 Then fieldValue = CUSTOMBOX5.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 5 Then fieldValue = CUSTOMBOX6.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 6 Then fieldValue = CUSTOMBOX7.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 7 Then fieldValue = CUSTOMBOX8.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 8 Then fieldValue = CUSTOMBOX9.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 9 Then fieldValue = CUSTOMBOX10.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 10 Then fieldValue = CUSTOMBOX11.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 11 Then fieldValue = CUSTOMBOX12.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 12 Then fieldValue = CUSTOMBOX13.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 13 Then fieldValue = CUSTOMBOX14.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 14 Then fieldValue = CUSTOMBOX15.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 15 Then fieldValue = CUSTOMBOX16.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 16 Then fieldValue = CUSTOMBOX17.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 17 Then fieldValue = InputBox38.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 18 Then fieldValue = InputBox37.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 19 Then fieldValue = InputBox36.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 20 Then fieldValue = InputBox35.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 21 Then fieldValue = InputBox34.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 22 Then fieldValue = InputBox33.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 23 Then fieldValue = InputBox32.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 24 Then fieldValue = InputBox31.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 25 Then fieldValue = InputBox30.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 26 Then fieldValue = InputBox29.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 27 Then fieldValue = InputBox28.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 28 Then fieldValue = InputBox27.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 29 Then fieldValue = InputBox26.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 30 Then fieldValue = InputBox25.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 31 Then fieldValue = InputBox24.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 32 Then fieldValue = InputBox23.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 33 Then fieldValue = InputBox22.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 34 Then fieldValue = InputBox21.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 35 Then fieldValue = InputBox20.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 36 Then fieldValue = InputBox19.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 37 Then fieldValue = InputBox18.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 38 Then fieldValue = InputBox17.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 39 Then fieldValue = InputBox16.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 40 Then fieldValue = InputBox15.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 41 Then fieldValue = InputBox14.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 42 Then fieldValue = InputBox13.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 43 Then fieldValue = InputBox12.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 44 Then fieldValue = InputBox11.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 45 Then fieldValue = InputBox10.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 46 Then fieldValue = InputBox09.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 47 Then fieldValue = InputBox08.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 48 Then fieldValue = InputBox07.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 49 Then fieldValue = InputBox06.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 50 Then fieldValue = InputBox05.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 51 Then fieldValue = InputBox04.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 52 Then fieldValue = InputBox03.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 53 Then fieldValue = InputBox02.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 54 Then fieldValue = InputBox01.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 55 Then fieldValue = AliasBox.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 56 Then fieldValue = RetryBox.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 57 Then fieldValue = TimeoutBox.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 58 Then fieldValue = ColorBox.Text
                If App.Grids.OptionsForm.SeventhComboIndex = 59 Then fieldValue = ThemeBox.Text

                If App.Grids.OptionsForm.EighthComboIndex = 0 Then suffixValue = CUSTOMBOX1.Text
                If App.Grids.OptionsForm.EighthComboIndex = 1 Then suffixValue = CUSTOMBOX2.Text
                If App.Grids.OptionsForm.EighthComboIndex = 2 Then suffixValue = CUSTOMBOX3.Text
                If App.Grids.OptionsForm.EighthComboIndex = 3 Then suffixValue = CUSTOMBOX4.Text
                If App.Grids.OptionsForm.EighthComboIndex = 4 Then suffixValue = CUSTOMBOX5.Text
                If App.Grids.OptionsForm.EighthComboIndex = 5 Then suffixValue = CUSTOMBOX6.Text
                If App.Grids.OptionsForm.EighthComboIndex = 6 Then suffixValue = CUSTOMBOX7.Text
                If App.Grids.OptionsForm.EighthComboIndex = 7 Then suffixValue = CUSTOMBOX8.Text
                If App.Grids.OptionsForm.EighthComboIndex = 8 Then suffixValue = CUSTOMBOX9.Text
                If App.Grids.OptionsForm.EighthComboIndex = 9 Then suffixValue = CUSTOMBOX10.Text
                If App.Grids.OptionsForm.EighthComboIndex = 10 Then suffixValue = CUSTOMBOX11.Text
                If App.Grids.OptionsForm.EighthComboIndex = 11 Then suffixValue = CUSTOMBOX12.Text
                If App.Grids.OptionsForm.EighthComboIndex = 12 Then suffixValue = CUSTOMBOX13.Text
                If App.Grids.OptionsForm.EighthComboIndex = 13 Then suffixValue = CUSTOMBOX14.Text
                If App.Grids.OptionsForm.EighthComboIndex = 14 Then suffixValue = CUSTOMBOX15.Text
                If App.Grids.OptionsForm.EighthComboIndex = 15 Then suffixValue = CUSTOMBOX16.Text
                If App.Grids.OptionsForm.EighthComboIndex = 16 Then suffixValue = CUSTOMBOX17.Text
                If App.Grids.OptionsForm.EighthComboIndex = 17 Then suffixValue = InputBox38.Text
                If App.Grids.OptionsForm.EighthComboIndex = 18 Then suffixValue = InputBox37.Text
                If App.Grids.OptionsForm.EighthComboIndex = 19 Then suffixValue = InputBox36.Text
                If App.Grids.OptionsForm.EighthComboIndex = 20 Then suffixValue = InputBox35.Text
                If App.Grids.OptionsForm.EighthComboIndex = 21 Then suffixValue = InputBox34.Text
                If App.Grids.OptionsForm.EighthComboIndex = 22 Then suffixValue = InputBox33.Text
                If App.Grids.OptionsForm.EighthComboIndex = 23 Then suffixValue = InputBox32.Text
                If App.Grids.OptionsForm.EighthComboIndex = 24 Then suffixValue = InputBox31.Text
                If App.Grids.OptionsForm.EighthComboIndex = 25 Then suffixValue = InputBox30.Text
                If App.Grids.OptionsForm.EighthComboIndex = 26 Then suffixValue = InputBox29.Text
                If App.Grids.OptionsForm.EighthComboIndex = 27 Then suffixValue = InputBox28.Text
                If App.Grids.OptionsForm.EighthComboIndex = 28 Then suffixValue = InputBox27.Text
                If App.Grids.OptionsForm.EighthComboIndex = 29 Then suffixValue = InputBox26.Text
                If App.Grids.OptionsForm.EighthComboIndex = 30 Then suffixValue = InputBox25.Text
                If App.Grids.OptionsForm.EighthComboIndex = 31 Then suffixValue = InputBox24.Text
                If App.Grids.OptionsForm.EighthComboIndex = 32 Then suffixValue = InputBox23.Text
                If App.Grids.OptionsForm.EighthComboIndex = 33 Then suffixValue = InputBox22.Text
                If App.Grids.OptionsForm.EighthComboIndex = 34 Then suffixValue = InputBox21.Text
                If App.Grids.OptionsForm.EighthComboIndex = 35 Then suffixValue = InputBox20.Text
                If App.Grids.OptionsForm.EighthComboIndex = 36 Then suffixValue = InputBox19.Text
                If App.Grids.OptionsForm.EighthComboIndex = 37 Then suffixValue = InputBox18.Text
                If App.Grids.OptionsForm.EighthComboIndex = 38 Then suffixValue = InputBox17.Text
                If App.Grids.OptionsForm.EighthComboIndex = 39 Then suffixValue = InputBox16.Text
                If App.Grids.OptionsForm.EighthComboIndex = 40 Then suffixValue = InputBox15.Text
                If App.Grids.OptionsForm.EighthComboIndex = 41 Then suffixValue = InputBox14.Text
                If App.Grids.OptionsForm.EighthComboIndex = 42 Then suffixValue = InputBox13.Text
                If App.Grids.OptionsForm.EighthComboIndex = 43 Then suffixValue = InputBox12.Text
                If App.Grids.OptionsForm.EighthComboIndex = 44 Then suffixValue = InputBox11.Text
                If App.Grids.OptionsForm.EighthComboIndex = 45 Then suffixValue = InputBox10.Text
                If App.Grids.OptionsForm.EighthComboIndex = 46 Then suffixValue = InputBox09.Text
                If App.Grids.OptionsForm.EighthComboIndex = 47 Then suffixValue = InputBox08.Text
                If App.Grids.OptionsForm.EighthComboIndex = 48 Then suffixValue = InputBox07.Text
                If App.Grids.OptionsForm.EighthComboIndex = 49 Then suffixValue = InputBox06.Text
                If App.Grids.OptionsForm.EighthComboIndex = 50 Then suffixValue = InputBox05.Text
                If App.Grids.OptionsForm.EighthComboIndex = 51 Then suffixValue = InputBox04.Text
                If App.Grids.OptionsForm.EighthComboIndex = 52 Then suffixValue = InputBox03.Text
                If App.Grids.OptionsForm.EighthComboIndex = 53 Then suffixValue = InputBox02.Text
                If App.Grids.OptionsForm.EighthComboIndex = 54 Then suffixValue = InputBox01.Text
                If App.Grids.OptionsForm.EighthComboIndex = 55 Then suffixValue = AliasBox.Text
                If App.Grids.OptionsForm.EighthComboIndex = 56 Then suffixValue = RetryBox.Text
                If App.Grids.OptionsForm.EighthComboIndex = 57 Then suffixValue = TimeoutBox.Text
                If App.Grids.OptionsForm.EighthComboIndex = 58 Then suffixValue = ColorBox.Text
                If App.Grids.OptionsForm.EighthComboIndex = 59 Then suffixValue = ThemeBox.Text

                ' The row is written only when the selected phone value differs from the
                ' comparison value.
                If fieldValue <> StringTable.GetString(393197363) Then

                    writer.Write(ChrW(34))
                    writer.Write(ServerBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(UserBox.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(PasswordBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(DomainBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)

                    writer.Write(ChrW(34))
                    writer.Write(PathBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(FilterBox2.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(NoteBox.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(TagBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables4.GetString(393197173)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(LimitBox.Text)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(SearchBox2.Text)
                    writer.Write(ChrW(34))
                    separator = StringTables.GetString(1577520779)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(ScopeBox.Text)
                    writer.Write(ChrW(34))
                    separator = StringTable.GetString(393196848)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(ModeBox.Text)
                    writer.Write(ChrW(34))
                    separator = Lexicon.GetString(393196823)
                    writer.Write(separator)
                    writer.Write(ChrW(34))
                    writer.Write(fieldValue)
                    writer.Write(ChrW(34))
                    separator = LookupTables.GetString(393197001)
                    writer.Write(separator)

                    ' The label is EighthComboText alone, or EighthComboText, a joiner and the
                    ' label box text in one field.
                    If suffixValue = LookupTables3.GetString(393197369) Then
                        writer.Write(ChrW(34))
                        writer.Write(App.Grids.OptionsForm.EighthComboText)
                        writer.Write(ChrW(34))
                    Else
                        writer.Write(ChrW(34))
                        writer.Write(App.Grids.OptionsForm.EighthComboText & Lexicon.GetString(393197417) & suffixValue)
                        writer.Write(ChrW(34))
                    End If
                    Try
                        writer.WriteLine()
                    Catch ex As Exception
                        MessageBox.Show(LookupTables7.GetString(393195577) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End Try
                End If
            End If
            ' Called once per pass, after every row for the current record has been written. All
            ' the box reads for this pass happen before it.
            MoveToNextRecord()
            ' Processes pending window messages so the form repaints between records. It also lets
            ' clicks and other events run in the middle of the export while writer is still open.
            System.Windows.Forms.Application.DoEvents()
        Next

        Try
            ' StreamWriter buffers its output, so a write failure can first appear here when the
            ' buffer is flushed. A failure here skips the grid reset, the cursor reset and the
            ' completion message.
            writer.Close()
        Catch ex As Exception
            MessageBox.Show(LookupTables5.GetString(393195578) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try
        ' Returns the grid to the first row after the loop has stepped through every record.
        Me.ResultsGrid.CurrentRowIndex = 0
        Me.ResultsGrid.Select(0)
        ' Reached only after a successful Close. Every early Exit Sub above leaves the cursor and
        ' ContentPanel as they were.
        Me.Cursor = Cursors.Default

        ContentPanel.Visible = False
        ' The completion message appears only when the header, every row and the Close all
        ' succeeded.
        MessageBox.Show(LookupTables2.GetString(393195546), StringTables.GetString(1577520765), MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
End Class
End Namespace
